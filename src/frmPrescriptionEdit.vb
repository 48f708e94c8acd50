Public Class frmPrescriptionEdit
End Class
