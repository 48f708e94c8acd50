' Runs the prescription list screen. It loads prescriptions and their items into two grids and
' filters the main grid by one column at a time as the user types. It also starts the add, edit,
' delete and print actions. Adding first stores the next prescription number in the PrescriptionId
' table and passes it to frmPrescriptionAdd; when Module1.SL.isRegistered is False, no number is
' issued once Prescription holds five rows. A successful click on a grid row loads that
' prescription's items into the lower split panel and sets Flag, which Delete and Print Selected
' check before they act.
Imports System.Data.SqlClient
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class frmPrescription
    ''' <summary>
    ''' Connection used by the add, item-lookup, delete and search handlers. Each of them opens it
    ''' only when its State is Closed, so it works whether an earlier handler closed it or left it
    ''' open.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' SQL text shared across handlers; each handler assigns it just before building the adapter or
    ''' command that reads it.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' True only after a grid click whose item lookup succeeded. Delete and Print Selected refuse
    ''' to act while it is False, and Delete resets it after the user confirms or cancels.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub ToolStripLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel3.Click

    End Sub
    ''' <summary>
    ''' Ctrl+N runs the same number-reserving flow as btnAddNew_Click, and Ctrl+C the same
    ''' confirm-and-close as btnClose_Click, so a change to either flow has to be made in both
    ''' places.
    ''' </summary>
    Private Sub frmPrescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            'Add New Prescription ID
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Only the row count of this query is used: an empty PrescriptionId table means no
                ' number has been issued yet, so numbering starts at 10001.
                str = "Select * from PrescriptionId"
                Dim adp1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                adp1.Fill(dt1)
                If dt1.Rows.Count = 0 Then
                    ' The number is inserted into PrescriptionId before frmPrescriptionAdd opens,
                    ' so it is stored whether or not anything is saved in the dialog.
                    frmPrescriptionAdd.txtPrescriptionNo.Text = "10001"
                    str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                    Dim cmnd As New SqlCommand(str, conn)
                    cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                    cmnd.ExecuteNonQuery()
                    frmPrescriptionAdd.ShowDialog()
                    conn.Close()
                Else
                    ' When isRegistered is True, the trial count is skipped and the next number is
                    ' always issued.
                    If Module1.SL.isRegistered = True Then
                        str = "Select * from PrescriptionId ORDER BY PrescriptionNo DESC"
                        Dim adp2 As New SqlDataAdapter(str, conn)
                        Dim dt2 As New DataTable
                        adp2.Fill(dt2)
                        ' Takes the first column of the highest row and adds one, so with 10004 on
                        ' top the text box receives 10005. A top value that cannot be read as a
                        ' number throws here; the Catch below then shows the message and nothing
                        ' is inserted.
                        frmPrescriptionAdd.txtPrescriptionNo.Text = Val(dt2.Rows(0)(0) + 1)
                        str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                        Dim cmnd As New SqlCommand(str, conn)
                        cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                        cmnd.ExecuteNonQuery()
                        frmPrescriptionAdd.ShowDialog()
                        conn.Close()
                    Else
                        ' The trial limit counts rows in Prescription, not the numbers stored in
                        ' PrescriptionId.
                        str = "Select * from Prescription"
                        Dim adp As New SqlDataAdapter(str, conn)
                        Dim dt As New DataTable
                        adp.Fill(dt)
                        ' With four prescriptions a number is still issued. At five or more, the
                        ' message, frmTrial and frmActivate are shown in that order, and nothing
                        ' is inserted.
                        If dt.Rows.Count >= 5 Then
                            MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                            frmTrial.ShowDialog()
                            frmActivate.ShowDialog()
                        Else

                            str = "Select * from PrescriptionId ORDER BY PrescriptionNo DESC"
                            Dim adp2 As New SqlDataAdapter(str, conn)
                            Dim dt2 As New DataTable
                            adp2.Fill(dt2)
                            frmPrescriptionAdd.txtPrescriptionNo.Text = Val(dt2.Rows(0)(0) + 1)
                            str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                            Dim cmnd As New SqlCommand(str, conn)
                            cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                            cmnd.ExecuteNonQuery()
                            frmPrescriptionAdd.ShowDialog()
                            conn.Close()
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            End If
        ' Ctrl+C asks for confirmation, addressing the user by the name shown on frmQuickLaunch,
        ' and closes the form only on Yes.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills both typed tables behind the grids and keeps the item panel hidden until a row is
    ''' clicked. Delete is shown only when the designation on frmMain reads exactly Administrator.
    ''' </summary>
    Private Sub frmPrescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Prescription_ItemTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription_Item)
        Me.PrescriptionTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription)
        SplitContainer1.Panel2Collapsed = True
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reserves the next prescription number and opens frmPrescriptionAdd with it. It covers the
    ''' same three cases as the Ctrl+N branch of the KeyDown handler: 10001 on an empty table,
    ''' highest plus one when registered, and highest plus one under the five-prescription limit
    ''' otherwise.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same decision as in the KeyDown handler: an empty PrescriptionId table starts
            ' numbering at 10001.
            str = "Select * from PrescriptionId"
            Dim adp1 As New SqlDataAdapter(str, conn)
            Dim dt1 As New DataTable
            adp1.Fill(dt1)
            If dt1.Rows.Count = 0 Then
                frmPrescriptionAdd.txtPrescriptionNo.Text = "10001"
                str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                Dim cmnd As New SqlCommand(str, conn)
                cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                cmnd.ExecuteNonQuery()
                frmPrescriptionAdd.ShowDialog()
                conn.Close()
            Else
                If Module1.SL.isRegistered = True Then
                    str = "Select * from PrescriptionId ORDER BY PrescriptionNo DESC"
                    Dim adp2 As New SqlDataAdapter(str, conn)
                    Dim dt2 As New DataTable
                    adp2.Fill(dt2)
                    ' Highest stored number plus one, as in the KeyDown handler. A non-numeric top
                    ' value ends up in the Catch below with no insert.
                    frmPrescriptionAdd.txtPrescriptionNo.Text = Val(dt2.Rows(0)(0) + 1)
                    str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                    Dim cmnd As New SqlCommand(str, conn)
                    cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                    cmnd.ExecuteNonQuery()
                    frmPrescriptionAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from Prescription"
                    Dim adp As New SqlDataAdapter(str, conn)
                    Dim dt As New DataTable
                    adp.Fill(dt)
                    ' At five or more prescriptions, no number is reserved and only the trial and
                    ' activation dialogs are shown.
                    If dt.Rows.Count >= 5 Then
                        MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                        frmTrial.ShowDialog()
                        frmActivate.ShowDialog()
                    Else

                        str = "Select * from PrescriptionId ORDER BY PrescriptionNo DESC"
                        Dim adp2 As New SqlDataAdapter(str, conn)
                        Dim dt2 As New DataTable
                        adp2.Fill(dt2)
                        frmPrescriptionAdd.txtPrescriptionNo.Text = Val(dt2.Rows(0)(0) + 1)
                        str = "Insert Into PrescriptionId Values (@PrescriptionNo)"
                        Dim cmnd As New SqlCommand(str, conn)
                        cmnd.Parameters.AddWithValue("@PrescriptionNo", frmPrescriptionAdd.txtPrescriptionNo.Text)
                        cmnd.ExecuteNonQuery()
                        frmPrescriptionAdd.ShowDialog()
                        conn.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Same confirmation as Ctrl+C in the KeyDown handler; answering No leaves the form open.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each tick resets the bar to 0 and then raises it to 10, so the check is true on the first
    ''' tick: the Expando panel opens and the timer stops after one interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = 0
        ProgressBar1.Value += 10

        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Loads the items of the clicked prescription by using the first cell of the current row as
    ''' the ItemId filter, so Prescription_Item rows are matched by their prescription's id. The
    ''' result replaces the lower grid's data source, and the lower panel is expanded.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim CRI As Integer = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription_Item where ItemId=@ItemId", conn)
            adp.SelectCommand.Parameters.AddWithValue("@ItemId", dgrdItems.Item(0, CRI).Value)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription_Item")
            dgrdItems_Item.DataSource = ds.Tables(0)
            SplitContainer1.Panel2Collapsed = False
            Label1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Flag = False
            Exit Sub
        End Try
        ' This is set after the Try, so a click on the grid enables Delete and Print Selected
        ' only when the item lookup above succeeded. Delete clears it again.
        Flag = True


    End Sub

    ''' <summary>
    ''' Copies the double-clicked row into the fields of frmPrescriptionEdit and opens it modally;
    ''' the main grid is not refilled here after the dialog closes.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim CRI As Integer = dgrdItems.CurrentRow.Index
            ' Cells are read by position, so this depends on the designer's column order: id,
            ' date, period, doctor no, doctor name, patient no, patient name, notes. A NULL cell
            ' fails the conversion to String, and the Catch then reports it and skips the dialog.
            frmPrescriptionEdit.txtPrescriptionNo.Text = dgrdItems.Item(0, CRI).Value
            frmPrescriptionEdit.dtpDate.Text = dgrdItems.Item(1, CRI).Value
            frmPrescriptionEdit.dtpMonth.Text = dgrdItems.Item(2, CRI).Value
            frmPrescriptionEdit.txtDoctorNo.Text = dgrdItems.Item(3, CRI).Value
            frmPrescriptionEdit.txtDoctorName.Text = dgrdItems.Item(4, CRI).Value
            frmPrescriptionEdit.txtPatientNo.Text = dgrdItems.Item(5, CRI).Value
            frmPrescriptionEdit.txtPatientName.Text = dgrdItems.Item(6, CRI).Value
            frmPrescriptionEdit.txtAdditionalNotes.Text = dgrdItems.Item(7, CRI).Value
            frmPrescriptionEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

    End Sub

    ''' <summary>
    ''' Collapses the item panel again, undoing the expansion from a single click. Flag keeps its
    ''' value, so Delete and Print Selected still act on the current row.
    ''' </summary>
    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    ''' <summary>
    ''' Deletes the current prescription and its items after confirmation, but only when Flag shows
    ''' a successful click; otherwise it reports that no record is selected.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim cri As Integer = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The same first-cell value is used as PrescriptionId here and as ItemId
                    ' below, matching the link used when the items were loaded on click.
                    str = "Delete  from Prescription Where PrescriptionId=@PrescriptionId"
                    Dim sc As New SqlCommand(str, conn)
                    sc.Parameters.AddWithValue("@PrescriptionId", dgrdItems.Item(0, cri).Value)
                    sc.ExecuteNonQuery()

                    str = "Delete  from Prescription_Item Where ItemId=@ItemId"
                    Dim sc2 As New SqlCommand(str, conn)
                    sc2.Parameters.AddWithValue("@ItemId", dgrdItems.Item(0, cri).Value)
                    sc2.ExecuteNonQuery()

                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)

                    ' Both typed tables are refilled and the grid is rebound to
                    ' PrescriptionBindingSource. This is needed because a search handler may have
                    ' replaced the grid's source with a separate DataTable that this refill would
                    ' not update.
                    Me.PrescriptionTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription)
                    Me.Prescription_ItemTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription_Item)
                    dgrdItems.DataSource = PrescriptionBindingSource
                    ' Clearing Flag means the user must click a row again before the next delete
                    ' or single-record print.
                    Flag = False
                    conn.Close()
                Else
                    MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtPrescriptionNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrescriptionNo.Click

    End Sub

    ''' <summary>
    ''' Refilters the main grid on every keystroke with a substring match on PrescriptionId; typing
    ''' 100 matches 10001 as well as 11000. Empty text gives '%%', which matches every row whose
    ''' column is not NULL. The grid's source becomes a new DataTable, detached from
    ''' PrescriptionBindingSource until a delete rebinds it.
    ''' </summary>
    Private Sub txtPrescriptionNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrescriptionNo.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The typed text is passed as a parameter and joined to the wildcards inside SQL, so
            ' it is never pasted into the statement text; any % or _ the user types still acts as
            ' a LIKE wildcard.
            Dim adp As New SqlDataAdapter("Select * from Prescription where PrescriptionId LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtPrescriptionNo.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.Click

    End Sub

    ''' <summary>
    ''' Same substring filter on the Dates column. Unlike the number search, a failure here leaves
    ''' the grid unchanged and shows no message.
    ''' </summary>
    Private Sub txtDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where Dates LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtDate.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMonth.Click

    End Sub

    ''' <summary>
    ''' Same filter on the Period column, with failures handled as in the date search.
    ''' </summary>
    Private Sub txtMonth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMonth.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where Period LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtMonth.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPatientNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPatientNo.Click

    End Sub

    ''' <summary>
    ''' Same filter on the PatientNo column.
    ''' </summary>
    Private Sub txtPatientNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPatientNo.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where PatientNo LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtPatientNo.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPatientName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPatientName.Click

    End Sub

    ''' <summary>
    ''' Same filter on the PatientName column.
    ''' </summary>
    Private Sub txtPatientName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPatientName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where PatientName LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtPatientName.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDoctorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorNo.Click

    End Sub

    ''' <summary>
    ''' Same filter on the DoctorNo column.
    ''' </summary>
    Private Sub txtDoctorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorNo.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where DoctorNo LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtDoctorNo.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDoctorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorName.Click

    End Sub

    ''' <summary>
    ''' Same filter on the DoctorName column, again without a message on failure.
    ''' </summary>
    Private Sub txtDoctorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim adp As New SqlDataAdapter("Select * from Prescription where DoctorName LIKE '%' + @Search + '%'", conn)
            adp.SelectCommand.Parameters.AddWithValue("@Search", txtDoctorName.Text)
            Dim ds As New DataSet
            adp.Fill(ds, "Prescription")
            dgrdItems.DataSource = ds.Tables(0)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints the clicked prescription through rptPrescriptionSelected and is guarded by Flag like
    ''' Delete. It opens its own connection rather than the shared conn, so opening and closing it
    ''' does not change the state the other handlers check.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then


                Dim CRI As Integer = dgrdItems.CurrentRow.Index

                Dim conString As String = My.Settings.BriraVex14ConnectionString

                Dim sqlconn As New SqlConnection(conString)

                sqlconn.Open()

                ' The three Fill calls name the DataSet tables Prescription, Prescription_Item and
                ' StoreInfo. SetDataSource passes the report this whole DataSet, so those table
                ' names are what the report's tables are matched against.
                Dim cmd As String = "SELECT * FROM Prescription Where PrescriptionId=@PrescriptionId"
                Dim adp1 As New SqlDataAdapter(cmd, sqlconn)
                adp1.SelectCommand.Parameters.AddWithValue("@PrescriptionId", dgrdItems.Item(0, CRI).Value)
                Dim ds As New DataSet
                adp1.Fill(ds, "Prescription")
                cmd = "SELECT * FROM Prescription_Item where ItemId= @ItemId"
                Dim adp2 As New SqlDataAdapter(cmd, sqlconn)
                adp2.SelectCommand.Parameters.AddWithValue("@ItemId", dgrdItems.Item(0, CRI).Value)
                adp2.Fill(ds, "Prescription_Item")
                ' Store details are looked up by the company name shown on frmMain; if no row
                ' matches, StoreInfo is added with zero rows.
                cmd = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim adp3 As New SqlDataAdapter(cmd, sqlconn)
                adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                adp3.Fill(ds, "StoreInfo")

                Dim rpt As New rptPrescriptionSelected
                rpt.SetDataSource(ds)
                ' The viewer is opened as an MDI child of frmMain. All the data is already in the
                ' DataSet, so closing the connection after Show does not affect the report.
                frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                sqlconn.Close()
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints every prescription through rptPrescriptionAll without checking Flag; only the
    ''' Prescription and StoreInfo tables are loaded, with no item rows.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            Dim conString As String = My.Settings.BriraVex14ConnectionString

            Dim sqlconn As New SqlConnection(conString)

            sqlconn.Open()

            Dim cmd As String = "SELECT * FROM Prescription"
            Dim adp1 As New SqlDataAdapter(cmd, sqlconn)
            Dim ds As New DataSet
            adp1.Fill(ds, "Prescription")
            cmd = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adp3 As New SqlDataAdapter(cmd, sqlconn)
            adp3.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adp3.Fill(ds, "StoreInfo")

            Dim rpt As New rptPrescriptionAll
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
