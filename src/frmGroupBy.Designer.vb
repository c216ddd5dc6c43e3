Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupBy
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
        Me.lblColonna1 = New System.Windows.Forms.Label
        Me.cboColonna1 = New System.Windows.Forms.ComboBox
        Me.cboOrdine1 = New System.Windows.Forms.ComboBox
        Me.lblColonna2 = New System.Windows.Forms.Label
        Me.cboColonna2 = New System.Windows.Forms.ComboBox
        Me.cboOrdine2 = New System.Windows.Forms.ComboBox
        Me.lblColonna3 = New System.Windows.Forms.Label
        Me.cboColonna3 = New System.Windows.Forms.ComboBox
        Me.cboOrdine3 = New System.Windows.Forms.ComboBox
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.btnCancel = New Janus.Windows.EditControls.UIButton
        Me.SuspendLayout()
        '
        'lblColonna1
        '
        Me.lblColonna1.Location = New System.Drawing.Point(12, 9)
        Me.lblColonna1.Name = "lblColonna1"
        Me.lblColonna1.Size = New System.Drawing.Size(200, 16)
        Me.lblColonna1.TabIndex = 0
        Me.lblColonna1.Text = "Group items by"
        '
        'cboColonna1
        '
        Me.cboColonna1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna1.Location = New System.Drawing.Point(12, 27)
        Me.cboColonna1.Name = "cboColonna1"
        Me.cboColonna1.Size = New System.Drawing.Size(200, 21)
        Me.cboColonna1.TabIndex = 1
        '
        'cboOrdine1
        '
        Me.cboOrdine1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrdine1.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.cboOrdine1.Location = New System.Drawing.Point(220, 27)
        Me.cboOrdine1.Name = "cboOrdine1"
        Me.cboOrdine1.Size = New System.Drawing.Size(110, 21)
        Me.cboOrdine1.TabIndex = 2
        '
        'lblColonna2
        '
        Me.lblColonna2.Location = New System.Drawing.Point(12, 57)
        Me.lblColonna2.Name = "lblColonna2"
        Me.lblColonna2.Size = New System.Drawing.Size(200, 16)
        Me.lblColonna2.TabIndex = 3
        Me.lblColonna2.Text = "Then by"
        '
        'cboColonna2
        '
        Me.cboColonna2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna2.Location = New System.Drawing.Point(12, 75)
        Me.cboColonna2.Name = "cboColonna2"
        Me.cboColonna2.Size = New System.Drawing.Size(200, 21)
        Me.cboColonna2.TabIndex = 4
        '
        'cboOrdine2
        '
        Me.cboOrdine2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrdine2.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.cboOrdine2.Location = New System.Drawing.Point(220, 75)
        Me.cboOrdine2.Name = "cboOrdine2"
        Me.cboOrdine2.Size = New System.Drawing.Size(110, 21)
        Me.cboOrdine2.TabIndex = 5
        '
        'lblColonna3
        '
        Me.lblColonna3.Location = New System.Drawing.Point(12, 105)
        Me.lblColonna3.Name = "lblColonna3"
        Me.lblColonna3.Size = New System.Drawing.Size(200, 16)
        Me.lblColonna3.TabIndex = 6
        Me.lblColonna3.Text = "Then by"
        '
        'cboColonna3
        '
        Me.cboColonna3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColonna3.Location = New System.Drawing.Point(12, 123)
        Me.cboColonna3.Name = "cboColonna3"
        Me.cboColonna3.Size = New System.Drawing.Size(200, 21)
        Me.cboColonna3.TabIndex = 7
        '
        'cboOrdine3
        '
        Me.cboOrdine3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrdine3.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.cboOrdine3.Location = New System.Drawing.Point(220, 123)
        Me.cboOrdine3.Name = "cboOrdine3"
        Me.cboOrdine3.Size = New System.Drawing.Size(110, 21)
        Me.cboOrdine3.TabIndex = 8
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(164, 160)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(250, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'frmGroupBy
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(342, 196)
        Me.Controls.Add(Me.lblColonna1)
        Me.Controls.Add(Me.cboColonna1)
        Me.Controls.Add(Me.cboOrdine1)
        Me.Controls.Add(Me.lblColonna2)
        Me.Controls.Add(Me.cboColonna2)
        Me.Controls.Add(Me.cboOrdine2)
        Me.Controls.Add(Me.lblColonna3)
        Me.Controls.Add(Me.cboColonna3)
        Me.Controls.Add(Me.cboOrdine3)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGroupBy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Group By"
        Me.ResumeLayout(False)

    End Sub
    Friend lblColonna1 As System.Windows.Forms.Label
    Friend cboColonna1 As System.Windows.Forms.ComboBox
    Friend cboOrdine1 As System.Windows.Forms.ComboBox
    Friend lblColonna2 As System.Windows.Forms.Label
    Friend cboColonna2 As System.Windows.Forms.ComboBox
    Friend cboOrdine2 As System.Windows.Forms.ComboBox
    Friend lblColonna3 As System.Windows.Forms.Label
    Friend cboColonna3 As System.Windows.Forms.ComboBox
    Friend cboOrdine3 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton

End Class
End Namespace
