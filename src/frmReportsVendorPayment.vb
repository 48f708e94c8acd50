Public Class frmReportsVendorPayment
End Class
