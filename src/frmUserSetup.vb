Public Class frmUserSetup
End Class
