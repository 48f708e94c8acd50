Public Class frmPurchaseReturn
End Class
