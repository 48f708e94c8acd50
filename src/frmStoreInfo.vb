Imports System.Data.SqlClient

''' <summary>
''' Company information: edits the one StoreInfo row that frmSetupCompany wrote, and shows the change in
''' frmMain's heading, whose company name the reports use to find the row.
''' </summary>
Public Class frmStoreInfo
    ''' <summary>
    ''' Each handler opens this connection only when its State is Closed, so a connection left open
    ''' by an earlier failure is reused instead of raising an error on a second Open.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Function textfieldsValidations() As Boolean
        ' Flag starts True and any empty compulsory box turns it False; every empty box is
        ' highlighted in one pass, and filled ones go back to white so an earlier highlight
        ' clears.
        Flag = True
        For Each txt As TextBox In New TextBox() {txtCompanyName, txtAddress, txtCity, txtPhone, txtTaxRate, txtAdditionalTaxRate, txtEmail}
            If txt.Text = "" Then
                txt.BackColor = Color.Silver
                Flag = False
            Else
                txt.BackColor = Color.White
            End If
        Next
        ' The result is True when validation fails, so callers go on only when it returns False.
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        Else : Return False
        End If
    End Function

    Private Sub frmStoreInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from StoreInfo"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            conn.Close()
            ' With no StoreInfo row, Rows(0) throws; the Catch shows the message and the boxes
            ' stay empty.
            Dim row As DataRow = dt.Rows(0)
            ' Joining with an empty string turns a DBNull column into an empty box instead of a
            ' conversion error.
            txtCompanyName.Text = row("StoreName") & ""
            txtAddress.Text = row("Address") & ""
            txtCity.Text = row("City") & ""
            txtState.Text = row("State") & ""
            txtZip.Text = row("Zip") & ""
            txtCountry.Text = row("Country") & ""
            txtPhone.Text = row("PhoneNo") & ""
            txtTinNo.Text = row("TinNo") & ""
            txtDrugLicenseNo.Text = row("DrugLicense") & ""
            txtTaxRate.Text = row("TaxRate") & ""
            txtAdditionalTaxRate.Text = row("AdditionalTaxRate") & ""
            txtEmail.Text = row("Email") & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' These five boxes are optional: they get "--" before validation, which never checks
            ' them, so the row never stores them blank; the dashes stay in the boxes even if the
            ' user then cancels.
            For Each txt As TextBox In New TextBox() {txtState, txtZip, txtCountry, txtTinNo, txtDrugLicenseNo}
                If txt.Text = "" Then txt.Text = "--"
            Next
            If textfieldsValidations() = False Then
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' StoreInfo holds the store's one row.
                    str = "Update StoreInfo Set StoreName=@StoreName,Address=@Address,City=@City,State=@State,Zip=@Zip,Country=@Country,PhoneNo=@PhoneNo,TinNo=@TinNo,DrugLicense=@DrugLicense,TaxRate=@TaxRate,AdditionalTaxRate=@AdditionalTaxRate,Email=@Email"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@StoreName", txtCompanyName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", txtState.Text)
                    cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhone.Text)
                    cmd.Parameters.AddWithValue("@TinNo", txtTinNo.Text)
                    cmd.Parameters.AddWithValue("@DrugLicense", txtDrugLicenseNo.Text)
                    ' Both tax rates go to the database as the box text, so any conversion to the
                    ' column type happens there, and a failure reaches the Catch below.
                    cmd.Parameters.AddWithValue("@TaxRate", txtTaxRate.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTaxRate", txtAdditionalTaxRate.Text)
                    cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' frmMain's heading is set directly, so it shows the new name and an address
                    ' line made of Address, a comma and space, then City, without reloading.
                    frmMain.lblCompanyName.Text = txtCompanyName.Text
                    frmMain.lblAddress.Text = txtAddress.Text & ", " & txtCity.Text
                    Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt greets the user named on frmQuickLaunch and names this form by its title.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmStoreInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+S runs Save and Ctrl+C runs Close, while
        ' Ctrl+Shift+S matches neither.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
