Public Class frmSetupComplete
End Class
