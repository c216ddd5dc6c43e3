Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormatView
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
        Me.lblCarattere = New System.Windows.Forms.Label
        Me.cboCarattere = New System.Windows.Forms.ComboBox
        Me.lblDimensione = New System.Windows.Forms.Label
        Me.numDimensione = New System.Windows.Forms.NumericUpDown
        Me.chkGroupByBox = New System.Windows.Forms.CheckBox
        Me.chkFiltro = New System.Windows.Forms.CheckBox
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        CType(Me.numDimensione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCarattere
        '
        Me.lblCarattere.Location = New System.Drawing.Point(12, 15)
        Me.lblCarattere.Name = "lblCarattere"
        Me.lblCarattere.Size = New System.Drawing.Size(80, 16)
        Me.lblCarattere.TabIndex = 0
        Me.lblCarattere.Text = "Font"
        '
        'cboCarattere
        '
        Me.cboCarattere.Location = New System.Drawing.Point(100, 12)
        Me.cboCarattere.Name = "cboCarattere"
        Me.cboCarattere.Size = New System.Drawing.Size(200, 21)
        Me.cboCarattere.TabIndex = 1
        '
        'lblDimensione
        '
        Me.lblDimensione.Location = New System.Drawing.Point(12, 45)
        Me.lblDimensione.Name = "lblDimensione"
        Me.lblDimensione.Size = New System.Drawing.Size(80, 16)
        Me.lblDimensione.TabIndex = 2
        Me.lblDimensione.Text = "Size"
        '
        'numDimensione
        '
        Me.numDimensione.DecimalPlaces = 2
        Me.numDimensione.Location = New System.Drawing.Point(100, 42)
        Me.numDimensione.Maximum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.numDimensione.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numDimensione.Name = "numDimensione"
        Me.numDimensione.Size = New System.Drawing.Size(70, 21)
        Me.numDimensione.TabIndex = 3
        Me.numDimensione.Value = New Decimal(New Integer() {825, 0, 0, 131072})
        '
        'chkGroupByBox
        '
        Me.chkGroupByBox.Location = New System.Drawing.Point(12, 75)
        Me.chkGroupByBox.Name = "chkGroupByBox"
        Me.chkGroupByBox.Size = New System.Drawing.Size(288, 20)
        Me.chkGroupByBox.TabIndex = 4
        Me.chkGroupByBox.Text = "Show the Group By box"
        '
        'chkFiltro
        '
        Me.chkFiltro.Location = New System.Drawing.Point(12, 100)
        Me.chkFiltro.Name = "chkFiltro"
        Me.chkFiltro.Size = New System.Drawing.Size(288, 20)
        Me.chkFiltro.TabIndex = 5
        Me.chkFiltro.Text = "Show the filter row"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(134, 135)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(220, 135)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmFormatView
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(312, 171)
        Me.Controls.Add(Me.lblCarattere)
        Me.Controls.Add(Me.cboCarattere)
        Me.Controls.Add(Me.lblDimensione)
        Me.Controls.Add(Me.numDimensione)
        Me.Controls.Add(Me.chkGroupByBox)
        Me.Controls.Add(Me.chkFiltro)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormatView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Format View"
        CType(Me.numDimensione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend lblCarattere As System.Windows.Forms.Label
    Friend cboCarattere As System.Windows.Forms.ComboBox
    Friend lblDimensione As System.Windows.Forms.Label
    Friend numDimensione As System.Windows.Forms.NumericUpDown
    Friend chkGroupByBox As System.Windows.Forms.CheckBox
    Friend chkFiltro As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

End Class
End Namespace
