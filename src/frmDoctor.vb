Imports System.Data.SqlClient
Public Class frmDoctor
    ''' <summary>
    ''' One connection serves the whole form. Handlers open it only when it is Closed, and it is
    ''' closed again after a delete and when the form closes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Private Sub frmDoctor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This repeats the btnAddNew_Click numbering, so keep the two in step. KeyPreview is on,
        ' so the shortcut fires even while a filter box has focus.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Doctor"
                Dim da As New SqlDataAdapter(str, conn)
                Dim ds As New DataTable
                da.Fill(ds)
                If ds.Rows.Count = 0 Then
                    ' An empty Doctor table starts numbering at 10001.
                    frmDoctorAdd.txtDoctorNo.Text = "10001"
                    frmDoctorAdd.ShowDialog()
                Else
                    str = "Select * from Doctor ORDER BY DoctorNo DESC"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim ds1 As New DataTable
                    da1.Fill(ds1)
                    ' The new number is the first column of the highest-ordered row plus one, e.g.
                    ' 10057 becomes 10058. Item(0) must stay DoctorNo for this to hold.
                    frmDoctorAdd.txtDoctorNo.Text = Val(ds1.Rows(0).Item(0) + 1)
                    frmDoctorAdd.ShowDialog()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Because KeyPreview is on, Ctrl+C typed in a filter box also brings up this close prompt
        ' instead of copying.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    
    Private Sub frmDoctor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PrescriptionTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription)
        Me.DoctorTableAdapter.Fill(Me.PharmacyPro12DataSet.Doctor)
        ' The prescription pane stays hidden until a doctor row is clicked.
        Me.SplitContainer1.Panel2Collapsed = True
        ' The comparison is exact and case-sensitive, so only the designation "Administrator"
        ' shows Delete.
        If frmMain.txtdesig.Text = "Administrator" Then
            Me.btnDelete.Visible = True
        Else
            Me.btnDelete.Visible = False
        End If
    End Sub

    Private Sub frmDoctor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        conn.Close()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Doctor"
            Dim da As New SqlDataAdapter(str, conn)
            Dim ds As New DataTable
            da.Fill(ds)
            If ds.Rows.Count = 0 Then
                frmDoctorAdd.txtDoctorNo.Text = "10001"
                frmDoctorAdd.ShowDialog()
            Else
                str = "Select * from Doctor ORDER BY DoctorNo DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim ds1 As New DataTable
                da1.Fill(ds1)
                frmDoctorAdd.txtDoctorNo.Text = Val(ds1.Rows(0).Item(0) + 1)
                frmDoctorAdd.ShowDialog()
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
    
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Flag is set only by a click on the doctor grid. Delete and Print Selected refuse to run
    ''' while it is False, and delete clears it again.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Flag = True
            Dim i As Integer
            ' On an empty grid CurrentRow is Nothing, and the exception ends in the Catch message.
            i = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Prescription Where DoctorNo=@DoctorNo"
            Dim da As New SqlDataAdapter(str, conn)
            ' Prescriptions are matched on the DoctorNo from column 0 of the clicked row.
            da.SelectCommand.Parameters.AddWithValue("@DoctorNo", dgrdItems(0, i).Value)
            Dim ds As New DataTable
            da.Fill(ds)
            If ds.Rows.Count = 0 Then
                dgrdItems_Item.Visible = False
                Label1.Visible = True
            Else
                Dim da1 As New SqlDataAdapter("Select * from Prescription where DoctorNo=@DoctorNo", conn)
                da1.SelectCommand.Parameters.AddWithValue("@DoctorNo", dgrdItems(0, i).Value)
                Dim ds1 As New DataSet
                da1.Fill(ds1, "Prescription")
                dgrdItems_Item.Visible = True
                Label1.Visible = False
                ' The grid is rebound to a plain table here, replacing the designer binding to
                ' PrescriptionBindingSource.
                dgrdItems_Item.DataSource = ds1.Tables(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' The prescription pane opens after the Catch, so it shows even when the query failed.
        SplitContainer1.Panel2Collapsed = False
    End Sub
    'EDIT DOCTOR DETAILS
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' If any cell holds DBNull, its conversion to String throws, and the Catch shows the message
        ' instead of opening the edit form.
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            ' The indexes 0 to 9 follow the designer column order, DoctorNo through Speciality.
            ' Reordering the grid columns shifts every field here.
            frmDoctorEdit.txtDoctorNo.Text = dgrdItems(0, i).Value
            frmDoctorEdit.txtName.Text = dgrdItems(1, i).Value
            frmDoctorEdit.txtAddress.Text = dgrdItems(2, i).Value
            frmDoctorEdit.txtCity.Text = dgrdItems(3, i).Value
            frmDoctorEdit.txtState.Text = dgrdItems(4, i).Value
            frmDoctorEdit.txtZip.Text = dgrdItems(5, i).Value
            frmDoctorEdit.txtCountry.Text = dgrdItems(6, i).Value
            frmDoctorEdit.txtPhoneNo.Text = dgrdItems(7, i).Value
            frmDoctorEdit.txtAffiliation.Text = dgrdItems(8, i).Value
            frmDoctorEdit.txtSpeciality.Text = dgrdItems(9, i).Value
            frmDoctorEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
        Me.SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.Click
    End Sub
    'FILTER ON BASIS OF DOCTOR NO
    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' An empty box gives LIKE '%%', which matches every row whose column is not NULL. A %
            ' or _ typed by the user acts as a wildcard.
            Dim da As New SqlDataAdapter("Select * from Doctor where DoctorNo LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtUSerName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            ' Each filter swaps the grid source for a new table, so the four boxes do not combine
            ' and the last one edited decides the rows shown.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtDoctorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorName.Click
    End Sub
    'FILTER ON BASIS OF DOCTOR NAME
    Private Sub txtDoctorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlDataAdapter("Select * from Doctor where FullName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtDoctorName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub
    'FILTER ON BASIS OF DOCTOR ADDRESS
    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlDataAdapter("Select * from Doctor where Address LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAddress.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.Click
    End Sub
    'FILTER ON BASIS OF DOCTOR CITY
    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlDataAdapter("Select * from Doctor where City LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtCity.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim i As Integer
                    i = dgrdItems.CurrentRow.Index
                    str = "Delete From Doctor Where DoctorNo=@DoctorNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@DoctorNo", dgrdItems(0, i).Value)
                    cmd.ExecuteNonQuery()
                    ' The connection is closed before the message box, and later handlers reopen
                    ' it on demand.
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' This reloads the designer Doctor table so the deleted doctor leaves it.
                    Me.DoctorTableAdapter.Fill(Me.PharmacyPro12DataSet.Doctor)
                    dgrdItems.DataSource = DoctorBindingSource
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 and then raised to 10, so the test passes on the first tick. The
        ' timer runs once and opens Expando1 one interval after load.
        Me.ProgressBar1.Value = 0
        Me.ProgressBar1.Value = Me.ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Me.Expando1.Collapsed = False
            Me.Timer1.Stop()
        End If
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim a As Integer
                a = dgrdItems.CurrentRow.Index
                ' The report uses its own connection, separate from conn, and closes it once the
                ' viewer is shown.
                Dim conString As String = My.Settings.BriraVex14ConnectionString
                Using dbConnection As New SqlClient.SqlConnection(conString)
                dbConnection.Open()
                Dim cmdText As String = "SELECT * FROM Doctor Where DoctorNo=@DoctorNo"
                Dim dbadapter1 As New SqlClient.SqlDataAdapter(cmdText, dbConnection)
                dbadapter1.SelectCommand.Parameters.AddWithValue("@DoctorNo", dgrdItems(0, a).Value)
                Dim salesrpt As New DataSet
                ' The table names Doctor and StoreInfo are the names SetDataSource matches against
                ' the report's tables.
                dbadapter1.Fill(salesrpt, "Doctor")

                cmdText = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim dbadapter2 As New SqlClient.SqlDataAdapter(cmdText, dbConnection)
                ' The store header row is chosen by the company name label. With no match,
                ' StoreInfo is empty and the report prints without it.
                dbadapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                dbadapter2.Fill(salesrpt, "StoreInfo")

                Dim salescrpt1 As New rptDoctor
                salescrpt1.SetDataSource(salesrpt)
                frmReportsViewer.CrystalReportViewer1.ReportSource = salescrpt1
                ' The viewer opens as an MDI child of frmMain rather than as a dialog.
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                dbConnection.Close()
                End Using
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim conString As String = My.Settings.BriraVex14ConnectionString
            Using dbConnection As New SqlClient.SqlConnection(conString)
            dbConnection.Open()
            Dim cmdText As String = "SELECT * FROM Doctor"
            Dim dbadapter1 As New SqlClient.SqlDataAdapter(cmdText, dbConnection)
            Dim salesrpt As New DataSet
            dbadapter1.Fill(salesrpt, "Doctor")

            cmdText = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim dbadapter2 As New SqlClient.SqlDataAdapter(cmdText, dbConnection)
            dbadapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            dbadapter2.Fill(salesrpt, "StoreInfo")

            Dim salescrpt1 As New rptDoctor
            salescrpt1.SetDataSource(salesrpt)
            frmReportsViewer.CrystalReportViewer1.ReportSource = salescrpt1
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            dbConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Expando1_StateChanged(ByVal sender As Object, ByVal e As XPExplorerBar.ExpandoEventArgs) Handles Expando1.StateChanged

    End Sub
End Class
