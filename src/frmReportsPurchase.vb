Public Class frmReportsPurchase
End Class
