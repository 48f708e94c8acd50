<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseOrderAddSelectVendor
    Inherits BrabeDex.frmPurchaseInvoiceAddSelectVendor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "frmPurchaseOrderAddSelectVendor"
        Me.ResumeLayout(False)
    End Sub
End Class
