Namespace ContactNet
''' <summary>
''' Small "please wait" window shown while a view or a dialog loads.
''' </summary>
Public Class frmSplashWait

End Class
End Namespace
