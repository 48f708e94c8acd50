' Lets a user pick a patient for a prescription: the grid starts from the Patient table filled on
' Load, and four search boxes each rerun a contains-search on one Patient column and rebind the
' grid to the result. Choosing a row, by double-click or by a grid click followed by the Select
' button, copies its first and third columns into frmPrescriptionAdd and closes the form. The
' toolbar button works out the next patient number and opens frmPatientAdd modally. All queries
' share one connection that handlers open on demand and that stays open until FormClosed.
Imports System.Data.SqlClient
Public Class frmPrescriptionAddSelectPatient
    ''' <summary>
    ''' The adapters below find this connection already open, so Fill leaves it open between
    ''' queries; only FormClosed closes it.
    ''' </summary>
    Private conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Private str As String
    ''' <summary>
    ''' Set by a grid click and never cleared in this class, so after the first click the Select
    ''' button acts on whatever row is current.
    ''' </summary>
    Private Flag As Boolean
    Private Sub frmPrescriptionAddSelectPatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Comparison binds tighter than And, so this needs C with Control alone; Ctrl+Shift+C does
        ' not match.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
                Me.Close()
            Else
                Exit Sub
            End If
        End If
    End Sub
    Private Sub frmPrescriptionAddSelectPatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PatientTableAdapter.Fill(Me.PharmacyPro12DataSet.Patient)

    End Sub

    Private Sub frmPrescriptionAddSelectPatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Returns the shared connection to the pool; handlers reopen it when it is closed.
        conn.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Patient"
            Dim adp As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            adp.Fill(dt)
            ' An empty Patient table seeds numbering at 10001.
            If dt.Rows.Count = 0 Then
                frmPatientAdd.txtDoctorNo.Text = "10001"
                ' ShowDialog blocks until frmPatientAdd closes; this grid keeps its earlier rows
                ' afterwards until a search box changes.
                frmPatientAdd.ShowDialog()
            Else

                str = "Select * from Patient ORDER BY PatientNo DESC"
                Dim adp1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)
                ' The descending sort puts the highest PatientNo first; that row's first column
                ' plus one, passed through Val, becomes the next number, e.g. 10007 gives 10008.
                frmPatientAdd.txtDoctorNo.Text = Val(dt1.Rows(0)(0) + 1)
                frmPatientAdd.ShowDialog()


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = vbYes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The typed text goes in as a parameter and is wrapped in wildcards inside the SQL, so
            ' typing 10 matches any PatientNo containing 10, such as 10001 or 21105; an empty box
            ' matches every row with a non-null value, and a typed % or _ acts as a wildcard.
            Dim adp As New SqlDataAdapter("Select * from Patient where PatientNo LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim dt As New DataSet
            adp.Fill(dt, "Patient")
            ' Replaces whatever the grid showed before, including the rows filled on Load.
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-search on FullName; each box filters on its own, so the most recently
            ' edited box decides the grid's rows and the other boxes' text is ignored.
            Dim adp As New SqlDataAdapter("Select * from Patient where FullName LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtItemName.Text)
            Dim dt As New DataSet
            adp.Fill(dt, "Patient")
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-search, on the Address column.
            Dim adp As New SqlDataAdapter("Select * from Patient where Address LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtItemType.Text)
            Dim dt As New DataSet
            adp.Fill(dt, "Patient")
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same contains-search, on the City column.
            Dim adp As New SqlDataAdapter("Select * from Patient where City LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtManufacturer.Text)
            Dim dt As New DataSet
            adp.Fill(dt, "Patient")
            dgrdItems.DataSource = dt.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Arms btnSelect; a click anywhere on the grid counts, not only on a row.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' CurrentRow is Nothing on an empty grid; the exception is shown and the form
            ' stays open.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Indexes 0 and 2 follow the column order Select * returns, copied as patient number
            ' and name into frmPrescriptionAdd.
            frmPrescriptionAdd.txtPatientNo.Text = dgrdItems.Item(0, i).Value
            frmPrescriptionAdd.txtPatientName.Text = dgrdItems.Item(2, i).Value
            ' Closing raises FormClosed, which also closes the shared connection.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Without an earlier grid click nothing happens; an exception inside leaves the form open
        ' and shows no message, unlike the double-click path.
        If Flag = True Then
            Try
                Dim i As Integer = dgrdItems.CurrentRow.Index
                frmPrescriptionAdd.txtPatientNo.Text = dgrdItems.Item(0, i).Value
                frmPrescriptionAdd.txtPatientName.Text = dgrdItems.Item(2, i).Value
                Me.Close()
            Catch ex As Exception

            End Try

        End If
    End Sub
End Class
