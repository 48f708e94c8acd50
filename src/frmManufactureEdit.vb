Public Class frmManufactureEdit
End Class
