' Stand-in for the Janus grid controls' edit boxes (EditBox, NumericEditBox, MultiColumnCombo),
' written from this program's callers.
Imports System.Globalization

Namespace Janus.Windows.GridEX.EditControls

    Public Enum EditButtonStyle
        NoButton = 0
        Ellipsis = 1
    End Enum

    ''' <summary>A text box with an optional ellipsis button that raises ButtonClick.</summary>
    Public Class EditBox
        Inherits TextBox

        Private ReadOnly mButton As Button
        Private mButtonStyle As EditButtonStyle = EditButtonStyle.NoButton

        Public Event ButtonClick As EventHandler

        Public Sub New()
            mButton = New Button()
            mButton.Text = "..."
            mButton.Dock = DockStyle.Right
            mButton.Width = 22
            mButton.Cursor = Cursors.Default
            mButton.TabStop = False
            mButton.Padding = Padding.Empty
            mButton.TextAlign = ContentAlignment.MiddleCenter
            mButton.Font = New Font(FontFamily.GenericSansSerif, 6.0F, FontStyle.Bold)
            mButton.BackColor = SystemColors.Control
            mButton.UseVisualStyleBackColor = False
            mButton.Visible = False
            AddHandler mButton.Click, AddressOf Button_Click
            Controls.Add(mButton)
        End Sub

        Public Property ButtonStyle() As EditButtonStyle
            Get
                Return mButtonStyle
            End Get
            Set(ByVal value As EditButtonStyle)
                mButtonStyle = value
                mButton.Visible = (value <> EditButtonStyle.NoButton)
            End Set
        End Property

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            OnButtonClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnButtonClick(ByVal e As EventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A text box holding a number. Value is the number (Decimal, 0 at first) or DBNull when empty; a
    ''' binding target. ValueChanged is raised when Value is set to a different value and when
    ''' the user leaves the box after changing it.
    ''' </summary>
    Public Class NumericEditBox
        Inherits TextBox

        Private mValue As Object = 0D
        Private mFormatString As String = "N2"
        Private mSetting As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
        End Sub

        Public Property FormatString() As String
            Get
                Return mFormatString
            End Get
            Set(ByVal value As String)
                mFormatString = If(value, "")
                ShowValue()
            End Set
        End Property

        <Bindable(True)>
        Public Property Value() As Object
            Get
                Return mValue
            End Get
            Set(ByVal value As Object)
                Dim v As Object = Normalize(value)
                Dim changed As Boolean = Not SameValue(v, mValue)
                mValue = v
                ShowValue()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        Private Shared Function Normalize(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is String Then
                Dim s As String = CStr(value).Trim()
                If s.Length = 0 Then Return DBNull.Value
                Return Decimal.Parse(s, NumberStyles.Number, CultureInfo.CurrentCulture)
            End If
            Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If TypeOf a Is DBNull OrElse TypeOf b Is DBNull Then Return TypeOf a Is DBNull AndAlso TypeOf b Is DBNull
            Return CDec(a) = CDec(b)
        End Function

        Private Sub ShowValue()
            mSetting = True
            Try
                If TypeOf mValue Is DBNull Then
                    Text = ""
                Else
                    Text = CDec(mValue).ToString(mFormatString, CultureInfo.CurrentCulture)
                End If
            Finally
                mSetting = False
            End Try
        End Sub

        ''' <summary>Reads the typed text into Value before the bindings read it; unreadable text restores the old value.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If Not [ReadOnly] Then
                Dim v As Object
                Try
                    v = Normalize(Text)
                Catch ex As Exception
                    v = mValue
                End Try
                Dim changed As Boolean = Not SameValue(v, mValue)
                mValue = v
                ShowValue()
                MyBase.OnValidating(e)
                If changed Then OnValueChanged(EventArgs.Empty)
            Else
                MyBase.OnValidating(e)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim sep As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c _
                AndAlso Not sep.Contains(e.KeyChar) AndAlso Not CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator.Contains(e.KeyChar) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list of the rows of DataSource showing DisplayMember. Value is the selected
    ''' row's ValueMember field (setting it selects the row with that value); SelectedItem is the
    ''' selected list item (a DataRowView for data tables). Nothing is selected until Value or the
    ''' user picks a row.
    ''' </summary>
    Public Class MultiColumnCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private mPendingValue As Object
        Private mSelecting As Boolean
        Private mFilling As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        ''' <summary>
        ''' DesignTimeLayout is only stored here, and the drop-down is a plain list of each row's
        ''' DisplayMember text. The library's MultiColumnCombo instead shows its rows in a
        ''' multi-column grid whose columns this layout defines.
        ''' </summary>
        Public Property DesignTimeLayout() As GridEXLayout

        ' Binding a list selects its first row; that is no choice of the user, so it raises no
        ' ValueChanged and is undone.
        Public Shadows Property DataSource() As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(ByVal value As Object)
                mFilling = True
                Try
                    MyBase.DataSource = value
                Finally
                    mFilling = False
                End Try
                ListFilled()
            End Set
        End Property

        Public Property Value() As Object
            Get
                If SelectedIndex < 0 Then Return Nothing
                Return ItemValue(Items(SelectedIndex))
            End Get
            Set(ByVal value As Object)
                mPendingValue = Nothing
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    SelectedIndex = -1
                    Return
                End If
                Dim i As Integer = FindValue(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    mPendingValue = value
                    SelectedIndex = -1
                End If
            End Set
        End Property

        Private Function ItemValue(ByVal item As Object) As Object
            If String.IsNullOrEmpty(ValueMember) OrElse item Is Nothing Then Return item
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(ValueMember, True)
            If p Is Nothing Then Return item
            Return p.GetValue(item)
        End Function

        Private Function FindValue(ByVal value As Object) As Integer
            For i As Integer = 0 To Items.Count - 1
                If Object.Equals(ItemValue(Items(i)), value) Then Return i
            Next
            Dim s As String = Convert.ToString(value, CultureInfo.InvariantCulture)
            For i As Integer = 0 To Items.Count - 1
                If String.Equals(Convert.ToString(ItemValue(Items(i)), CultureInfo.InvariantCulture), s, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>After the list is (re)filled: selects the value set before the rows were there, or nothing.</summary>
        Private Sub ListFilled()
            If mSelecting Then Return
            mSelecting = True
            Try
                Dim i As Integer = -1
                If mPendingValue IsNot Nothing Then i = FindValue(mPendingValue)
                If i >= 0 Then mPendingValue = Nothing
                If Items.Count > 0 Then
                    SelectedIndex = i
                    If i < 0 Then SelectedIndex = -1
                End If
            Finally
                mSelecting = False
            End Try
        End Sub

        Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            ListFilled()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            ListFilled()
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mFilling Then OnValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
