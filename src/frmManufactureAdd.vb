Public Class frmManufactureAdd
End Class
