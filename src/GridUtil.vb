' Helpers for Janus GridEX grids: finding the value a filter compares a column with, turning a
' column into a combo fed by Desvar rows for a key, choosing a display name for a column, and
' making group names unique by appending a number. All members are shared and keep no state
' between calls.
Imports Janus.Windows.GridEX

Namespace ContactNet
Public Class GridUtil

    ''' <summary>
    ''' The value a grid filter compares the column with (searched through the filter's nested
    ''' conditions); "" when the column is not filtered.
    ''' </summary>
    Public Shared Function valoreFiltro(ByVal filtro As GridEXFilterCondition, ByVal colonna As String) As String
        If filtro Is Nothing Then
            Return ""
        End If
        ' Column keys match case-insensitively; a condition's own column is checked before its
        ' nested conditions, so the search is depth-first and the first non-empty value wins.
        If Not filtro.Column Is Nothing AndAlso String.Compare(filtro.Column.Key, colonna, True) = 0 Then
            Return Convert.ToString(filtro.Value1)
        End If
        For Each condizione As GridEXFilterCondition In filtro.Conditions
            Dim valore As String = valoreFiltro(condizione, colonna)
            ' A match whose Value1 converts to "" counts as no match, so the search goes on.
            If valore <> "" Then
                Return valore
            End If
        Next
        Return ""
    End Function

    Public Shared Sub fillCombo(ByVal gridEx As Janus.Windows.GridEX.GridEX, _
                                      ByVal colonna As String, ByVal chiave As String)
        Dim dtt As ContactNetDS.DesvarDataTable

        Dim da As New ContactNet.ContactNetDSTableAdapters.DesvarTableAdapter
        dtt = da.GetDataByChiave(chiave)

        ' With no rows for the key the column is left unchanged and keeps its current edit type.
        If dtt.Rows.Count > 0 Then
            Dim colStatoRIC As Janus.Windows.GridEX.GridEXColumn = gridEx.RootTable.Columns(colonna)
            colStatoRIC.HasValueList = True
            With colStatoRIC.ValueList
                ' Each row's tag value is paired with its descrizione text in the column's value
                ' list.
                .PopulateValueList(dtt.DefaultView, "tag", "descrizione")
            End With
            colStatoRIC.EditType = Janus.Windows.GridEX.EditType.Combo
            colStatoRIC.DefaultGroupInterval = Janus.Windows.GridEX.GroupInterval.Text
        End If
    End Sub

    ''' <summary>
    ''' An empty caption falls back to the Tag, then to the Key; a Tag that converts to "" is still
    ''' returned.
    ''' </summary>
    Public Shared Function GetColumnFriendlyName(ByVal column As GridEXColumn) As String
        If column.Caption.Length = 0 Then
            If column.Tag IsNot Nothing Then
                Return Convert.ToString(column.Tag)
            Else
                Return column.Key
            End If
        Else
            Return column.Caption
        End If
    End Function
    ''' <summary>
    ''' Tries objName followed by index, then index+1 and so on until no group key matches
    ''' case-insensitively; for example, groups "Group1" and "group2" with objName "Group" and index
    ''' 1 give "Group3".
    ''' </summary>
    Public Shared Function GetCustomGroupName(ByVal groupRows As ICollection, ByVal objName As String, ByVal index As Integer) As String
        Dim newName As String = objName & index
        Dim group As Janus.Windows.GridEX.GridEXCustomGroup
        For Each group In groupRows
            If String.Compare(group.Key, newName, True) = 0 Then
                Return GetCustomGroupName(groupRows, objName, index + 1)
            End If
        Next
        Return newName
    End Function

    ''' <summary>
    ''' Same search as GetCustomGroupName, but it compares against each group row's caption.
    ''' </summary>
    Public Shared Function GetCustomGroupRowName(ByVal groupRows As ICollection, ByVal objName As String, ByVal index As Integer) As String
        Dim newName As String = objName & index
        Dim group As Janus.Windows.GridEX.GridEXCustomGroupRow
        For Each group In groupRows
            If String.Compare(group.GroupCaption, newName, True) = 0 Then
                Return GetCustomGroupRowName(groupRows, objName, index + 1)
            End If
        Next
        Return newName
    End Function

End Class
End Namespace
