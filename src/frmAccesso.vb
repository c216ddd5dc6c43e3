Namespace ContactNet
''' <summary>
''' Sign-in prompt: user name and password, confirmed with OK.
''' </summary>
Public Class frmAccesso

End Class
End Namespace
