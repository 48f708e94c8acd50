Public Class frmVendorsPaymentAdd
End Class
