Public Class frmReportsPurchaseReturn
End Class
