<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManufactureEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtCity)
        Me.txtCustomerNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtCustomerNo)
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtName)
        Me.Name = "frmManufactureEdit"
    End Sub
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerNo As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
End Class
