Public Class frmAccountsMasterAdd
End Class
