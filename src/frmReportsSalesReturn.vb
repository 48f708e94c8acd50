Public Class frmReportsSalesReturn
End Class
