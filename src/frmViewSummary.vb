' Shows a modal summary of a grid's current layout (visible columns, grouping, sort order, filter
' and view kind) as text labels, with buttons that open the matching editing dialogs. ShowDialog
' must be called first, because it stores the grid and view object that every label builder and
' handler reads. Each button hands the edit to the view object and then rebuilds only the label
' that edit can change. Loading a layout file rebuilds every label except the format one.
Imports Janus.Windows.GridEX
Imports System.IO
Namespace ContactNet
Public Class frmViewSummary

#Region " Fields "

  ''' <summary>
  ''' Grid whose settings are summarized. It is set by ShowDialog and is Nothing until then.
  ''' </summary>
  Private mGridEX As Janus.Windows.GridEX.GridEX
  ''' <summary>
  ''' Receives every edit request. The form changes the grid directly only when loading a layout
  ''' file.
  ''' </summary>
  Private mView As viewBaseArchivio

#End Region

#Region " Methods And Functions "

  Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
    MyBase.OnLoad(e)
    ' Registers the form with the main form's visual style manager so it takes the same styling.
    frmMain.VisualStyleManager1.AddControl(Me, True)
  End Sub

  ''' <summary>
  ''' Stores both references before filling the labels, since each Set…Label method reads mGridEX.
  ''' It returns the base modal result, shown as owned by parent.
  ''' </summary>
  Public Overloads Function ShowDialog(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal parent As System.Windows.Forms.Form, ByVal gridEXView As viewBaseArchivio) As System.Windows.Forms.DialogResult

    mGridEX = grid
    mView = gridEXView

    SetFieldsLabel()
    SetGroupByLabel()
    SetSortLabel()
    SetFormatLabel()
    SetFilterLabel()

    If grid.RootTable.CellLayoutMode = CellLayoutMode.OneCell Then
      btnFields.Enabled = False
    End If

    If mGridEX.View <> View.TableView Then
      btnGroupBy.Enabled = False
    End If

    Return MyBase.ShowDialog(parent)

  End Function

  Private Sub SetFieldsLabel()
    Dim s As New System.Text.StringBuilder
    Dim column As GridEXColumn = Nothing
    ' Walks display positions rather than collection order, so the label lists visible columns
    ' left to right. For example, visible columns at positions 0 and 2 give "A, C". Empty
    ' positions are skipped.
    For i As Integer = 0 To mGridEX.RootTable.Columns.Count - 1
      column = mGridEX.RootTable.Columns.GetColumnInPosition(i)
      If Not column Is Nothing AndAlso column.Visible Then
        If s.Length > 0 Then s.Append(", ")
        s.Append(GridUtil.GetColumnFriendlyName(column))
      End If
    Next
    lblFields.Text = s.ToString
    If mGridEX.RootTable.CellLayoutMode = CellLayoutMode.OneCell Then
      btnFields.Enabled = False
    End If
  End Sub

  Private Sub SetGroupByLabel()
    Dim s As New System.Text.StringBuilder
    If mGridEX.RootTable.Groups.Count = 0 Then
      lblGroupBy.Text = "None"
    Else
      ' Each group shows its column's friendly name, or its header caption when it has no column,
      ' followed by its direction, as in "Region (Ascending), Year (Descending)". Any order other
      ' than Ascending is written as Descending.
      For Each group As GridEXGroup In mGridEX.RootTable.Groups
        If s.Length > 0 Then s.Append(", ")
        If Not group.Column Is Nothing Then
          s.Append(GridUtil.GetColumnFriendlyName(group.Column))
        Else
          s.Append(group.HeaderCaption)
        End If
        If group.SortOrder = SortOrder.Ascending Then
          s.Append(" (Ascending)")
        Else
          s.Append(" (Descending)")
        End If
      Next
      lblGroupBy.Text = s.ToString
    End If
  End Sub

  Private Sub SetFilterLabel()
    ' "None" is shown only when no filter is applied.
    If mGridEX.RootTable.FilterApplied Is Nothing Then
      lblFilterBy.Text = "None"
    Else
      lblFilterBy.Text = mGridEX.RootTable.FilterApplied.ToString
    End If
  End Sub

  Private Sub SetSortLabel()
    Dim s As New System.Text.StringBuilder
    If mGridEX.RootTable.SortKeys.Count = 0 Then
      lblSort.Text = "None"
    Else
      ' Uses the same format as the group label, in the order the SortKeys collection holds the
      ' keys.
      For Each sortKey As GridEXSortKey In mGridEX.RootTable.SortKeys
        If s.Length > 0 Then s.Append(", ")
        s.Append(GridUtil.GetColumnFriendlyName(sortKey.Column))
        If sortKey.SortOrder = SortOrder.Ascending Then
          s.Append(" (Ascending)")
        Else
          s.Append(" (Descending)")
        End If
      Next
      lblSort.Text = s.ToString
    End If
  End Sub

  Private Sub SetFormatLabel()
    ' Only the view kind is reported, so the text does not depend on font or condition settings,
    ' and the format handlers leave it alone.
    If mGridEX.View = View.TableView Then
      lblFormat.Text = "Fonts and other Table View settings."
    Else
      lblFormat.Text = "Fonts and other Card View settings."
    End If
  End Sub

#End Region

#Region " Event Handlers "

  Private Sub btnFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFields.Click
    mView.ShowFieldsDialog()
    SetFieldsLabel()
  End Sub

  Private Sub btnGroupBy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupBy.Click
    mView.ShowGroupByDialog()
    SetGroupByLabel()
  End Sub

  Private Sub btnSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSort.Click
    mView.ShowSortDialog()
    SetSortLabel()
  End Sub

  Private Sub btnFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormat.Click
    mView.ShowFormatViewDialog()
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Me.Close()
  End Sub

  Private Sub btnAutoFormatting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoFormatting.Click
    mView.ShowFormatConditionsDialog()
  End Sub

  Private Sub btnFilterBy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterBy.Click
    mView.ShowFilterDialog()
    SetFilterLabel()
  End Sub

  Private Sub btLoadLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLoadLayout.Click
    ' Cancelling the file dialog leaves the grid and the labels untouched.
    Dim res As DialogResult = OpenFileDialog1.ShowDialog
    If res = DialogResult.OK Then
      Dim filename As String = OpenFileDialog1.FileName
      ' The Using block closes the file even if LoadLayoutFile throws. An exception still skips
      ' the label refresh below.
      Using filestream As New FileStream(filename, FileMode.Open)
        mGridEX.LoadLayoutFile(filestream)
      End Using
      SetFieldsLabel()
      SetGroupByLabel()
      SetSortLabel()
      SetFilterLabel()
    End If
  End Sub

#End Region

End Class
End Namespace
