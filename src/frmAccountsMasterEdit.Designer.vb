<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountsMasterEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAccountName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAccountName)
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAccountNo)
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtDescription)
        Me.Name = "frmAccountsMasterEdit"
    End Sub
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
End Class
