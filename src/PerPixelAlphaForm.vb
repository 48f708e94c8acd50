''' <summary>
''' The splash window that frmMain hides when the mouse moves.
''' </summary>
Public Class PerPixelAlphaForm
    Inherits System.Windows.Forms.Form
End Class
