<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorsPaymentAddSelectVendor
    Inherits BrabeDex.frmPurchaseInvoiceAddSelectVendor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "frmVendorsPaymentAddSelectVendor"
        Me.ResumeLayout(False)
    End Sub
End Class
