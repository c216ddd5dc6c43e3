' Stand-in for Microsoft SQL Server: one client connection speaking TDS 7.4, with its own SQLite connection.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Friend Class SqlError
    Inherits Exception
    Public Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class Session
    Private Shared LastTran As Long
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Out As New MemoryStream   ' the reply being built
    Private Db As SqliteConnection
    Private PacketSize As Integer = 4096
    Private NewPacketSize As Integer = 4096      ' takes effect after the login reply
    Private TranId As Long                     ' 0 when no transaction is open
    Private PendingDone As Long() = Nothing    ' status, command, count of the last statement's DONE
    Private ResultStart As Long = -1           ' where the result set being written starts

    Public Sub New(c As TcpClient)
        Client = c
        Net = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            Db = Database.Open()
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Out.SetLength(0)
                If (status And &H8) <> 0 Then
                    ' Reset of a pooled connection: the new user starts with no transaction.
                    If TranId <> 0 Then EndTran("ROLLBACK", 10)
                    EnvChange(18, Nothing, Nothing)
                End If
                Try
                    Select Case type
                        Case &H12 : Prelogin()
                        Case &H10 : Login(msg)
                        Case &H1 : Execute(Encoding.Unicode.GetString(msg, BitConverter.ToInt32(msg, 0), msg.Length - BitConverter.ToInt32(msg, 0)), Nothing, False)
                        Case &H3 : Rpc(msg)
                        Case &HE : TransactionRequest(msg)
                        Case &H6 : Done(&HFD, &H20, 0, 0)
                        Case Else : Throw New SqlError(50000, "Unsupported request type " & type)
                    End Select
                Catch ex As Exception
                    ErrorToken(If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000), ex.Message)
                    Done(&HFD, 2, 0, 0)
                End Try
                Send()
                PacketSize = NewPacketSize
            Loop
        Catch ex As Exception
            ' A closed socket ends the session quietly; anything else is logged, and the server goes on.
            If Not (TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException) Then
                Console.Error.WriteLine(ex.ToString())
            End If
        Finally
            ' Closing the SQLite connection rolls back a transaction the client left open.
            If Db IsNot Nothing Then Db.Dispose()
            Client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadFull(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = Net.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim h(7) As Byte
            If Not ReadFull(h, 8) Then Return Nothing
            If first Then
                type = h(0)
                status = h(1)
                first = False
            End If
            Dim body(((CInt(h(2)) << 8) Or h(3)) - 9) As Byte
            If Not ReadFull(body, body.Length) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send()
        Dim data = Out.ToArray()
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' Bytes 4 and 5 carry a zero session id here, where SQL Server puts the connection's
            ' SPID.
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(id And &HFF), 0}
            Net.Write(h, 0, 8)
            Net.Write(data, pos, n)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
        Net.Flush()
    End Sub

    ' ---- token writing ----

    Private Sub U8(v As Integer)
        Out.WriteByte(CByte(v And &HFF))
    End Sub

    Private Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Private Sub I32(v As Integer)
        Out.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Private Sub I64(v As Long)
        Out.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Private Sub Raw(b As Byte())
        Out.Write(b, 0, b.Length)
    End Sub

    Private Sub BVarChar(s As String)
        U8(s.Length)
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Dim nv = If(newValue, ""), ov = If(oldValue, "")
        U8(&HE3)
        U16(3 + 2 * (nv.Length + ov.Length))
        U8(type)
        BVarChar(nv)
        BVarChar(ov)
    End Sub

    Private Sub Done(token As Integer, status As Integer, cmd As Integer, count As Long)
        U8(token) : U16(status) : U16(cmd) : I64(count)
    End Sub

    Private Sub ErrorToken(number As Integer, message As String)
        Dim server = "localhost"
        U8(&HAA)
        U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
        I32(number)
        ' Every error goes out with state 1 and severity 16, whatever its number, where SQL
        ' Server's severity depends on the error.
        U8(1) : U8(16)
        U16(message.Length) : Raw(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        I32(1)
    End Sub

    ' ---- login ----

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off).
        Dim opts = {New Byte() {&HF, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = 5 * opts.Length + 1
        For i = 0 To opts.Length - 1
            U8(i) : U8(offset >> 8) : U8(offset) : U8(0) : U8(opts(i).Length)
            offset += opts(i).Length
        Next
        U8(&HFF)
        For Each o In opts : Raw(o) : Next
    End Sub

    ''' <summary>
    ''' Only the packet size and database name are read from the login. User name and password are
    ''' never checked, unlike SQL Server, which rejects unknown logins.
    ''' </summary>
    Private Sub Login(msg As Byte())
        Dim size = BitConverter.ToInt32(msg, 8)
        If size < 512 OrElse size > 32767 Then size = 8000
        Dim dbName = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), 2 * BitConverter.ToUInt16(msg, 70))
        ' Any database name is accepted and reported back, but every name reaches the same SQLite
        ' file.
        EnvChange(1, If(dbName = "", "master", dbName), "master")
        EnvChange(2, "us_english", "")
        Raw({&HE3, 8, 0, 7, 5}) : Raw(Collation) : U8(0)
        EnvChange(4, size.ToString(), PacketSize.ToString())
        Dim prog = "Microsoft SQL Server"
        U8(&HAD)
        U16(1 + 4 + 1 + 2 * prog.Length + 4)
        Raw({1, &H74, 0, 0, 4})
        BVarChar(prog)
        Raw({15, 0, 7, &HD0})
        Done(&HFD, 0, 0, 0)
        NewPacketSize = size
    End Sub

    ' ---- transactions ----

    Private Sub TransactionRequest(msg As Byte())
        Dim p = BitConverter.ToInt32(msg, 0)
        Select Case BitConverter.ToUInt16(msg, p)
            Case 5 : BeginTran()
            Case 7 : EndTran("COMMIT", 9)
            Case 8 : EndTran("ROLLBACK", 10)
            Case Else : Throw New SqlError(50000, "Unsupported transaction request")
        End Select
        Done(&HFD, 0, 0, 0)
    End Sub

    ' BEGIN IMMEDIATE takes SQLite's write lock at once, so a second transaction waits for the first
    ' to end (as Serializable needs) instead of failing when both later write.
    Private Sub BeginTran()
        ' A second BEGIN TRANSACTION is refused here, unlike SQL Server, which nests it by raising
        ' @@TRANCOUNT.
        If TranId <> 0 Then Throw New SqlError(50000, "A transaction is already open on this connection.")
        Try
            RunSqlite("BEGIN IMMEDIATE")
        Catch ex As SqliteException
            Throw MapError(ex)
        End Try
        TranId = Interlocked.Increment(LastTran)
        U8(&HE3) : U16(11) : U8(8) : U8(8) : I64(TranId) : U8(0)
    End Sub

    Private Sub EndTran(sql As String, envType As Integer)
        If TranId = 0 Then Throw New SqlError(3902, "The " & sql & " TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        Try
            RunSqlite(sql)
        Catch ex As SqliteException
            ' An error may already have ended SQLite's transaction; a rollback then has nothing to do.
            If sql = "COMMIT" Then Throw MapError(ex)
        End Try
        U8(&HE3) : U16(11) : U8(envType) : U8(0) : U8(8) : I64(TranId)
        TranId = 0
    End Sub

    Private Sub RunSqlite(sql As String)
        Using cmd = Db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- requests ----

    Private Sub Rpc(msg As Byte())
        Dim p = BitConverter.ToInt32(msg, 0)
        Dim nameLen As Integer = BitConverter.ToUInt16(msg, p)
        p += 2
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(BitConverter.ToUInt16(msg, p) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(msg, p))
            p += 2
        Else
            proc = Encoding.Unicode.GetString(msg, p, 2 * nameLen)
            p += 2 * nameLen
        End If
        p += 2
        Dim values As New List(Of Object)
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        While p < msg.Length AndAlso msg(p) <> &HFF AndAlso msg(p) <> &H80
            Dim n = msg(p)
            Dim name = Encoding.Unicode.GetString(msg, p + 1, 2 * n)
            p += 2 + 2 * n
            Dim v = ReadValue(msg, p)
            ' Values after the statement text and its parameter-definition string become
            ' parameters by name. The definition string is never checked against them, and no
            ' OUTPUT values are sent back, unlike SQL Server.
            If values.Count >= 2 Then params(name) = v
            values.Add(v)
        End While
        ' Only sp_executesql is served; any other procedure, whether named or given by id, gets
        ' error 2812 here.
        If Not proc.ToLowerInvariant().EndsWith("sp_executesql") OrElse values.Count = 0 Then
            ErrorToken(2812, "Could not find stored procedure '" & proc & "'.")
            Done(&HFE, 2, &HE0, 0)
            Return
        End If
        If Execute(CStr(values(0)), params, True) Then
            U8(&H79) : I32(0)
            Done(&HFE, 0, &HE0, 0)
        End If
    End Sub

    ' Runs a batch statement by statement; returns False when it stopped at an error (already reported).
    Private Function Execute(sql As String, params As Dictionary(Of String, Object), rpc As Boolean) As Boolean
        Dim doneToken = If(rpc, &HFF, &HFD)
        PendingDone = Nothing
        Try
            For Each toks In SqlText.Split(sql)
                Dim st = SqlText.Translate(toks)
                Select Case st.Verb
                    ' SET statements are skipped without effect, so options such as NOCOUNT change
                    ' nothing here: counts are still sent in each DONE, unlike SQL Server.
                    Case "SET", "USE", "PRINT", "GO"
                        Continue For
                    Case "BEGIN", "COMMIT", "ROLLBACK"
                        FlushDone(doneToken)
                        If st.Verb = "BEGIN" Then BeginTran() Else EndTran(st.Verb, If(st.Verb = "COMMIT", 9, 10))
                        PendingDone = {0, 0, 0}
                        Continue For
                End Select
                Using cmd = Db.CreateCommand()
                    cmd.CommandText = st.Sql
                    For Each name In st.Params
                        If params Is Nothing OrElse Not params.ContainsKey(name) Then
                            Throw New SqlError(137, "Must declare the scalar variable """ & name & """.")
                        End If
                        cmd.Parameters.AddWithValue(name, params(name))
                    Next
                    Using r = cmd.ExecuteReader()
                        FlushDone(doneToken)
                        If r.FieldCount > 0 Then
                            PendingDone = {&H10, &HC1, WriteResult(r, st.Sql)}
                        ElseIf st.Verb = "INSERT" OrElse st.Verb = "UPDATE" OrElse st.Verb = "DELETE" Then
                            PendingDone = {&H10, If(st.Verb = "INSERT", &HC3, If(st.Verb = "DELETE", &HC4, &HC5)), r.RecordsAffected}
                        Else
                            PendingDone = {0, 0, 0}
                        End If
                    End Using
                End Using
            Next
        Catch ex As Exception
            ' A value that fails to convert drops its half-written result set.
            If ResultStart >= 0 Then Out.SetLength(ResultStart)
            ResultStart = -1
            FlushDone(doneToken)
            Dim e = If(TypeOf ex Is SqliteException, MapError(CType(ex, SqliteException)), If(TryCast(ex, SqlError), New SqlError(8114, ex.Message)))
            ErrorToken(e.Number, e.Message)
            Done(If(rpc, &HFE, &HFD), 2, If(rpc, &HE0, 0), 0)
            ' Any error ends the rest of the batch here, where SQL Server goes on after many
            ' statement-level errors such as a key violation.
            Return False
        End Try
        If rpc Then
            FlushDone(doneToken)
        ElseIf PendingDone Is Nothing Then
            Done(&HFD, 0, 0, 0)
        Else
            Done(&HFD, CInt(PendingDone(0)), CInt(PendingDone(1)), PendingDone(2))
        End If
        PendingDone = Nothing
        Return True
    End Function

    ' Writes the previous statement's DONE, marked as followed by more.
    Private Sub FlushDone(token As Integer)
        If PendingDone Is Nothing Then Return
        Done(token, CInt(PendingDone(0)) Or 1, CInt(PendingDone(1)), PendingDone(2))
        PendingDone = Nothing
    End Sub

    Private Function MapError(ex As SqliteException) As SqlError
        Dim m = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
        Dim text = If(m.Success, m.Groups(1).Value, ex.Message)
        Dim x As Match
        x = Regex.Match(text, "^no such table: (?:main\.)?(.*)$")
        If x.Success Then Return New SqlError(208, "Invalid object name '" & x.Groups(1).Value & "'.")
        x = Regex.Match(text, "^no such column: (.*)$")
        If x.Success Then Return New SqlError(207, "Invalid column name '" & x.Groups(1).Value & "'.")
        x = Regex.Match(text, "^(?:UNIQUE|PRIMARY KEY) constraint failed: ([^.]*)")
        ' Both unique and primary key failures become error 2627 with a generic message. SQL
        ' Server gives 2601 for a unique index and names the constraint and the duplicate key
        ' value.
        If x.Success Then Return New SqlError(2627, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key in object 'dbo." & x.Groups(1).Value & "'.")
        x = Regex.Match(text, "^NOT NULL constraint failed: ([^.]*)\.(.*)$")
        If x.Success Then Return New SqlError(515, "Cannot insert the value NULL into column '" & x.Groups(2).Value & "', table '" & x.Groups(1).Value & "'; column does not allow nulls.")
        If ex.SqliteErrorCode = 5 OrElse ex.SqliteErrorCode = 6 Then Return New SqlError(1222, "Lock request time out period exceeded.")
        If text.Contains("syntax error") Then Return New SqlError(102, "Incorrect syntax: " & text)
        Return New SqlError(50000, text)
    End Function

    ' ---- result sets ----

    ' A column read straight from a table is sent as its declared type (CREATE TABLE keeps the T-SQL
    ' names, and SQLite reports them through views too); an expression by the values it gives.
    Private Function WriteResult(r As SqliteDataReader, sql As String) As Long
        Dim n = r.FieldCount
        Dim decl(n - 1) As String
        Dim stmt As SQLitePCL.sqlite3_stmt = Nothing
        If SQLitePCL.raw.sqlite3_prepare_v2(Db.Handle, sql, stmt) = 0 Then
            For i = 0 To Math.Min(n, SQLitePCL.raw.sqlite3_column_count(stmt)) - 1
                decl(i) = SQLitePCL.raw.sqlite3_column_decltype(stmt, i).utf8_to_string()
            Next
        End If
        SQLitePCL.raw.sqlite3_finalize(stmt)
        Dim rows As New List(Of Object())
        While r.Read()
            Dim vals(n - 1) As Object
            r.GetValues(vals)
            rows.Add(vals)
        End While
        Dim types(n - 1) As ColType
        ResultStart = Out.Length
        U8(&H81) : U16(n)
        For i = 0 To n - 1
            Dim col = i
            Dim values = rows.Select(Function(v) v(col)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
            Dim t = ColType.FromDeclared(decl(i))
            If t Is Nothing Then t = ColType.FromValues(values)
            ' Every column declared INTEGER is flagged as identity, even one that is not a key,
            ' while SQL Server flags only IDENTITY columns.
            t.Identity = decl(i) = "INTEGER"
            If t.Kind = "nvarchar" AndAlso t.Size > 0 Then
                ' SQLite keeps text longer than the declared length.
                Dim longest = values.Select(Function(v) Text(v).Length).DefaultIfEmpty(0).Max()
                If 2 * longest > t.Size Then t = New ColType With {.Kind = "nvarchar", .Size = If(longest > 4000, -1, 8000)}
            End If
            types(i) = t
            I32(0)
            ' Always nullable: Mono's client fails on a non-nullable bit column.
            U16(1 Or If(t.Identity, &H10, 0))
            Select Case t.Kind
                Case "int" : U8(&H26) : U8(t.Size)
                Case "bit" : U8(&H68) : U8(1)
                Case "float" : U8(&H6D) : U8(8)
                ' Decimal values always take 17 bytes here, where SQL Server sizes them by
                ' precision (5, 9, 13 or 17).
                Case "decimal" : U8(&H6A) : U8(17) : U8(t.Prec) : U8(t.Scale)
                Case "datetime" : U8(&H6F) : U8(8)
                Case "guid" : U8(&H24) : U8(16)
                Case "binary" : U8(&HA5) : U16(If(t.Size < 0, &HFFFF, t.Size))
                Case Else : U8(&HE7) : U16(If(t.Size < 0, &HFFFF, t.Size)) : Raw(Collation)
            End Select
            BVarChar(r.GetName(i))
        Next
        For Each row In rows
            U8(&HD1)
            For i = 0 To n - 1
                WriteValue(types(i), row(i))
            Next
        Next
        ResultStart = -1
        Return rows.Count
    End Function

    Private Shared Function Text(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf v Is Byte() Then Return Convert.ToHexString(CType(v, Byte()))
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToDecimal(v As Object) As Decimal
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        If TypeOf v Is Long Then Return CDec(CLng(v))
        Return Decimal.Parse(v.ToString(), NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function

    Private Sub WriteValue(t As ColType, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If (t.Kind = "nvarchar" OrElse t.Kind = "binary") Then
            If isNull Then
                If t.Size < 0 Then I64(-1) Else U16(&HFFFF)
                Return
            End If
            Dim b = If(t.Kind = "binary" AndAlso TypeOf v Is Byte(), CType(v, Byte()),
                       If(t.Kind = "binary", Encoding.UTF8.GetBytes(Text(v)), Encoding.Unicode.GetBytes(Text(v))))
            If t.Size < 0 Then
                I64(b.Length)
                If b.Length > 0 Then I32(b.Length) : Raw(b)
                I32(0)
            Else
                U16(b.Length) : Raw(b)
            End If
            Return
        End If
        If isNull Then
            U8(0)
            Return
        End If
        Select Case t.Kind
            Case "int"
                Dim x = If(TypeOf v Is Long, CLng(v), CLng(ToDecimal(v)))
                U8(t.Size)
                Out.Write(BitConverter.GetBytes(x), 0, t.Size)
            Case "bit"
                U8(1) : U8(If(ToDecimal(v) <> 0, 1, 0))
            Case "float"
                U8(8) : Raw(BitConverter.GetBytes(If(TypeOf v Is Double, CDbl(v), CDbl(ToDecimal(v)))))
            Case "decimal"
                Dim d = Math.Round(ToDecimal(v), t.Scale, MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim scale = (bits(3) >> 16) And &HFF
                Dim mant As New BigInteger(New Byte() {}.Concat(BitConverter.GetBytes(bits(0))).Concat(BitConverter.GetBytes(bits(1))).
                                           Concat(BitConverter.GetBytes(bits(2))).Concat({CByte(0)}).ToArray())
                mant *= BigInteger.Pow(10, t.Scale - scale)
                Dim mag = mant.ToByteArray()
                U8(17) : U8(If(d < 0, 0, 1))
                For i = 0 To 15
                    U8(If(i < mag.Length, mag(i), 0))
                Next
            Case "datetime"
                Dim d = Database.ParseDate(v)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                If ticks >= 25920000 Then days += 1 : ticks = 0
                U8(8) : I32(days) : I32(CInt(ticks))
            Case "guid"
                U8(16)
                Raw(If(TypeOf v Is Byte(), CType(v, Byte()), Guid.Parse(v.ToString()).ToByteArray()))
        End Select
    End Sub

    ' ---- parameter values ----

    Private Function ReadValue(m As Byte(), ByRef p As Integer) As Object
        Dim t = m(p)
        p += 1
        Dim len As Integer
        Dim scale As Integer = 0
        Select Case t
            Case &H30, &H32 : len = 1
            Case &H34 : len = 2
            Case &H38, &H3B, &H3A, &H7A : len = 4
            Case &H7F, &H3E, &H3D, &H3C : len = 8
            Case &H1F : len = 0
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                p += 1
                len = m(p) : p += 1
            Case &H6A, &H6C
                scale = m(p + 2)
                p += 3
                len = m(p) : p += 1
            Case &H28
                len = m(p) : p += 1
            Case &H29, &H2A, &H2B
                scale = m(p)
                p += 1
                len = m(p) : p += 1
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD, &H63, &H23, &H22
                Return ReadLong(m, p, t)
            Case Else
                Throw New SqlError(50000, "Unsupported parameter type " & t)
        End Select
        If len = 0 Then Return DBNull.Value
        Dim d = New ArraySegment(Of Byte)(m, p, len).ToArray()
        p += len
        Select Case t
            Case &H30, &H34, &H38, &H7F, &H26
                If len = 1 Then Return CLng(d(0))
                If len = 2 Then Return CLng(BitConverter.ToInt16(d, 0))
                If len = 4 Then Return CLng(BitConverter.ToInt32(d, 0))
                Return BitConverter.ToInt64(d, 0)
            Case &H32, &H68
                Return If(d(0) <> 0, 1L, 0L)
            Case &H3B, &H3E, &H6D
                Return If(len = 4, CDbl(BitConverter.ToSingle(d, 0)), BitConverter.ToDouble(d, 0))
            Case &H3C, &H7A, &H6E
                Dim money = If(len = 4, CLng(BitConverter.ToInt32(d, 0)), (CLng(BitConverter.ToInt32(d, 0)) << 32) Or BitConverter.ToUInt32(d, 4))
                Return (CDec(money) / 10000D).ToString(CultureInfo.InvariantCulture)
            Case &H3D, &H3A, &H6F
                Dim dt = If(len = 4, New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2)),
                                     New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(d, 4) * 10 / 3)))
                Return Database.FormatDate(dt)
            Case &H24
                Return New Guid(d).ToString("D").ToUpperInvariant()
            Case &H6A, &H6C
                Dim mag = d.Skip(1).Concat(New Byte(12) {}).ToArray()
                If mag.Skip(12).Take(4).Any(Function(b) b <> 0) Then Throw New SqlError(8115, "Arithmetic overflow converting a decimal parameter.")
                Dim dec As New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), d(0) = 0, CByte(scale))
                Return dec.ToString(CultureInfo.InvariantCulture)
            Case &H28, &H2A, &H2B
                Dim dateAt = If(t = &H28, 0, len - 3 - If(t = &H2B, 2, 0))
                Dim days = d(dateAt) Or (CInt(d(dateAt + 1)) << 8) Or (CInt(d(dateAt + 2)) << 16)
                Dim dt = New DateTime(1, 1, 1).AddDays(days)
                If t <> &H28 Then
                    Dim units As Long = 0
                    For i = dateAt - 1 To 0 Step -1 : units = (units << 8) Or d(i) : Next
                    dt = dt.AddTicks(units * CLng(Math.Pow(10, 7 - scale)))
                End If
                Return Database.FormatDate(dt)
            Case Else
                Dim units As Long = 0
                For i = len - 1 To 0 Step -1 : units = (units << 8) Or d(i) : Next
                Return TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale))).ToString()
        End Select
    End Function

    ' Character and binary values: 2-byte lengths, PLP chunks for (max), 4-byte lengths for text/ntext/image.
    Private Function ReadLong(m As Byte(), ByRef p As Integer, t As Byte) As Object
        Dim isText = t <> &HA5 AndAlso t <> &HAD AndAlso t <> &H22
        Dim data As Byte()
        If t = &H63 OrElse t = &H23 OrElse t = &H22 Then
            p += 4 + If(isText, 5, 0)
            Dim n = BitConverter.ToInt32(m, p)
            p += 4
            If n = -1 Then Return DBNull.Value
            data = New ArraySegment(Of Byte)(m, p, n).ToArray()
            p += n
        Else
            Dim max As Integer = BitConverter.ToUInt16(m, p)
            p += 2 + If(isText, 5, 0)
            If max = &HFFFF Then
                Dim total = BitConverter.ToInt64(m, p)
                p += 8
                If total = -1 Then Return DBNull.Value
                Dim ms As New MemoryStream
                Do
                    Dim n = BitConverter.ToInt32(m, p)
                    p += 4
                    If n = 0 Then Exit Do
                    ms.Write(m, p, n)
                    p += n
                Loop
                data = ms.ToArray()
            Else
                Dim n As Integer = BitConverter.ToUInt16(m, p)
                p += 2
                If n = &HFFFF Then Return DBNull.Value
                data = New ArraySegment(Of Byte)(m, p, n).ToArray()
                p += n
            End If
        End If
        If Not isText Then Return data
        Return If(t = &HE7 OrElse t = &HEF OrElse t = &H63, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data))
    End Function

End Class
