' Stand-in for Microsoft SQL Server: the SQLite file behind it, the T-SQL functions it lacks,
' and the SQL Server types of table columns.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

' The SQL Server type a result column is sent as.
Friend Class ColType
    Public Kind As String = "nvarchar"   ' int, bit, float, decimal, datetime, guid, nvarchar, binary
    Public Size As Integer = 4           ' int: 1/2/4/8 bytes; nvarchar/binary: bytes, -1 = max
    Public Prec As Byte = 18
    Public Scale As Byte = 0
    Public Identity As Boolean

    ' From a declared type such as "nvarchar(50)", "decimal(18,2)", "INTEGER"; Nothing when unknown.
    Public Shared Function FromDeclared(decl As String) As ColType
        Dim m = Regex.Match(If(decl, "").Trim().ToLowerInvariant(), "^([a-z0-9_]+)\s*(?:\(\s*(-?\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        If Not m.Success Then Return Nothing
        Dim a1 = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
        Dim a2 = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Dim t As New ColType
        Select Case m.Groups(1).Value
            Case "int", "integer" : t.Kind = "int" : t.Size = 4
            Case "bigint" : t.Kind = "int" : t.Size = 8
            Case "smallint" : t.Kind = "int" : t.Size = 2
            Case "tinyint" : t.Kind = "int" : t.Size = 1
            Case "bit" : t.Kind = "bit"
            Case "float", "real", "double" : t.Kind = "float"
            Case "decimal", "numeric"
                t.Kind = "decimal"
                t.Prec = CByte(If(m.Groups(2).Success, a1, 18))
                t.Scale = CByte(a2)
            Case "money" : t.Kind = "decimal" : t.Prec = 19 : t.Scale = 4
            Case "smallmoney" : t.Kind = "decimal" : t.Prec = 10 : t.Scale = 4
            ' The date, smalldatetime and datetime2 columns are all sent as datetime here, with
            ' its 1/300-second rounding, unlike SQL Server, which sends date without a time of day
            ' and datetime2 to 100-nanosecond precision.
            Case "datetime", "smalldatetime", "date", "datetime2" : t.Kind = "datetime"
            Case "uniqueidentifier" : t.Kind = "guid"
            ' The varchar and char columns are sent as nvarchar here, and char values are not
            ' padded to their length, unlike SQL Server, which sends varchar as a single-byte type
            ' and pads char with spaces.
            Case "nvarchar", "varchar", "nchar", "char", "sysname"
                t.Kind = "nvarchar"
                t.Size = If(a1 <= 0 OrElse a1 > 4000, -1, a1 * 2)
                If Not m.Groups(2).Success Then t.Size = 2
                If m.Groups(1).Value = "sysname" Then t.Size = 256
            Case "ntext", "text", "xml" : t.Kind = "nvarchar" : t.Size = -1
            Case "varbinary", "binary"
                t.Kind = "binary"
                t.Size = If(a1 <= 0 OrElse a1 > 8000, -1, a1)
            Case "image" : t.Kind = "binary" : t.Size = -1
            Case Else : Return Nothing
        End Select
        Return t
    End Function

    ' For expressions (COUNT(*), YEAR(...), literals): the type that fits the values read.
    Public Shared Function FromValues(values As IEnumerable(Of Object)) As ColType
        Dim t As New ColType With {.Kind = "", .Size = 4}
        For Each v In values
            Dim k As String
            If TypeOf v Is Long Then
                k = "int"
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then t.Size = 8
            ElseIf TypeOf v Is Double Then
                k = "decimal"
                Dim d = CDec(CDbl(v))
                t.Scale = Math.Max(t.Scale, CByte((Decimal.GetBits(d / 1.0000000000000000000000000000D)(3) >> 16) And &HFF))
            ElseIf TypeOf v Is Byte() Then
                k = "binary"
            ElseIf TypeOf v Is String Then
                k = "nvarchar"
            Else
                Continue For
            End If
            If t.Kind = "" OrElse t.Kind = k Then
                t.Kind = k
            ElseIf (t.Kind = "int" AndAlso k = "decimal") OrElse (t.Kind = "decimal" AndAlso k = "int") Then
                t.Kind = "decimal"
            Else
                t.Kind = "nvarchar"
            End If
        Next
        Select Case t.Kind
            Case "" : t.Kind = "nvarchar" : t.Size = 8000
            Case "decimal" : t.Prec = 38
            Case "nvarchar" : t.Size = If(values.Any(Function(v) TypeOf v Is String AndAlso CStr(v).Length > 4000), -1, 8000)
            Case "binary" : t.Size = If(values.Any(Function(v) TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 8000), -1, 8000)
        End Select
        Return t
    End Function
End Class

Friend Module Database

    Public FilePath As String

    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Public Function Open() As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & FilePath & ";Pooling=False;Default Timeout=15")
        c.Open()
        ' SQL Server's default collation ignores case, in comparisons and in sorting.
        c.CreateCollation("NOCASE", Function(a As String, b As String) CultureInfo.InvariantCulture.CompareInfo.Compare(a, b, CompareOptions.IgnoreCase))
        c.CreateCollation("DATETIME", AddressOf CompareDates)
        c.CreateFunction("like", Function(p As Object, v As Object) LikeMatch(v, p, Nothing), True)
        c.CreateFunction("like", Function(p As Object, v As Object, e As Object) LikeMatch(v, p, e), True)
        c.CreateFunction("getdate", Function() FormatDate(DateTime.Now), False)
        c.CreateFunction("getutcdate", Function() FormatDate(DateTime.UtcNow), False)
        ' SYSDATETIME gets the same 1/300-second rounding as GETDATE here, unlike SQL Server,
        ' where it returns datetime2 with 100-nanosecond precision.
        c.CreateFunction("sysdatetime", Function() FormatDate(DateTime.Now), False)
        c.CreateFunction("newid", Function() Guid.NewGuid().ToString("D").ToUpperInvariant(), False)
        c.CreateFunction("year", Function(v As Object) DatePart(v, "yyyy"), True)
        c.CreateFunction("month", Function(v As Object) DatePart(v, "m"), True)
        c.CreateFunction("day", Function(v As Object) DatePart(v, "d"), True)
        c.CreateFunction("len", Function(v As Object) If(IsNull(v), Nothing, CObj(CLng(v.ToString().TrimEnd(" "c).Length))), True)
        ' A negative length gives an empty string here, in LEFT and in RIGHT below, where SQL
        ' Server raises an invalid length error.
        c.CreateFunction("left", Function(v As Object, n As Long) If(IsNull(v), Nothing, CObj(Strings.Left(v.ToString(), CInt(Math.Max(0, n))))), True)
        c.CreateFunction("right", Function(v As Object, n As Long) If(IsNull(v), Nothing, CObj(Strings.Right(v.ToString(), CInt(Math.Max(0, n))))), True)
        ' Only the two-argument form is registered, so CHARINDEX with a start position fails in
        ' SQLite. An empty search string gives 1 here, where SQL Server returns 0.
        c.CreateFunction("charindex", Function(f As Object, v As Object) If(IsNull(f) OrElse IsNull(v), Nothing,
            CObj(CLng(v.ToString().IndexOf(f.ToString(), StringComparison.OrdinalIgnoreCase) + 1))), True)
        Using cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 10000"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ' Dates are stored as text, rounded as SQL Server's datetime rounds (1/300 s).
    Public Function FormatDate(d As DateTime) As String
        Dim ticks = Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)
        Return d.Date.AddMilliseconds(Math.Round(ticks * 10 / 3)).ToString(DateFormat, CultureInfo.InvariantCulture)
    End Function

    Public Function ParseDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        Return DateTime.Parse(v.ToString(), CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces)
    End Function

    Private Function CompareDates(a As String, b As String) As Integer
        Dim x, y As DateTime
        If DateTime.TryParse(a, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, x) AndAlso
           DateTime.TryParse(b, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, y) Then Return x.CompareTo(y)
        Return String.CompareOrdinal(a, b)
    End Function

    Private Function DatePart(v As Object, part As String) As Object
        If IsNull(v) Then Return Nothing
        Dim d = ParseDate(v)
        Return CLng(If(part = "yyyy", d.Year, If(part = "m", d.Month, d.Day)))
    End Function

    ' T-SQL LIKE: % and _ wildcards, [abc] / [^abc] sets, case ignored.
    Private ReadOnly LikeCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, Regex)

    Private Function LikeMatch(value As Object, pattern As Object, escape As Object) As Object
        If IsNull(value) OrElse IsNull(pattern) Then Return Nothing
        Dim v = value.ToString(), p = pattern.ToString()
        Dim esc = If(IsNull(escape), "", escape.ToString())
        Dim re = LikeCache.GetOrAdd(p & ChrW(0) & esc, Function(key)
                    Dim sb As New Text.StringBuilder("^")
                    Dim i = 0
                    While i < p.Length
                        Dim c = p(i)
                        If esc.Length > 0 AndAlso c = esc(0) AndAlso i + 1 < p.Length Then
                            i += 1
                            sb.Append(Regex.Escape(p(i).ToString()))
                        ElseIf c = "%"c Then
                            sb.Append(".*")
                        ElseIf c = "_"c Then
                            sb.Append(".")
                        ElseIf c = "["c AndAlso p.IndexOf("]"c, i + 1) > i Then
                            Dim j = p.IndexOf("]"c, i + 1)
                            Dim body = p.Substring(i + 1, j - i - 1)
                            Dim neg = body.StartsWith("^")
                            If neg Then body = body.Substring(1)
                            sb.Append("[").Append(If(neg, "^", "")).Append(body.Replace("\", "\\").Replace("[", "\[")).Append("]")
                            i = j
                        Else
                            sb.Append(Regex.Escape(c.ToString()))
                        End If
                        i += 1
                    End While
                    Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                End Function)
        Return If(re.IsMatch(v), 1L, 0L)
    End Function

End Module
