' Stand-in for the Janus Windows Forms controls: buttons, check boxes, combo boxes and group boxes
' (namespace Janus.Windows.EditControls), written from this program's callers on top of
' System.Windows.Forms.

Namespace Janus.Windows.EditControls

    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum

    Public Enum BackgroundStyle
        [Default]
        ControlContainer
    End Enum

    Public Enum FrameStyle
        [Default]
        None
    End Enum

    ''' <summary>A push button that shows its image before its text.</summary>
    Public Class UIButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    ''' <summary>
    ''' A check box whose value can be bound to a column that may be empty: BindableValue hands back
    ''' the bound value unchanged until the user ticks or clears the box.
    ''' </summary>
    Public Class UICheckBox
        Inherits CheckBox

        Private mValue As Object = False
        Private mSetting As Boolean

        Public Event BindableValueChanged As EventHandler

        <Bindable(True)>
        Public Property BindableValue As Object
            Get
                Return mValue
            End Get
            Set(ByVal value As Object)
                mValue = value
                mSetting = True
                Try
                    Checked = value IsNot Nothing AndAlso Not Convert.IsDBNull(value) AndAlso CBool(value)
                Finally
                    mSetting = False
                End Try
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If mSetting Then Return
            mValue = Checked
            RaiseEvent BindableValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A combo box; ComboStyle DropDownList makes it pick-only.</summary>
    Public Class UIComboBox
        Inherits ComboBox

        Public Property ComboStyle As ComboStyle
            Get
                Return If(DropDownStyle = ComboBoxStyle.DropDownList, ComboStyle.DropDownList, ComboStyle.Combo)
            End Get
            Set(ByVal value As ComboStyle)
                DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class

    ''' <summary>A group box; FrameStyle None draws no frame or caption, only the children.</summary>
    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Private mFrameStyle As FrameStyle

        Public Property BackgroundStyle As BackgroundStyle
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

        Public Property FrameStyle As FrameStyle
            Get
                Return mFrameStyle
            End Get
            Set(ByVal value As FrameStyle)
                mFrameStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If mFrameStyle = FrameStyle.None Then
                Using b As New SolidBrush(BackColor)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            Else
                MyBase.OnPaint(e)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
