Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' Modeless list of the grid's hidden columns: Show (or a double-click) shows the selected one
''' again. The list is read again whenever the window is activated.
''' </summary>
Public Class frmFieldChooser

  Private mGridEX As Janus.Windows.GridEX.GridEX

  Public Overloads Sub Show(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window)
    mGridEX = grid
    caricaCampi()
    MyBase.Show(owner)
  End Sub

  Private Sub caricaCampi()
    lstCampi.Items.Clear()
    For Each column As GridEXColumn In mGridEX.RootTable.Columns
      If Not column.Visible Then lstCampi.Items.Add(column)
    Next
  End Sub

  Private Sub mostraCampo()
    If lstCampi.SelectedItem Is Nothing Then Exit Sub
    CType(lstCampi.SelectedItem, GridEXColumn).Visible = True
    lstCampi.Items.Remove(lstCampi.SelectedItem)
  End Sub

  Private Sub frmFieldChooser_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    caricaCampi()
  End Sub

  Private Sub btnMostra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMostra.Click
    mostraCampo()
  End Sub

  Private Sub lstCampi_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCampi.DoubleClick
    mostraCampo()
  End Sub

  Private Sub btnChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiudi.Click
    Me.Close()
  End Sub

End Class
End Namespace
