Imports System.Transactions
Namespace ContactNet.fendalia.common
''' <summary>
''' questa classe implementa alcune funzionalità di utilità
''' NOTE: provvisoria SOLO PER ESEMPI
''' </summary>
''' <remarks></remarks>
Public Class DbUtil
    ''' <summary>
    ''' The global identifier prints as Guid.Empty until the transaction has been promoted to a
    ''' distributed one.
    ''' </summary>
    Public Shared Sub PrintTransaction(ByVal transaction As Transaction)
        Console.WriteLine("Local Id = {0}", transaction.TransactionInformation.LocalIdentifier)
        Console.WriteLine("Global Id={0}", transaction.TransactionInformation.DistributedIdentifier)
    End Sub

    ''' <summary>
    ''' True only when an ambient transaction exists and carries a non-empty distributed identifier.
    ''' </summary>
    Public Shared Function IsInDistributedTransaction() As Boolean
        Return (Not Transaction.Current Is Nothing AndAlso _
                Transaction.Current.TransactionInformation.DistributedIdentifier <> Guid.Empty)
    End Function

    ''' <summary>
    ''' Only DBNull is replaced by defaultValue; Nothing and every other value pass through
    ''' unchanged.
    ''' </summary>
    Public Shared Function noNull(ByVal value As Object, _
        ByVal defaultValue As Object) As Object
        If IsDBNull(value) Then
            Return defaultValue
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Stamps audit columns before saving: Added rows get dtaIns and userIns, Modified rows get
    ''' dtaMod and userMod, other rows are untouched, using the name from frmMain.utenteCorrente;
    ''' the table must have all four columns.
    ''' </summary>
    Public Shared Sub setDataInsMod(ByVal table As DataTable)
        If table IsNot Nothing Then
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Added Then
                    row.Item("dtaIns") = Now
                    row.Item("userIns") = frmMain.utenteCorrente.Nome
                End If

                If row.RowState = DataRowState.Modified Then
                    row.Item("dtaMod") = Now
                    row.Item("userMod") = frmMain.utenteCorrente.Nome
                End If
            Next
        End If
    End Sub

End Class
End Namespace
