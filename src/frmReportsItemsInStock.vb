Public Class frmReportsItemsInStock
End Class
