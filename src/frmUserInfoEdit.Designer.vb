<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserInfoEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboDesignation = New System.Windows.Forms.ComboBox()
        Me.Controls.Add(Me.cboDesignation)
        Me.txtConfirmPassword = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtConfirmPassword)
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtFirstName)
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtPassword)
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtUserName)
        Me.Name = "frmUserInfoEdit"
    End Sub
    Friend WithEvents cboDesignation As System.Windows.Forms.ComboBox
    Friend WithEvents txtConfirmPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
End Class
