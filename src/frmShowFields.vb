Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' The grid's columns in display order, ticked when shown. OK shows the ticked columns, hides the
''' others and puts all of them in the listed order; Cancel leaves the grid as it was.
''' </summary>
Public Class frmShowFields

  Private mGridEX As Janus.Windows.GridEX.GridEX

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    Dim column As GridEXColumn
    For i As Integer = 0 To grid.RootTable.Columns.Count - 1
      column = grid.RootTable.Columns.GetColumnInPosition(i)
      If Not column Is Nothing Then
        lstCampi.Items.Add(column, column.Visible)
      End If
    Next
    Return MyBase.ShowDialog(owner)
  End Function

  ''' <summary>
  ''' Moves the selected field one place up (-1) or down (+1), keeping its tick.
  ''' </summary>
  Private Sub sposta(ByVal passo As Integer)
    Dim i As Integer = lstCampi.SelectedIndex
    If i < 0 OrElse i + passo < 0 OrElse i + passo >= lstCampi.Items.Count Then Exit Sub
    Dim item As Object = lstCampi.Items(i)
    Dim visibile As Boolean = lstCampi.GetItemChecked(i)
    lstCampi.Items.RemoveAt(i)
    lstCampi.Items.Insert(i + passo, item)
    lstCampi.SetItemChecked(i + passo, visibile)
    lstCampi.SelectedIndex = i + passo
  End Sub

  Private Sub btnSu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSu.Click
    sposta(-1)
  End Sub

  Private Sub btnGiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGiu.Click
    sposta(1)
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    For i As Integer = 0 To lstCampi.Items.Count - 1
      Dim column As GridEXColumn = CType(lstCampi.Items(i), GridEXColumn)
      column.Position = i
      column.Visible = lstCampi.GetItemChecked(i)
    Next
  End Sub

End Class
End Namespace
