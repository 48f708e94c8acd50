Imports System.Data.SqlClient
''' <summary>
''' Dialog that appends one expense row to AccountRegister. Income is always written as zero, and
''' the closing balance is the opening balance less the expense.
''' </summary>
Public Class frmAccountRegisterAddExpenses
    ''' <summary>
    ''' Shared by every save. It is opened only when closed, then closed again after the insert.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations, and False once any required box is empty.
    ''' </summary>
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' Controls whose Text cannot be set are skipped instead of raising an error. Only the
        ' form's direct children are visited, so text boxes inside containers keep their text.
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Then
                x.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when the account, particular or amount is empty; those boxes are highlighted silver.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' Every empty box is marked, and the loop does not stop at the first one, so all missing
        ' fields show at once.
        For Each c As Control In New Control() {cmbAccountName, txtParticular, txtExpense}
            If c.Text = "" Then
                c.BackColor = Color.Silver
                Flag = False
            Else
                c.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub frmAccountRegisterAddExpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountMasterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountMaster)
        ' After the fill, data binding selects the first account; -1 leaves none chosen until the
        ' user picks one.
        cmbAccountName.SelectedIndex = -1
        txtAccountNo.Text = ""
    End Sub

    Private Sub cmbAccountName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAccountName.SelectedIndexChanged
        txtAccountNo.Text = Convert.ToString(cmbAccountName.SelectedValue)
    End Sub

    ''' <summary>
    ''' Closing balance = opening balance less the expenses.
    ''' </summary>
    Private Sub txtExpense_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExpense.TextChanged, txtOpeningBal.TextChanged
        ' Val reads the leading number and gives 0 for non-numeric text. Opening "500" with
        ' expense "120.5" gives "379.50", and "1,000" reads as 1.
        txtClosingBal.Text = Format(Val(txtOpeningBal.Text) - Val(txtExpense.Text), "0.00")
    End Sub

    Private Sub frmAccountRegisterAddExpenses_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+S and Ctrl+C run the same handlers as the buttons, so validation and confirmation
        ' still apply. Any extra modifier, such as Shift, fails the equality test.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            btnSave_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not textfieldsValidations() Then
            Try
                If txtDescription.Text = "" Then
                    ' Keeps the Remark column from being stored empty.
                    txtDescription.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' There is no column list, so the values must follow the table's column order,
                    ' which is the same twelve columns AccountRegisterTableAdapter selects.
                    str = "Insert Into AccountRegister Values (@VoucherNo,@VDate,@Period,@FiscalYear,@AccountNo,@AccountName,@Particular,@OpeningBal,@Income,@Expenses,@ClosingBal,@Remark)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VoucherNo", txtReceiptNo.Text)
                    cmd.Parameters.AddWithValue("@VDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                    cmd.Parameters.AddWithValue("@FiscalYear", dtpYear.Text)
                    cmd.Parameters.AddWithValue("@AccountNo", txtAccountNo.Text)
                    cmd.Parameters.AddWithValue("@AccountName", cmbAccountName.Text)
                    cmd.Parameters.AddWithValue("@Particular", txtParticular.Text)
                    cmd.Parameters.AddWithValue("@OpeningBal", txtOpeningBal.Text)
                    cmd.Parameters.AddWithValue("@Income", "0")
                    ' Stored as the parsed number, so "abc" becomes "0", while the opening balance
                    ' goes in exactly as typed.
                    cmd.Parameters.AddWithValue("@Expenses", Val(txtExpense.Text).ToString())
                    cmd.Parameters.AddWithValue("@ClosingBal", txtClosingBal.Text)
                    cmd.Parameters.AddWithValue("@Remark", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    ' Refreshes the register form's table. With ClearBeforeFill true, the table is
                    ' reloaded rather than appended to.
                    frmAccountRegister.AccountRegisterTableAdapter.Fill(frmAccountRegister.PharmacyPro12DataSet.AccountRegister)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Ctrl+C reaches here too, so closing always asks the user first.
        If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
