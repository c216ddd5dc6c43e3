' Declares an empty public class with no members, base type or behavior.
Namespace ContactNet
Public Class UserControl1

End Class
End Namespace
