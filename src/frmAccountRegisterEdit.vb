Public Class frmAccountRegisterEdit
End Class
