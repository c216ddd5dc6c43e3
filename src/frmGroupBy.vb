Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' Up to three group columns of the grid, each ascending or descending. OK replaces the grid's
''' groups with the chosen ones; Cancel leaves them as they were.
''' </summary>
Public Class frmGroupBy

  Private mGridEX As Janus.Windows.GridEX.GridEX

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    Dim colonne() As ComboBox = {cboColonna1, cboColonna2, cboColonna3}
    Dim ordini() As ComboBox = {cboOrdine1, cboOrdine2, cboOrdine3}
    For i As Integer = 0 To colonne.Length - 1
      colonne(i).Items.Add("(none)")
      For Each column As GridEXColumn In grid.RootTable.Columns
        colonne(i).Items.Add(column)
      Next
      colonne(i).SelectedIndex = 0
      ordini(i).SelectedIndex = 0
      If i < grid.RootTable.Groups.Count Then
        colonne(i).SelectedItem = grid.RootTable.Groups(i).Column
        If grid.RootTable.Groups(i).SortOrder <> SortOrder.Ascending Then ordini(i).SelectedIndex = 1
      End If
    Next
    Return MyBase.ShowDialog(owner)
  End Function

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Dim colonne() As ComboBox = {cboColonna1, cboColonna2, cboColonna3}
    Dim ordini() As ComboBox = {cboOrdine1, cboOrdine2, cboOrdine3}
    mGridEX.RootTable.Groups.Clear()
    For i As Integer = 0 To colonne.Length - 1
      If TypeOf colonne(i).SelectedItem Is GridEXColumn Then
        Dim ordine As SortOrder = SortOrder.Ascending
        If ordini(i).SelectedIndex = 1 Then ordine = SortOrder.Descending
        mGridEX.RootTable.Groups.Add(New GridEXGroup(CType(colonne(i).SelectedItem, GridEXColumn), ordine))
      End If
    Next
  End Sub

End Class
End Namespace
