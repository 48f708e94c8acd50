''' <summary>
''' Form whose CrystalReportViewer1 the report launcher forms fill and show inside frmMain.
''' </summary>
Public Class frmReportsViewer

End Class
