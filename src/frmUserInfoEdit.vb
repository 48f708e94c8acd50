Public Class frmUserInfoEdit
End Class
