Imports System.Data.SqlClient

Namespace ContactNet
    ''' <summary>
    ''' Orders: new numbers, delivery dates, header discounts and the saving of an order. All members
    ''' are shared.
    ''' </summary>
    Public Class OrdineManager

        ''' <summary>
        ''' Each order type has its own counter, keyed as "Ordini_" followed by the type ("XXX" for
        ''' orders, "MOD" for the model procedure).
        ''' </summary>
        Public Shared Function NuovoNumeroOrdine(ByVal tipo As String) As String
            Return ContatoreManager.GetContatore("Ordini_" & tipo)
        End Function

        ''' <summary>
        ''' The earliest delivery date allowed for an order of that date: the first delivery day
        ''' (the 1st, 15th or 20th of a month, as the delivery combos offer) after the order date.
        ''' For example, an order of 12 March gives 15 March, one of 25 March gives 1 April. The
        ''' season is taken for the callers; no rule of the program moves the date by season.
        ''' </summary>
        Public Shared Function ValidaDataConsegna(ByVal data As Date, ByVal stagione As String) As Date
            Dim giorno As Integer = data.Day
            If giorno < 15 Then
                Return New Date(data.Year, data.Month, 15)
            ElseIf giorno < 20 Then
                Return New Date(data.Year, data.Month, 20)
            End If
            Dim meseSuccessivo As Date = data.AddMonths(1)
            Return New Date(meseSuccessivo.Year, meseSuccessivo.Month, 1)
        End Function

        ''' <summary>
        ''' The four discounts (percentages) are applied one after the other, each on the value left
        ''' by the previous one: 100 with 10 and 5 gives 100 * 0.90 * 0.95 = 85.5.
        ''' </summary>
        Public Shared Function calcolaSconto(ByVal valore As Decimal, ByVal sconto1 As Decimal, ByVal sconto2 As Decimal, ByVal sconto3 As Decimal, ByVal sconto4 As Decimal) As Decimal
            Dim valoreNetto As Decimal = valore
            For Each sconto As Decimal In New Decimal() {sconto1, sconto2, sconto3, sconto4}
                valoreNetto -= valoreNetto * sconto / 100
            Next
            Return valoreNetto
        End Function

        ''' <summary>
        ''' Saves header, lines and size/colour lines in one transaction. Deleted rows go first,
        ''' children before parents; new and changed rows follow, parents before children. On error
        ''' everything is rolled back and the exception is passed on; the caller accepts the changes
        ''' only after a successful save.
        ''' </summary>
        Public Shared Sub salva(ByVal ordineT As ContactNetDS.OrdineTDataTable, ByVal ordineD As ContactNetDS.OrdineDDataTable, ByVal ordineDTagliaColore As ContactNetDS.OrdineD_TagliaColoreDataTable)
            Dim ordineTTA As New ContactNetDSTableAdapters.OrdineTTableAdapter
            Dim ordineDTA As New ContactNetDSTableAdapters.OrdineDTableAdapter
            Dim tagliaColoreTA As New ContactNetDSTableAdapters.OrdineD_TagliaColoreTableAdapter

            Dim tran As SqlTransaction = TableAdapterHelper.BeginTransaction(ordineTTA)
            Dim con As SqlConnection = tran.Connection
            Try
                TableAdapterHelper.SetTransaction(ordineDTA, tran)
                TableAdapterHelper.SetTransaction(tagliaColoreTA, tran)

                TableAdapterHelper.UpdateChanges(tagliaColoreTA, ordineDTagliaColore, DataRowState.Deleted)
                TableAdapterHelper.UpdateChanges(ordineDTA, ordineD, DataRowState.Deleted)
                TableAdapterHelper.UpdateChanges(ordineTTA, ordineT, DataRowState.Deleted)

                TableAdapterHelper.UpdateChanges(ordineTTA, ordineT, DataRowState.Added Or DataRowState.Modified)
                TableAdapterHelper.UpdateChanges(ordineDTA, ordineD, DataRowState.Added Or DataRowState.Modified)
                TableAdapterHelper.UpdateChanges(tagliaColoreTA, ordineDTagliaColore, DataRowState.Added Or DataRowState.Modified)

                tran.Commit()
            Catch ex As Exception
                tran.Rollback()
                Throw
            Finally
                con.Close()
            End Try
        End Sub

    End Class
End Namespace
