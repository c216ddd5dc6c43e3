' Shows a modal dialog listing archived orders and returns the order numbers the user selects.
' selezionaOrdini shows the form and, on OK, returns ris, which btOKkClick fills from the
' numeroOrdineT cell of each selected grid row; otherwise it returns Nothing. Pressing OK with
' nothing selected shows a warning and keeps the dialog open.
Imports System.Data.SqlClient
Imports ContactNet.ContactNetDS
Namespace ContactNet
Public Class frmDialogSceltaOrdine
    ''' <summary>
    ''' Stays Nothing until OK succeeds with at least one selected order.
    ''' </summary>
    Private ris() As String
    Private Sub frmDialogSceltaOrdine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ArchivioOrdiniTableAdapter.FillByOrdineCampionario(Me.ContactNetDS.ArchivioOrdini)
    End Sub
    Public Function selezionaOrdini() As String()

        Me.ShowDialog()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            Return Me.ris
        Else
            Return Nothing
        End If
    End Function


    Public Overrides Sub btOKkClick()
        If GridEXOrdine.SelectedItems.Count > 0 Then
            ' Upper bound Count-1 gives exactly Count slots; for example, 3 selected rows fill
            ' indexes 0 to 2.
            ReDim ris(GridEXOrdine.SelectedItems.Count - 1)
            Dim i As Integer = 0
            For Each r As Janus.Windows.GridEX.GridEXSelectedItem In GridEXOrdine.SelectedItems
                ris(i) = CType(r.GetRow.Cells("numeroOrdineT").Value, String)
                i = i + 1
            Next
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            frmMsgBox.MostraMessaggio("Attenzione selezionare almeno un ordine", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End If

    End Sub
End Class
End Namespace
