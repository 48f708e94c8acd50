Public Class frmReportsSales
End Class
