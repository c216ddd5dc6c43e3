Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowFields
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCampi = New System.Windows.Forms.Label
        Me.lstCampi = New System.Windows.Forms.CheckedListBox
        Me.btnSu = New Janus.Windows.EditControls.UIButton
        Me.btnGiu = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblCampi
        '
        Me.lblCampi.Location = New System.Drawing.Point(12, 9)
        Me.lblCampi.Name = "lblCampi"
        Me.lblCampi.Size = New System.Drawing.Size(220, 16)
        Me.lblCampi.TabIndex = 0
        Me.lblCampi.Text = "Show these fields in this order:"
        '
        'lstCampi
        '
        Me.lstCampi.CheckOnClick = True
        Me.lstCampi.IntegralHeight = False
        Me.lstCampi.Location = New System.Drawing.Point(12, 27)
        Me.lstCampi.Name = "lstCampi"
        Me.lstCampi.Size = New System.Drawing.Size(220, 250)
        Me.lstCampi.TabIndex = 1
        '
        'btnSu
        '
        Me.btnSu.Location = New System.Drawing.Point(240, 27)
        Me.btnSu.Name = "btnSu"
        Me.btnSu.Size = New System.Drawing.Size(80, 24)
        Me.btnSu.TabIndex = 2
        Me.btnSu.Text = "Move Up"
        Me.btnSu.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnGiu
        '
        Me.btnGiu.Location = New System.Drawing.Point(240, 57)
        Me.btnGiu.Name = "btnGiu"
        Me.btnGiu.Size = New System.Drawing.Size(80, 24)
        Me.btnGiu.TabIndex = 3
        Me.btnGiu.Text = "Move Down"
        Me.btnGiu.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(154, 287)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(240, 287)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmShowFields
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(332, 323)
        Me.Controls.Add(Me.lblCampi)
        Me.Controls.Add(Me.lstCampi)
        Me.Controls.Add(Me.btnSu)
        Me.Controls.Add(Me.btnGiu)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShowFields"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Show Fields"
        Me.ResumeLayout(False)

    End Sub
    Friend lblCampi As System.Windows.Forms.Label
    Friend lstCampi As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnSu As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnGiu As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

End Class
End Namespace
