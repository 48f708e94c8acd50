Imports System.Data.SqlClient
''' <summary>
''' Edits one stored vendor payment and keeps that vendor's running amount in step with it. The
''' balance box is recomputed whenever either amount box changes. Saving runs two updates on the
''' form's connection: the vendor is adjusted first from the payment's old stored balance, and then
''' the payment row is overwritten. Afterwards the save refreshes the payment list on
''' frmVendorsPayment and closes this form.
''' </summary>
Public Class frmVendorsPaymentEdit
    ''' <summary>
    ''' Shared by the save; it is opened only if closed, and closed after a successful save.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)

    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged, txtAmountToPay.TextChanged
        ' Val reads the leading number and gives 0 for blank or non-numeric text, so 500 to pay
        ' with 200 paid shows 300, and a blank paid box shows the full amount to pay.
        txtBalanceAmount.Text = Val(txtAmountToPay.Text) - Val(txtAmountPaid.Text)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only the paid box is checked here; a non-numeric balance makes the CDec below throw,
        ' which the Catch reports.
        If txtAmountPaid.Text = "" Then
            MsgBox("Please Enter Paying Amount!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' The vendor's balance first moves by the change of this payment's balance (paying 100
                ' more lowers it by 100), read from the stored payment before that is updated.
                Dim cmd As New SqlCommand("Update Vendor Set Amount=Amount+@BalanceAmount-(Select BalanceAmount From VendorPayment Where PaymentId=@PaymentId) Where VendorNo=@VendorNo", conn)
                ' One parameter set serves both statements; the vendor update uses only
                ' @BalanceAmount, @PaymentId and @VendorNo.
                cmd.Parameters.AddWithValue("@PaymentId", txtPaymentId.Text)
                cmd.Parameters.AddWithValue("@Dates", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@AmountToPay", txtAmountToPay.Text)
                cmd.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                cmd.Parameters.AddWithValue("@BalanceAmount", CDec(txtBalanceAmount.Text))
                cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                ' Must run after the vendor update, because the vendor update reads the old
                ' BalanceAmount; in the other order the difference would always be zero.
                cmd.CommandText = "Update VendorPayment Set Dates=@Dates,Period=@Period,AmountToPay=@AmountToPay,AmountPaid=@AmountPaid,BalanceAmount=@BalanceAmount,PaymentMode=@PaymentMode,ChequeNo=@ChequeNo,Description=@Description Where PaymentId=@PaymentId"
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmVendorsPayment.VendorPaymentTableAdapter.Fill(frmVendorsPayment.PharmacyPro12DataSet.VendorPayment)
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only Yes closes; the prompt reads the user name from frmQuickLaunch.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmVendorsPaymentEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must be exactly Control, so Ctrl+Shift+S does nothing.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
