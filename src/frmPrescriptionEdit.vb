''' <summary>
''' Shows a saved prescription with its medicines; only the additional notes can be changed.
''' The caller fills the header boxes before ShowDialog.
''' </summary>
Public Class frmPrescriptionEdit
    ''' <summary>
    ''' Load opens this connection and leaves it open. Save reuses it and closes it after the
    ''' update.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String

    Private Sub frmPrescriptionEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Prescription_Item keeps the prescription number in ItemId, the first column that
            ' frmPrescriptionAdd fills. So this query loads every medicine on the prescription.
            Dim da As New SqlClient.SqlDataAdapter("Select * from Prescription_Item where ItemId=@ItemId", conn)
            ' If txtPrescriptionNo is empty when Load runs, no rows match and the grid is empty.
            da.SelectCommand.Parameters.AddWithValue("@ItemId", txtPrescriptionNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Prescription_Item")
            ' The grid is bound directly to the result, so it shows every column of the table in
            ' table order.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' An empty note is saved as "--", the same default the add form uses.
            If txtAdditionalNotes.Text = "" Then txtAdditionalNotes.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Only AdditionalNotes is written. The header and items shown here stay as they
                ' are.
                str = "Update Prescription Set AdditionalNotes=@AdditionalNotes Where PrescriptionId=@PrescriptionId"
                Dim cmd As New SqlClient.SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                cmd.Parameters.AddWithValue("@PrescriptionId", txtPrescriptionNo.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refills the list form so the changed notes appear.
                frmPrescription.PrescriptionTableAdapter.Fill(frmPrescription.PharmacyPro12DataSet.Prescription)
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmPrescriptionEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The modifier must be exactly Control. The handlers are called directly, so the save
        ' prompt still runs.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
