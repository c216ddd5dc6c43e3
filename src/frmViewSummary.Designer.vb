Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewSummary
    Inherits System.Windows.Forms.Form

    Friend Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend grbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend GroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnAutoFormatting As Janus.Windows.EditControls.UIButton
    Friend lblFormat As System.Windows.Forms.Label
    Friend WithEvents btnFormat As Janus.Windows.EditControls.UIButton
    Friend lblSort As System.Windows.Forms.Label
    Friend WithEvents btnSort As Janus.Windows.EditControls.UIButton
    Friend lblGroupBy As System.Windows.Forms.Label
    Friend WithEvents btnGroupBy As Janus.Windows.EditControls.UIButton
    Friend lblFields As System.Windows.Forms.Label
    Friend WithEvents btnFields As Janus.Windows.EditControls.UIButton
    Friend Label2 As System.Windows.Forms.Label
    Friend lblFilterBy As System.Windows.Forms.Label
    Friend WithEvents btnFilterBy As Janus.Windows.EditControls.UIButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btLoadLayout As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBackground = New Janus.Windows.EditControls.UIGroupBox
        Me.btnOK = New Janus.Windows.EditControls.UIButton
        Me.GroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.lblFilterBy = New System.Windows.Forms.Label
        Me.btnFilterBy = New Janus.Windows.EditControls.UIButton
        Me.btnAutoFormatting = New Janus.Windows.EditControls.UIButton
        Me.lblFormat = New System.Windows.Forms.Label
        Me.btnFormat = New Janus.Windows.EditControls.UIButton
        Me.lblSort = New System.Windows.Forms.Label
        Me.btnSort = New Janus.Windows.EditControls.UIButton
        Me.lblGroupBy = New System.Windows.Forms.Label
        Me.btnGroupBy = New Janus.Windows.EditControls.UIButton
        Me.lblFields = New System.Windows.Forms.Label
        Me.btnFields = New Janus.Windows.EditControls.UIButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btLoadLayout = New Janus.Windows.EditControls.UIButton
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBackground.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbBackground
        '
        Me.grbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        Me.grbBackground.Controls.Add(Me.btnOK)
        Me.grbBackground.Controls.Add(Me.GroupBox1)
        Me.grbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.grbBackground.Location = New System.Drawing.Point(0, 0)
        Me.grbBackground.Name = "grbBackground"
        Me.grbBackground.Size = New System.Drawing.Size(499, 297)
        Me.grbBackground.TabIndex = 0
        Me.grbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(408, 261)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btLoadLayout)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblFilterBy)
        Me.GroupBox1.Controls.Add(Me.btnFilterBy)
        Me.GroupBox1.Controls.Add(Me.btnAutoFormatting)
        Me.GroupBox1.Controls.Add(Me.lblFormat)
        Me.GroupBox1.Controls.Add(Me.btnFormat)
        Me.GroupBox1.Controls.Add(Me.lblSort)
        Me.GroupBox1.Controls.Add(Me.btnSort)
        Me.GroupBox1.Controls.Add(Me.lblGroupBy)
        Me.GroupBox1.Controls.Add(Me.btnGroupBy)
        Me.GroupBox1.Controls.Add(Me.lblFields)
        Me.GroupBox1.Controls.Add(Me.btnFields)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 247)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.Text = "Description"
        Me.GroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblFilterBy
        '
        Me.lblFilterBy.Location = New System.Drawing.Point(143, 84)
        Me.lblFilterBy.Name = "lblFilterBy"
        Me.lblFilterBy.Size = New System.Drawing.Size(327, 28)
        Me.lblFilterBy.TabIndex = 11
        Me.lblFilterBy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFilterBy
        '
        Me.btnFilterBy.Location = New System.Drawing.Point(8, 82)
        Me.btnFilterBy.Name = "btnFilterBy"
        Me.btnFilterBy.Size = New System.Drawing.Size(128, 24)
        Me.btnFilterBy.TabIndex = 10
        Me.btnFilterBy.Text = "Filter By..."
        Me.btnFilterBy.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'btnAutoFormatting
        '
        Me.btnAutoFormatting.Location = New System.Drawing.Point(8, 175)
        Me.btnAutoFormatting.Name = "btnAutoFormatting"
        Me.btnAutoFormatting.Size = New System.Drawing.Size(128, 24)
        Me.btnAutoFormatting.TabIndex = 8
        Me.btnAutoFormatting.Text = "Automatic Formatting..."
        Me.btnAutoFormatting.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblFormat
        '
        Me.lblFormat.Location = New System.Drawing.Point(143, 148)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(327, 28)
        Me.lblFormat.TabIndex = 7
        Me.lblFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFormat
        '
        Me.btnFormat.Location = New System.Drawing.Point(8, 144)
        Me.btnFormat.Name = "btnFormat"
        Me.btnFormat.Size = New System.Drawing.Size(128, 24)
        Me.btnFormat.TabIndex = 6
        Me.btnFormat.Text = "Format..."
        Me.btnFormat.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblSort
        '
        Me.lblSort.Location = New System.Drawing.Point(143, 116)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Size = New System.Drawing.Size(327, 28)
        Me.lblSort.TabIndex = 5
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSort
        '
        Me.btnSort.Location = New System.Drawing.Point(8, 113)
        Me.btnSort.Name = "btnSort"
        Me.btnSort.Size = New System.Drawing.Size(128, 24)
        Me.btnSort.TabIndex = 4
        Me.btnSort.Text = "Sort..."
        Me.btnSort.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblGroupBy
        '
        Me.lblGroupBy.Location = New System.Drawing.Point(143, 52)
        Me.lblGroupBy.Name = "lblGroupBy"
        Me.lblGroupBy.Size = New System.Drawing.Size(327, 28)
        Me.lblGroupBy.TabIndex = 3
        Me.lblGroupBy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGroupBy
        '
        Me.btnGroupBy.Location = New System.Drawing.Point(8, 51)
        Me.btnGroupBy.Name = "btnGroupBy"
        Me.btnGroupBy.Size = New System.Drawing.Size(128, 24)
        Me.btnGroupBy.TabIndex = 2
        Me.btnGroupBy.Text = "Group By..."
        Me.btnGroupBy.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'lblFields
        '
        Me.lblFields.Location = New System.Drawing.Point(143, 18)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Size = New System.Drawing.Size(327, 28)
        Me.lblFields.TabIndex = 1
        Me.lblFields.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFields
        '
        Me.btnFields.Location = New System.Drawing.Point(8, 20)
        Me.btnFields.Name = "btnFields"
        Me.btnFields.Size = New System.Drawing.Size(128, 24)
        Me.btnFields.TabIndex = 0
        Me.btnFields.Text = "Fields..."
        Me.btnFields.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(142, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(327, 28)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Condition font and color formatting."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "File layout|*.gxl"
        Me.OpenFileDialog1.Title = "Seleziona file layout"
        '
        'btLoadLayout
        '
        Me.btLoadLayout.Location = New System.Drawing.Point(8, 206)
        Me.btLoadLayout.Name = "btLoadLayout"
        Me.btLoadLayout.Size = New System.Drawing.Size(128, 24)
        Me.btLoadLayout.TabIndex = 12
        Me.btLoadLayout.Text = "Carica layout da file"
        Me.btLoadLayout.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(142, 206)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(327, 28)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Layout layout file"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmViewSummary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(499, 297)
        Me.Controls.Add(Me.grbBackground)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmViewSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "View Summary"
        CType(Me.grbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbBackground.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
