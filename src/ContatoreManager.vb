' Produces the next formatted number for a counter type stored in the Contatore table, reading and
' advancing it inside one serializable transaction.
Imports System.Data.SqlClient
Namespace ContactNet
    Public Class ContatoreManager
        Dim contatore_TA As New ContactNetDSTableAdapters.ContatoreTableAdapter

        Public Shared Function GetContatore(ByVal Tipo As String) As String
            Dim con As New SqlConnection(My.Settings.ContactNet_ConnectionString)
            Dim tran As SqlClient.SqlTransaction = Nothing
            Dim cmd As New SqlClient.SqlCommand
            Dim reader As SqlDataReader
            Dim Anno As String
            Dim Cont As String = ""

            Try
                con.Open()
                tran = con.BeginTransaction(IsolationLevel.Serializable)

                cmd.Connection = con
                cmd.Transaction = tran

                ' The year comes from the database server clock, not the client.
                cmd.CommandText = "SELECT YEAR(GETDATE()) as Anno, * FROM Contatore WHERE Tipo = @Tipo"
                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add(New SqlParameter("@tipo", SqlDbType.NVarChar))
                cmd.Parameters("@tipo").Value = Tipo

                reader = cmd.ExecuteReader()
                If (reader.Read()) Then
                    Anno = CStr(reader.Item("Anno"))
                    ' YYYY is replaced before YY so the four-digit token is not split. For
                    ' example, Prefisso "N-YY-" with contatore 42 and Formato "00000" yields "N-",
                    ' then the year's last two digits, then "-00042".
                    Cont = Replace(Replace(CStr(reader.Item("Prefisso")), "YYYY", Anno), "YY", Right(Anno, 2)) & Format(reader.Item("contatore"), CStr(reader.Item("Formato")))
                End If
                reader.Close()

                ' The value read above is the one returned; this advances the stored counter by
                ' the row's own Incremento for the next caller, and runs even when no row matched
                ' and Cont stayed empty.
                cmd.CommandText = "UPDATE Contatore SET Contatore=Contatore+Incremento WHERE Tipo=@Tipo"
                cmd.Parameters("@Tipo").Value = Tipo
                cmd.ExecuteNonQuery()

                tran.Commit()

            Catch ex As Exception
                If tran IsNot Nothing Then tran.Rollback()
                Throw ex
            Finally
                con.Close()
            End Try
            Return Cont
        End Function
    End Class
End Namespace
