' Starts the Windows Forms application with visual styles, then runs frmMain's message loop until
' it closes.
Namespace ContactNet
Class Program
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Application's Entry Point
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        ' Must run before any window is created, otherwise Windows Forms throws an exception.
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(frmMain)
    End Sub
End Class
End Namespace
