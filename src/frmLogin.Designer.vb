<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtUserName)
        Me.Name = "frmLogin"
    End Sub
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
End Class
