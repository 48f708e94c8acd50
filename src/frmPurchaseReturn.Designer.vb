<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseReturn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet()
        Me.PurchaseReturnTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.PurchaseReturnTableAdapter()
        Me.Name = "frmPurchaseReturn"
    End Sub
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents PurchaseReturnTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.PurchaseReturnTableAdapter
End Class
