Imports System.Data.SqlClient
Public Class frmDoctorAdd
    ''' <summary>
    ''' One connection object lives for the whole form and is shared by both save paths. Each path
    ''' opens it only when it is closed, then closes it again after the insert or in its Catch
    ''' block.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the insert statement text. It is reassigned before each command is built, so nothing
    ''' depends on its earlier value.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations: it starts True, and any empty compulsory box turns it False.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Empties every TextBox and ComboBox held directly in the form's Controls collection. The loop
    ''' does not recurse, so controls nested inside panels or group boxes keep their text. Both save
    ''' paths call it just before closing the form.
    ''' </summary>
    Sub clearAllFields()
        ' An error while setting one control's Text is skipped, so the remaining controls are
        ' still cleared.
        On Error Resume Next
        Dim c As Object
        For Each c In Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                ' c is typed Object, so Text is set through late binding on whichever control type
                ' matched.
                c.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True when validation fails, so both save paths continue only on False. All four
    ''' compulsory boxes are checked on every call, so every empty one is shaded, not just the
    ''' first, and a filled box is reset to white. Example: with Name, Address and PhoneNo filled
    ''' and City empty, City turns silver, Flag becomes False, the message shows and True comes
    ''' back, so no insert runs.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        ''Performing Validations On The textfields.
        Flag = True
        If txtName.Text = "" Then
            txtName.BackColor = Color.Silver
            Flag = False
        Else
            txtName.BackColor = Color.White
        End If
        If txtAddress.Text = "" Then
            txtAddress.BackColor = Color.Silver
            Flag = False
        Else
            txtAddress.BackColor = Color.White
        End If
        If txtCity.Text = "" Then
            txtCity.BackColor = Color.Silver
            Flag = False
        Else
            txtCity.BackColor = Color.White
        End If
        If txtPhoneNo.Text = "" Then
            txtPhoneNo.BackColor = Color.Silver
            Flag = False
        Else
            txtPhoneNo.BackColor = Color.White
        End If
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    ''' <summary>
    ''' Pressing Enter moves focus along a fixed chain: Name, Address, City, State, Zip, Country,
    ''' PhoneNo, Affiliation, Speciality. Asc of the carriage return is 13, the same value as
    ''' Keys.Return.
    ''' </summary>
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtAddress.Select()
        End If
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub

    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtCity.Select()
        End If
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtState.Select()
        End If
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub

    Private Sub txtState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtState.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtZip.Select()
        End If
    End Sub

    Private Sub txtState_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtState.TextChanged

    End Sub

    Private Sub txtZip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZip.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtCountry.Select()
        End If
    End Sub

    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged

    End Sub

    Private Sub txtCountry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCountry.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtPhoneNo.Select()
        End If
    End Sub

    Private Sub txtCountry_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountry.TextChanged

    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtAffiliation.Select()
        End If
    End Sub

    Private Sub txtPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNo.TextChanged

    End Sub

    Private Sub txtAffiliation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAffiliation.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtSpeciality.Select()
        End If
    End Sub

    Private Sub txtAffiliation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAffiliation.TextChanged

    End Sub

    ''' <summary>
    ''' Ctrl+S repeats the btnSave_Click save logic, and Ctrl+C asks before closing. Modifiers must
    ''' equal Control exactly, so Ctrl+Shift+S or Ctrl+Alt+C match neither branch.
    ''' </summary>
    Private Sub frmDoctorAdd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = (Keys.S) And e.Modifiers = Keys.Control Then
            If textfieldsValidations() = False Then
                Try
                    ' Optional boxes left empty get "--" before the confirmation, so the row never
                    ' stores an empty string for them. The dashes are written into the boxes
                    ' themselves and stay there if the user answers No or the insert fails.
                    If txtState.Text = "" Then
                        txtState.Text = "--"
                    End If
                    If txtZip.Text = "" Then
                        txtZip.Text = "--"
                    End If
                    If txtCountry.Text = "" Then
                        txtCountry.Text = "--"
                    End If
                    If txtSpeciality.Text = "" Then
                        txtSpeciality.Text = "--"
                    End If
                    If txtAffiliation.Text = "" Then
                        txtAffiliation.Text = "--"
                    End If
                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' The statement has no column list, so the ten values are matched to the
                        ' Doctor table's columns by position, and the parameter order here must
                        ' follow that table's column order. AddWithValue sends every value as a
                        ' string taken from a box, DoctorNo included.
                        str = "Insert Into Doctor Values (@DoctorNo,@Name,@Address,@City,@State,@Zip,@Country,@PhoneNo,@Affiliation,@Speciality)"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@DoctorNo", txtDoctorNo.Text)
                        cmd.Parameters.AddWithValue("@Name", txtName.Text)
                        cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                        cmd.Parameters.AddWithValue("@City", txtCity.Text)
                        cmd.Parameters.AddWithValue("@State", txtState.Text)
                        cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                        cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                        cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                        cmd.Parameters.AddWithValue("@Affiliation", txtAffiliation.Text)
                        cmd.Parameters.AddWithValue("@Speciality", txtSpeciality.Text)
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                        MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                        ' After a successful insert the data set behind frmDoctor is refilled so
                        ' the new row shows there. If this refill throws, the Catch still reports
                        ' an error even though the row is already saved.
                        frmDoctor.DoctorTableAdapter.Fill(frmDoctor.PharmacyPro12DataSet.Doctor)
                        clearAllFields()
                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    ' Any failure after the dashes are filled, including a failed insert, closes
                    ' the connection and shows the message. The form stays open with the entered
                    ' values.
                    conn.Close()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
        ' Checked independently of the Ctrl+S branch, using the same close prompt as
        ' btnClose_Click.
        If e.KeyCode = (Keys.C) And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmDoctorAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same flow as the Ctrl+S branch of frmDoctorAdd_KeyDown: validate, put dashes in empty
    ''' optional boxes, confirm, insert, refresh frmDoctor, clear and close. A change to one path
    ''' has to be made to the other as well, or the button and the shortcut will save differently.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If textfieldsValidations() = False Then
            Try
                If txtState.Text = "" Then
                    txtState.Text = "--"
                End If
                If txtZip.Text = "" Then
                    txtZip.Text = "--"
                End If
                If txtCountry.Text = "" Then
                    txtCountry.Text = "--"
                End If
                If txtSpeciality.Text = "" Then
                    txtSpeciality.Text = "--"
                End If
                If txtAffiliation.Text = "" Then
                    txtAffiliation.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Insert Into Doctor Values (@DoctorNo,@Name,@Address,@City,@State,@Zip,@Country,@PhoneNo,@Affiliation,@Speciality)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@DoctorNo", txtDoctorNo.Text)
                    cmd.Parameters.AddWithValue("@Name", txtName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", txtState.Text)
                    cmd.Parameters.AddWithValue("@Zip", txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@Affiliation", txtAffiliation.Text)
                    cmd.Parameters.AddWithValue("@Speciality", txtSpeciality.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    frmDoctor.DoctorTableAdapter.Fill(frmDoctor.PharmacyPro12DataSet.Doctor)
                    clearAllFields()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' As in the Ctrl+S branch, the form stays open with its values, dashes included,
                ' so the user can correct them and save again. Closing an already closed
                ' SqlConnection does not throw, so this also works when Open itself failed.
                conn.Close()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt joins the user name from frmQuickLaunch's label with this form's caption.
        ' With "Admin" and a caption of "Add Doctor" it reads "Admin, Are You Sure To Close Add
        ' Doctor ?". Answering No leaves the form open with its values.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
