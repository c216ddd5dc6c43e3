Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplashWait
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAttendere = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblAttendere
        '
        Me.lblAttendere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAttendere.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttendere.Location = New System.Drawing.Point(0, 0)
        Me.lblAttendere.Name = "lblAttendere"
        Me.lblAttendere.Size = New System.Drawing.Size(260, 70)
        Me.lblAttendere.TabIndex = 0
        Me.lblAttendere.Text = "Attendere prego..."
        Me.lblAttendere.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSplashWait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 70)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblAttendere)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSplashWait"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAttendere As System.Windows.Forms.Label
End Class
End Namespace
