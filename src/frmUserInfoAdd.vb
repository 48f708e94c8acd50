Public Class frmUserInfoAdd
End Class
