Imports Janus.Windows.GridEX
Namespace ContactNet
''' <summary>
''' Up to three group columns of the grid, each ascending or descending: the sort dialog working
''' on the grid's groups. OK replaces the grid's groups with the chosen ones; Cancel leaves them
''' as they were.
''' </summary>
Public Class frmGroupBy

  Protected Overrides Function chiavi() As Object
    Return mGridEX.RootTable.Groups
  End Function

  Protected Overrides Function nuovaChiave(ByVal colonna As GridEXColumn, ByVal ordine As SortOrder) As Object
    Return New GridEXGroup(colonna, ordine)
  End Function

End Class
End Namespace
