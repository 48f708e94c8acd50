<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManufactureAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCustomerNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtCustomerNo)
        Me.Name = "frmManufactureAdd"
    End Sub
    Friend WithEvents txtCustomerNo As System.Windows.Forms.TextBox
End Class
