<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrescriptionAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDoctorName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtDoctorName)
        Me.txtDoctorNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtDoctorNo)
        Me.txtPatientName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPatientName)
        Me.txtPatientNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPatientNo)
        Me.txtPrescriptionNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPrescriptionNo)
        Me.Name = "frmPrescriptionAdd"
    End Sub
    Friend WithEvents txtDoctorName As System.Windows.Forms.TextBox
    Friend WithEvents txtDoctorNo As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientName As System.Windows.Forms.TextBox
    Friend WithEvents txtPatientNo As System.Windows.Forms.TextBox
    Friend WithEvents txtPrescriptionNo As System.Windows.Forms.TextBox
End Class
