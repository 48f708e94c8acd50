Public Class frmReportsDamageStock
End Class
