' Stand-in for the Cloud.Controls library (an outside UI control library) that frmMain imports and uses
' no type of.
Namespace Cloud.Controls
    Public Class CloudGroup
        Inherits GroupBox
    End Class
End Namespace
