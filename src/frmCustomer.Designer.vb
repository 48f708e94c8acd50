<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CustomerTableAdapter = New BrabeDex.PharmacyPro12DataSetTableAdapters.CustomerTableAdapter()
        Me.PharmacyPro12DataSet = New BrabeDex.PharmacyPro12DataSet()
        Me.Name = "frmCustomer"
    End Sub
    Friend WithEvents CustomerTableAdapter As BrabeDex.PharmacyPro12DataSetTableAdapters.CustomerTableAdapter
    Friend WithEvents PharmacyPro12DataSet As BrabeDex.PharmacyPro12DataSet
End Class
