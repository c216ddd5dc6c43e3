' Looks up Anagrafica records through one table adapter that every call shares. It returns single
' rows by ID or by code, the customer list, and the rows linked to a given record through
' FillByIDSpedizione. Each call runs its own query and hands back a fresh table or row.
Imports System.Windows.Forms
Namespace ContactNet
    Public Class AnagraficaManager

        Private Shared anagraficaTA As New ContactNetDSTableAdapters.AnagraficaTableAdapter

        Public Shared Function getAnagraficaRowByID(id As Guid) As ContactNetDS.AnagraficaRow
            Dim tab As ContactNetDS.AnagraficaDataTable
            Dim row As ContactNetDS.AnagraficaRow = Nothing
            tab = anagraficaTA.GetDataByID(id)
            ' Zero matches and duplicate matches both leave row as Nothing, so callers must check
            ' for Nothing.
            If tab.Rows.Count = 1 Then
                row = CType(tab.Rows(0), ContactNetDS.AnagraficaRow)
            End If
            Return row
        End Function
        Public Shared Function getAnagraficaRowByCodice(ByVal codice As String) As ContactNetDS.AnagraficaRow
            Dim tab As ContactNetDS.AnagraficaDataTable
            Dim row As ContactNetDS.AnagraficaRow = Nothing
            tab = anagraficaTA.GetDataByCodice(codice)
            ' Same exactly-one rule as the ID lookup.
            If tab.Rows.Count = 1 Then
                row = CType(tab.Rows(0), ContactNetDS.AnagraficaRow)
            End If
            Return row
        End Function

        Public Shared Function getClienti() As DataTable
            Dim tab As New ContactNetDS.AnagraficaDataTable
            anagraficaTA.FillByCliente(tab)
            Return tab
        End Function

        Public Shared Function getSediAnagrafica(ByVal idAnagrafica As String) As DataTable
            Dim tab As New ContactNetDS.AnagraficaDataTable
            anagraficaTA.FillByIDSpedizione(tab, idAnagrafica)
            Return tab
        End Function

    End Class
End Namespace
