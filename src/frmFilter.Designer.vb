Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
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
        Me.lblColonna = New System.Windows.Forms.Label
        Me.cboColonna = New System.Windows.Forms.ComboBox
        Me.lblOperatore = New System.Windows.Forms.Label
        Me.cboOperatore = New System.Windows.Forms.ComboBox
        Me.lblValore = New System.Windows.Forms.Label
        Me.txtValore = New System.Windows.Forms.TextBox
        Me.lblValore2 = New System.Windows.Forms.Label
        Me.txtValore2 = New System.Windows.Forms.TextBox
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblColonna
        '
        Me.lblColonna.Location = New System.Drawing.Point(12, 15)
        Me.lblColonna.Name = "lblColonna"
        Me.lblColonna.Size = New System.Drawing.Size(80, 16)
        Me.lblColonna.TabIndex = 0
        Me.lblColonna.Text = "Field"
        '
        'cboColonna
        '
        Me.cboColonna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna.Location = New System.Drawing.Point(100, 12)
        Me.cboColonna.Name = "cboColonna"
        Me.cboColonna.Size = New System.Drawing.Size(220, 21)
        Me.cboColonna.TabIndex = 1
        '
        'lblOperatore
        '
        Me.lblOperatore.Location = New System.Drawing.Point(12, 45)
        Me.lblOperatore.Name = "lblOperatore"
        Me.lblOperatore.Size = New System.Drawing.Size(80, 16)
        Me.lblOperatore.TabIndex = 2
        Me.lblOperatore.Text = "Condition"
        '
        'cboOperatore
        '
        Me.cboOperatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOperatore.Location = New System.Drawing.Point(100, 42)
        Me.cboOperatore.Name = "cboOperatore"
        Me.cboOperatore.Size = New System.Drawing.Size(220, 21)
        Me.cboOperatore.TabIndex = 3
        '
        'lblValore
        '
        Me.lblValore.Location = New System.Drawing.Point(12, 75)
        Me.lblValore.Name = "lblValore"
        Me.lblValore.Size = New System.Drawing.Size(80, 16)
        Me.lblValore.TabIndex = 4
        Me.lblValore.Text = "Value"
        '
        'txtValore
        '
        Me.txtValore.Location = New System.Drawing.Point(100, 72)
        Me.txtValore.Name = "txtValore"
        Me.txtValore.Size = New System.Drawing.Size(220, 21)
        Me.txtValore.TabIndex = 5
        '
        'lblValore2
        '
        Me.lblValore2.Location = New System.Drawing.Point(12, 105)
        Me.lblValore2.Name = "lblValore2"
        Me.lblValore2.Size = New System.Drawing.Size(80, 16)
        Me.lblValore2.TabIndex = 6
        Me.lblValore2.Text = "And (Between)"
        '
        'txtValore2
        '
        Me.txtValore2.Location = New System.Drawing.Point(100, 102)
        Me.txtValore2.Name = "txtValore2"
        Me.txtValore2.Size = New System.Drawing.Size(220, 21)
        Me.txtValore2.TabIndex = 7
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(154, 140)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(240, 140)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmFilter
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(332, 176)
        Me.Controls.Add(Me.lblColonna)
        Me.Controls.Add(Me.cboColonna)
        Me.Controls.Add(Me.lblOperatore)
        Me.Controls.Add(Me.cboOperatore)
        Me.Controls.Add(Me.lblValore)
        Me.Controls.Add(Me.txtValore)
        Me.Controls.Add(Me.lblValore2)
        Me.Controls.Add(Me.txtValore2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend lblColonna As System.Windows.Forms.Label
    Friend cboColonna As System.Windows.Forms.ComboBox
    Friend lblOperatore As System.Windows.Forms.Label
    Friend cboOperatore As System.Windows.Forms.ComboBox
    Friend lblValore As System.Windows.Forms.Label
    Friend txtValore As System.Windows.Forms.TextBox
    Friend lblValore2 As System.Windows.Forms.Label
    Friend txtValore2 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

End Class
End Namespace
