Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFieldChooser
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
        Me.lstCampi = New System.Windows.Forms.ListBox
        Me.btnMostra = New Janus.Windows.EditControls.UIButton
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblCampi
        '
        Me.lblCampi.Location = New System.Drawing.Point(8, 8)
        Me.lblCampi.Name = "lblCampi"
        Me.lblCampi.Size = New System.Drawing.Size(180, 16)
        Me.lblCampi.TabIndex = 0
        Me.lblCampi.Text = "Hidden fields:"
        '
        'lstCampi
        '
        Me.lstCampi.IntegralHeight = False
        Me.lstCampi.Location = New System.Drawing.Point(8, 26)
        Me.lstCampi.Name = "lstCampi"
        Me.lstCampi.Size = New System.Drawing.Size(180, 220)
        Me.lstCampi.TabIndex = 1
        '
        'btnMostra
        '
        Me.btnMostra.Location = New System.Drawing.Point(8, 254)
        Me.btnMostra.Name = "btnMostra"
        Me.btnMostra.Size = New System.Drawing.Size(86, 24)
        Me.btnMostra.TabIndex = 2
        Me.btnMostra.Text = "Show"
        Me.btnMostra.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnChiudi
        '
        Me.btnChiudi.Location = New System.Drawing.Point(102, 254)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(86, 24)
        Me.btnChiudi.TabIndex = 3
        Me.btnChiudi.Text = "Close"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmFieldChooser
        '
        Me.ClientSize = New System.Drawing.Size(196, 286)
        Me.Controls.Add(Me.lblCampi)
        Me.Controls.Add(Me.lstCampi)
        Me.Controls.Add(Me.btnMostra)
        Me.Controls.Add(Me.btnChiudi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFieldChooser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Field Chooser"
        Me.ResumeLayout(False)

    End Sub
    Friend lblCampi As System.Windows.Forms.Label
    Friend WithEvents lstCampi As System.Windows.Forms.ListBox
    Friend WithEvents btnMostra As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnChiudi As Janus.Windows.EditControls.UIButton

End Class
End Namespace
