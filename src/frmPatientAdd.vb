' Collects a new patient's details and inserts them as one row into the Patient table. Ctrl+S and
' the Save button run the same steps: check five required boxes, put "--" in blank optional boxes,
' ask for confirmation, then insert through the form-level connection. After a successful insert
' it refills frmPatient's Patient table through that form's table adapter, clears the inputs and
' closes this form. Ctrl+C and the Close button close the form after a prompt that uses the name
' shown on frmQuickLaunch. Because the two save paths repeat the same code, a change made to one
' must also be made to the other.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Net.Mail
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Public Class frmPatientAdd
    ''' <summary>
    ''' Every save during the form's lifetime shares this one connection. Each insert opens it and
    ''' the Finally closes it, so it is Closed between saves.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Only the two save paths set this field, and it holds the SQL text that was last used.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' This field only has meaning while textfieldsValidations runs. It starts as True and becomes
    ''' False when any required box is empty.
    ''' </summary>
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' If setting one control's Text fails, execution moves on to the next control and no error
        ' is raised.
        On Error Resume Next
        Dim c As Control ' Temp control
        ' Me.Controls holds only the form's direct children, so boxes placed inside a panel or
        ' group box are not cleared here.
        For Each c In Me.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then
                c.Text = "" 'Set the text to nothing
            End If
        Next
        Return
    End Sub
    ''' <summary>
    ''' The result is inverted: True means at least one required field is empty, and callers go
    ''' ahead only on False. Each field is checked separately, so every empty box is shaded, not
    ''' just the first. For example, if Name and City are empty, both turn Silver, Flag becomes
    ''' False, the message is shown and the function returns True.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean

        Flag = True

        If Me.txtName.Text = "" Then
            Me.txtName.BackColor = Color.Silver ' Grays the textfield
            Flag = False
        Else
            Me.txtName.BackColor = Color.White
        End If

        If Me.txtAddress.Text = "" Then
            Me.txtAddress.BackColor = Color.Silver ' Grays the textfield
            Flag = False
        Else
            Me.txtAddress.BackColor = Color.White
        End If


        If txtCity.Text = "" Then
            Me.txtCity.BackColor = Color.Silver ' Grays the textfield
            Flag = False
        Else
            Me.txtCity.BackColor = Color.White
        End If


        If Me.txtPhoneNo.Text = "" Then
            Me.txtPhoneNo.BackColor = Color.Silver ' Grays the textfield
            Flag = False
        Else
            Me.txtPhoneNo.BackColor = Color.White
        End If


        If Me.txtAffiliation.Text = "" Then
            Me.txtAffiliation.BackColor = Color.Silver ' Grays the textfield
            Flag = False
        Else
            Me.txtAffiliation.BackColor = Color.White
        End If

        ' The message appears once per call, however many fields are empty.
        If Not Flag Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        Else
            Return False
        End If

    End Function


    Private Sub frmPatientAdd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save.
        If (e.KeyCode = Keys.S And e.Modifiers = Keys.Control) Then
            If textfieldsValidations() = False Then

                Try
                    ' These optional fields get "--" before the confirmation prompt. If the user
                    ' answers No, or the insert fails, the "--" stays in the boxes.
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

                    If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                        ' Because the insert names no columns, it depends on the Patient table's
                        ' column order matching these ten parameters in this order, starting with
                        ' DoctorNo.
                        str = "Insert Into Patient Values (@DoctorNo,@Affiliation,@Name,@Address,@City,@State,@Zip,@Country,@PhoneNo,@Speciality)"
                        Dim cmd As New SqlCommand(str, conn)
                        ' Each value is passed as the box's string. txtDoctorNo is not checked or
                        ' defaulted, so it goes to the database exactly as typed, even when empty.
                        cmd.Parameters.AddWithValue("@DoctorNo", Me.txtDoctorNo.Text)
                        cmd.Parameters.AddWithValue("@Affiliation", Me.txtAffiliation.Text)
                        cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
                        cmd.Parameters.AddWithValue("@Address", Me.txtAddress.Text)
                        cmd.Parameters.AddWithValue("@City", Me.txtCity.Text)
                        cmd.Parameters.AddWithValue("@State", Me.txtState.Text)
                        cmd.Parameters.AddWithValue("@Zip", Me.txtZip.Text)
                        cmd.Parameters.AddWithValue("@Country", Me.txtCountry.Text)
                        cmd.Parameters.AddWithValue("@PhoneNo", Me.txtPhoneNo.Text)
                        cmd.Parameters.AddWithValue("@Speciality", Me.txtSpeciality.Text)

                        ' Open runs only when the state is Closed, which avoids calling Open twice
                        ' on the shared connection.
                        If conn.State = ConnectionState.Closed Then
                            conn.Open()
                        End If

                        ' The connection is closed even if this throws, so the next save opens it
                        ' again because Open only runs when the state is Closed.
                        Try
                            cmd.ExecuteNonQuery()
                        Finally
                            conn.Close()
                        End Try

                        MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                        ' This runs only after ExecuteNonQuery returns, because an exception jumps
                        ' straight to the Catch. It reloads frmPatient's dataset so that form can
                        ' show the new row.
                        frmPatient.PatientTableAdapter.Fill(frmPatient.PharmacyPro12DataSet.Patient)
                        ' The fields are cleared before Close.
                        Call clearAllFields()

                        Me.Close()
                    Else
                        MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    End If

                Catch ex As Exception
                    ' An exception from Open, the insert or the Fill is shown here, and the form
                    ' stays open so the user can try again.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If

        ' This check runs separately from the Ctrl+S block, and Modifiers must again be Control
        ' alone.
        If (e.KeyCode = Keys.C And e.Modifiers = Keys.Control) Then
            If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()

            End If
        End If
    End Sub

    Private Sub frmPatientAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' KeyChar's code is compared with the value of Keys.Return, which is 13 for both, so only
        ' Enter moves focus. The Enter chain runs Affiliation, Name, Address, City, State, Zip,
        ' Country, PhoneNo, Speciality.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtAddress.Select()
        End If
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub

    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress.KeyPress
        ' Enter moves focus from Address to City.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtCity.Select()
        End If
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        ' Enter moves focus from City to State.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtState.Select()
        End If
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub

    Private Sub txtState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtState.KeyPress
        ' Enter moves focus from State to Zip.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtZip.Select()
        End If
    End Sub

    Private Sub txtState_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtState.TextChanged

    End Sub

    Private Sub txtZip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZip.KeyPress
        ' Enter moves focus from Zip to Country.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtCountry.Select()
        End If
    End Sub

    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged

    End Sub

    Private Sub txtCountry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCountry.KeyPress
        ' Enter moves focus from Country to PhoneNo.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtPhoneNo.Select()
        End If
    End Sub

    Private Sub txtCountry_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountry.TextChanged

    End Sub

    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        ' Enter moves focus from PhoneNo to Speciality, which has no Enter handler of its own
        ' here, so the chain ends there.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtSpeciality.Select()
        End If
    End Sub

    Private Sub txtPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNo.TextChanged

    End Sub

    Private Sub txtAffiliation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAffiliation.KeyPress
        ' Affiliation starts the Enter chain by sending focus to Name. txtDoctorNo is not part of
        ' the chain.
        If Asc(e.KeyChar) = Keys.Return Then
            Me.txtName.Select()
        End If
    End Sub

    Private Sub txtAffiliation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAffiliation.TextChanged

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' These are the same steps as the Ctrl+S path in frmPatientAdd_KeyDown, and a failed
        ' validation only shades the fields and shows the message.
        If textfieldsValidations() = False Then

            Try
                ' Blank optional fields get "--" before the prompt, so the value survives a
                ' cancel.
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

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                    ' The insert names no columns, so the ten values must follow the table's
                    ' column order.
                    str = "Insert Into Patient Values (@DoctorNo,@Affiliation,@Name,@Address,@City,@State,@Zip,@Country,@PhoneNo,@Speciality)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@DoctorNo", Me.txtDoctorNo.Text)
                    cmd.Parameters.AddWithValue("@Affiliation", Me.txtAffiliation.Text)
                    cmd.Parameters.AddWithValue("@Name", Me.txtName.Text)
                    cmd.Parameters.AddWithValue("@Address", Me.txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", Me.txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", Me.txtState.Text)
                    cmd.Parameters.AddWithValue("@Zip", Me.txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", Me.txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", Me.txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@Speciality", Me.txtSpeciality.Text)

                    ' The connection is opened only when it is Closed, and the Finally below
                    ' closes it again.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        ' The connection is closed even when the insert throws, so the next
                        ' attempt starts from Closed.
                        conn.Close()
                    End Try

                    MsgBox("Records Added Successfully!", MsgBoxStyle.Information)
                    ' This runs only after the insert succeeded, and it refreshes the patient list
                    ' held by frmPatient.
                    frmPatient.PatientTableAdapter.Fill(frmPatient.PharmacyPro12DataSet.Patient)
                    Call clearAllFields()

                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If


            Catch ex As Exception
                ' Any failure leaves this form open with its entered values and any "--" defaults
                ' still in place.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt includes the user name label from frmQuickLaunch. Answering No keeps the form
        ' open.
        If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()

        End If
    End Sub
End Class
