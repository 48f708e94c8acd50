Imports System.Data.SqlClient
''' <summary>
''' Edits the AccountRegister row whose VoucherNo matches txtReceiptNo. It writes only the date,
''' period, year, particular, income, expenses, closing balance and remark, so the account and the
''' opening balance stay as stored.
''' </summary>
Public Class frmAccountRegisterEdit
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Returns True when the particular is empty; the box is highlighted silver.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' Only the particular is compulsory here. An empty amount or expense is saved as 0 through
        ' Val.
        If txtParticular.Text = "" Then
            txtParticular.BackColor = Color.Silver
            Flag = False
        Else
            txtParticular.BackColor = Color.White
        End If
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Closing balance = opening balance plus income less expenses.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged, txtExpense.TextChanged
        ' This recalculates when the amount or the expense changes, but not the opening balance.
        ' For example, opening "500", income "200" and expense "50.25" give "649.75", and a
        ' non-numeric box counts as 0.
        txtClosingBal.Text = Format(Val(txtOpeningBal.Text) + Val(txtAmount.Text) - Val(txtExpense.Text), "0.00")
    End Sub

    Private Sub frmAccountRegisterEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+S saves and Ctrl+C closes, and in both cases Control must be the only modifier
        ' held.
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
                ' The placeholder is set before the confirmation, so it remains even if the save
                ' is declined.
                If txtDescription.Text = "" Then txtDescription.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Every row with this VoucherNo is updated. SqlClient matches the parameters
                    ' by name, so @VoucherNo being added last is fine.
                    str = "Update AccountRegister Set VDate=@VDate,Period=@Period,FiscalYear=@FiscalYear,Particular=@Particular,Income=@Income,Expenses=@Expenses,ClosingBal=@ClosingBal,Remark=@Remark Where VoucherNo=@VoucherNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                    cmd.Parameters.AddWithValue("@FiscalYear", dtpYear.Text)
                    cmd.Parameters.AddWithValue("@Particular", txtParticular.Text)
                    ' Both amounts pass through Val, so an empty or non-numeric box is stored as
                    ' "0".
                    cmd.Parameters.AddWithValue("@Income", Val(txtAmount.Text).ToString())
                    cmd.Parameters.AddWithValue("@Expenses", Val(txtExpense.Text).ToString())
                    cmd.Parameters.AddWithValue("@ClosingBal", txtClosingBal.Text)
                    cmd.Parameters.AddWithValue("@Remark", txtDescription.Text)
                    cmd.Parameters.AddWithValue("@VoucherNo", txtReceiptNo.Text)
                    ' The connection is opened only when closed, because Open on an open
                    ' connection throws.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refreshes the register list's grid through its default instance before this
                    ' form closes.
                    frmAccountRegister.AccountRegisterTableAdapter.Fill(frmAccountRegister.PharmacyPro12DataSet.AccountRegister)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any error is shown, and the form stays open with the edited values.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
