<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserSetup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtFirstName)
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPassword)
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtUserName)
        Me.Name = "frmUserSetup"
    End Sub
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
End Class
