Namespace ContactNet
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupBy
    Inherits ContactNet.frmSort

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'lblColonna1
        '
        Me.lblColonna1.Text = "Group items by"
        '
        'frmGroupBy
        '
        Me.Name = "frmGroupBy"
        Me.Text = "Group By"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
