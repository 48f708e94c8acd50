<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountRegisterAddIncome
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtOpeningBal = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtOpeningBal)
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Name = "frmAccountRegisterAddIncome"
    End Sub
    Friend WithEvents txtOpeningBal As System.Windows.Forms.TextBox
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
End Class
