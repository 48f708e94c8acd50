<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountsMasterAdd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAccountNo)
        Me.Name = "frmAccountsMasterAdd"
    End Sub
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
End Class
