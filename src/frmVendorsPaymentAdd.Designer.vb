<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorsPaymentAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtPaymentId = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPaymentId)
        Me.Name = "frmVendorsPaymentAdd"
    End Sub
    Friend WithEvents txtPaymentId As System.Windows.Forms.TextBox
End Class
