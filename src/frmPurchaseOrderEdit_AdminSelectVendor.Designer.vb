<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseOrderEdit_AdminSelectVendor
    Inherits BrabeDex.frmPurchaseInvoiceAddSelectVendor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "frmPurchaseOrderEdit_AdminSelectVendor"
        Me.ResumeLayout(False)
    End Sub
End Class
