Imports System.Reflection

Namespace ContactNet.Tests
    ''' <summary>
    ''' What the tests share: the SQL Server stand-in that the program talks to, rows seeded through
    ''' parameters @p0, @p1, …, keys no other test uses, and the views' Friend designer fields.
    ''' </summary>
    Friend Module Db

        Friend Const Connessione As String = "Data Source=127.0.0.1,1433;Initial Catalog=ContactNet;User ID=contactnet;Password=contactnet"

        Friend Function Esegui(ByVal sql As String, ByVal ParamArray valori() As Object) As Object
            Using con As New SqlConnection(Connessione), cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To valori.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, valori(i))
                Next
                con.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Friend Function Chiave() As String
            Return "T" & Guid.NewGuid.ToString("N").Substring(0, 12)
        End Function

        Friend Function Membro(ByVal oggetto As Object, ByVal nome As String) As Object
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
            Dim p As PropertyInfo = oggetto.GetType.GetProperty(nome, flags)
            If p IsNot Nothing Then Return p.GetValue(oggetto, Nothing)
            Return oggetto.GetType.GetField(nome, flags).GetValue(oggetto)
        End Function

    End Module
End Namespace
