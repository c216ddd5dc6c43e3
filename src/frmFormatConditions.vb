Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' The grid's format conditions: each colours the rows whose column value meets it. Add and
''' Remove work on a copy of the list; OK puts the copy in the grid, Cancel leaves it.
''' </summary>
Public Class frmFormatConditions

  Private mGridEX As Janus.Windows.GridEX.GridEX
  ''' <summary>
  ''' Holds the conditions in the same order as the items of lstCondizioni, so index i of the list
  ''' box always describes condizioni(i); every add and remove touches both lists together to keep
  ''' that pairing.
  ''' </summary>
  Private condizioni As New List(Of GridEXFormatCondition)

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    For Each column As GridEXColumn In grid.RootTable.Columns
      cboColonna.Items.Add(column)
    Next
    For Each operatore As ConditionOperator In [Enum].GetValues(GetType(ConditionOperator))
      cboOperatore.Items.Add(operatore)
    Next
    If cboColonna.Items.Count > 0 Then cboColonna.SelectedIndex = 0
    cboOperatore.SelectedItem = ConditionOperator.Equal
    cboColore.SelectedIndex = 0
    ' The grid's existing conditions go through aggiungi, so they get a list entry and a matching
    ' slot in condizioni.
    For Each condizione As GridEXFormatCondition In grid.RootTable.FormatConditions
      aggiungi(condizione)
    Next
    Return MyBase.ShowDialog(owner)
  End Function

  Private Sub aggiungi(ByVal condizione As GridEXFormatCondition)
    condizioni.Add(condizione)
    Dim testo As String = ""
    ' A condition without a column starts its text with the operator, for example "Equal 5: Red";
    ' with a column the column's friendly name comes first.
    If Not condizione.Column Is Nothing Then testo = GridUtil.GetColumnFriendlyName(condizione.Column) & " "
    testo &= condizione.ConditionOperator.ToString & " " & Convert.ToString(condizione.Value1) & ": " & condizione.FormatStyle.BackColor.Name
    lstCondizioni.Items.Add(testo)
  End Sub

  Private Sub btnAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiungi.Click
    If Not TypeOf cboColonna.SelectedItem Is GridEXColumn Then Exit Sub
    ' The colour is read by name from the combo's text, so it must be a known colour name such as
    ' Red.
    Dim condizione As New GridEXFormatCondition(CType(cboColonna.SelectedItem, GridEXColumn), CType(cboOperatore.SelectedItem, ConditionOperator), txtValore.Text)
    condizione.FormatStyle.BackColor = Color.FromName(cboColore.Text)
    aggiungi(condizione)
  End Sub

  Private Sub btnRimuovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRimuovi.Click
    ' The list box index doubles as the position in condizioni because of the pairing kept by
    ' aggiungi.
    Dim i As Integer = lstCondizioni.SelectedIndex
    If i < 0 Then Exit Sub
    condizioni.RemoveAt(i)
    lstCondizioni.Items.RemoveAt(i)
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    ' The grid's conditions are cleared and rebuilt in list order.
    mGridEX.RootTable.FormatConditions.Clear()
    For Each condizione As GridEXFormatCondition In condizioni
      mGridEX.RootTable.FormatConditions.Add(condizione)
    Next
  End Sub

End Class
End Namespace
