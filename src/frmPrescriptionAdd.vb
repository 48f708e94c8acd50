''' <summary>
''' A prescription for a patient by a doctor: each medicine goes into Prescription_Item under the
''' number frmPrescription issued as soon as it is added; Save writes the Prescription header.
''' </summary>
Public Class frmPrescriptionAdd
    ''' <summary>
    ''' The item lookup, Add and Remove all open this connection and leave it open between calls.
    ''' Only a successful Save closes it.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Public Sub clearAllFields()
        ' Errors are skipped, so a control that rejects an empty Text does not stop the loop.
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Controls
            ' Only top-level text and combo boxes are emptied. The items grid is not touched,
            ' which is why Save clears it separately.
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>True when the doctor or the patient is missing; the empty boxes are highlighted.</summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        ' The array lets one loop check the doctor's and the patient's number and name boxes. All
        ' four are checked before the message is shown.
        For Each t As TextBox In New TextBox() {txtDoctorNo, txtDoctorName, txtPatientNo, txtPatientName}
            If t.Text = "" Then
                t.BackColor = Color.Silver
                Flag = False
            Else
                t.BackColor = Color.White
            End If
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Please Fill Highlighted Textfields")
            Return True
        End If
        Return False
    End Function

    Private Sub frmPrescriptionAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Remove stays disabled until a grid row is clicked, because it acts on the row loaded
        ' into the boxes.
        btnRemove.Enabled = False
    End Sub

    Private Sub btnSelectDoctor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectDoctor.Click
        ' The picker is shown modally, so this handler returns only after it closes.
        frmPrescriptionAddSelectDoctor.ShowDialog()
    End Sub

    Private Sub btnSelectPatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPatient.Click
        frmPrescriptionAddSelectPatient.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                ' The connection is left open afterwards and is reused by the item inserts.
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Items Where ItemNo=@ItemNo"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                ' An unknown number clears the box so another can be typed. A match fills the
                ' medicine name from column index 3 of the Items row and moves the focus to the
                ' dosage box.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exist With This Item No", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtDosage.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Name and dosage are required and are checked one message at a time. The instruction
            ' is optional.
            If txtMEdicineName.Text = "" Then
                MsgBox("Please Enter Medicine Name.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDosage.Text = "" Then
                MsgBox("Please Enter Dosage.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' "--" replaces an empty instruction, so neither the table nor the grid gets an empty
            ' string.
            If txtInstruction.Text = "" Then txtInstruction.Text = "--"
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The values go in positionally: prescription number, item number, name, dosage,
            ' instruction. The row is written immediately, before Save writes the prescription
            ' header.
            str = "Insert into Prescription_Item values(@PrescriptionNo,@MedicineNo,@MedicineName,@Dosage,@Instruction)"
            Dim cmd As New SqlClient.SqlCommand(str, conn)
            cmd.Parameters.AddWithValue("@PrescriptionNo", txtPrescriptionNo.Text)
            cmd.Parameters.AddWithValue("@MedicineNo", txtItemNo.Text)
            cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
            cmd.Parameters.AddWithValue("@Dosage", txtDosage.Text)
            cmd.Parameters.AddWithValue("@Instruction", txtInstruction.Text)
            cmd.ExecuteNonQuery()
            ' The grid row is added only after the insert succeeds, so a failed insert changes
            ' neither the grid nor the table. Its column order is item no, name, dosage,
            ' instruction, which is the order dgrdItems_Click reads back.
            dgrdItems.Rows.Add(txtItemNo.Text, txtMEdicineName.Text, txtDosage.Text, txtInstruction.Text)
            txtItemNo.Clear()
            txtMEdicineName.Clear()
            txtDosage.Clear()
            txtInstruction.Clear()
            txtItemNo.Select()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            ' If there is no current row this throws, and the empty Catch ignores it. Loading a
            ' row disables Add, so the loaded item cannot be inserted a second time.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, i).Value
            txtMEdicineName.Text = dgrdItems.Item(1, i).Value
            txtDosage.Text = dgrdItems.Item(2, i).Value
            txtInstruction.Text = dgrdItems.Item(3, i).Value
            btnRemove.Enabled = True
            btnAdd.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Rows are matched on the prescription number, stored in ItemId, together with the
            ' medicine name rather than the item number. Every row of this prescription with that
            ' name is deleted.
            str = "Delete from Prescription_Item Where ItemId=@PrescriptionNo and MedicineName=@MedicineName"
            Dim cmd As New SqlClient.SqlCommand(str, conn)
            cmd.Parameters.AddWithValue("@PrescriptionNo", txtPrescriptionNo.Text)
            cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
            cmd.ExecuteNonQuery()
            dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' These steps run after the Try even when the delete fails, so the form always returns to
        ' add mode.
        txtItemNo.Clear()
        txtMEdicineName.Clear()
        txtDosage.Clear()
        txtInstruction.Clear()
        btnRemove.Enabled = False
        btnAdd.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A True result means at least one doctor or patient box is empty.
        If textfieldsValidations() Then Exit Sub
        Try
            ' The "--" default is written into the box before the prompt, so it stays there even
            ' if the user cancels.
            If txtAdditionalNotes.Text = "" Then txtAdditionalNotes.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The eight values are positional. Date and month are sent as the pickers' display
                ' text, so the stored form follows each picker's Format setting.
                str = "Insert Into Prescription Values (@PrescriptionId,@Date,@Month,@DoctorNo,@DoctorName,@PatientNo,@PatientName,@AdditionalNotes)"
                Dim cmd As New SqlClient.SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PrescriptionId", txtPrescriptionNo.Text)
                cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@DoctorNo", txtDoctorNo.Text)
                cmd.Parameters.AddWithValue("@DoctorName", txtDoctorName.Text)
                cmd.Parameters.AddWithValue("@PatientNo", txtPatientNo.Text)
                cmd.Parameters.AddWithValue("@PatientName", txtPatientName.Text)
                cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refills the prescription list so it shows the new header.
                frmPrescription.PrescriptionTableAdapter.Fill(frmPrescription.PharmacyPro12DataSet.Prescription)
                clearAllFields()
                ' The grid is cleared here because clearAllFields empties only text and combo
                ' boxes.
                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The user name shown comes from the quick-launch form's label.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmPrescriptionAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' These must be exactly Ctrl+S and Ctrl+C. They reach the form from child controls only if
        ' KeyPreview is on.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
