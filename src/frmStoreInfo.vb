Public Class frmStoreInfo
End Class
