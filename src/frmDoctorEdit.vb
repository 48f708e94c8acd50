' Edits one row of the Doctor table from the form's text boxes. Pressing Enter in a field moves
' focus along a fixed chain: Name, Address, City, State, Zip, Country, PhoneNo, Affiliation,
' Speciality. Saving, through the Save button or Ctrl+S, puts "--" in blank optional fields, asks
' for confirmation, and runs a parameterized UPDATE keyed by txtDoctorNo over the shared
' connection. It then reloads the Doctor table on frmDoctor and closes. The Load handler fills
' nothing, so the boxes must already hold the record when the user saves. Closing through the
' button or Ctrl+C also asks first.
Imports System.Data.SqlClient
Public Class frmDoctorEdit
    ''' <summary>
    ''' Both save paths share this one connection. It is opened only for the update and closed in a
    ''' Finally block, so it sits closed between saves.
    ''' </summary>
    Dim conn As SqlConnection = New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the UPDATE text. Each save reassigns it before building its command.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' In KeyPress, Enter arrives as character 13, which equals Keys.Return. Only Enter moves
        ' focus; every other key types normally.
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
    ''' <summary>
    ''' The Enter chain ends at txtSpeciality, which has no KeyPress handler here, so Enter there
    ''' moves nowhere.
    ''' </summary>
    Private Sub txtAffiliation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAffiliation.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtSpeciality.Select()
        End If
    End Sub

    Private Sub txtAffiliation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAffiliation.TextChanged

    End Sub

    ''' <summary>
    ''' A form's KeyDown sees keys typed into child controls only when the form's KeyPreview
    ''' property is on.
    ''' </summary>
    Private Sub frmDoctorEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+S matches but Ctrl+Shift+S does not.
        If (e.KeyCode = Keys.S And e.Modifiers = Keys.Control) Then
            Try
                ' The "--" placeholders are written into the boxes before the prompt, so they stay
                ' there even if the user answers No. Name, Address, City and PhoneNo are sent as
                ' typed, including empty.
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
                Dim choice As MsgBoxResult
                choice = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If choice = MsgBoxResult.Yes Then
                    ' Every column is bound to a parameter from its text box. DoctorNo is passed
                    ' as text, so the server converts it to the column's type. A DoctorNo that
                    ' matches no row updates nothing, yet the success message still appears.
                    str = "Update Doctor Set FullName=@FullName,Address=@Address,City=@City,State=@State,Postal=@Postal,Country=@Country,PhoneNo=@PhoneNo,HospitalAffiliation=@HospitalAffiliation,Speciality=@Speciality Where DoctorNo=@DoctorNo"
                    Dim cmd1 As SqlCommand = New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@FullName", txtName.Text)
                    cmd1.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd1.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd1.Parameters.AddWithValue("@State", txtState.Text)
                    cmd1.Parameters.AddWithValue("@Postal", txtZip.Text)
                    cmd1.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd1.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd1.Parameters.AddWithValue("@HospitalAffiliation", txtAffiliation.Text)
                    cmd1.Parameters.AddWithValue("@Speciality", txtSpeciality.Text)
                    cmd1.Parameters.AddWithValue("@DoctorNo", txtDoctorNo.Text)
                    ' The connection is opened only if closed, so one that is already open is
                    ' reused as is.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Finally closes the connection even when the command throws. The exception
                    ' then reaches the outer Catch, and the success message, refill and close are
                    ' skipped.
                    Try
                        cmd1.ExecuteReader()
                    Finally
                        conn.Close()
                    End Try
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills frmDoctor's Doctor table so its list shows the saved values. This
                    ' runs before Me.Close, and a failure here leaves this form open.
                    frmDoctor.DoctorTableAdapter.Fill(frmDoctor.PharmacyPro12DataSet.Doctor)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' Any failure in opening, updating or refilling is shown only as a message box.
                ' The form stays open with the user's edits.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Tested separately from Ctrl+S. The prompt joins the user name from frmQuickLaunch's
        ' label with this form's caption, giving "<user>, Are You Sure To Close <caption> ?".
        If (e.KeyCode = Keys.C And e.Modifiers = Keys.Control) Then
            Dim choice As MsgBoxResult
            choice = MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If choice = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmDoctorEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs the same steps as the Ctrl+S branch of frmDoctorEdit_KeyDown, so any change to the
    ''' fields, placeholders or SQL must be made in both places.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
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
            Dim choice As MsgBoxResult
            choice = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If choice = MsgBoxResult.Yes Then
                str = "Update Doctor Set FullName=@FullName,Address=@Address,City=@City,State=@State,Postal=@Postal,Country=@Country,PhoneNo=@PhoneNo,HospitalAffiliation=@HospitalAffiliation,Speciality=@Speciality Where DoctorNo=@DoctorNo"
                Dim cmd1 As SqlCommand = New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@FullName", txtName.Text)
                cmd1.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd1.Parameters.AddWithValue("@City", txtCity.Text)
                cmd1.Parameters.AddWithValue("@State", txtState.Text)
                cmd1.Parameters.AddWithValue("@Postal", txtZip.Text)
                cmd1.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd1.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd1.Parameters.AddWithValue("@HospitalAffiliation", txtAffiliation.Text)
                cmd1.Parameters.AddWithValue("@Speciality", txtSpeciality.Text)
                cmd1.Parameters.AddWithValue("@DoctorNo", txtDoctorNo.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                Try
                    cmd1.ExecuteReader()
                Finally
                    conn.Close()
                End Try
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmDoctor.DoctorTableAdapter.Fill(frmDoctor.PharmacyPro12DataSet.Doctor)
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same confirmation as the Ctrl+C shortcut. Answering No leaves the form and its
    ''' unsaved edits in place.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim choice As MsgBoxResult
        choice = MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If choice = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
