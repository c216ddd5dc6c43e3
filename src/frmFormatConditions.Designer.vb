Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormatConditions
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
        Me.lblCondizioni = New System.Windows.Forms.Label
        Me.lstCondizioni = New System.Windows.Forms.ListBox
        Me.btnRimuovi = New Janus.Windows.EditControls.UIButton
        Me.lblColonna = New System.Windows.Forms.Label
        Me.cboColonna = New System.Windows.Forms.ComboBox
        Me.lblOperatore = New System.Windows.Forms.Label
        Me.cboOperatore = New System.Windows.Forms.ComboBox
        Me.lblValore = New System.Windows.Forms.Label
        Me.txtValore = New System.Windows.Forms.TextBox
        Me.lblColore = New System.Windows.Forms.Label
        Me.cboColore = New System.Windows.Forms.ComboBox
        Me.btnAggiungi = New Janus.Windows.EditControls.UIButton
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblCondizioni
        '
        Me.lblCondizioni.Location = New System.Drawing.Point(12, 9)
        Me.lblCondizioni.Name = "lblCondizioni"
        Me.lblCondizioni.Size = New System.Drawing.Size(300, 16)
        Me.lblCondizioni.TabIndex = 0
        Me.lblCondizioni.Text = "Rows coloured when:"
        '
        'lstCondizioni
        '
        Me.lstCondizioni.IntegralHeight = False
        Me.lstCondizioni.Location = New System.Drawing.Point(12, 27)
        Me.lstCondizioni.Name = "lstCondizioni"
        Me.lstCondizioni.Size = New System.Drawing.Size(310, 100)
        Me.lstCondizioni.TabIndex = 1
        '
        'btnRimuovi
        '
        Me.btnRimuovi.Location = New System.Drawing.Point(330, 27)
        Me.btnRimuovi.Name = "btnRimuovi"
        Me.btnRimuovi.Size = New System.Drawing.Size(80, 24)
        Me.btnRimuovi.TabIndex = 2
        Me.btnRimuovi.Text = "Remove"
        Me.btnRimuovi.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblColonna
        '
        Me.lblColonna.Location = New System.Drawing.Point(12, 142)
        Me.lblColonna.Name = "lblColonna"
        Me.lblColonna.Size = New System.Drawing.Size(80, 16)
        Me.lblColonna.TabIndex = 3
        Me.lblColonna.Text = "Field"
        '
        'cboColonna
        '
        Me.cboColonna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna.Location = New System.Drawing.Point(100, 139)
        Me.cboColonna.Name = "cboColonna"
        Me.cboColonna.Size = New System.Drawing.Size(222, 21)
        Me.cboColonna.TabIndex = 4
        '
        'lblOperatore
        '
        Me.lblOperatore.Location = New System.Drawing.Point(12, 169)
        Me.lblOperatore.Name = "lblOperatore"
        Me.lblOperatore.Size = New System.Drawing.Size(80, 16)
        Me.lblOperatore.TabIndex = 5
        Me.lblOperatore.Text = "Condition"
        '
        'cboOperatore
        '
        Me.cboOperatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOperatore.Location = New System.Drawing.Point(100, 166)
        Me.cboOperatore.Name = "cboOperatore"
        Me.cboOperatore.Size = New System.Drawing.Size(222, 21)
        Me.cboOperatore.TabIndex = 6
        '
        'lblValore
        '
        Me.lblValore.Location = New System.Drawing.Point(12, 196)
        Me.lblValore.Name = "lblValore"
        Me.lblValore.Size = New System.Drawing.Size(80, 16)
        Me.lblValore.TabIndex = 7
        Me.lblValore.Text = "Value"
        '
        'txtValore
        '
        Me.txtValore.Location = New System.Drawing.Point(100, 193)
        Me.txtValore.Name = "txtValore"
        Me.txtValore.Size = New System.Drawing.Size(222, 21)
        Me.txtValore.TabIndex = 8
        '
        'lblColore
        '
        Me.lblColore.Location = New System.Drawing.Point(12, 223)
        Me.lblColore.Name = "lblColore"
        Me.lblColore.Size = New System.Drawing.Size(80, 16)
        Me.lblColore.TabIndex = 9
        Me.lblColore.Text = "Back color"
        '
        'cboColore
        '
        Me.cboColore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColore.Items.AddRange(New Object() {"Yellow", "LightGreen", "LightBlue", "LightPink", "Orange", "Silver"})
        Me.cboColore.Location = New System.Drawing.Point(100, 220)
        Me.cboColore.Name = "cboColore"
        Me.cboColore.Size = New System.Drawing.Size(222, 21)
        Me.cboColore.TabIndex = 10
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Location = New System.Drawing.Point(330, 218)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(80, 24)
        Me.btnAggiungi.TabIndex = 11
        Me.btnAggiungi.Text = "Add"
        Me.btnAggiungi.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(244, 258)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(330, 258)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmFormatConditions
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(422, 294)
        Me.Controls.Add(Me.lblCondizioni)
        Me.Controls.Add(Me.lstCondizioni)
        Me.Controls.Add(Me.btnRimuovi)
        Me.Controls.Add(Me.lblColonna)
        Me.Controls.Add(Me.cboColonna)
        Me.Controls.Add(Me.lblOperatore)
        Me.Controls.Add(Me.cboOperatore)
        Me.Controls.Add(Me.lblValore)
        Me.Controls.Add(Me.txtValore)
        Me.Controls.Add(Me.lblColore)
        Me.Controls.Add(Me.cboColore)
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormatConditions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Automatic Formatting"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend lblCondizioni As System.Windows.Forms.Label
    Friend lstCondizioni As System.Windows.Forms.ListBox
    Friend WithEvents btnRimuovi As Janus.Windows.EditControls.UIButton
    Friend lblColonna As System.Windows.Forms.Label
    Friend cboColonna As System.Windows.Forms.ComboBox
    Friend lblOperatore As System.Windows.Forms.Label
    Friend cboOperatore As System.Windows.Forms.ComboBox
    Friend lblValore As System.Windows.Forms.Label
    Friend txtValore As System.Windows.Forms.TextBox
    Friend lblColore As System.Windows.Forms.Label
    Friend cboColore As System.Windows.Forms.ComboBox
    Friend WithEvents btnAggiungi As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

End Class
End Namespace
