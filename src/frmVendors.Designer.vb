<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendors
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet()
        Me.VendorTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.VendorTableAdapter()
        Me.Name = "frmVendors"
    End Sub
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
    Friend WithEvents VendorTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.VendorTableAdapter
End Class
