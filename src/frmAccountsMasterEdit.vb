Public Class frmAccountsMasterEdit
End Class
