Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' The grid's font and table view settings (Group By box, filter row). OK applies them to the
''' grid; Cancel leaves it as it was.
''' </summary>
Public Class frmFormatView

  Private mGridEX As Janus.Windows.GridEX.GridEX

  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
    mGridEX = grid
    For Each famiglia As FontFamily In FontFamily.Families
      cboCarattere.Items.Add(famiglia.Name)
    Next
    cboCarattere.Text = grid.Font.Name
    numDimensione.Value = CDec(grid.Font.Size)
    chkGroupByBox.Checked = grid.GroupByBoxVisible
    chkFiltro.Checked = grid.FilterMode <> FilterMode.None
    Return MyBase.ShowDialog(owner)
  End Function

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    mGridEX.Font = New Font(cboCarattere.Text, CSng(numDimensione.Value), mGridEX.Font.Style)
    mGridEX.GroupByBoxVisible = chkGroupByBox.Checked
    If chkFiltro.Checked Then
      mGridEX.FilterMode = FilterMode.Automatic
    Else
      mGridEX.FilterMode = FilterMode.None
    End If
  End Sub

End Class
End Namespace
