Public Class frmItemTypes
End Class
