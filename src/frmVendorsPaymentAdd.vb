Imports System.Data.SqlClient
''' <summary>
''' New payment to a vendor. The caller fills txtPaymentId; the amount to pay is the vendor's balance
''' (Vendor.Amount), and saving stores what is left as the vendor's new balance.
''' </summary>
Public Class frmVendorsPaymentAdd
    ''' <summary>
    ''' One connection serves every save on this form. btnSave_Click opens it only if it is closed
    ''' and closes it after both commands. When a command throws, the Catch leaves it open, and the
    ''' next save reuses it as it is.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' textfieldsValidations writes this on each call; False means the last check found at least
    ''' one empty field.
    ''' </summary>
    Dim Flag As Boolean

    Sub clearAllFields()
        ' An error from any control is skipped so the loop goes on. Me.Controls holds only the
        ' form's direct children, so text boxes inside a panel or group box keep their text.
        On Error Resume Next
        Dim x As Object
        For Each x In Me.Controls
            If TypeOf x Is TextBox Or TypeOf x Is ComboBox Then
                x.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when a mandatory field is empty, after highlighting every empty one.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        ' The loop checks all three fields without stopping at the first empty one, so every empty
        ' field turns silver at once. A field filled since the last attempt goes back to white.
        ' Only "" counts as empty, so a field of spaces passes.
        Flag = True
        For Each x As Control In New Control() {txtVendorNo, txtAmountPaid, cmbPaymentMode}
            If x.Text = "" Then
                x.BackColor = Color.Silver
                Flag = False
            Else
                x.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        Return False
    End Function

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmVendorsPaymentAddSelectVendor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both boxes raise this, so the balance follows the picker's fill of the amount to pay as well
    ''' as typing. Val takes the leading number and gives 0 when there is none: with 1500 owed and
    ''' nothing paid yet, or "abc" typed, the balance shows 1500.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged, txtAmountToPay.TextChanged
        ' For example, 1500 owed and 400 paid leaves 1100.
        txtBalanceAmount.Text = Val(txtAmountToPay.Text) - Val(txtAmountPaid.Text)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If textfieldsValidations() Then Exit Sub
        ' These two optional fields are the only ones textfieldsValidations does not check; left
        ' empty, they are saved as "--".
        If txtChequeNo.Text = "" Then txtChequeNo.Text = "--"
        If txtDescription.Text = "" Then txtDescription.Text = "--"
        If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' With no column list, the twelve values must match the VendorPayment columns in
                ' order. Every value goes as text, including both dates as the pickers display
                ' them.
                str = "Insert Into VendorPayment Values (@PaymentId,@Dates,@Period,@VendorNo,@VendorName,@Address,@AmountToPay,@AmountPaid,@BalanceAmount,@PaymentMode,@ChequeNo,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PaymentId", txtPaymentId.Text)
                cmd.Parameters.AddWithValue("@Dates", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Period", dtpPeriod.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@AmountToPay", txtAmountToPay.Text)
                cmd.Parameters.AddWithValue("@AmountPaid", txtAmountPaid.Text)
                cmd.Parameters.AddWithValue("@BalanceAmount", txtBalanceAmount.Text)
                cmd.Parameters.AddWithValue("@PaymentMode", cmbPaymentMode.Text)
                cmd.Parameters.AddWithValue("@ChequeNo", txtChequeNo.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The insert and the update are two separate commands with no transaction. If the
                ' update throws, the Catch reports it after the payment row is already stored.
                cmd.ExecuteNonQuery()
                ' The same parameters serve the vendor's new balance.
                cmd.CommandText = "Update Vendor Set Amount=@BalanceAmount Where VendorNo=@VendorNo"
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' This refills the payment list on the default instance of frmVendorsPayment, so
                ' the new row shows there once this form closes.
                frmVendorsPayment.VendorPaymentTableAdapter.Fill(frmVendorsPayment.PharmacyPro12DataSet.VendorPayment)
                clearAllFields()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmVendorsPaymentAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' e.Modifiers must equal Control exactly, so Ctrl+Shift+S does nothing. While a child
        ' control has focus, these keys reach this handler only if the form's KeyPreview is True.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
