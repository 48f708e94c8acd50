Imports System.Data.SqlClient

Public Class frmSetupCompany


    ''' <summary>
    ''' Shared by btnNext_Click, which opens it only when closed and closes it again on every exit
    ''' path, so each click starts from a closed connection.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString) 'Connection String
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Walks only the form's direct child controls, so text boxes inside panels or group boxes keep
    ''' their text; On Error Resume Next lets the loop go on past any control whose Text cannot be
    ''' set.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim oControl

        For Each oControl In Me.Controls
            If TypeOf oControl Is TextBox Or TypeOf oControl Is ComboBox Then oControl.Text = ""
        Next

    End Sub


    ''' <summary>
    ''' Returns True when something is missing, so callers proceed only on False. Every field is
    ''' checked without stopping early, so each empty one is painted DarkSlateBlue at once and any
    ''' filled one is reset to White.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean


        Flag = True
        If txtCompanyName.Text = "" Then
            txtCompanyName.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtCompanyName.BackColor = Color.White

        End If

        If txtAddress.Text = "" Then
            txtAddress.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtAddress.BackColor = Color.White

        End If

        If txtCity.Text = "" Then
            txtCity.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtCity.BackColor = Color.White

        End If
        If txtTaxRate.Text = "" Then
            txtTaxRate.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtTaxRate.BackColor = Color.White

        End If
        If txtAdditionalTaxRate.Text = "" Then
            txtAdditionalTaxRate.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtAdditionalTaxRate.BackColor = Color.White

        End If
        If txtPhone.Text = "" Then
            txtPhone.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtPhone.BackColor = Color.White
        End If

        If txtEmail.Text = "" Then
            txtEmail.BackColor = Color.DarkSlateBlue
            Flag = False
        Else
            txtEmail.BackColor = Color.White
        End If

        ' Flag starts True and any single empty field clears it. For example, a blank phone alone
        ' still shows the error and returns True.
        If Flag = False Then
            lblError.Text = "Error! Please Fill-in The Highlighted Textfields! They Are Mandatory!"
            Return True
        Else : Return False
        End If
    End Function

 
    Private Sub frmSetupCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        ' End stops the whole application at once instead of closing just this form.
        If MsgBox("Are You Sure To Exit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Setting a value beyond Maximum throws, and the empty Catch swallows it, so the bars simply
    ''' stop once full; if the first bar fails, the second is not advanced on that tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ProgressBar1.Value = ProgressBar1.Value + 1
            ProgressBar2.Value = ProgressBar2.Value + 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the administrator account from frmUserSetup and the store details in one transaction,
    ''' so neither row is kept unless both inserts succeed.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim tx As SqlTransaction = Nothing
        'Administrator
        Try
            ' When validation fails, no connection or transaction is opened and tx stays Nothing.
            If textfieldsValidations() = False Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                tx = conn.BeginTransaction()
                ' The insert has no column list, so the four values must match the table's column
                ' order, with the role fixed as 'Administrator'.
                str = "Insert Into UserAccount Values (@UserName,@FirstName,'Administrator',@Password)"
                Dim cmd As New SqlCommand(str, conn, tx)
                cmd.Parameters.AddWithValue("@UserName", frmUserSetup.txtUserName.Text)
                cmd.Parameters.AddWithValue("@FirstName", frmUserSetup.txtFirstName.Text)
                cmd.Parameters.AddWithValue("@Password", frmUserSetup.txtPassword.Text)
                cmd.ExecuteNonQuery()
            End If
           

        Catch ex As Exception
            ' The transaction is left uncommitted and the store step is skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            conn.Close()
            Exit Sub
        End Try
        'Store Info

        Try
            ' Optional fields left blank get "--", which also shows in their text boxes, so only
            ' the mandatory fields can block the save.
            If txtState.Text = "" Then
                txtState.Text = "--"
            End If
            If txtCountry.Text = "" Then
                txtCountry.Text = "--"
            End If
            If txtZip.Text = "" Then
                txtZip.Text = "--"
            End If
            If txtTinNo.Text = "" Then
                txtTinNo.Text = "--"
            End If
            If txtDrugLicenseNo.Text = "" Then
                txtDrugLicenseNo.Text = "--"
            End If

            ' Same check as before; the mandatory fields have not changed, so it matches the first
            ' result and no insert runs on a failed form.
            If textfieldsValidations() = False Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Fourteen positional values; the two '--' literals fill the columns after the
                ' drug licence number and after the tax rate. Tax rates are sent as text.
                str = "Insert Into StoreInfo Values (@CompanyName,@Address,@City,@State,@Zip,@Country,@Phone,@TinNo,@DrugLicenseNo,'--',@TaxRate,'--',@AdditionalTaxRate,@Email)"
                Dim cmd2 As New SqlCommand(str, conn, tx)
                cmd2.Parameters.AddWithValue("@CompanyName", txtCompanyName.Text)
                cmd2.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd2.Parameters.AddWithValue("@City", txtCity.Text)
                cmd2.Parameters.AddWithValue("@State", txtState.Text)
                cmd2.Parameters.AddWithValue("@Zip", txtZip.Text)
                cmd2.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd2.Parameters.AddWithValue("@Phone", txtPhone.Text)
                cmd2.Parameters.AddWithValue("@TinNo", txtTinNo.Text)
                cmd2.Parameters.AddWithValue("@DrugLicenseNo", txtDrugLicenseNo.Text)
                cmd2.Parameters.AddWithValue("@TaxRate", txtTaxRate.Text)
                cmd2.Parameters.AddWithValue("@AdditionalTaxRate", txtAdditionalTaxRate.Text)
                cmd2.Parameters.AddWithValue("@Email", txtEmail.Text)
                cmd2.ExecuteNonQuery()
                ' Only here do both rows become permanent together.
                tx.Commit()
                frmSetupComplete.Show()
                Me.Hide()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on both success and failure, leaving the shared connection closed for the next
            ' click.
            conn.Close()
        End Try
    End Sub
End Class
