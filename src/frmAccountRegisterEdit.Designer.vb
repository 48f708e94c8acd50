<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountRegisterEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Controls.Add(Me.dtpDate)
        Me.dtpPeriod = New System.Windows.Forms.DateTimePicker()
        Me.Controls.Add(Me.dtpPeriod)
        Me.dtpYear = New System.Windows.Forms.DateTimePicker()
        Me.Controls.Add(Me.dtpYear)
        Me.txtAccountName = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAccountName)
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAccountNo)
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtAmount)
        Me.txtClosingBal = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtClosingBal)
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtDescription)
        Me.txtExpense = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtExpense)
        Me.txtOpeningBal = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtOpeningBal)
        Me.txtParticular = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtParticular)
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Name = "frmAccountRegisterEdit"
    End Sub
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpPeriod As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpYear As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtClosingBal As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtExpense As System.Windows.Forms.TextBox
    Friend WithEvents txtOpeningBal As System.Windows.Forms.TextBox
    Friend WithEvents txtParticular As System.Windows.Forms.TextBox
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
End Class
