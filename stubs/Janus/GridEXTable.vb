' Stand-in for the Janus grid controls (GridEX): the table, column, row, cell, style, condition,
' group, sort key, layout and value list types, written from this program's callers.
Imports System.Collections.ObjectModel
Imports System.Globalization

Namespace Janus.Windows.GridEX

    ''' <summary>The grid's root table: columns, sort keys, groups, filter and format conditions.</summary>
    Public Class GridEXTable
        Private ReadOnly mGrid As GridEX
        Private ReadOnly mColumns As GridEXColumnCollection
        Private ReadOnly mSortKeys As GridEXSortKeyCollection
        Private ReadOnly mGroups As GridEXGroupCollection
        Private ReadOnly mFormatConditions As GridEXFormatConditionCollection
        Private mFilterCondition As GridEXFilterCondition
        Private mAllowEdit As InheritableBoolean = InheritableBoolean.Default

        Friend Sub New(ByVal grid As GridEX)
            mGrid = grid
            mColumns = New GridEXColumnCollection(Me)
            mSortKeys = New GridEXSortKeyCollection(grid)
            mGroups = New GridEXGroupCollection(grid)
            mFormatConditions = New GridEXFormatConditionCollection(grid)
        End Sub

        Public ReadOnly Property GridEX() As GridEX
            Get
                Return mGrid
            End Get
        End Property

        Public ReadOnly Property Columns() As GridEXColumnCollection
            Get
                Return mColumns
            End Get
        End Property

        Public ReadOnly Property SortKeys() As GridEXSortKeyCollection
            Get
                Return mSortKeys
            End Get
        End Property

        Public ReadOnly Property Groups() As GridEXGroupCollection
            Get
                Return mGroups
            End Get
        End Property

        Public ReadOnly Property FormatConditions() As GridEXFormatConditionCollection
            Get
                Return mFormatConditions
            End Get
        End Property

        Public Property AllowEdit() As InheritableBoolean
            Get
                Return mAllowEdit
            End Get
            Set(ByVal value As InheritableBoolean)
                mAllowEdit = value
            End Set
        End Property

        Public Property CellLayoutMode() As CellLayoutMode = CellLayoutMode.Default

        ''' <summary>A condition the shown records must meet, besides the filter row; Nothing for none.</summary>
        Public Property FilterCondition() As GridEXFilterCondition
            Get
                Return mFilterCondition
            End Get
            Set(ByVal value As GridEXFilterCondition)
                mFilterCondition = value
                mGrid.OnFilterChanged()
            End Set
        End Property

        ''' <summary>The filter in force (FilterCondition and the filter row together); Nothing for none.</summary>
        Public ReadOnly Property FilterApplied() As GridEXFilterCondition
            Get
                Dim parts As New List(Of GridEXFilterCondition)
                If mFilterCondition IsNot Nothing Then parts.Add(mFilterCondition)
                parts.AddRange(mGrid.FilterRowConditions())
                If parts.Count = 0 Then Return Nothing
                If parts.Count = 1 Then Return parts(0)
                Dim all As New GridEXFilterCondition()
                For Each c As GridEXFilterCondition In parts
                    all.AddCondition(LogicalOperator.And, c)
                Next
                Return all
            End Get
        End Property
    End Class

    ''' <summary>The columns of a table; lookups by key ignore case.</summary>
    Public Class GridEXColumnCollection
        Implements IEnumerable(Of GridEXColumn)

        Private ReadOnly mTable As GridEXTable
        Private ReadOnly mList As New List(Of GridEXColumn)
        Private ReadOnly mByKey As New Dictionary(Of String, GridEXColumn)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal table As GridEXTable)
            mTable = table
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXColumn
            Get
                Dim c As GridEXColumn = Nothing
                If key IsNot Nothing Then mByKey.TryGetValue(key, c)
                Return c
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXColumn
            Get
                Return mList(index)
            End Get
        End Property

        Public Function Contains(ByVal key As String) As Boolean
            Return key IsNot Nothing AndAlso mByKey.ContainsKey(key)
        End Function

        ''' <summary>The column shown at display position (0-based), hidden columns included; Nothing if none.</summary>
        Public Function GetColumnInPosition(ByVal position As Integer) As GridEXColumn
            For Each c As GridEXColumn In mList
                If c.Position = position Then Return c
            Next
            Return Nothing
        End Function

        Friend Sub Clear()
            mList.Clear()
            mByKey.Clear()
        End Sub

        Friend Sub Add(ByVal column As GridEXColumn)
            column.Index = mList.Count
            mList.Add(column)
            mByKey(column.Key) = column
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridEXColumn) Implements IEnumerable(Of GridEXColumn).GetEnumerator
            Return mList.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ''' <summary>A grid column; Key and DataMember are the bound field's name.</summary>
    Public Class GridEXColumn
        Private mTable As GridEXTable
        Private mKey As String
        Private mDataMember As String
        Private mCaption As String
        Private mVisible As Boolean = True
        Private mWidth As Integer = 100
        Private mWordWrap As Boolean
        Private mMaxLines As Integer = 1
        Private mHeaderAlignment As TextAlignment = TextAlignment.Empty
        Private mTextAlignment As TextAlignment = TextAlignment.Empty
        Private mHeaderStyle As New GridEXFormatStyle()
        Private mCellStyle As New GridEXFormatStyle()
        Private mFormatString As String = ""
        Private mEditType As EditType = EditType.TextBox
        Private mHasValueList As Boolean
        Private mValueList As GridEXValueListItemCollection
        Private mPosition As Integer
        Friend Descriptor As PropertyDescriptor
        Friend Index As Integer

        Friend Sub New(ByVal table As GridEXTable, ByVal descriptor As PropertyDescriptor)
            mTable = table
            Me.Descriptor = descriptor
            mKey = descriptor.Name
            mDataMember = descriptor.Name
            mCaption = descriptor.Name
            mValueList = New GridEXValueListItemCollection(Me)
            AddHandler mHeaderStyle.Changed, AddressOf StyleChanged
            AddHandler mCellStyle.Changed, AddressOf StyleChanged
        End Sub

        Public ReadOnly Property Table() As GridEXTable
            Get
                Return mTable
            End Get
        End Property

        Public ReadOnly Property Key() As String
            Get
                Return mKey
            End Get
        End Property

        Public ReadOnly Property DataMember() As String
            Get
                Return mDataMember
            End Get
        End Property

        ''' <summary>The type of the bound field.</summary>
        Public ReadOnly Property DataType() As Type
            Get
                Return Descriptor.PropertyType
            End Get
        End Property

        Public Property Caption() As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Tag() As Object

        Public Property Visible() As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Changed()
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Dim v As DataGridViewColumn = ViewColumn()
                If v IsNot Nothing Then Return v.Width
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                Changed()
            End Set
        End Property

        ''' <summary>Keeps a width the user gave the column in the view.</summary>
        Friend Sub KeepWidth(ByVal value As Integer)
            mWidth = value
        End Sub

        ''' <summary>Display position, hidden columns included; setting it moves the column.</summary>
        Public Property Position() As Integer
            Get
                Dim v As DataGridViewColumn = ViewColumn()
                If v IsNot Nothing Then Return v.DisplayIndex
                Return mPosition
            End Get
            Set(ByVal value As Integer)
                mPosition = value
                Dim v As DataGridViewColumn = ViewColumn()
                If v Is Nothing OrElse value < 0 OrElse value >= v.DataGridView.Columns.Count Then Return
                If Type.GetType("Mono.Runtime") Is Nothing Then
                    v.DisplayIndex = value
                    Return
                End If
                ' Mono's grid leaves columns of equal display index in no set order, so the new order
                ' is built by moving each column, in that order, past the last one.
                Dim order As New List(Of DataGridViewColumn)
                For Each c As DataGridViewColumn In v.DataGridView.Columns
                    order.Add(c)
                Next
                order.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))
                order.Remove(v)
                order.Insert(value, v)
                For Each c As DataGridViewColumn In order
                    c.DisplayIndex = order.Count
                Next
            End Set
        End Property

        Public Property WordWrap() As Boolean
            Get
                Return mWordWrap
            End Get
            Set(ByVal value As Boolean)
                mWordWrap = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' MaxLines is only stored. Unlike the other setters in this class, it calls no Changed, so
        ''' it never reaches the view here. In the library, it caps the number of lines a
        ''' word-wrapped cell shows.
        ''' </summary>
        Public Property MaxLines() As Integer
            Get
                Return mMaxLines
            End Get
            Set(ByVal value As Integer)
                mMaxLines = value
            End Set
        End Property

        Public Property HeaderAlignment() As TextAlignment
            Get
                Return mHeaderAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mHeaderAlignment = value
                Changed()
            End Set
        End Property

        Public Property TextAlignment() As TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mTextAlignment = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property HeaderStyle() As GridEXFormatStyle
            Get
                Return mHeaderStyle
            End Get
        End Property

        ''' <summary>The style of the column's cells; several columns may share one style.</summary>
        Public Property CellStyle() As GridEXFormatStyle
            Get
                Return mCellStyle
            End Get
            Set(ByVal value As GridEXFormatStyle)
                RemoveHandler mCellStyle.Changed, AddressOf StyleChanged
                mCellStyle = If(value, New GridEXFormatStyle())
                AddHandler mCellStyle.Changed, AddressOf StyleChanged
                Changed()
            End Set
        End Property

        Public Property FormatMode() As FormatMode = FormatMode.Default

        Public Property FormatString() As String
            Get
                Return mFormatString
            End Get
            Set(ByVal value As String)
                mFormatString = If(value, "")
                Changed()
            End Set
        End Property

        Public Property EditType() As EditType
            Get
                Return mEditType
            End Get
            Set(ByVal value As EditType)
                mEditType = value
            End Set
        End Property

        ''' <summary>When True and ValueList holds the cell's value, the cell shows the item's text.</summary>
        Public Property HasValueList() As Boolean
            Get
                Return mHasValueList
            End Get
            Set(ByVal value As Boolean)
                mHasValueList = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property ValueList() As GridEXValueListItemCollection
            Get
                Return mValueList
            End Get
        End Property

        Public Property DefaultGroupInterval() As GroupInterval = GroupInterval.Default

        Public Overrides Function ToString() As String
            Return mCaption
        End Function

        Friend Function GetValue(ByVal item As Object) As Object
            If item Is Nothing Then Return DBNull.Value
            Dim v As Object = Descriptor.GetValue(item)
            If v Is Nothing Then Return DBNull.Value
            Return v
        End Function

        ''' <summary>The text the cell shows for value: the value list item's text, or the formatted value.</summary>
        Friend Function GetText(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If mHasValueList Then
                Dim it As GridEXValueListItem = mValueList.Find(value)
                If it IsNot Nothing Then Return it.Text
            End If
            If TypeOf value Is Byte() Then Return ""
            If mFormatString.Length > 0 AndAlso TypeOf value Is IFormattable Then
                Try
                    Return CType(value, IFormattable).ToString(mFormatString, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Friend Function ViewColumn() As DataGridViewColumn
            If mTable Is Nothing Then Return Nothing
            Return mTable.GridEX.ViewColumn(Me)
        End Function

        Private Sub StyleChanged(ByVal sender As Object, ByVal e As EventArgs)
            Changed()
        End Sub

        Friend Sub Changed()
            If mTable IsNot Nothing Then mTable.GridEX.ApplyColumn(Me)
        End Sub
    End Class

    ''' <summary>Colours and font of cells, headers or format conditions.</summary>
    Public Class GridEXFormatStyle
        Private mBackColor As Color = Color.Empty
        Private mForeColor As Color = Color.Empty
        Private mFontSize As Single
        Private mFontBold As TriState = TriState.Empty
        Private mFontItalic As TriState = TriState.Empty
        Private mFont As Font
        Private mFontBase As Font

        Friend Event Changed As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public Property Key() As String = ""

        Public Property BackColor() As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                mForeColor = value
                OnChanged()
            End Set
        End Property

        ''' <summary>Font size in points; 0 keeps the grid's size.</summary>
        Public Property FontSize() As Single
            Get
                Return mFontSize
            End Get
            Set(ByVal value As Single)
                mFontSize = value
                OnChanged()
            End Set
        End Property

        Public Property FontBold() As TriState
            Get
                Return mFontBold
            End Get
            Set(ByVal value As TriState)
                mFontBold = value
                OnChanged()
            End Set
        End Property

        Public Property FontItalic() As TriState
            Get
                Return mFontItalic
            End Get
            Set(ByVal value As TriState)
                mFontItalic = value
                OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            mFont = Nothing
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The font this style gives on top of baseFont, or Nothing when it changes no font setting.</summary>
        Friend Function GetFont(ByVal baseFont As Font) As Font
            If mFontSize <= 0 AndAlso mFontBold = TriState.Empty AndAlso mFontItalic = TriState.Empty Then Return Nothing
            If mFont IsNot Nothing AndAlso mFontBase Is baseFont Then Return mFont
            Dim style As FontStyle = baseFont.Style
            If mFontBold = TriState.True Then style = style Or FontStyle.Bold
            If mFontBold = TriState.False Then style = style And Not FontStyle.Bold
            If mFontItalic = TriState.True Then style = style Or FontStyle.Italic
            If mFontItalic = TriState.False Then style = style And Not FontStyle.Italic
            Dim size As Single = If(mFontSize > 0, mFontSize, baseFont.SizeInPoints)
            mFont = New Font(baseFont.FontFamily, size, style, GraphicsUnit.Point)
            mFontBase = baseFont
            Return mFont
        End Function

        ''' <summary>Writes the style's settings into a cell style.</summary>
        Friend Sub ApplyTo(ByVal target As DataGridViewCellStyle, ByVal baseFont As Font)
            If Not mBackColor.IsEmpty Then target.BackColor = mBackColor
            If Not mForeColor.IsEmpty Then target.ForeColor = mForeColor
            Dim f As Font = GetFont(baseFont)
            If f IsNot Nothing Then target.Font = f
        End Sub
    End Class

    ''' <summary>Named styles of a grid; a key not yet known gets a new, empty style.</summary>
    Public Class GridEXFormatStyleCollection
        Implements IEnumerable(Of GridEXFormatStyle)

        Private ReadOnly mList As New List(Of GridEXFormatStyle)

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXFormatStyle
            Get
                For Each s As GridEXFormatStyle In mList
                    If String.Equals(s.Key, key, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Dim st As New GridEXFormatStyle(key)
                mList.Add(st)
                Return st
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXFormatStyle
            Get
                Return mList(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Sub Add(ByVal style As GridEXFormatStyle)
            mList.Add(style)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridEXFormatStyle) Implements IEnumerable(Of GridEXFormatStyle).GetEnumerator
            Return mList.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ''' <summary>A collection that makes its grid show its rows again after every change.</summary>
    Public Class GridEXChangingCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly mGrid As GridEX

        Friend Sub New(ByVal grid As GridEX)
            mGrid = grid
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            mGrid.OnViewSettingsChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            mGrid.OnViewSettingsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            mGrid.OnViewSettingsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mGrid.OnViewSettingsChanged()
        End Sub
    End Class

    Public Class GridEXSortKeyCollection
        Inherits GridEXChangingCollection(Of GridEXSortKey)
        Friend Sub New(ByVal grid As GridEX)
            MyBase.New(grid)
        End Sub
    End Class

    Public Class GridEXGroupCollection
        Inherits GridEXChangingCollection(Of GridEXGroup)
        Friend Sub New(ByVal grid As GridEX)
            MyBase.New(grid)
        End Sub
    End Class

    Public Class GridEXFormatConditionCollection
        Inherits GridEXChangingCollection(Of GridEXFormatCondition)
        Friend Sub New(ByVal grid As GridEX)
            MyBase.New(grid)
        End Sub
    End Class

    ''' <summary>Sorts the records by a column.</summary>
    Public Class GridEXSortKey
        Public Sub New()
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal sortOrder As SortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public Property Column() As GridEXColumn
        Public Property SortOrder() As SortOrder = SortOrder.Ascending
    End Class

    ''' <summary>Groups the records by a column: they are ordered by it and shown under a caption row per value.</summary>
    Public Class GridEXGroup
        Private mHeaderCaption As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal sortOrder As SortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public Property Column() As GridEXColumn
        Public Property SortOrder() As SortOrder = SortOrder.Ascending

        ''' <summary>The caption of the group rows; the column's caption unless set.</summary>
        Public Property HeaderCaption() As String
            Get
                If mHeaderCaption Is Nothing AndAlso Column IsNot Nothing Then Return Column.Caption
                Return If(mHeaderCaption, "")
            End Get
            Set(ByVal value As String)
                mHeaderCaption = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A condition on one column (Column, ConditionOperator, Value1, Value2 for Between), or, when
    ''' Column is Nothing, the combination of the conditions added with AddCondition.
    ''' </summary>
    Public Class GridEXFilterCondition
        Private ReadOnly mConditions As New List(Of GridEXFilterCondition)

        Public Sub New()
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object, ByVal value2 As Object)
            Me.New(column, conditionOperator, value1)
            Me.Value2 = value2
        End Sub

        Public Property Column() As GridEXColumn
        Public Property ConditionOperator() As ConditionOperator
        Public Property Value1() As Object
        Public Property Value2() As Object
        ''' <summary>How this condition joins the one before it inside its parent.</summary>
        Public Property LogicalOperator() As LogicalOperator = LogicalOperator.And

        Public ReadOnly Property Conditions() As IList(Of GridEXFilterCondition)
            Get
                Return mConditions
            End Get
        End Property

        Public Sub AddCondition(ByVal logicalOperator As LogicalOperator, ByVal condition As GridEXFilterCondition)
            condition.LogicalOperator = logicalOperator
            mConditions.Add(condition)
        End Sub

        Friend Function Evaluate(ByVal row As GridEXRow) As Boolean
            Dim result As Boolean = True
            If Column IsNot Nothing Then
                result = ConditionMatch.Test(Column, row.DataRow, ConditionOperator, Value1, Value2)
            ElseIf mConditions.Count > 0 Then
                result = mConditions(0).Evaluate(row)
                For i As Integer = 1 To mConditions.Count - 1
                    If mConditions(i).LogicalOperator = LogicalOperator.Or Then
                        result = result OrElse mConditions(i).Evaluate(row)
                    Else
                        result = result AndAlso mConditions(i).Evaluate(row)
                    End If
                Next
            End If
            Return result
        End Function

        Public Overrides Function ToString() As String
            If Column IsNot Nothing Then
                Dim s As String = Column.Caption & " " & ConditionOperator.ToString()
                If ConditionOperator <> ConditionOperator.IsEmpty AndAlso ConditionOperator <> ConditionOperator.NotIsEmpty Then
                    s &= " " & Convert.ToString(Value1)
                    If ConditionOperator = ConditionOperator.Between Then s &= " And " & Convert.ToString(Value2)
                End If
                Return s
            End If
            Dim sb As New System.Text.StringBuilder
            For i As Integer = 0 To mConditions.Count - 1
                If i > 0 Then sb.Append(If(mConditions(i).LogicalOperator = LogicalOperator.Or, " Or ", " And "))
                sb.Append("(").Append(mConditions(i).ToString()).Append(")")
            Next
            Return sb.ToString()
        End Function
    End Class

    ''' <summary>Gives the records whose Column value meets the condition the FormatStyle (whole row, or TargetColumn only).</summary>
    Public Class GridEXFormatCondition
        Private ReadOnly mFormatStyle As New GridEXFormatStyle()

        Public Sub New()
        End Sub

        Public Sub New(ByVal column As GridEXColumn, ByVal conditionOperator As ConditionOperator, ByVal value1 As Object)
            Me.Column = column
            Me.ConditionOperator = conditionOperator
            Me.Value1 = value1
        End Sub

        Public Property Column() As GridEXColumn
        Public Property ConditionOperator() As ConditionOperator
        Public Property Value1() As Object
        Public Property Value2() As Object
        Public Property TargetColumn() As GridEXColumn
        Public Property Enabled() As Boolean = True

        Public ReadOnly Property FormatStyle() As GridEXFormatStyle
            Get
                Return mFormatStyle
            End Get
        End Property

        Friend Function Evaluate(ByVal row As GridEXRow) As Boolean
            If Not Enabled OrElse Column Is Nothing Then Return False
            Return ConditionMatch.Test(Column, row.DataRow, ConditionOperator, Value1, Value2)
        End Function
    End Class

    ''' <summary>Evaluates condition operators on cell values.</summary>
    Friend Module ConditionMatch

        Public Function Test(ByVal column As GridEXColumn, ByVal item As Object, ByVal op As ConditionOperator, ByVal value1 As Object, ByVal value2 As Object) As Boolean
            Dim v As Object = column.GetValue(item)
            Dim empty As Boolean = v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v).Length = 0)
            Select Case op
                Case ConditionOperator.IsEmpty
                    Return empty
                Case ConditionOperator.NotIsEmpty
                    Return Not empty
                Case ConditionOperator.Contains, ConditionOperator.NotContains, ConditionOperator.BeginsWith, ConditionOperator.EndsWith
                    Dim t As String = Convert.ToString(value1)
                    Dim hit As Boolean
                    For Each s As String In New String() {column.GetText(v), If(empty, "", Convert.ToString(v))}
                        Select Case op
                            Case ConditionOperator.BeginsWith
                                hit = hit OrElse s.StartsWith(t, StringComparison.CurrentCultureIgnoreCase)
                            Case ConditionOperator.EndsWith
                                hit = hit OrElse s.EndsWith(t, StringComparison.CurrentCultureIgnoreCase)
                            Case Else
                                hit = hit OrElse s.IndexOf(t, StringComparison.CurrentCultureIgnoreCase) >= 0
                        End Select
                    Next
                    Return If(op = ConditionOperator.NotContains, Not hit, hit)
            End Select
            If empty Then Return op = ConditionOperator.NotEqual AndAlso Not IsEmptyValue(value1)
            Dim c1 As Integer = CompareWith(column, v, value1)
            Select Case op
                Case ConditionOperator.Equal
                    Return c1 = 0
                Case ConditionOperator.NotEqual
                    Return c1 <> 0
                Case ConditionOperator.GreaterThan
                    Return c1 > 0
                Case ConditionOperator.GreaterThanOrEqualTo
                    Return c1 >= 0
                Case ConditionOperator.LessThan
                    Return c1 < 0
                Case ConditionOperator.LessThanOrEqualTo
                    Return c1 <= 0
                Case ConditionOperator.Between
                    Return c1 >= 0 AndAlso CompareWith(column, v, value2) <= 0
            End Select
            Return False
        End Function

        Private Function IsEmptyValue(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v).Length = 0)
        End Function

        ''' <summary>
        ''' Compares a cell value with a condition value that may be typed or text. Text is read as
        ''' the cell's type where it can be; otherwise it is compared with the cell's shown text.
        ''' </summary>
        Public Function CompareWith(ByVal column As GridEXColumn, ByVal v As Object, ByVal other As Object) As Integer
            If IsEmptyValue(other) Then Return If(IsEmptyValue(v), 0, 1)
            If TypeOf other Is String AndAlso Not TypeOf v Is String Then
                Dim s As String = CStr(other).Trim()
                Dim parsed As Object = Nothing
                Try
                    If TypeOf v Is Guid Then
                        parsed = New Guid(s)
                    ElseIf TypeOf v Is IConvertible Then
                        parsed = Convert.ChangeType(s, v.GetType(), CultureInfo.CurrentCulture)
                    End If
                Catch ex As Exception
                    parsed = Nothing
                End Try
                If parsed Is Nothing Then
                    If String.Compare(column.GetText(v), s, StringComparison.CurrentCultureIgnoreCase) = 0 Then Return 0
                    Return String.Compare(Convert.ToString(v), s, StringComparison.CurrentCultureIgnoreCase)
                End If
                other = parsed
            End If
            If TypeOf v Is String AndAlso column.HasValueList AndAlso TypeOf other Is String Then
                If String.Compare(column.GetText(v), CStr(other), StringComparison.CurrentCultureIgnoreCase) = 0 Then Return 0
            End If
            Return CompareValues(v, other)
        End Function

        ''' <summary>Orders values: empty first, numbers by value, then by natural order or text.</summary>
        Public Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim ea As Boolean = IsEmptyValue(a) AndAlso Not TypeOf a Is String
            Dim eb As Boolean = IsEmptyValue(b) AndAlso Not TypeOf b Is String
            If ea OrElse eb Then Return If(ea, 0, 1) - If(eb, 0, 1)
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then
                Return Decimal.Compare(Convert.ToDecimal(a), Convert.ToDecimal(b))
            End If
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then
                If TypeOf a Is String Then Return String.Compare(CStr(a), CStr(b), StringComparison.CurrentCultureIgnoreCase)
                Return CType(a, IComparable).CompareTo(b)
            End If
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Module

    ''' <summary>Value-to-text pairs shown in a column's cells instead of the stored value.</summary>
    Public Class GridEXValueListItemCollection
        Implements IEnumerable(Of GridEXValueListItem)

        Private ReadOnly mColumn As GridEXColumn
        Private ReadOnly mList As New List(Of GridEXValueListItem)

        Friend Sub New(ByVal column As GridEXColumn)
            mColumn = column
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXValueListItem
            Get
                Return mList(index)
            End Get
        End Property

        Public Function Add(ByVal value As Object, ByVal text As String) As GridEXValueListItem
            Dim it As New GridEXValueListItem(value, text)
            mList.Add(it)
            mColumn.Changed()
            Return it
        End Function

        Public Sub Clear()
            mList.Clear()
            mColumn.Changed()
        End Sub

        ''' <summary>Adds one item per row of list: the value from valueMember, the text from displayMember.</summary>
        Public Sub PopulateValueList(ByVal list As IEnumerable, ByVal valueMember As String, ByVal displayMember As String)
            For Each row As Object In list
                Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(row)
                Dim vp As PropertyDescriptor = props.Find(valueMember, True)
                Dim tp As PropertyDescriptor = props.Find(displayMember, True)
                If vp Is Nothing OrElse tp Is Nothing Then Continue For
                mList.Add(New GridEXValueListItem(vp.GetValue(row), Convert.ToString(tp.GetValue(row))))
            Next
            mColumn.Changed()
        End Sub

        ''' <summary>The item for value: equal values first, then equal text forms.</summary>
        Friend Function Find(ByVal value As Object) As GridEXValueListItem
            For Each it As GridEXValueListItem In mList
                If Object.Equals(it.Value, value) Then Return it
            Next
            Dim s As String = Convert.ToString(value, CultureInfo.InvariantCulture)
            For Each it As GridEXValueListItem In mList
                If String.Equals(Convert.ToString(it.Value, CultureInfo.InvariantCulture), s, StringComparison.OrdinalIgnoreCase) Then Return it
            Next
            Return Nothing
        End Function

        Friend Function FindByText(ByVal text As String) As GridEXValueListItem
            For Each it As GridEXValueListItem In mList
                If String.Equals(it.Text, text, StringComparison.CurrentCultureIgnoreCase) Then Return it
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator(Of GridEXValueListItem) Implements IEnumerable(Of GridEXValueListItem).GetEnumerator
            Return mList.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class GridEXValueListItem
        Public Sub New(ByVal value As Object, ByVal text As String)
            Me.Value = value
            Me.Text = text
        End Sub

        Public Property Value() As Object
        Public Property Text() As String
    End Class

    ''' <summary>A shown row: a record bound to a list item, or a group caption row.</summary>
    Public Class GridEXRow
        Private ReadOnly mGrid As GridEX
        Private ReadOnly mItem As Object
        Private ReadOnly mType As RowType
        Private mCells As GridEXCellCollection
        Friend ViewIndex As Integer = -1
        Friend GroupLevel As Integer
        Friend GroupCount As Integer
        Friend GroupText As String

        Friend Sub New(ByVal grid As GridEX, ByVal item As Object, ByVal type As RowType)
            mGrid = grid
            mItem = item
            mType = type
        End Sub

        Public ReadOnly Property GridEX() As GridEX
            Get
                Return mGrid
            End Get
        End Property

        Public ReadOnly Property RowType() As RowType
            Get
                Return mType
            End Get
        End Property

        ''' <summary>The bound list item (a DataRowView for data tables); Nothing for a group row.</summary>
        Public ReadOnly Property DataRow() As Object
            Get
                Return mItem
            End Get
        End Property

        ''' <summary>Position among the shown rows.</summary>
        Public ReadOnly Property RowIndex() As Integer
            Get
                Return mGrid.IndexOfRow(Me)
            End Get
        End Property

        Public ReadOnly Property GroupCaption() As String
            Get
                Return If(GroupText, "")
            End Get
        End Property

        Public ReadOnly Property Cells() As GridEXCellCollection
            Get
                If mCells Is Nothing Then mCells = New GridEXCellCollection(Me)
                Return mCells
            End Get
        End Property

        ''' <summary>Starts an edit of the bound item; values written until EndEdit stay pending.</summary>
        Public Sub BeginEdit()
            Dim ed As IEditableObject = TryCast(mItem, IEditableObject)
            If ed IsNot Nothing Then ed.BeginEdit()
        End Sub

        ''' <summary>Commits the bound item's pending edit.</summary>
        Public Sub EndEdit()
            Dim ed As IEditableObject = TryCast(mItem, IEditableObject)
            If ed IsNot Nothing Then ed.EndEdit()
            mGrid.RefreshRowDisplay(Me)
        End Sub

        Public Sub CancelEdit()
            Dim ed As IEditableObject = TryCast(mItem, IEditableObject)
            If ed IsNot Nothing Then ed.CancelEdit()
            mGrid.RefreshRowDisplay(Me)
        End Sub
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly mRow As GridEXRow

        Friend Sub New(ByVal row As GridEXRow)
            mRow = row
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As GridEXCell
            Get
                Dim c As GridEXColumn = mRow.GridEX.RootTable.Columns(key)
                If c Is Nothing Then Return Nothing
                Return New GridEXCell(mRow, c)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal column As GridEXColumn) As GridEXCell
            Get
                Return New GridEXCell(mRow, column)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mRow.GridEX.RootTable.Columns.Count
            End Get
        End Property
    End Class

    ''' <summary>A cell: reads and writes the bound item's field.</summary>
    Public Class GridEXCell
        Private ReadOnly mRow As GridEXRow
        Private ReadOnly mColumn As GridEXColumn

        Friend Sub New(ByVal row As GridEXRow, ByVal column As GridEXColumn)
            mRow = row
            mColumn = column
        End Sub

        Public ReadOnly Property Column() As GridEXColumn
            Get
                Return mColumn
            End Get
        End Property

        Public ReadOnly Property Row() As GridEXRow
            Get
                Return mRow
            End Get
        End Property

        Public Property Value() As Object
            Get
                If mRow.RowType <> RowType.Record Then Return DBNull.Value
                Return mColumn.GetValue(mRow.DataRow)
            End Get
            Set(ByVal value As Object)
                mRow.GridEX.WriteValue(mRow, mColumn, value)
            End Set
        End Property

        Public ReadOnly Property Text() As String
            Get
                Return mColumn.GetText(Value)
            End Get
        End Property
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly mRow As GridEXRow

        Friend Sub New(ByVal row As GridEXRow)
            mRow = row
        End Sub

        Public Function GetRow() As GridEXRow
            Return mRow
        End Function

        Public ReadOnly Property RowIndex() As Integer
            Get
                Return mRow.RowIndex
            End Get
        End Property
    End Class

    Public Class GridEXSelectedItemCollection
        Inherits ReadOnlyCollection(Of GridEXSelectedItem)

        Friend Sub New(ByVal list As IList(Of GridEXSelectedItem))
            MyBase.New(list)
        End Sub
    End Class

    ''' <summary>
    ''' A named grid layout. When it becomes the grid's current layout its DataSource (if set)
    ''' becomes the grid's, and a LayoutString written by SaveLayoutFile is applied.
    ''' </summary>
    Public Class GridEXLayout
        Implements IDisposable

        Private mDataSource As Object
        Private mIsCurrent As Boolean
        Friend Grid As GridEX

        Public Property Key() As String = ""
        Public Property LayoutString() As String
        Public Property DataMember() As String = ""

        Public Property DataSource() As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                If Grid IsNot Nothing AndAlso Grid.CurrentLayout Is Me AndAlso value IsNot Nothing Then
                    Grid.SetDataBinding(value, DataMember)
                End If
            End Set
        End Property

        Public Property IsCurrentLayout() As Boolean
            Get
                If Grid IsNot Nothing Then Return Grid.CurrentLayout Is Me
                Return mIsCurrent
            End Get
            Set(ByVal value As Boolean)
                mIsCurrent = value
                If Grid IsNot Nothing AndAlso value Then Grid.CurrentLayout = Me
            End Set
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class GridEXLayoutCollection
        Implements IEnumerable(Of GridEXLayout)

        Private ReadOnly mGrid As GridEX
        Private ReadOnly mList As New List(Of GridEXLayout)

        Friend Sub New(ByVal grid As GridEX)
            mGrid = grid
        End Sub

        ''' <summary>The layout with that key (ignoring case), or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As GridEXLayout
            Get
                For Each l As GridEXLayout In mList
                    If String.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase) Then Return l
                Next
                Return Nothing
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GridEXLayout
            Get
                Return mList(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Sub Add(ByVal layout As GridEXLayout)
            If mList.Contains(layout) Then Return
            mList.Add(layout)
            Dim wasCurrent As Boolean = layout.IsCurrentLayout
            layout.Grid = mGrid
            If wasCurrent Then mGrid.CurrentLayout = layout
        End Sub

        Public Sub AddRange(ByVal layouts() As GridEXLayout)
            For Each l As GridEXLayout In layouts
                Add(l)
            Next
        End Sub

        Public Sub Remove(ByVal layout As GridEXLayout)
            mList.Remove(layout)
            If mGrid.CurrentLayout Is layout Then mGrid.CurrentLayout = Nothing
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridEXLayout) Implements IEnumerable(Of GridEXLayout).GetEnumerator
            Return mList.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ''' <summary>A user-defined group (only its key is read by this program).</summary>
    Public Class GridEXCustomGroup
        Public Property Key() As String = ""
    End Class

    ''' <summary>A row of a user-defined group (only its caption is read by this program).</summary>
    Public Class GridEXCustomGroupRow
        Public Property GroupCaption() As String = ""
    End Class

    Public Class ColumnActionEventArgs
        Inherits EventArgs

        Public Sub New(ByVal column As GridEXColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column() As GridEXColumn
    End Class

    Public Class RowActionCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row() As GridEXRow
    End Class

End Namespace
