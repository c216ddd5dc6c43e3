' Lists archive documents of type "VIS" and lets the user select several rows at once, so that the
' context-menu archive command can set every selected row to ARCHIVIATO and save each row through
' the table adapter.
Namespace ContactNet
Public Class viewArchivioDocumentiBol

    Public Overrides Sub LoadSettings()
        MyBase.LoadSettings()
        Me.GridEX1.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection

    End Sub

    Private Sub UiContextMenu1_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiContextMenu1.CommandClick
        Select Case e.Command.Key
            Case btArchivia.Key
                Me.archiviaBolle()
        End Select
    End Sub

    Public Sub archiviaBolle()
        For Each gridDoc As Janus.Windows.GridEX.GridEXSelectedItem In GridEX1.SelectedItems
            gridDoc.GetRow.BeginEdit()
            gridDoc.GetRow.Cells("Stato").Value = "ARCHIVIATO"
            ' Each row is written to the database by its NumeroDocumentoT, using the Stato value
            ' the previous line just set.
            DocumentoTTableAdapter1.UpdateStato(gridDoc.GetRow.Cells("Stato").Value, gridDoc.GetRow.Cells("NumeroDocumentoT").Value)
            gridDoc.GetRow.EndEdit()
        Next
    End Sub

    Public Overrides Sub start(ByVal params As System.Collections.Hashtable)
        MyBase.start(params)
        ' A missing or empty Stato parameter falls back to loading every VIS row.
        If Not (parametri Is Nothing) AndAlso (parametri("Stato") <> "") Then
            ArchivioDocumentiTableAdapter.FillByTipoAndNoStato(Me.ContactNetDS.ArchivioDocumenti, "VIS", parametri("Stato"))

        Else
            ArchivioDocumentiTableAdapter.FillByTipo(Me.ContactNetDS.ArchivioDocumenti, "VIS")

        End If

    End Sub
End Class
End Namespace
