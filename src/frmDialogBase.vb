Namespace ContactNet
''' <summary>
''' Base of the program's dialogs: the content goes into uiPanel0Container, above the OK and
''' Cancel buttons, which call btOKkClick and btCancelClick.
''' </summary>
Public Class frmDialogBase

    Public Sub New()
        InitializeComponent()
        ' The dialogs built on this one size uiPanel0Container and place their controls in it
        ' before the panel has the dialog's size, so the panel lays out its container only once
        ' the dialog loads.
        Me.uiPanel0.SuspendLayout()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Me.uiPanel0.ResumeLayout()
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Mono cancels a close when any control of the form fails validation, such as a combo bound
    ''' to a value its list lacks; the dialogs close as on .NET, which validates only the active
    ''' control.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        e.Cancel = False
        MyBase.OnFormClosing(e)
    End Sub

    Public Overridable Sub btOKkClick()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public Overridable Sub btCancelClick()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        btOKkClick()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        btCancelClick()
    End Sub

End Class
End Namespace
