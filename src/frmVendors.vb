Public Class frmVendors
End Class
