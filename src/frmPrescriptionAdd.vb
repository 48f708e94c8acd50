Public Class frmPrescriptionAdd
End Class
