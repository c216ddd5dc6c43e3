Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' One condition on a column's value that the shown rows must meet. OK sets it as the grid's
''' filter condition, or removes the filter when no field is chosen; Cancel leaves the filter.
''' </summary>
Public Class frmFilter

  Private mGridEX As Janus.Windows.GridEX.GridEX

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    cboColonna.Items.Add("(none)")
    For Each column As GridEXColumn In grid.RootTable.Columns
      cboColonna.Items.Add(column)
    Next
    For Each operatore As ConditionOperator In [Enum].GetValues(GetType(ConditionOperator))
      cboOperatore.Items.Add(operatore)
    Next
    cboColonna.SelectedIndex = 0
    cboOperatore.SelectedItem = ConditionOperator.Equal
    ' A single-column condition already in force is shown for editing.
    Dim condizione As GridEXFilterCondition = grid.RootTable.FilterCondition
    If Not condizione Is Nothing AndAlso Not condizione.Column Is Nothing Then
      cboColonna.SelectedItem = condizione.Column
      cboOperatore.SelectedItem = condizione.ConditionOperator
      txtValore.Text = Convert.ToString(condizione.Value1)
      txtValore2.Text = Convert.ToString(condizione.Value2)
    End If
    Return MyBase.ShowDialog(owner)
  End Function

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    If TypeOf cboColonna.SelectedItem Is GridEXColumn Then
      mGridEX.RootTable.FilterCondition = New GridEXFilterCondition(CType(cboColonna.SelectedItem, GridEXColumn), _
                                                                    CType(cboOperatore.SelectedItem, ConditionOperator), txtValore.Text, txtValore2.Text)
    Else
      mGridEX.RootTable.FilterCondition = Nothing
    End If
  End Sub

End Class
End Namespace
