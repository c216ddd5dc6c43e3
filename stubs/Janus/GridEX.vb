' Stand-in for the Janus grid controls (GridEX), written from this program's callers.
'
' The grid shows the items of its DataSource/DataMember (BindingSource, DataTable, DataView,
' DataSet + member) in a DataGridView it hosts, through its own row list: records filtered by
' RootTable.FilterCondition and the filter row, ordered by RootTable.Groups then SortKeys, with a
' caption row above each group. Columns come from the bound fields (key = field name, lookups
' ignore case). The current record follows the source's CurrencyManager both ways.
'
' Members meant for the grid customisation dialogs (field chooser, show fields, sort, group by,
' filter, format conditions):
'   RootTable.Columns: Count, For Each, Item(key), GetColumnInPosition(i); column Caption, Visible,
'     Width, Position (display order, settable)
'   RootTable.SortKeys: Add(New GridEXSortKey(column, SortOrder.Ascending)), Remove, Clear
'   RootTable.Groups: Add(New GridEXGroup(column)), Remove, Clear; GroupByBoxVisible
'   RootTable.FilterCondition = New GridEXFilterCondition(column, ConditionOperator.Equal, value)
'     (combine with AddCondition(LogicalOperator.And/Or, condition); Nothing removes it);
'     FilterMode (filter row), DefaultFilterRowComparison; RootTable.FilterApplied shows the filter
'   RootTable.FormatConditions.Add(fc) with fc = New GridEXFormatCondition(column,
'     ConditionOperator.Equal, value) and fc.FormatStyle.BackColor/ForeColor/FontBold/FontItalic
'   FormatStyles(key); SaveLayoutFile/LoadLayoutFile(Stream) keep all of the above.
' Every change to these collections shows the rows again.
Imports System.Globalization
Imports System.IO
Imports System.Xml

Namespace Janus.Windows.GridEX

    Public Class GridEX
        Inherits UserControl
        Implements ISupportInitialize

        Private Shared ReadOnly FilterRowTag As New Object()

        Private WithEvents mView As GridEXView
        Private ReadOnly mGroupByBox As Label
        Private ReadOnly mTable As GridEXTable
        Private ReadOnly mFormatStyles As New GridEXFormatStyleCollection()
        Private ReadOnly mLayouts As GridEXLayoutCollection
        Private mCurrentLayout As GridEXLayout
        Private mDesignTimeLayout As GridEXLayout

        Private mDataSource As Object
        Private mDataMember As String = ""
        Private WithEvents mManager As CurrencyManager
        Private mList As IList
        Private mBindingList As IBindingList
        Private ReadOnly mOwnContext As New BindingContext()

        Private mRows As New List(Of GridEXRow)
        Private ReadOnly mFilterTexts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private mCurrent As GridEXRow
        Private mNewRow As GridEXRow
        ''' <summary>Set while Mono ends the edit that started mNewRow: its passing move onto the next new-record row commits nothing.</summary>
        Private mNewRowEditEnding As Boolean

        Private mInit As Integer
        Private mFilling As Integer
        Private mWriting As Integer
        Private mInEvent As Integer
        Private mSuspend As Integer
        Private mAdding As Boolean
        Private mSyncing As Boolean
        Private mRefreshPending As Boolean

        Private mAllowEdit As InheritableBoolean = InheritableBoolean.Default
        Private mAllowAddNew As InheritableBoolean = InheritableBoolean.Default
        Private mAllowDelete As InheritableBoolean = InheritableBoolean.Default
        Private mFilterMode As FilterMode = FilterMode.None
        Private mSelectionMode As SelectionMode = SelectionMode.SingleSelection
        Private mRowHeaders As InheritableBoolean = InheritableBoolean.Default
        Private mGroupByBoxVisible As Boolean = True
        ''' <summary>An edit started by a mouse press waits one double-click time, so a double-click still raises DoubleClick.</summary>
        Private WithEvents mEditTimer As New System.Windows.Forms.Timer
        Private mEditByTimer As Boolean
        Private mViewHeight As Integer

        Public Event CellUpdated As EventHandler(Of ColumnActionEventArgs)
        Public Event RecordAdded As EventHandler
        Public Event DeletingRecord As EventHandler(Of RowActionCancelEventArgs)
        Public Event RecordsDeleted As EventHandler
        Public Event SelectionChanged As EventHandler
        Public Event FilterApplied As EventHandler

        Public Sub New()
            mTable = New GridEXTable(Me)
            mLayouts = New GridEXLayoutCollection(Me)
            mView = New GridEXView()
            mView.Dock = DockStyle.Fill
            mView.AllowUserToAddRows = False
            mView.AllowUserToDeleteRows = False
            mView.AllowUserToOrderColumns = True
            mView.AllowUserToResizeRows = False
            mView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            mView.MultiSelect = False
            mView.RowHeadersVisible = False
            mView.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            mView.BackgroundColor = SystemColors.Window
            mView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            mGroupByBox = New Label()
            mGroupByBox.Dock = DockStyle.Top
            mGroupByBox.Height = 24
            mGroupByBox.TextAlign = ContentAlignment.MiddleLeft
            mGroupByBox.BackColor = SystemColors.ControlDark
            mGroupByBox.ForeColor = SystemColors.ControlLightLight
            Controls.Add(mView)
            Controls.Add(mGroupByBox)
            UpdateGroupByBox()
        End Sub

#Region " Binding "

        Public Property DataSource() As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                SetDataBinding(value, mDataMember)
            End Set
        End Property

        Public Property DataMember() As String
            Get
                Return mDataMember
            End Get
            Set(ByVal value As String)
                SetDataBinding(mDataSource, value)
            End Set
        End Property

        Friend Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            mDataSource = dataSource
            mDataMember = If(dataMember, "")
            If mInit = 0 Then Bind(False)
        End Sub

        ''' <summary>Builds the columns again from the bound fields, dropping all column settings.</summary>
        Public Sub RetrieveStructure()
            Bind(True)
        End Sub

        Private Sub Bind(ByVal rebuildColumns As Boolean)
            If mBindingList IsNot Nothing Then RemoveHandler mBindingList.ListChanged, AddressOf List_Changed
            mBindingList = Nothing
            mManager = Nothing
            mList = Nothing
            mNewRow = Nothing
            If mDataSource IsNot Nothing Then
                Dim cmp As ICurrencyManagerProvider = TryCast(mDataSource, ICurrencyManagerProvider)
                If cmp IsNot Nothing AndAlso mDataMember.Length = 0 Then
                    mManager = cmp.CurrencyManager
                Else
                    mManager = TryCast(mOwnContext(mDataSource, mDataMember), CurrencyManager)
                End If
                If mManager IsNot Nothing Then
                    mList = mManager.List
                    mBindingList = TryCast(mList, IBindingList)
                    If mBindingList IsNot Nothing Then AddHandler mBindingList.ListChanged, AddressOf List_Changed
                End If
            End If
            SyncColumns(rebuildColumns)
            RefreshRows(False)
        End Sub

        Private Function ItemProperties() As PropertyDescriptorCollection
            If mManager Is Nothing Then Return New PropertyDescriptorCollection(New PropertyDescriptor() {})
            Return mManager.GetItemProperties()
        End Function

        ''' <summary>
        ''' Makes the columns match the bound fields. Columns whose field is still there keep their
        ''' settings unless rebuild is True.
        ''' </summary>
        Private Sub SyncColumns(ByVal rebuild As Boolean)
            mSuspend += 1
            Try
                SyncColumnsCore(rebuild)
            Finally
                mSuspend -= 1
            End Try
        End Sub

        Private Sub SyncColumnsCore(ByVal rebuild As Boolean)
            Dim props As PropertyDescriptorCollection = ItemProperties()
            Dim same As Boolean = Not rebuild AndAlso props.Count = mTable.Columns.Count
            If same Then
                For i As Integer = 0 To props.Count - 1
                    If Not String.Equals(props(i).Name, mTable.Columns(i).Key, StringComparison.Ordinal) Then
                        same = False
                        Exit For
                    End If
                Next
            End If
            If same Then
                For i As Integer = 0 To props.Count - 1
                    mTable.Columns(i).Descriptor = props(i)
                Next
                Return
            End If
            Dim old As New Dictionary(Of String, GridEXColumn)(StringComparer.Ordinal)
            If Not rebuild Then
                For Each c As GridEXColumn In mTable.Columns
                    old(c.Key) = c
                Next
            End If
            mTable.Columns.Clear()
            For Each p As PropertyDescriptor In props
                Dim c As GridEXColumn = Nothing
                If old.TryGetValue(p.Name, c) Then
                    c.Descriptor = p
                Else
                    c = New GridEXColumn(mTable, p)
                End If
                mTable.Columns.Add(c)
            Next
            ' Sort keys, groups and conditions on fields that are gone are dropped.
            For i As Integer = mTable.SortKeys.Count - 1 To 0 Step -1
                If Not IsOwnColumn(mTable.SortKeys(i).Column) Then mTable.SortKeys.RemoveAt(i)
            Next
            For i As Integer = mTable.Groups.Count - 1 To 0 Step -1
                If Not IsOwnColumn(mTable.Groups(i).Column) Then mTable.Groups.RemoveAt(i)
            Next
            For i As Integer = mTable.FormatConditions.Count - 1 To 0 Step -1
                If Not IsOwnColumn(mTable.FormatConditions(i).Column) Then mTable.FormatConditions.RemoveAt(i)
            Next
            Dim fc As GridEXFilterCondition = mTable.FilterCondition
            If fc IsNot Nothing AndAlso Not ConditionColumnsOwn(fc) Then mTable.FilterCondition = Nothing
            For Each k As String In New List(Of String)(mFilterTexts.Keys)
                If mTable.Columns(k) Is Nothing Then mFilterTexts.Remove(k)
            Next
            BuildViewColumns()
        End Sub

        Private Function IsOwnColumn(ByVal c As GridEXColumn) As Boolean
            Return c IsNot Nothing AndAlso mTable.Columns(c.Key) Is c
        End Function

        Private Function ConditionColumnsOwn(ByVal fc As GridEXFilterCondition) As Boolean
            If fc.Column IsNot Nothing AndAlso Not IsOwnColumn(fc.Column) Then Return False
            For Each c As GridEXFilterCondition In fc.Conditions
                If Not ConditionColumnsOwn(c) Then Return False
            Next
            Return True
        End Function

        Private Sub List_Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If mWriting > 0 Then Return
                    If e.NewIndex >= 0 AndAlso e.NewIndex < mList.Count Then
                        Dim item As Object = mList(e.NewIndex)
                        For Each r As GridEXRow In mRows
                            If r.DataRow Is item Then RefreshRowDisplay(r)
                        Next
                    End If
                    Return
                Case ListChangedType.ItemAdded
                    If mAdding Then Return
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted, ListChangedType.Reset
                    If mInit = 0 Then SyncColumns(False)
            End Select
            RequestRefresh()
        End Sub

        Private Sub mManager_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mManager.PositionChanged
            If mSyncing OrElse mFilling > 0 Then Return
            SelectItem(CurrentItem(), False)
        End Sub

        Private Function CurrentItem() As Object
            If mManager Is Nothing OrElse mManager.Position < 0 OrElse mManager.Position >= mManager.Count Then Return Nothing
            Return mManager.Current
        End Function

#End Region

#Region " Rows "

        Private Sub RequestRefresh()
            If mInit > 0 OrElse mSuspend > 0 Then Return
            If mInEvent > 0 AndAlso IsHandleCreated Then
                If Not mRefreshPending Then
                    mRefreshPending = True
                    BeginInvoke(New MethodInvoker(AddressOf PendingRefresh))
                End If
            Else
                RefreshRows(False)
            End If
        End Sub

        Private Sub PendingRefresh()
            If mRefreshPending Then RefreshRows(False)
        End Sub

        Private Sub RefreshRows(ByVal moveCurrent As Boolean)
            mRefreshPending = False
            If mInit > 0 OrElse mSuspend > 0 Then Return
            Dim keep As Object = CurrentItem()
            mRows = BuildRows()
            FillView()
            SelectItem(keep, moveCurrent)
        End Sub

        Private Function BuildRows() As List(Of GridEXRow)
            Dim data As New List(Of GridEXRow)
            If mList IsNot Nothing Then
                Dim filters As List(Of GridEXFilterCondition) = FilterRowConditions()
                For i As Integer = 0 To mList.Count - 1
                    Dim r As New GridEXRow(Me, mList(i), RowType.Record)
                    Dim ok As Boolean = True
                    Try
                        If mTable.FilterCondition IsNot Nothing Then ok = mTable.FilterCondition.Evaluate(r)
                        For Each fc As GridEXFilterCondition In filters
                            If Not ok Then Exit For
                            ok = fc.Evaluate(r)
                        Next
                    Catch ex As DeletedRowInaccessibleException
                        ok = False
                    End Try
                    If ok Then data.Add(r)
                Next
            End If

            Dim keys As New List(Of GridEXSortKey)
            For Each g As GridEXGroup In mTable.Groups
                If g.Column IsNot Nothing Then keys.Add(New GridEXSortKey(g.Column, g.SortOrder))
            Next
            For Each k As GridEXSortKey In mTable.SortKeys
                If k.Column IsNot Nothing Then keys.Add(k)
            Next
            If keys.Count > 0 Then
                Dim arr As GridEXRow() = data.ToArray()
                Dim order(arr.Length - 1) As Integer
                For i As Integer = 0 To arr.Length - 1
                    order(i) = i
                Next
                Dim values(arr.Length - 1)() As Object
                For i As Integer = 0 To arr.Length - 1
                    Dim v(keys.Count - 1) As Object
                    For j As Integer = 0 To keys.Count - 1
                        v(j) = keys(j).Column.GetValue(arr(i).DataRow)
                    Next
                    values(i) = v
                Next
                Array.Sort(order, Function(a As Integer, b As Integer) As Integer
                                      For j As Integer = 0 To keys.Count - 1
                                          Dim c As Integer = ConditionMatch.CompareValues(values(a)(j), values(b)(j))
                                          If c <> 0 Then Return If(keys(j).SortOrder = SortOrder.Descending, -c, c)
                                      Next
                                      Return a.CompareTo(b)
                                  End Function)
                data = New List(Of GridEXRow)
                For Each i As Integer In order
                    data.Add(arr(i))
                Next
            End If

            Dim groups As New List(Of GridEXGroup)
            For Each g As GridEXGroup In mTable.Groups
                If g.Column IsNot Nothing Then groups.Add(g)
            Next
            If groups.Count = 0 Then Return data

            Dim result As New List(Of GridEXRow)
            Dim lastText(groups.Count - 1) As String
            Dim headers(groups.Count - 1) As GridEXRow
            Dim first As Boolean = True
            For Each r As GridEXRow In data
                Dim changedAt As Integer = -1
                For j As Integer = 0 To groups.Count - 1
                    Dim t As String = groups(j).Column.GetText(groups(j).Column.GetValue(r.DataRow))
                    If first OrElse changedAt >= 0 OrElse Not String.Equals(t, lastText(j), StringComparison.Ordinal) Then
                        If changedAt < 0 Then changedAt = j
                        lastText(j) = t
                        Dim h As New GridEXRow(Me, Nothing, RowType.GroupHeader)
                        h.GroupLevel = j
                        headers(j) = h
                        result.Add(h)
                    End If
                Next
                first = False
                For j As Integer = 0 To groups.Count - 1
                    headers(j).GroupCount += 1
                    If headers(j).GroupText Is Nothing Then
                        headers(j).GroupText = groups(j).HeaderCaption & ": " & lastText(j)
                    End If
                Next
                result.Add(r)
            Next
            Return result
        End Function

        ''' <summary>The filter row's entries as conditions on their columns.</summary>
        Friend Function FilterRowConditions() As List(Of GridEXFilterCondition)
            Dim list As New List(Of GridEXFilterCondition)
            If mFilterMode = FilterMode.None Then Return list
            For Each kv As KeyValuePair(Of String, String) In mFilterTexts
                Dim c As GridEXColumn = mTable.Columns(kv.Key)
                If c Is Nothing OrElse String.IsNullOrEmpty(kv.Value) Then Continue For
                Dim op As ConditionOperator = ConditionOperator.Equal
                If DefaultFilterRowComparison = FilterConditionOperator.Contains Then op = ConditionOperator.Contains
                If DefaultFilterRowComparison = FilterConditionOperator.BeginsWith Then op = ConditionOperator.BeginsWith
                list.Add(New GridEXFilterCondition(c, op, kv.Value))
            Next
            Return list
        End Function

        Private Sub FillView()
            mFilling += 1
            Try
                If mView.IsCurrentCellInEditMode Then mView.CancelEdit()
                mView.Rows.Clear()
                Dim list As New List(Of DataGridViewRow)
                Dim offset As Integer = 0
                If mFilterMode <> FilterMode.None AndAlso mView.Columns.Count > 0 Then
                    Dim fr As New DataGridViewRow()
                    fr.CreateCells(mView)
                    For Each c As GridEXColumn In mTable.Columns
                        Dim t As String = Nothing
                        mFilterTexts.TryGetValue(c.Key, t)
                        fr.Cells(c.Index).ValueType = GetType(String)
                        fr.Cells(c.Index).Value = If(t, "")
                    Next
                    fr.Tag = FilterRowTag
                    fr.DefaultCellStyle.BackColor = Color.FromArgb(255, 255, 225)
                    fr.DefaultCellStyle.Format = ""
                    list.Add(fr)
                    offset = 1
                End If
                If mView.Columns.Count > 0 Then
                    For i As Integer = 0 To mRows.Count - 1
                        Dim r As GridEXRow = mRows(i)
                        r.ViewIndex = i + offset
                        list.Add(MakeViewRow(r))
                    Next
                End If
                mView.Rows.AddRange(list.ToArray())
                For Each c As GridEXColumn In mTable.Columns
                    Dim vc As DataGridViewColumn = mView.Columns(c.Index)
                    vc.HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None
                    For Each k As GridEXSortKey In mTable.SortKeys
                        If k.Column Is c Then vc.HeaderCell.SortGlyphDirection = If(k.SortOrder = SortOrder.Descending, System.Windows.Forms.SortOrder.Descending, System.Windows.Forms.SortOrder.Ascending)
                    Next
                Next
            Finally
                mFilling -= 1
            End Try
        End Sub

        Private Function MakeViewRow(ByVal r As GridEXRow) As DataGridViewRow
            Dim vr As New DataGridViewRow()
            vr.CreateCells(mView)
            vr.Tag = r
            If r.RowType = RowType.GroupHeader Then
                Dim caption As String = New String(" "c, r.GroupLevel * 4) & r.GroupText & " (" & r.GroupCount & ")"
                Dim first As Integer = FirstVisibleColumnIndex()
                For Each c As GridEXColumn In mTable.Columns
                    vr.Cells(c.Index).ValueType = GetType(String)
                    vr.Cells(c.Index).Value = If(c.Index = first, caption, "")
                Next
                vr.DefaultCellStyle.BackColor = SystemColors.Control
                vr.DefaultCellStyle.Font = BoldFont()
            Else
                SetViewValues(r, vr)
            End If
            Return vr
        End Function

        Private Sub SetViewValues(ByVal r As GridEXRow, ByVal vr As DataGridViewRow)
            Dim values(mTable.Columns.Count - 1) As Object
            Try
                For Each c As GridEXColumn In mTable.Columns
                    values(c.Index) = c.GetValue(r.DataRow)
                Next
            Catch ex As DeletedRowInaccessibleException
                Return
            End Try
            For Each c As GridEXColumn In mTable.Columns
                If Not Object.Equals(vr.Cells(c.Index).Value, values(c.Index)) Then vr.Cells(c.Index).Value = values(c.Index)
            Next
            ' Format conditions: the last matching one wins, on the whole row or its target column.
            Dim rowStyle As New DataGridViewCellStyle()
            For Each c As GridEXColumn In mTable.Columns
                If vr.Cells(c.Index).HasStyle Then vr.Cells(c.Index).Style = New DataGridViewCellStyle()
            Next
            For Each fc As GridEXFormatCondition In mTable.FormatConditions
                Dim hit As Boolean
                Try
                    hit = fc.Evaluate(r)
                Catch ex As Exception
                    hit = False
                End Try
                If Not hit Then Continue For
                If fc.TargetColumn IsNot Nothing AndAlso IsOwnColumn(fc.TargetColumn) Then
                    Dim cs As New DataGridViewCellStyle()
                    fc.FormatStyle.ApplyTo(cs, Font)
                    vr.Cells(fc.TargetColumn.Index).Style = cs
                Else
                    fc.FormatStyle.ApplyTo(rowStyle, Font)
                End If
            Next
            vr.DefaultCellStyle = rowStyle
        End Sub

        ''' <summary>Shows the bound item's current values in the row's cells.</summary>
        Friend Sub RefreshRowDisplay(ByVal r As GridEXRow)
            If r Is Nothing OrElse r.RowType <> RowType.Record Then Return
            Dim i As Integer = r.ViewIndex
            If i < 0 OrElse i >= mView.Rows.Count OrElse mView.Rows(i).Tag IsNot r Then Return
            mFilling += 1
            Try
                SetViewValues(r, mView.Rows(i))
            Finally
                mFilling -= 1
            End Try
        End Sub

        Private Function RowAt(ByVal viewIndex As Integer) As GridEXRow
            If viewIndex < 0 OrElse viewIndex >= mView.Rows.Count Then Return Nothing
            Return TryCast(mView.Rows(viewIndex).Tag, GridEXRow)
        End Function

        Private Function IsFilterRow(ByVal viewIndex As Integer) As Boolean
            Return viewIndex >= 0 AndAlso viewIndex < mView.Rows.Count AndAlso mView.Rows(viewIndex).Tag Is FilterRowTag
        End Function

        Friend Function IndexOfRow(ByVal r As GridEXRow) As Integer
            Return mRows.IndexOf(r)
        End Function

        Private Function FirstVisibleColumnIndex() As Integer
            Dim best As Integer = -1, bestPos As Integer = Integer.MaxValue
            For Each vc As DataGridViewColumn In mView.Columns
                If vc.Visible AndAlso vc.DisplayIndex < bestPos Then
                    best = vc.Index
                    bestPos = vc.DisplayIndex
                End If
            Next
            Return best
        End Function

        ''' <summary>Makes the record of item current; if it isn't shown, the first record.</summary>
        Private Sub SelectItem(ByVal item As Object, ByVal moveManager As Boolean)
            Dim target As GridEXRow = Nothing
            If item IsNot Nothing Then
                For Each r As GridEXRow In mRows
                    If r.DataRow Is item Then
                        target = r
                        Exit For
                    End If
                Next
            End If
            If target Is Nothing AndAlso (item Is Nothing OrElse moveManager OrElse mManager Is Nothing) Then
                For Each r As GridEXRow In mRows
                    If r.RowType = RowType.Record Then
                        target = r
                        Exit For
                    End If
                Next
            End If
            mCurrent = target
            If target Is Nothing Then Return
            mFilling += 1
            Try
                Dim col As Integer = FirstVisibleColumnIndex()
                If mView.CurrentCell IsNot Nothing AndAlso mView.CurrentCell.Visible Then col = mView.CurrentCell.ColumnIndex
                If col >= 0 AndAlso target.ViewIndex >= 0 AndAlso target.ViewIndex < mView.Rows.Count Then
                    mView.CurrentCell = mView.Rows(target.ViewIndex).Cells(col)
                End If
            Catch ex As Exception
            Finally
                mFilling -= 1
            End Try
            If moveManager Then MoveManagerTo(target)
        End Sub

        Private Sub MoveManagerTo(ByVal r As GridEXRow)
            If mManager Is Nothing OrElse r Is Nothing OrElse r.RowType <> RowType.Record Then Return
            Dim idx As Integer = mList.IndexOf(r.DataRow)
            If idx < 0 OrElse idx = mManager.Position Then Return
            mSyncing = True
            Try
                mManager.Position = idx
            Finally
                mSyncing = False
            End Try
        End Sub

        ''' <summary>The current record, or Nothing.</summary>
        Public ReadOnly Property CurrentRow() As GridEXRow
            Get
                Return mCurrent
            End Get
        End Property

        ''' <summary>The shown records, in display order.</summary>
        Friend Function GetDataRows() As GridEXRow()
            Dim list As New List(Of GridEXRow)
            For Each r As GridEXRow In mRows
                If r.RowType = RowType.Record Then list.Add(r)
            Next
            Return list.ToArray()
        End Function

        ''' <summary>The selected records in display order; without a selection, the current record.</summary>
        Public ReadOnly Property SelectedItems() As GridEXSelectedItemCollection
            Get
                Dim list As New List(Of GridEXSelectedItem)
                Dim idx As New List(Of Integer)
                For Each vr As DataGridViewRow In mView.SelectedRows
                    idx.Add(vr.Index)
                Next
                idx.Sort()
                For Each i As Integer In idx
                    Dim r As GridEXRow = RowAt(i)
                    If r IsNot Nothing AndAlso r.RowType = RowType.Record Then list.Add(New GridEXSelectedItem(r))
                Next
                If list.Count = 0 AndAlso mCurrent IsNot Nothing Then list.Add(New GridEXSelectedItem(mCurrent))
                Return New GridEXSelectedItemCollection(list)
            End Get
        End Property

        ''' <summary>Writes value to the record's field and shows it.</summary>
        Friend Sub WriteValue(ByVal r As GridEXRow, ByVal c As GridEXColumn, ByVal value As Object)
            If r.RowType <> RowType.Record Then Return
            mWriting += 1
            Try
                c.Descriptor.SetValue(r.DataRow, If(value, DBNull.Value))
            Finally
                mWriting -= 1
            End Try
            RefreshRowDisplay(r)
        End Sub

        ''' <summary>Commits the cell being edited and the current record's pending edit.</summary>
        Public Sub UpdateData()
            If mView.IsCurrentCellInEditMode Then mView.EndEdit()
            If mNewRow IsNot Nothing Then
                CommitNewRow()
            ElseIf mCurrent IsNot Nothing Then
                Dim ed As IEditableObject = TryCast(mCurrent.DataRow, IEditableObject)
                If ed IsNot Nothing Then ed.EndEdit()
            End If
        End Sub

#End Region

#Region " Properties "

        Public ReadOnly Property RootTable() As GridEXTable
            Get
                Return mTable
            End Get
        End Property

        ''' <summary>Named styles; a new key gets a new, empty style.</summary>
        Public ReadOnly Property FormatStyles() As GridEXFormatStyleCollection
            Get
                Return mFormatStyles
            End Get
        End Property

        Public ReadOnly Property Layouts() As GridEXLayoutCollection
            Get
                Return mLayouts
            End Get
        End Property

        ''' <summary>Switching layout binds the grid to the layout's DataSource (if it has one) and applies its LayoutString.</summary>
        Public Property CurrentLayout() As GridEXLayout
            Get
                Return mCurrentLayout
            End Get
            Set(ByVal value As GridEXLayout)
                If value Is mCurrentLayout Then Return
                mCurrentLayout = value
                If value Is Nothing Then Return
                If value.DataSource IsNot Nothing Then SetDataBinding(value.DataSource, value.DataMember)
                ApplyLayoutString(value.LayoutString)
            End Set
        End Property

        Public Property DesignTimeLayout() As GridEXLayout
            Get
                Return mDesignTimeLayout
            End Get
            Set(ByVal value As GridEXLayout)
                mDesignTimeLayout = value
                If value IsNot Nothing AndAlso mInit = 0 Then ApplyLayoutString(value.LayoutString)
            End Set
        End Property

        Public Property AllowEdit() As InheritableBoolean
            Get
                Return mAllowEdit
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowEdit = value
            End Set
        End Property

        Public Property AllowAddNew() As InheritableBoolean
            Get
                Return mAllowAddNew
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowAddNew = value
                mView.AllowUserToAddRows = (value = InheritableBoolean.True)
            End Set
        End Property

        Public Property AllowDelete() As InheritableBoolean
            Get
                Return mAllowDelete
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowDelete = value
            End Set
        End Property

        ''' <summary>
        ''' AllowRemoveColumns is only stored here: nothing reads it, so the user can never remove a
        ''' column. In Janus GridEX, a column can be dragged off the grid when this is allowed.
        ''' </summary>
        Public Property AllowRemoveColumns() As InheritableBoolean = InheritableBoolean.Default

        Public Property FilterMode() As FilterMode
            Get
                Return mFilterMode
            End Get
            Set(ByVal value As FilterMode)
                If value = mFilterMode Then Return
                mFilterMode = value
                Dim had As Boolean = mFilterTexts.Count > 0
                If value = FilterMode.None Then mFilterTexts.Clear()
                RefreshRows(had)
                If had Then RaiseEvent FilterApplied(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DefaultFilterRowComparison() As FilterConditionOperator = FilterConditionOperator.Equal

        ''' <summary>
        ''' FilterRowButtonStyle is only stored here and nothing reads it. The filter row is plain
        ''' text cells compared with DefaultFilterRowComparison, with no buttons for picking a
        ''' condition operator as in Janus GridEX.
        ''' </summary>
        Public Property FilterRowButtonStyle() As FilterRowButtonStyle = FilterRowButtonStyle.None

        Public Property GroupByBoxVisible() As Boolean
            Get
                Return mGroupByBoxVisible
            End Get
            Set(ByVal value As Boolean)
                mGroupByBoxVisible = value
                mGroupByBox.Visible = value
            End Set
        End Property

        Public Property SelectionMode() As SelectionMode
            Get
                Return mSelectionMode
            End Get
            Set(ByVal value As SelectionMode)
                mSelectionMode = value
                mView.MultiSelect = (value = SelectionMode.MultipleSelection)
            End Set
        End Property

        ''' <summary>
        ''' View is only stored here; the records are always shown as a table, whereas Janus GridEX
        ''' also draws them as cards when View is CardView.
        ''' </summary>
        Public Property View() As View = View.TableView

        ''' <summary>
        ''' FrozenColumns is only stored here and no column is frozen in the hosted view. In Janus
        ''' GridEX, that many leading columns stay in place while the grid scrolls sideways.
        ''' </summary>
        Public Property FrozenColumns() As Integer

        ''' <summary>
        ''' RecordNavigator is only stored here and no navigator bar is shown below the rows, unlike
        ''' Janus GridEX, which shows one when it is True.
        ''' </summary>
        Public Property RecordNavigator() As Boolean

        Public Property RowHeaders() As InheritableBoolean
            Get
                Return mRowHeaders
            End Get
            Set(ByVal value As InheritableBoolean)
                mRowHeaders = value
                mView.RowHeadersVisible = (value = InheritableBoolean.True)
            End Set
        End Property

        Private Function CanEdit(ByVal c As GridEXColumn) As Boolean
            Dim allow As InheritableBoolean = mTable.AllowEdit
            If allow = InheritableBoolean.Default Then allow = mAllowEdit
            Return allow <> InheritableBoolean.False AndAlso c.EditType <> EditType.NoEdit
        End Function

#End Region

#Region " Settings changes "

        Friend Sub OnViewSettingsChanged()
            UpdateGroupByBox()
            RefreshRows(False)
        End Sub

        Friend Sub OnFilterChanged()
            RefreshRows(True)
            RaiseEvent FilterApplied(Me, EventArgs.Empty)
        End Sub

        Private Sub UpdateGroupByBox()
            Dim names As New List(Of String)
            For Each g As GridEXGroup In mTable.Groups
                names.Add(g.HeaderCaption & If(g.SortOrder = SortOrder.Descending, " (desc)", ""))
            Next
            mGroupByBox.Text = "  Group by: " & If(names.Count = 0, "(none)", String.Join(", ", names.ToArray()))
        End Sub

        Friend Function ViewColumn(ByVal c As GridEXColumn) As DataGridViewColumn
            If c.Index < 0 OrElse c.Index >= mView.Columns.Count OrElse mTable.Columns(c.Key) IsNot c Then Return Nothing
            Return mView.Columns(c.Index)
        End Function

        Private Sub BuildViewColumns()
            mFilling += 1
            Try
                mView.Rows.Clear()
                mView.Columns.Clear()
                For Each c As GridEXColumn In mTable.Columns
                    Dim vc As New DataGridViewTextBoxColumn()
                    vc.Name = c.Key
                    vc.SortMode = DataGridViewColumnSortMode.Programmatic
                    vc.FillWeight = 1
                    Dim t As Type = c.DataType
                    If t IsNot Nothing AndAlso t IsNot GetType(Object) AndAlso t IsNot GetType(Byte()) Then vc.ValueType = t
                    mView.Columns.Add(vc)
                Next
                For Each c As GridEXColumn In mTable.Columns
                    ApplyColumn(c)
                Next
            Finally
                mFilling -= 1
            End Try
        End Sub

        ''' <summary>Shows the column's settings in the view.</summary>
        Friend Sub ApplyColumn(ByVal c As GridEXColumn)
            Dim vc As DataGridViewColumn = ViewColumn(c)
            If vc Is Nothing Then Return
            vc.HeaderText = c.Caption
            vc.Visible = c.Visible
            vc.Width = Math.Max(c.Width, 5)
            Dim cs As New DataGridViewCellStyle()
            cs.Alignment = ToAlignment(c.TextAlignment)
            cs.Format = c.FormatString
            cs.WrapMode = If(c.WordWrap, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            c.CellStyle.ApplyTo(cs, Font)
            vc.DefaultCellStyle = cs
            Dim hs As New DataGridViewCellStyle()
            hs.Alignment = ToAlignment(c.HeaderAlignment)
            hs.WrapMode = If(c.WordWrap, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            c.HeaderStyle.ApplyTo(hs, Font)
            vc.HeaderCell.Style = hs
            mView.Invalidate()
        End Sub

        Private Shared Function ToAlignment(ByVal a As TextAlignment) As DataGridViewContentAlignment
            Select Case a
                Case TextAlignment.Near
                    Return DataGridViewContentAlignment.MiddleLeft
                Case TextAlignment.Center
                    Return DataGridViewContentAlignment.MiddleCenter
                Case TextAlignment.Far
                    Return DataGridViewContentAlignment.MiddleRight
            End Select
            Return DataGridViewContentAlignment.NotSet
        End Function

#End Region

#Region " View events "

        Private Sub mView_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles mView.CellBeginEdit
            If IsFilterRow(e.RowIndex) Then Return
            Dim c As GridEXColumn = ColumnAt(e.ColumnIndex)
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If c Is Nothing OrElse Not CanEdit(c) Then
                e.Cancel = True
            ElseIf r IsNot Nothing AndAlso r.RowType <> RowType.Record Then
                e.Cancel = True
            ElseIf r Is Nothing AndAlso mAllowAddNew <> InheritableBoolean.True Then
                e.Cancel = True
            ElseIf Control.MouseButtons <> MouseButtons.None AndAlso Not mEditByTimer Then
                e.Cancel = True
                mEditTimer.Interval = SystemInformation.DoubleClickTime
                mEditTimer.Start()
            End If
        End Sub

        Private Sub mEditTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mEditTimer.Tick
            mEditTimer.Stop()
            mEditByTimer = True
            Try
                mView.BeginEdit(True)
            Finally
                mEditByTimer = False
            End Try
        End Sub

        Private Function ColumnAt(ByVal index As Integer) As GridEXColumn
            If index < 0 OrElse index >= mTable.Columns.Count Then Return Nothing
            Return mTable.Columns(index)
        End Function

        Private Sub mView_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mView.CellValueChanged
            If mFilling > 0 OrElse e.RowIndex < 0 Then Return
            Dim c As GridEXColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            mInEvent += 1
            Try
                Dim value As Object = mView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                If IsFilterRow(e.RowIndex) Then
                    mFilterTexts(c.Key) = Convert.ToString(value)
                    If IsHandleCreated Then
                        BeginInvoke(New MethodInvoker(AddressOf ApplyFilterRow))
                    Else
                        ApplyFilterRow()
                    End If
                    Return
                End If
                Dim r As GridEXRow = RowAt(e.RowIndex)
                If r Is Nothing Then
                    If mAllowAddNew <> InheritableBoolean.True Then Return
                    If mView.Rows(e.RowIndex).IsNewRow Then
                        Dim cell As DataGridViewCell = mView.Rows(e.RowIndex).Cells(e.ColumnIndex)
                        ' Mono commits the first cell typed into the new-record row while the row is
                        ' still the new row, whose cells read back empty: the value is the edit's.
                        If Not cell.IsInEditMode Then Return
                        value = cell.ParseFormattedValue(cell.EditedFormattedValue, cell.InheritedStyle, Nothing, Nothing)
                        mNewRowEditEnding = True
                    End If
                    r = StartNewRow(e.RowIndex)
                    If r Is Nothing Then Return
                End If
                If r.RowType <> RowType.Record Then Return
                Try
                    WriteValue(r, c, value)
                Catch ex As Exception
                    RefreshRowDisplay(r)
                    Return
                End Try
                RaiseEvent CellUpdated(Me, New ColumnActionEventArgs(c))
            Finally
                mInEvent -= 1
            End Try
        End Sub

        Private Sub ApplyFilterRow()
            Dim col As Integer = -1
            If mView.CurrentCell IsNot Nothing AndAlso IsFilterRow(mView.CurrentCell.RowIndex) Then col = mView.CurrentCell.ColumnIndex
            RefreshRows(True)
            If col >= 0 AndAlso IsFilterRow(0) Then
                mFilling += 1
                Try
                    mView.CurrentCell = mView.Rows(0).Cells(col)
                Catch ex As Exception
                Finally
                    mFilling -= 1
                End Try
            End If
            RaiseEvent FilterApplied(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' A row the user started in the view's new-record row: adds an item to the source and raises
        ''' RecordAdded while it is current, before its values are committed.
        ''' </summary>
        Private Function StartNewRow(ByVal viewIndex As Integer) As GridEXRow
            If mManager Is Nothing Then Return Nothing
            mAdding = True
            Try
                mManager.AddNew()
            Catch ex As Exception
                Return Nothing
            Finally
                mAdding = False
            End Try
            Dim r As New GridEXRow(Me, mManager.Current, RowType.Record)
            r.ViewIndex = viewIndex
            mView.Rows(viewIndex).Tag = r
            mRows.Add(r)
            mNewRow = r
            mCurrent = r
            RaiseEvent RecordAdded(Me, EventArgs.Empty)
            Return r
        End Function

        Private Sub CommitNewRow()
            Dim r As GridEXRow = mNewRow
            mNewRow = Nothing
            If r Is Nothing Then Return
            Try
                mAdding = True
                If mManager IsNot Nothing AndAlso mManager.Current Is r.DataRow Then
                    mManager.EndCurrentEdit()
                Else
                    Dim ed As IEditableObject = TryCast(r.DataRow, IEditableObject)
                    If ed IsNot Nothing Then ed.EndEdit()
                End If
            Catch
                ' A record that can't be committed is still being added.
                mNewRow = r
                Throw
            Finally
                mAdding = False
            End Try
            RequestRefresh()
        End Sub

        Private Sub mView_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mView.CurrentCellChanged
            If mFilling > 0 OrElse mView.CurrentCell Is Nothing Then Return
            mInEvent += 1
            Try
                Dim r As GridEXRow = RowAt(mView.CurrentCell.RowIndex)
                If mNewRowEditEnding Then
                    mNewRowEditEnding = False
                ElseIf mNewRow IsNot Nothing AndAlso r IsNot mNewRow Then
                    ' A row that can't be committed shows its error once and stays current, whether it
                    ' was left with the mouse or by keyboard, whose key handling Mono doesn't guard;
                    ' the cursor goes back to it once Mono has ended its move.
                    Try
                        CommitNewRow()
                    Catch ex As Exception
                        mCurrent = mNewRow
                        BeginInvoke(New Action(Of GridEXRow, Exception)(AddressOf ReturnToNewRow), mNewRow, ex)
                        Return
                    End Try
                End If
                If r IsNot Nothing AndAlso r.RowType = RowType.Record Then
                    mCurrent = r
                    MoveManagerTo(r)
                End If
            Finally
                mInEvent -= 1
            End Try
        End Sub

        Private Sub ReturnToNewRow(ByVal r As GridEXRow, ByVal ex As Exception)
            If r IsNot mNewRow Then Return
            SelectItem(r.DataRow, False)
            Application.OnThreadException(ex)
            mView.Focus()
        End Sub

        ''' <summary>
        ''' Mono scrolls a view without room for a row past its rows and keeps that position when the
        ''' view grows, as a collapsed panel's grid does when the panel opens: it is filled anew then.
        ''' </summary>
        Private Sub mView_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mView.SizeChanged
            Dim roomForARow As Integer = mView.ColumnHeadersHeight + mView.RowTemplate.Height
            If mViewHeight < roomForARow AndAlso mView.Height >= roomForARow AndAlso mRows.Count > 0 Then RequestRefresh()
            mViewHeight = mView.Height
        End Sub

        Private Sub mView_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mView.SelectionChanged
            If mFilling > 0 Then Return
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub mView_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles mView.RowsRemoved
            ' The user cancelled a record started in the new-record row.
            If mFilling > 0 OrElse mNewRow Is Nothing Then Return
            If mNewRow.ViewIndex >= e.RowIndex AndAlso mNewRow.ViewIndex < e.RowIndex + e.RowCount Then
                Dim r As GridEXRow = mNewRow
                mNewRow = Nothing
                mRows.Remove(r)
                If mCurrent Is r Then mCurrent = Nothing
                mAdding = True
                Try
                    If mManager IsNot Nothing Then mManager.CancelCurrentEdit()
                Catch ex As Exception
                Finally
                    mAdding = False
                End Try
            End If
        End Sub

        Private Sub mView_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles mView.CellFormatting
            If e.RowIndex < 0 Then Return
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType <> RowType.Record Then Return
            Dim c As GridEXColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            If (c.HasValueList AndAlso c.ValueList.Count > 0) OrElse TypeOf e.Value Is Byte() Then
                e.Value = c.GetText(e.Value)
                e.FormattingApplied = True
            End If
        End Sub

        Private Sub mView_CellParsing(ByVal sender As Object, ByVal e As DataGridViewCellParsingEventArgs) Handles mView.CellParsing
            If IsFilterRow(e.RowIndex) Then
                e.Value = Convert.ToString(e.Value)
                e.ParsingApplied = True
                Return
            End If
            Dim c As GridEXColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse Not c.HasValueList Then Return
            Dim it As GridEXValueListItem = c.ValueList.FindByText(Convert.ToString(e.Value))
            If it IsNot Nothing Then
                e.Value = it.Value
                e.ParsingApplied = True
            End If
        End Sub

        Private Sub mView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles mView.DataError
            e.ThrowException = False
        End Sub

        Private Sub mView_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles mView.ColumnHeaderMouseClick
            If e.Button <> MouseButtons.Left Then Return
            Dim c As GridEXColumn = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            mInEvent += 1
            Try
                Dim order As SortOrder = SortOrder.Ascending
                If mTable.SortKeys.Count = 1 AndAlso mTable.SortKeys(0).Column Is c AndAlso mTable.SortKeys(0).SortOrder = SortOrder.Ascending Then
                    order = SortOrder.Descending
                End If
                mSuspend += 1
                mTable.SortKeys.Clear()
                mTable.SortKeys.Add(New GridEXSortKey(c, order))
                mSuspend -= 1
                RequestRefresh()
            Finally
                mInEvent -= 1
            End Try
        End Sub

        Private Sub mView_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles mView.CellDoubleClick
            mEditTimer.Stop()
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType <> RowType.Record Then Return
            mCurrent = r
            OnDoubleClick(EventArgs.Empty)
        End Sub

        Private Sub mView_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles mView.KeyDown
            If e.KeyCode = Keys.Delete AndAlso mAllowDelete = InheritableBoolean.True AndAlso Not mView.IsCurrentCellInEditMode Then
                If mView.CurrentCell IsNot Nothing AndAlso IsFilterRow(mView.CurrentCell.RowIndex) Then Return
                e.Handled = True
                DeleteSelectedRecords()
            End If
        End Sub

        ''' <summary>Deletes the selected records from the source, asking DeletingRecord for each.</summary>
        Private Sub DeleteSelectedRecords()
            If mList Is Nothing Then Return
            Dim doomed As New List(Of Object)
            For Each s As GridEXSelectedItem In SelectedItems
                Dim args As New RowActionCancelEventArgs(s.GetRow())
                RaiseEvent DeletingRecord(Me, args)
                If Not args.Cancel Then doomed.Add(s.GetRow().DataRow)
            Next
            If doomed.Count = 0 Then Return
            mSuspend += 1
            Try
                For Each item As Object In doomed
                    If mNewRow IsNot Nothing AndAlso mNewRow.DataRow Is item Then mNewRow = Nothing
                    mList.Remove(item)
                Next
            Finally
                mSuspend -= 1
            End Try
            RefreshRows(True)
            RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
        End Sub

        Private Sub mView_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles mView.RowPostPaint
            Dim r As GridEXRow = RowAt(e.RowIndex)
            If r Is Nothing OrElse r.RowType <> RowType.GroupHeader Then Return
            Dim x As Integer = If(mView.RowHeadersVisible, mView.RowHeadersWidth, 0)
            Dim rect As New Rectangle(x, e.RowBounds.Top, Math.Max(mView.ClientSize.Width - x, 0), e.RowBounds.Height - 1)
            Using b As New SolidBrush(SystemColors.Control)
                e.Graphics.FillRectangle(b, rect)
            End Using
            Dim caption As String = New String(" "c, r.GroupLevel * 4) & r.GroupText & " (" & r.GroupCount & ")"
            TextRenderer.DrawText(e.Graphics, caption, BoldFont(), rect, SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub

        Private mBoldFont As Font

        Private Function BoldFont() As Font
            If mBoldFont Is Nothing OrElse Not mBoldFont.FontFamily.Equals(Font.FontFamily) OrElse mBoldFont.Size <> Font.Size Then
                mBoldFont = New Font(Font, FontStyle.Bold)
            End If
            Return mBoldFont
        End Function

        Private Sub mView_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles mView.ColumnWidthChanged
            Dim c As GridEXColumn = ColumnAt(e.Column.Index)
            If c IsNot Nothing Then c.KeepWidth(e.Column.Width)
        End Sub

        Private Sub mView_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles mView.MouseDown
            OnMouseDown(e)
        End Sub

        Private Sub mView_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles mView.MouseUp
            OnMouseUp(e)
        End Sub

        Private Sub mView_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles mView.MouseClick
            OnMouseClick(e)
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            mView.ContextMenuStrip = ContextMenuStrip
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            For Each c As GridEXColumn In mTable.Columns
                ApplyColumn(c)
            Next
        End Sub

#End Region

#Region " ISupportInitialize "

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            If mInit = 0 Then
                Bind(False)
                If mDesignTimeLayout IsNot Nothing Then ApplyLayoutString(mDesignTimeLayout.LayoutString)
                If mCurrentLayout IsNot Nothing Then ApplyLayoutString(mCurrentLayout.LayoutString)
            End If
        End Sub

#End Region

#Region " Layout files "

        ''' <summary>Writes the columns (order, visibility, width, caption), sort keys, groups, filters and format conditions as XML.</summary>
        Public Sub SaveLayoutFile(ByVal stream As Stream)
            Dim settings As New XmlWriterSettings()
            settings.Indent = True
            settings.CloseOutput = False
            Using w As XmlWriter = XmlWriter.Create(stream, settings)
                GetLayoutDocument().WriteTo(w)
            End Using
        End Sub

        ''' <summary>Reads a file written by SaveLayoutFile; a file it can't read is ignored.</summary>
        Public Sub LoadLayoutFile(ByVal stream As Stream)
            Dim doc As New XmlDocument()
            Try
                doc.Load(stream)
            Catch ex As Exception
                Return
            End Try
            ApplyLayoutDocument(doc)
        End Sub

        Private Sub ApplyLayoutString(ByVal s As String)
            If String.IsNullOrEmpty(s) Then Return
            Dim doc As New XmlDocument()
            Try
                doc.LoadXml(s)
            Catch ex As Exception
                Return
            End Try
            ApplyLayoutDocument(doc)
        End Sub

        Private Function GetLayoutDocument() As XmlDocument
            Dim doc As New XmlDocument()
            Dim root As XmlElement = doc.CreateElement("GridEXLayout")
            doc.AppendChild(root)
            root.SetAttribute("FilterMode", mFilterMode.ToString())
            root.SetAttribute("GroupByBoxVisible", mGroupByBoxVisible.ToString())
            Dim cols As XmlElement = Child(root, "Columns")
            For Each c As GridEXColumn In mTable.Columns
                Dim x As XmlElement = Child(cols, "Column")
                x.SetAttribute("Key", c.Key)
                x.SetAttribute("Position", c.Position.ToString(CultureInfo.InvariantCulture))
                x.SetAttribute("Visible", c.Visible.ToString())
                x.SetAttribute("Width", c.Width.ToString(CultureInfo.InvariantCulture))
                x.SetAttribute("Caption", c.Caption)
            Next
            Dim sk As XmlElement = Child(root, "SortKeys")
            For Each k As GridEXSortKey In mTable.SortKeys
                If k.Column Is Nothing Then Continue For
                Dim x As XmlElement = Child(sk, "SortKey")
                x.SetAttribute("Column", k.Column.Key)
                x.SetAttribute("SortOrder", k.SortOrder.ToString())
            Next
            Dim gs As XmlElement = Child(root, "Groups")
            For Each g As GridEXGroup In mTable.Groups
                If g.Column Is Nothing Then Continue For
                Dim x As XmlElement = Child(gs, "Group")
                x.SetAttribute("Column", g.Column.Key)
                x.SetAttribute("SortOrder", g.SortOrder.ToString())
            Next
            If mTable.FilterCondition IsNot Nothing Then WriteCondition(Child(root, "FilterCondition"), mTable.FilterCondition)
            Dim fr As XmlElement = Child(root, "FilterRow")
            For Each kv As KeyValuePair(Of String, String) In mFilterTexts
                If String.IsNullOrEmpty(kv.Value) Then Continue For
                Dim x As XmlElement = Child(fr, "Value")
                x.SetAttribute("Column", kv.Key)
                x.InnerText = kv.Value
            Next
            Dim fcs As XmlElement = Child(root, "FormatConditions")
            For Each fc As GridEXFormatCondition In mTable.FormatConditions
                If fc.Column Is Nothing Then Continue For
                Dim x As XmlElement = Child(fcs, "FormatCondition")
                x.SetAttribute("Column", fc.Column.Key)
                x.SetAttribute("Operator", fc.ConditionOperator.ToString())
                WriteValueAttributes(x, "Value1", fc.Value1)
                WriteValueAttributes(x, "Value2", fc.Value2)
                If fc.TargetColumn IsNot Nothing Then x.SetAttribute("TargetColumn", fc.TargetColumn.Key)
                x.SetAttribute("Enabled", fc.Enabled.ToString())
                If Not fc.FormatStyle.BackColor.IsEmpty Then x.SetAttribute("BackColor", fc.FormatStyle.BackColor.ToArgb().ToString(CultureInfo.InvariantCulture))
                If Not fc.FormatStyle.ForeColor.IsEmpty Then x.SetAttribute("ForeColor", fc.FormatStyle.ForeColor.ToArgb().ToString(CultureInfo.InvariantCulture))
                x.SetAttribute("FontBold", fc.FormatStyle.FontBold.ToString())
                x.SetAttribute("FontItalic", fc.FormatStyle.FontItalic.ToString())
                x.SetAttribute("FontSize", fc.FormatStyle.FontSize.ToString(CultureInfo.InvariantCulture))
            Next
            Return doc
        End Function

        Private Shared Function Child(ByVal parent As XmlElement, ByVal name As String) As XmlElement
            Dim x As XmlElement = parent.OwnerDocument.CreateElement(name)
            parent.AppendChild(x)
            Return x
        End Function

        Private Shared Sub WriteValueAttributes(ByVal x As XmlElement, ByVal name As String, ByVal value As Object)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return
            x.SetAttribute(name & "Type", value.GetType().FullName)
            x.SetAttribute(name, Convert.ToString(value, CultureInfo.InvariantCulture))
        End Sub

        Private Shared Function ReadValueAttribute(ByVal x As XmlElement, ByVal name As String) As Object
            If Not x.HasAttribute(name) Then Return Nothing
            Dim s As String = x.GetAttribute(name)
            Dim t As Type = Type.GetType(x.GetAttribute(name & "Type"), False)
            If t Is Nothing OrElse t Is GetType(String) Then Return s
            If t Is GetType(Guid) Then Return New Guid(s)
            Return Convert.ChangeType(s, t, CultureInfo.InvariantCulture)
        End Function

        Private Sub WriteCondition(ByVal x As XmlElement, ByVal fc As GridEXFilterCondition)
            x.SetAttribute("LogicalOperator", fc.LogicalOperator.ToString())
            If fc.Column IsNot Nothing Then
                x.SetAttribute("Column", fc.Column.Key)
                x.SetAttribute("Operator", fc.ConditionOperator.ToString())
                WriteValueAttributes(x, "Value1", fc.Value1)
                WriteValueAttributes(x, "Value2", fc.Value2)
            End If
            For Each c As GridEXFilterCondition In fc.Conditions
                WriteCondition(Child(x, "Condition"), c)
            Next
        End Sub

        Private Function ReadCondition(ByVal x As XmlElement) As GridEXFilterCondition
            Dim fc As New GridEXFilterCondition()
            If x.HasAttribute("Column") Then
                fc.Column = NeedColumn(x.GetAttribute("Column"))
                fc.ConditionOperator = CType([Enum].Parse(GetType(ConditionOperator), x.GetAttribute("Operator")), ConditionOperator)
                fc.Value1 = ReadValueAttribute(x, "Value1")
                fc.Value2 = ReadValueAttribute(x, "Value2")
            End If
            For Each cx As XmlElement In x.SelectNodes("Condition")
                Dim lo As LogicalOperator = CType([Enum].Parse(GetType(LogicalOperator), cx.GetAttribute("LogicalOperator")), LogicalOperator)
                fc.AddCondition(lo, ReadCondition(cx))
            Next
            Return fc
        End Function

        Private Function NeedColumn(ByVal key As String) As GridEXColumn
            Dim c As GridEXColumn = mTable.Columns(key)
            If c Is Nothing Then Throw New FormatException("Unknown column " & key)
            Return c
        End Function

        ''' <summary>Reads the whole document first and applies it only if it is all readable.</summary>
        Private Sub ApplyLayoutDocument(ByVal doc As XmlDocument)
            Dim root As XmlElement = doc.DocumentElement
            If root Is Nothing OrElse root.Name <> "GridEXLayout" Then Return
            Dim filterMode As FilterMode
            Dim groupBox As Boolean
            Dim columns As New List(Of Object())
            Dim sortKeys As New List(Of GridEXSortKey)
            Dim groups As New List(Of GridEXGroup)
            Dim condition As GridEXFilterCondition = Nothing
            Dim filterTexts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim formats As New List(Of GridEXFormatCondition)
            Try
                filterMode = CType([Enum].Parse(GetType(FilterMode), root.GetAttribute("FilterMode")), FilterMode)
                groupBox = Boolean.Parse(root.GetAttribute("GroupByBoxVisible"))
                For Each x As XmlElement In root.SelectNodes("Columns/Column")
                    Dim c As GridEXColumn = mTable.Columns(x.GetAttribute("Key"))
                    If c Is Nothing Then Continue For
                    columns.Add(New Object() {c, Integer.Parse(x.GetAttribute("Position"), CultureInfo.InvariantCulture), _
                        Boolean.Parse(x.GetAttribute("Visible")), Integer.Parse(x.GetAttribute("Width"), CultureInfo.InvariantCulture), x.GetAttribute("Caption")})
                Next
                For Each x As XmlElement In root.SelectNodes("SortKeys/SortKey")
                    Dim c As GridEXColumn = mTable.Columns(x.GetAttribute("Column"))
                    If c Is Nothing Then Continue For
                    sortKeys.Add(New GridEXSortKey(c, CType([Enum].Parse(GetType(SortOrder), x.GetAttribute("SortOrder")), SortOrder)))
                Next
                For Each x As XmlElement In root.SelectNodes("Groups/Group")
                    Dim c As GridEXColumn = mTable.Columns(x.GetAttribute("Column"))
                    If c Is Nothing Then Continue For
                    groups.Add(New GridEXGroup(c, CType([Enum].Parse(GetType(SortOrder), x.GetAttribute("SortOrder")), SortOrder)))
                Next
                Dim fx As XmlElement = CType(root.SelectSingleNode("FilterCondition"), XmlElement)
                If fx IsNot Nothing Then condition = ReadCondition(fx)
                For Each x As XmlElement In root.SelectNodes("FilterRow/Value")
                    If mTable.Columns(x.GetAttribute("Column")) IsNot Nothing Then filterTexts(x.GetAttribute("Column")) = x.InnerText
                Next
                For Each x As XmlElement In root.SelectNodes("FormatConditions/FormatCondition")
                    Dim c As GridEXColumn = mTable.Columns(x.GetAttribute("Column"))
                    If c Is Nothing Then Continue For
                    Dim fc As New GridEXFormatCondition(c, CType([Enum].Parse(GetType(ConditionOperator), x.GetAttribute("Operator")), ConditionOperator), ReadValueAttribute(x, "Value1"))
                    fc.Value2 = ReadValueAttribute(x, "Value2")
                    If x.HasAttribute("TargetColumn") Then fc.TargetColumn = mTable.Columns(x.GetAttribute("TargetColumn"))
                    fc.Enabled = Boolean.Parse(x.GetAttribute("Enabled"))
                    If x.HasAttribute("BackColor") Then fc.FormatStyle.BackColor = Color.FromArgb(Integer.Parse(x.GetAttribute("BackColor"), CultureInfo.InvariantCulture))
                    If x.HasAttribute("ForeColor") Then fc.FormatStyle.ForeColor = Color.FromArgb(Integer.Parse(x.GetAttribute("ForeColor"), CultureInfo.InvariantCulture))
                    fc.FormatStyle.FontBold = CType([Enum].Parse(GetType(TriState), x.GetAttribute("FontBold")), TriState)
                    fc.FormatStyle.FontItalic = CType([Enum].Parse(GetType(TriState), x.GetAttribute("FontItalic")), TriState)
                    fc.FormatStyle.FontSize = Single.Parse(x.GetAttribute("FontSize"), CultureInfo.InvariantCulture)
                    formats.Add(fc)
                Next
            Catch ex As Exception
                Return
            End Try

            mSuspend += 1
            Try
                columns.Sort(Function(a As Object(), b As Object()) CInt(a(1)).CompareTo(CInt(b(1))))
                For Each c As Object() In columns
                    Dim col As GridEXColumn = CType(c(0), GridEXColumn)
                    col.Caption = CStr(c(4))
                    col.Visible = CBool(c(2))
                    col.Width = CInt(c(3))
                    col.Position = CInt(c(1))
                Next
                mTable.SortKeys.Clear()
                For Each k As GridEXSortKey In sortKeys
                    mTable.SortKeys.Add(k)
                Next
                mTable.Groups.Clear()
                For Each g As GridEXGroup In groups
                    mTable.Groups.Add(g)
                Next
                mTable.FormatConditions.Clear()
                For Each fc As GridEXFormatCondition In formats
                    mTable.FormatConditions.Add(fc)
                Next
                mTable.FilterCondition = condition
                mFilterTexts.Clear()
                For Each kv As KeyValuePair(Of String, String) In filterTexts
                    mFilterTexts(kv.Key) = kv.Value
                Next
                mFilterMode = filterMode
                GroupByBoxVisible = groupBox
            Finally
                mSuspend -= 1
            End Try
            UpdateGroupByBox()
            RefreshRows(True)
        End Sub

#End Region

        ''' <summary>The hosted view; double-buffered.</summary>
        Private Class GridEXView
            Inherits DataGridView

            Public Sub New()
                DoubleBuffered = True
            End Sub
        End Class

    End Class

End Namespace
