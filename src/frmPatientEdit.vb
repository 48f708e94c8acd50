' Edits an existing Patient row in SQL Server from a Windows form. Pressing Enter in a text box
' moves focus to the next field in a fixed chain. Ctrl+S and the Save button run the same save
' steps. Saving fills blank optional boxes with "--", asks for confirmation, binds each box to a
' parameter, runs an UPDATE on the form's single connection, refills frmPatient's Patient table
' and closes this form. The save code exists twice, in the key handler and in btnSave_Click, so a
' change to one must be copied to the other.
Imports System.Data.SqlClient
Public Class frmPatientEdit
    ''' <summary>
    ''' One connection serves both save paths. Each path opens it only when it is closed and closes
    ''' it again afterwards, so it does not stay open between saves.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the current save and is rebuilt on every save, so nothing carries over
    ''' from one save to the next.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        ' Asc of the typed character is compared with Keys.Return (13). The Enter chain runs Name,
        ' Address, City, State, Zip, Country, PhoneNo, Affiliation and then Speciality.
        If Asc(e.KeyChar) = Keys.Return Then _
        txtAddress.Select()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtCity.Select()
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub
    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtState.Select()
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged

    End Sub
    Private Sub txtState_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtState.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtZip.Select()
    End Sub

    Private Sub txtState_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtState.TextChanged

    End Sub
    Private Sub txtZip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZip.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtCountry.Select()
    End Sub

    Private Sub txtZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZip.TextChanged

    End Sub
    Private Sub txtCountry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCountry.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtPhoneNo.Select()
    End Sub

    Private Sub txtCountry_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCountry.TextChanged

    End Sub
    Private Sub txtPhoneNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtAffiliation.Select()
    End Sub

    Private Sub txtPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNo.TextChanged

    End Sub
    Private Sub txtAffiliation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAffiliation.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then _
        txtSpeciality.Select()
    End Sub

    Private Sub txtAffiliation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAffiliation.TextChanged

    End Sub
    Private Sub frmPatientEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S fails this test and saves nothing.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' Only these five boxes get the "--" default; a blank Name, Address, City or
                ' PhoneNo is saved as an empty string. The defaults are written into the boxes
                ' before the prompt, so they stay visible even if the user answers No.
                If txtState.Text = "" Then txtState.Text = "--"
                If txtZip.Text = "" Then txtZip.Text = "--"
                If txtCountry.Text = "" Then txtCountry.Text = "--"
                If txtSpeciality.Text = "" Then txtSpeciality.Text = "--"
                If txtAffiliation.Text = "" Then txtAffiliation.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    ' Changes only the row whose PatientNo matches. If no row matches, no error is
                    ' raised and the success message still appears.
                    str = "Update Patient Set [Patient Type]=@PatientType,FullName=@FullName,Address=@Address,City=@City,State=@State,Postal=@Postal,Country=@Country,PhoneNo=@PhoneNo,Allergies=@Allergies Where PatientNo=@PatientNo"
                    Dim cmd As New SqlCommand(str, conn)
                    ' Column mapping as written: [Patient Type] takes txtAffiliation, Allergies
                    ' takes txtSpeciality, and the WHERE key takes txtDoctorNo. AddWithValue
                    ' infers a string parameter type from each Text value.
                    cmd.Parameters.AddWithValue("@PatientType", txtAffiliation.Text)
                    cmd.Parameters.AddWithValue("@FullName", txtName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@City", txtCity.Text)
                    cmd.Parameters.AddWithValue("@State", txtState.Text)
                    cmd.Parameters.AddWithValue("@Postal", txtZip.Text)
                    cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                    cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                    cmd.Parameters.AddWithValue("@Allergies", txtSpeciality.Text)
                    cmd.Parameters.AddWithValue("@PatientNo", txtDoctorNo.Text)
                    ' The connection is shared by the form and is closed again in Finally. Calling
                    ' Open on an open connection throws, so it is opened only when closed.
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Runs the UPDATE. The returned reader is not kept, and closing the connection
                    ' on the next line ends it.
                    cmd.ExecuteReader()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the Patient table of frmPatient's dataset through its table adapter
                    ' so that form shows the edited values; this runs only after the update has
                    ' succeeded.
                    frmPatient.PatientTableAdapter.Fill(frmPatient.PharmacyPro12DataSet.Patient)
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                ' A failure in opening, updating or refilling lands here. The form then stays open
                ' with the typed values so the user can retry.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                ' Runs on every path, including after the earlier Close; closing an already closed
                ' SqlConnection does nothing.
                conn.Close()
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt starts with the user name shown on frmQuickLaunch's label, followed by
            ' this form's caption, e.g. "admin, Are You Sure To Close Edit Patient ?". Answering
            ' No keeps the form open.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPatientEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same steps and column mapping as the Ctrl+S branch of frmPatientEdit_KeyDown; keep the two
    ''' in step.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtState.Text = "" Then txtState.Text = "--"
            If txtZip.Text = "" Then txtZip.Text = "--"
            If txtCountry.Text = "" Then txtCountry.Text = "--"
            If txtSpeciality.Text = "" Then txtSpeciality.Text = "--"
            If txtAffiliation.Text = "" Then txtAffiliation.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                str = "Update Patient Set [Patient Type]=@PatientType,FullName=@FullName,Address=@Address,City=@City,State=@State,Postal=@Postal,Country=@Country,PhoneNo=@PhoneNo,Allergies=@Allergies Where PatientNo=@PatientNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PatientType", txtAffiliation.Text)
                cmd.Parameters.AddWithValue("@FullName", txtName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@City", txtCity.Text)
                cmd.Parameters.AddWithValue("@State", txtState.Text)
                cmd.Parameters.AddWithValue("@Postal", txtZip.Text)
                cmd.Parameters.AddWithValue("@Country", txtCountry.Text)
                cmd.Parameters.AddWithValue("@PhoneNo", txtPhoneNo.Text)
                cmd.Parameters.AddWithValue("@Allergies", txtSpeciality.Text)
                cmd.Parameters.AddWithValue("@PatientNo", txtDoctorNo.Text)
                ' Opens only when closed, because calling Open on an already open connection
                ' throws.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteReader()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refills frmPatient's Patient table so it shows the saved row, then closes this
                ' form; on a failure above, neither step runs.
                frmPatient.PatientTableAdapter.Fill(frmPatient.PharmacyPro12DataSet.Patient)
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Same confirmation as Ctrl+C in frmPatientEdit_KeyDown; nothing is saved when closing
        ' this way.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
