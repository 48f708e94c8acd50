Public Class frmTrial
End Class
