Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' Up to three sort keys of the grid, each ascending or descending. OK replaces the grid's sort
''' keys with the chosen ones; Cancel leaves them as they were.
''' </summary>
Public Class frmSort

  Protected mGridEX As Janus.Windows.GridEX.GridEX

  ''' <summary>The grid's list this dialog edits: its sort keys (frmGroupBy: its groups).</summary>
  Protected Overridable Function chiavi() As Object
    Return mGridEX.RootTable.SortKeys
  End Function

  Protected Overridable Function nuovaChiave(ByVal colonna As GridEXColumn, ByVal ordine As SortOrder) As Object
    Return New GridEXSortKey(colonna, ordine)
  End Function

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    Dim elenco As Object = chiavi()
    Dim colonne() As ComboBox = {cboColonna1, cboColonna2, cboColonna3}
    Dim ordini() As ComboBox = {cboOrdine1, cboOrdine2, cboOrdine3}
    For i As Integer = 0 To colonne.Length - 1
      colonne(i).Items.Add("(none)")
      For Each column As GridEXColumn In grid.RootTable.Columns
        colonne(i).Items.Add(column)
      Next
      colonne(i).SelectedIndex = 0
      ordini(i).SelectedIndex = 0
      If i < elenco.Count Then
        colonne(i).SelectedItem = elenco(i).Column
        If elenco(i).SortOrder <> SortOrder.Ascending Then ordini(i).SelectedIndex = 1
      End If
    Next
    Return MyBase.ShowDialog(owner)
  End Function

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Dim colonne() As ComboBox = {cboColonna1, cboColonna2, cboColonna3}
    Dim ordini() As ComboBox = {cboOrdine1, cboOrdine2, cboOrdine3}
    Dim elenco As Object = chiavi()
    elenco.Clear()
    For i As Integer = 0 To colonne.Length - 1
      If TypeOf colonne(i).SelectedItem Is GridEXColumn Then
        Dim ordine As SortOrder = SortOrder.Ascending
        If ordini(i).SelectedIndex = 1 Then ordine = SortOrder.Descending
        elenco.Add(nuovaChiave(CType(colonne(i).SelectedItem, GridEXColumn), ordine))
      End If
    Next
  End Sub

End Class
End Namespace
