Public Class frmTaxGroups
End Class
