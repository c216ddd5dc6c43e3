' Stand-in for the Janus Windows Forms controls: the shared pieces (namespaces Janus.Windows.UI and
' Janus.Windows.Common), written from this program's callers on top of System.Windows.Forms.

Namespace Janus.Windows.UI

    ''' <summary>A three-state flag: True, False, or taken from the owner's default.</summary>
    Public Enum InheritableBoolean
        [False] = 0
        [True] = 1
        [Default] = 2
    End Enum

    ''' <summary>Look of a control; stored only.</summary>
    Public Enum VisualStyle
        Standard = 0
        Office2003 = 1
        OfficeXP = 2
    End Enum

End Namespace

Namespace Janus.Windows.Common

    ''' <summary>Marks the objects that hand out images for super tips.</summary>
    Public Interface IImageListProvider
    End Interface

    ''' <summary>Keeps the list of forms and controls that follow one visual style.</summary>
    Public Class VisualStyleManager
        Inherits Component

        Private ReadOnly mControls As New List(Of Control)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Adds a control (and, when asked, its children) to the styled set.</summary>
        Public Sub AddControl(ByVal control As Control, ByVal includeChildren As Boolean)
            If control Is Nothing OrElse mControls.Contains(control) Then Return
            mControls.Add(control)
            AddHandler control.Disposed, Sub(s, e) mControls.Remove(DirectCast(s, Control))
        End Sub

    End Class

End Namespace
