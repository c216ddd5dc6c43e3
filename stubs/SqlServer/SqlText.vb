' Stand-in for Microsoft SQL Server: turns the T-SQL the program sends into statements SQLite runs.
Imports System.Text

Friend Enum TokKind
    Space
    Word
    Ident
    Str
    Param
    Num
    Sym
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String

    Public Sub New(k As TokKind, t As String)
        Kind = k
        Text = t
    End Sub

    ' The name of a word or [bracketed]/"quoted" identifier, upper case; "" for other tokens.
    Public ReadOnly Property Name As String
        Get
            If Kind = TokKind.Word Then Return Text.ToUpperInvariant()
            If Kind = TokKind.Ident Then Return Text.Substring(1, Text.Length - 2).ToUpperInvariant()
            Return ""
        End Get
    End Property

    Public Function Isym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function
End Class

' One statement of a batch, ready for SQLite.
Friend Class Statement
    Public Verb As String          ' first word: SELECT, INSERT, UPDATE, DELETE, SET, CREATE, BEGIN, ...
    Public Sql As String
    Public Params As New List(Of String)
End Class

Friend Module SqlText

    Private ReadOnly Hints As New HashSet(Of String) From {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK",
        "TABLOCKX", "XLOCK", "PAGLOCK", "NOWAIT", "READCOMMITTED", "READUNCOMMITTED", "SERIALIZABLE", "REPEATABLEREAD"}
    Private ReadOnly TextTypes As New HashSet(Of String) From {"NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "NTEXT", "TEXT",
        "SYSNAME", "UNIQUEIDENTIFIER", "XML"}
    Private ReadOnly DateTypes As New HashSet(Of String) From {"DATETIME", "SMALLDATETIME", "DATE", "DATETIME2"}

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim res As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim nx As Char = If(i + 1 < n, sql(i + 1), ChrW(0))
            Dim j = i
            If Char.IsWhiteSpace(c) Then
                While j < n AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                res.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While j < n AndAlso sql(j) <> vbLf(0) : j += 1 : End While
                res.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "/"c AndAlso nx = "*"c Then
                j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                j = If(j < 0, n, j + 2)
                res.Add(New Tok(TokKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                ' N'..' literals become plain '..' literals; SQLite text is Unicode anyway.
                If c <> "'"c Then j += 1
                Dim start = j
                j += 1
                Do
                    If j >= n Then Exit Do
                    If sql(j) = "'"c Then
                        If j + 1 < n AndAlso sql(j + 1) = "'"c Then
                            j += 2
                        Else
                            j += 1
                            Exit Do
                        End If
                    Else
                        j += 1
                    End If
                Loop
                res.Add(New Tok(TokKind.Str, sql.Substring(start, j - start)))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                ' A closing bracket doubled as ]] inside a bracketed name ends the identifier at
                ' the first ] here, while SQL Server reads ]] as one literal ] (and "" likewise
                ' inside a quoted name).
                j = sql.IndexOf(close, i + 1)
                j = If(j < 0, n, j + 1)
                res.Add(New Tok(TokKind.Ident, sql.Substring(i, j - i)))
            ElseIf c = "@"c Then
                j += 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c) : j += 1 : End While
                res.Add(New Tok(TokKind.Param, sql.Substring(i, j - i)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) Then
                    j += 1
                    If j < n AndAlso (sql(j) = "+"c OrElse sql(j) = "-"c) Then j += 1
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                End If
                res.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c) : j += 1 : End While
                res.Add(New Tok(TokKind.Word, sql.Substring(i, j - i)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                j = If(two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "||", i + 2, i + 1)
                res.Add(New Tok(TokKind.Sym, sql.Substring(i, j - i)))
            End If
            i = j
        End While
        Return res
    End Function

    ' Splits a batch into statements at ";" and where a new statement starts without one
    ' (T-SQL needs no separator: "INSERT ... VALUES (...) SELECT ...", "... SET NO_BROWSETABLE OFF").
    Public Function Split(sql As String) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        Dim first = "", prev = ""
        Dim sawValues = False, sawSet = False
        For Each t In Tokenize(sql)
            If t.Kind = TokKind.Space Then
                cur.Add(t)
                Continue For
            End If
            Dim w = If(t.Kind = TokKind.Word, t.Name, "")
            Dim startsNew = False
            If depth = 0 AndAlso t.Isym(";") Then
                startsNew = True
            ElseIf depth = 0 AndAlso first <> "" AndAlso w <> "" Then
                Select Case w
                    Case "SELECT"
                        startsNew = Not (prev = "UNION" OrElse prev = "ALL" OrElse prev = "EXCEPT" OrElse prev = "INTERSECT" OrElse
                            first = "CREATE" OrElse first = "ALTER" OrElse first = "WITH" OrElse (first = "INSERT" AndAlso Not sawValues))
                    Case "INSERT", "UPDATE", "DELETE"
                        startsNew = Not (prev = "ON" OrElse first = "CREATE" OrElse first = "ALTER")
                    Case "SET"
                        startsNew = Not ((first = "UPDATE" AndAlso Not sawSet) OrElse prev = "DELETE" OrElse prev = "UPDATE")
                    Case "CREATE", "ALTER", "DROP", "DECLARE", "USE", "PRINT", "IF", "EXEC", "EXECUTE", "TRUNCATE", "GO", "BEGIN", "COMMIT", "ROLLBACK"
                        startsNew = True
                End Select
            End If
            If startsNew Then
                If first <> "" Then res.Add(cur)
                cur = New List(Of Tok)
                first = "" : prev = "" : sawValues = False : sawSet = False
                If t.Isym(";") Then Continue For
            End If
            If t.Isym("(") Then depth += 1
            If t.Isym(")") Then depth -= 1
            If first = "" Then first = If(w <> "", w, "?")
            If w = "VALUES" Then sawValues = True
            If w = "SET" AndAlso depth = 0 Then sawSet = True
            prev = If(w <> "", w, t.Text)
            cur.Add(t)
        Next
        If first <> "" Then res.Add(cur)
        Return res
    End Function

    Private Function Sig(toks As List(Of Tok)) As List(Of Tok)
        Return toks.Where(Function(t) t.Kind <> TokKind.Space).ToList()
    End Function

    Public Function Translate(toks As List(Of Tok)) As Statement
        Dim s = Sig(toks)
        Dim st As New Statement With {.Verb = If(s.Count > 0, If(s(0).Name = "", s(0).Text, s(0).Name), "")}
        If st.Verb = "CREATE" AndAlso s.Count > 1 AndAlso s(1).Name = "TABLE" Then
            st.Sql = CreateTable(s)
            Return st
        End If
        Dim sb As New StringBuilder
        Dim limit As String = Nothing
        Dim last As Tok = Nothing
        Dim i = 0
        While i < s.Count
            Dim t = s(i)
            Dim nm = t.Name
            Dim nx As Tok = If(i + 1 < s.Count, s(i + 1), New Tok(TokKind.Space, ""))
            Dim pv = If(i > 0, s(i - 1).Name, "")
            If nm = "DBO" AndAlso nx.Isym(".") Then
                i += 2
                Continue While
            ElseIf nm = "TOP" AndAlso (pv = "SELECT" OrElse pv = "DISTINCT") Then
                If nx.Isym("(") Then
                    Dim k = i + 2
                    Dim inner As New List(Of Tok)
                    While k < s.Count AndAlso Not s(k).Isym(")") : inner.Add(s(k)) : k += 1 : End While
                    Dim sub1 = Translate(inner)
                    limit = sub1.Sql
                    st.Params.AddRange(sub1.Params)
                    i = k + 1
                Else
                    limit = nx.Text
                    If nx.Kind = TokKind.Param Then st.Params.Add(nx.Text)
                    i += 2
                End If
                Continue While
            ElseIf nm = "WITH" AndAlso nx.Isym("(") AndAlso i + 2 < s.Count AndAlso Hints.Contains(s(i + 2).Name) Then
                While i < s.Count AndAlso Not s(i).Isym(")") : i += 1 : End While
                i += 1
                Continue While
            ElseIf nm = "COLLATE" Then
                i += 2
                Continue While
            ElseIf nm = "CLUSTERED" OrElse nm = "NONCLUSTERED" Then
                i += 1
                Continue While
            End If
            Dim text = t.Text
            ' Only a + next to a string literal becomes concatenation; SQL Server also
            ' concatenates two text columns or parameters with +, which here stays + and SQLite
            ' evaluates as numeric addition.
            If t.Isym("+") AndAlso ((last IsNot Nothing AndAlso last.Kind = TokKind.Str) OrElse nx.Kind = TokKind.Str) Then
                text = "||"
            ElseIf t.Kind = TokKind.Word AndAlso nx.Isym("(") Then
                If nm = "ISNULL" Then text = "IFNULL"
                If nm = "SCOPE_IDENTITY" OrElse nm = "IDENT_CURRENT" Then text = "last_insert_rowid"
            ElseIf t.Kind = TokKind.Param Then
                Select Case t.Text.ToUpperInvariant()
                    Case "@@IDENTITY" : text = "last_insert_rowid()"
                    ' changes() counts only rows touched by the last INSERT, UPDATE or DELETE,
                    ' while SQL Server's @@ROWCOUNT also reflects the rows returned by the last
                    ' SELECT.
                    Case "@@ROWCOUNT" : text = "changes()"
                    Case Else
                        If Not st.Params.Contains(t.Text) Then st.Params.Add(t.Text)
                End Select
            End If
            If last IsNot Nothing AndAlso Not (t.Isym(",") OrElse t.Isym(".") OrElse t.Isym(")") OrElse t.Isym("(") OrElse
                                               last.Isym(".") OrElse last.Isym("(")) Then sb.Append(" ")
            sb.Append(text)
            last = t
            i += 1
        End While
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        st.Sql = sb.ToString()
        Return st
    End Function

    ' CREATE TABLE: keeps the T-SQL type names as SQLite's declared types (so result columns can be typed
    ' from them), turns IDENTITY into an AUTOINCREMENT rowid, compares text and Guid columns ignoring case
    ' and dates as dates (so '2000-01-01' equals '2000-01-01 00:00:00.000').
    Private Function CreateTable(s As List(Of Tok)) As String
        Dim i = 2
        Dim name = ""
        While i < s.Count AndAlso Not s(i).Isym("(")
            If Not (s(i).Name = "DBO" OrElse s(i).Isym(".")) Then name = s(i).Text
            i += 1
        End While
        ' Items of the column list, split at commas outside parentheses.
        Dim items As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For k = i + 1 To s.Count - 1
            If s(k).Isym("(") Then depth += 1
            If s(k).Isym(")") Then
                If depth = 0 Then Exit For
                depth -= 1
            End If
            If depth = 0 AndAlso s(k).Isym(",") Then
                items.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(s(k))
            End If
        Next
        If cur.Count > 0 Then items.Add(cur)

        ' The table's primary key and identity column.
        Dim pkCols As New List(Of String)
        Dim identity = ""
        For Each it In items
            Dim k = 0
            If it(0).Name = "CONSTRAINT" Then k = 2
            If k < it.Count AndAlso it(k).Name = "PRIMARY" Then
                pkCols.AddRange(it.Skip(k).SkipWhile(Function(t) Not t.Isym("(")).TakeWhile(Function(t) Not t.Isym(")")).
                                Where(Function(t) t.Kind = TokKind.Ident OrElse (t.Kind = TokKind.Word AndAlso t.Name <> "ASC" AndAlso t.Name <> "DESC")).
                                Select(Function(t) t.Name))
            ElseIf k = 0 Then
                If it.Any(Function(t) t.Name = "PRIMARY") Then pkCols.Add(it(0).Name)
                If it.Any(Function(t) t.Name = "IDENTITY") Then identity = it(0).Name
            End If
        Next

        Dim defs As New List(Of String)
        For Each it In items
            Dim k = 0
            If it(0).Name = "CONSTRAINT" Then k = 2
            Dim head = it(k).Name
            If head = "PRIMARY" OrElse head = "UNIQUE" Then
                Dim cols = String.Join(" ", it.Skip(k).SkipWhile(Function(t) Not t.Isym("(")).Skip(1).TakeWhile(Function(t) Not t.Isym(")")).Select(Function(t) t.Text))
                ' With an identity column the rowid becomes the key, so another primary key is kept as UNIQUE.
                If head = "PRIMARY" AndAlso identity <> "" Then
                    If Not (pkCols.Count = 1 AndAlso pkCols(0) = identity) Then defs.Add("UNIQUE (" & cols & ")")
                Else
                    defs.Add(If(head = "PRIMARY", "PRIMARY KEY", "UNIQUE") & " (" & cols & ")")
                End If
                Continue For
            End If
            ' Table-level FOREIGN KEY, CHECK and INDEX items are dropped, so these constraints and
            ' indexes do not exist in the SQLite table as they would on SQL Server.
            If k > 0 OrElse head = "FOREIGN" OrElse head = "CHECK" OrElse head = "INDEX" Then Continue For

            ' A column: name, type [(args)], then its options.
            Dim col = it(0).Text
            Dim typ = it(1).Name
            Dim args = ""
            k = 2
            If k < it.Count AndAlso it(k).Isym("(") Then
                While k + 1 < it.Count AndAlso Not it(k + 1).Isym(")")
                    k += 1
                    args &= If(it(k).Name = "MAX", "-1", it(k).Text)
                End While
                k += 2
            End If
            Dim isId = (it(0).Name = identity)
            Dim sb As New StringBuilder(col & " ")
            If isId Then
                sb.Append("INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                ' The length in the declared type is not enforced by SQLite, so a value longer
                ' than nvarchar(n) is stored whole where SQL Server would reject it.
                sb.Append(typ.ToLowerInvariant()).Append(If(args <> "", "(" & args & ")", ""))
            End If
            While k < it.Count
                Dim w = it(k).Name
                If w = "NOT" OrElse w = "NULL" Then
                    sb.Append(" ").Append(w)
                    k += 1
                ElseIf w = "DEFAULT" Then
                    ' The default expression: one token, a function call or a parenthesised group.
                    Dim e As New List(Of Tok) From {it(k + 1)}
                    k += 2
                    If e(0).Isym("(") OrElse (k < it.Count AndAlso it(k).Isym("(")) Then
                        Dim d = If(e(0).Isym("("), 1, 0)
                        While k < it.Count AndAlso Not (d = 0 AndAlso e.Count > 1 AndAlso e(e.Count - 1).Isym(")"))
                            If it(k).Isym("(") Then d += 1
                            If it(k).Isym(")") Then d -= 1
                            e.Add(it(k))
                            k += 1
                        End While
                    End If
                    sb.Append(" DEFAULT (").Append(Translate(e).Sql).Append(")")
                ElseIf w = "PRIMARY" Then
                    If Not isId Then sb.Append(If(identity <> "", " UNIQUE", " PRIMARY KEY"))
                    k += 2
                ElseIf w = "UNIQUE" Then
                    sb.Append(" UNIQUE")
                    k += 1
                ElseIf w = "IDENTITY" OrElse w = "CHECK" OrElse w = "REFERENCES" Then
                    ' Skips the keyword, a table name for REFERENCES, and its parenthesised part.
                    k += If(w = "REFERENCES", 2, 1)
                    While k < it.Count AndAlso (it(k).Isym(".") OrElse (it(k - 1).Isym(".")))
                        k += 1
                    End While
                    If k < it.Count AndAlso it(k).Isym("(") Then
                        Dim d = 0
                        Do
                            If it(k).Isym("(") Then d += 1
                            If it(k).Isym(")") Then d -= 1
                            k += 1
                        Loop While d > 0 AndAlso k < it.Count
                    End If
                ElseIf w = "ON" Then
                    ' ON DELETE / ON UPDATE actions of a reference.
                    k += 2
                    While k < it.Count AndAlso ({"CASCADE", "NO", "ACTION", "SET", "DEFAULT"}.Contains(it(k).Name) OrElse
                                                (it(k).Name = "NULL" AndAlso it(k - 1).Name = "SET"))
                        k += 1
                    End While
                ElseIf w = "COLLATE" OrElse w = "CONSTRAINT" Then
                    k += 2
                Else
                    k += 1
                End If
            End While
            If TextTypes.Contains(typ) Then sb.Append(" COLLATE NOCASE")
            If DateTypes.Contains(typ) Then sb.Append(" COLLATE DATETIME")
            defs.Add(sb.ToString())
        Next
        Return "CREATE TABLE " & name & " (" & String.Join(", ", defs) & ")"
    End Function

End Module
