' Shows the patient list in dgrdItems, filters it as the user types in one of four search boxes,
' and on a row click fills side grids with that patient's prescriptions and sales. Adding and
' editing happen in frmPatientAdd and frmPatientEdit, which this form fills with a suggested
' number or the selected row's values before showing them modally. Most handlers share the conn
' field, while the two print handlers open their own connection to build a report. A row click
' sets Flag, which delete and print-selected require before they act, and a delete clears it.
Imports System.Data.SqlClient
Public Class frmPatient

    ''' <summary>
    ''' One connection is shared by every handler here. Each handler opens it only if it is closed,
    ''' and it stays open between events. The delete path and closing the form close it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch query text reused by several handlers; its value only matters inside the handler
    ''' that just set it.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set to True by a click on dgrdItems and checked by delete and print-selected. Delete resets
    ''' it whether confirmed or cancelled, but printing leaves it set.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Ctrl+N repeats the next-number logic of btnAddNew_Click and Ctrl+C asks before closing.
    ''' Modifiers must equal Control alone, so Ctrl+Shift+N does nothing.
    ''' </summary>
    Private Sub frmPatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Patient"
                Dim check As New SqlDataAdapter(str, conn)
                Dim ch As New DataTable
                check.Fill(ch)
                ' An empty Patient table seeds the first number as 10001. Otherwise the next
                ' number is derived from the highest existing row.
                If ch.Rows.Count = 0 Then
                    frmPatientAdd.txtDoctorNo.Text = "10001"
                    frmPatientAdd.ShowDialog()
                Else
                    str = "Select * from Patient ORDER BY PatientNo DESC"
                    Dim Dap As New SqlDataAdapter(str, conn)
                    Dim DTab As New DataTable
                    Dap.Fill(DTab)
                    ' The DESC order puts the highest PatientNo first, and one is added to that
                    ' row's first column. If the top value is 10007, the text becomes 10008.
                    frmPatientAdd.txtDoctorNo.Text = Val(DTab.Rows(0).Item(0) + 1)
                    frmPatientAdd.ShowDialog()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt names the user shown on frmQuickLaunch and uses this form's caption.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These fills load the designer data set that backs the first grid binding. Search
        ' handlers later replace the grid's DataSource, and delete restores it.
        Me.PrescriptionTableAdapter.Fill(Me.PharmacyPro12DataSet.Prescription)
        Me.PatientTableAdapter.Fill(Me.PharmacyPro12DataSet.Patient)

        ' The detail panel stays hidden until a row is clicked.
        SplitContainer1.Panel2Collapsed = True
        ' The delete button appears only when the designation text is exactly Administrator.
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    Private Sub frmPatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the shared connection that other handlers left open.
        conn.Close()
    End Sub

    ''' <summary>
    ''' Opens frmPatientAdd with a suggested next PatientNo. This is the same sequence Ctrl+N runs
    ''' in frmPatient_KeyDown.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Patient"
            Dim check As New SqlDataAdapter(str, conn)
            Dim ch As New DataTable
            check.Fill(ch)
            If ch.Rows.Count = 0 Then
                frmPatientAdd.txtDoctorNo.Text = "10001"
                frmPatientAdd.ShowDialog()
            Else
                str = "Select * from Patient ORDER BY PatientNo DESC"
                Dim Dap As New SqlDataAdapter(str, conn)
                Dim DTab As New DataTable
                Dap.Fill(DTab)
                frmPatientAdd.txtDoctorNo.Text = Val(DTab.Rows(0).Item(0) + 1)
                frmPatientAdd.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads prescriptions and sales for the clicked patient into the two side grids, then uncovers
    ''' the panel that holds them. Each grid is hidden and Label1 is shown when its query returns no
    ''' rows.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Flag = True
            Dim i As Integer
            ' With no current row this throws, and the outer Catch reports it. Flag has already
            ' been set to True by then.
            i = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Prescription Where PatientNo=@PatientNo"
            Dim ChkPrescriptions As New SqlDataAdapter(str, conn)
            ' Column 0 of the row is the patient number. Convert.ToString turns a DBNull cell into
            ' an empty string, which matches no rows.
            ChkPrescriptions.SelectCommand.Parameters.AddWithValue("@PatientNo", Convert.ToString(dgrdItems.Item(0, i).Value))
            Dim ChkPrescriptionsDtab As New DataTable
            ChkPrescriptions.Fill(ChkPrescriptionsDtab)
            If ChkPrescriptionsDtab.Rows.Count = 0 Then
                dgrdPrescription.Visible = False
                Label1.Visible = True
            Else
                Dim DataAdapter1 As SqlDataAdapter
                Dim DataSet1 As DataSet

                ' Runs the same filtered query again, this time to get the table that gets bound
                ' to dgrdPrescription.
                DataAdapter1 = New SqlDataAdapter("Select * from Prescription where PatientNo=@PatientNo", conn)
                DataAdapter1.SelectCommand.Parameters.AddWithValue("@PatientNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                DataSet1 = New DataSet()
                DataAdapter1.Fill(DataSet1, "Prescription")
                dgrdPrescription.Visible = True
                Label1.Visible = False
                dgrdPrescription.DataSource = DataSet1.Tables(0)
            End If


            ' The inner Try reports a sales failure on its own, without undoing the prescription
            ' grid. A failure in the prescription part jumps to the outer Catch and skips the
            ' sales lookup.
            Try
                Flag = True
                Dim j As Integer
                j = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Sales rows are matched by their Customer column against the same patient number.
                str = "Select * from Sales Where Customer=@Customer"
                Dim ChkSales As New SqlDataAdapter(str, conn)
                ChkSales.SelectCommand.Parameters.AddWithValue("@Customer", Convert.ToString(dgrdItems.Item(0, j).Value))
                Dim ChkSalesDtab As New DataTable
                ChkSales.Fill(ChkSalesDtab)
                If ChkSalesDtab.Rows.Count = 0 Then
                    dgrdSalesInvoice.Visible = False
                    ' Label1 is also used by the prescription branch, so this sales check decides
                    ' its final visibility. With prescriptions but no sales, the label still
                    ' shows.
                    Label1.Visible = True
                Else
                    Dim DataAdapter2 As SqlDataAdapter
                    Dim DataSet2 As DataSet

                    DataAdapter2 = New SqlDataAdapter("Select * from Sales where Customer=@Customer", conn)
                    DataAdapter2.SelectCommand.Parameters.AddWithValue("@Customer", Convert.ToString(dgrdItems.Item(0, i).Value))
                    DataSet2 = New DataSet()
                    DataAdapter2.Fill(DataSet2, "Sales")
                    dgrdSalesInvoice.Visible = True
                    Label1.Visible = False
                    dgrdSalesInvoice.DataSource = DataSet2.Tables(0)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' This sits outside both Try blocks, so the panel opens even after an error was reported.
        SplitContainer1.Panel2Collapsed = False
    End Sub

    ''' <summary>
    ''' Copies cells 0 through 9 of the current row into frmPatientEdit by position, so the grid's
    ''' column order must match the edit form's fields. A missing column or row throws and is
    ''' reported.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            frmPatientEdit.txtDoctorNo.Text = Convert.ToString(dgrdItems.Item(0, i).Value)
            frmPatientEdit.txtAffiliation.Text = Convert.ToString(dgrdItems.Item(1, i).Value)
            frmPatientEdit.txtName.Text = Convert.ToString(dgrdItems.Item(2, i).Value)
            frmPatientEdit.txtAddress.Text = Convert.ToString(dgrdItems.Item(3, i).Value)
            frmPatientEdit.txtCity.Text = Convert.ToString(dgrdItems.Item(4, i).Value)
            frmPatientEdit.txtState.Text = Convert.ToString(dgrdItems.Item(5, i).Value)
            frmPatientEdit.txtZip.Text = Convert.ToString(dgrdItems.Item(6, i).Value)
            frmPatientEdit.txtCountry.Text = Convert.ToString(dgrdItems.Item(7, i).Value)
            frmPatientEdit.txtPhoneNo.Text = Convert.ToString(dgrdItems.Item(8, i).Value)
            frmPatientEdit.txtSpeciality.Text = Convert.ToString(dgrdItems.Item(9, i).Value)

            frmPatientEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each keystroke runs a new substring search on PatientNo. The resulting table replaces the
    ''' grid's DataSource.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DataAdapter1 As SqlDataAdapter
            Dim DataSet1 As DataSet
            ' The parameter is wrapped in wildcards. Typing 12 matches any PatientNo whose text
            ' contains 12, such as 10012 or 11205, and an empty box matches every non-NULL value.
            DataAdapter1 = New SqlDataAdapter("Select * from Patient where PatientNo LIKE '%' + @Search + '%'", conn)
            DataAdapter1.SelectCommand.Parameters.AddWithValue("@Search", txtUSerName.Text)
            DataSet1 = New DataSet()
            DataAdapter1.Fill(DataSet1, "Patient")
            ' Binding a fresh table detaches the grid from PatientBindingSource until a delete
            ' rebinds it.
            dgrdItems.DataSource = DataSet1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtDoctorName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDoctorName.Click

    End Sub

    Private Sub txtDoctorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoctorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DataAdapter1 As SqlDataAdapter
            Dim DataSet1 As DataSet
            ' Same pattern as the PatientNo search, matched against FullName.
            DataAdapter1 = New SqlDataAdapter("Select * from Patient where FullName LIKE '%' + @Search + '%'", conn)
            DataAdapter1.SelectCommand.Parameters.AddWithValue("@Search", txtDoctorName.Text)
            DataSet1 = New DataSet()
            DataAdapter1.Fill(DataSet1, "Patient")
            dgrdItems.DataSource = DataSet1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DataAdapter1 As SqlDataAdapter
            Dim DataSet1 As DataSet
            ' Same pattern, matched against Address.
            DataAdapter1 = New SqlDataAdapter("Select * from Patient where Address LIKE '%' + @Search + '%'", conn)
            DataAdapter1.SelectCommand.Parameters.AddWithValue("@Search", txtAddress.Text)
            DataSet1 = New DataSet()
            DataAdapter1.Fill(DataSet1, "Patient")
            dgrdItems.DataSource = DataSet1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtCity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCity.Click

    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DataAdapter1 As SqlDataAdapter
            Dim DataSet1 As DataSet
            ' Same pattern, matched against City.
            DataAdapter1 = New SqlDataAdapter("Select * from Patient where City LIKE '%' + @Search + '%'", conn)
            DataAdapter1.SelectCommand.Parameters.AddWithValue("@Search", txtCity.Text)
            DataSet1 = New DataSet()
            DataAdapter1.Fill(DataSet1, "Patient")
            dgrdItems.DataSource = DataSet1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the Patient row whose number is in column 0 of the current grid row. Nothing happens
    ''' unless a row click has set Flag.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Dim i As Integer
                    i = dgrdItems.CurrentRow.Index
                    str = "Delete From Patient Where PatientNo=@PatientNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PatientNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                    cmd.ExecuteNonQuery()
                    ' Closing the shared connection here is harmless, because every other handler
                    ' reopens it when it finds it closed.
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refilling the designer table and rebinding restores the full, unfiltered
                    ' list after any search.
                    Me.PatientTableAdapter.Fill(Me.PharmacyPro12DataSet.Patient)
                    dgrdItems.DataSource = PatientBindingSource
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

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    ''' <summary>
    ''' The value is reset to 0 and then raised to 10 on every tick, so the check always succeeds.
    ''' The first tick expands Expando1 and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub dgrdPrescription_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdPrescription.CellContentClick

    End Sub

    Private Sub dgrdPrescription_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdPrescription.DoubleClick
        ' Double-clicking either side grid hides the detail panel again. A later click on
        ' dgrdItems reopens it.
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub dgrdSalesInvoice_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSalesInvoice.CellContentClick

    End Sub

    Private Sub dgrdSalesInvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSalesInvoice.DoubleClick
        ' Same collapse as dgrdPrescription_DoubleClick.
        SplitContainer1.Panel2Collapsed = True
    End Sub

    ''' <summary>
    ''' Builds the rptPatients report for the selected patient, together with the store's details,
    ''' and shows it in frmReportsViewer.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                Dim ConnStr As String
                ConnStr = My.Settings.BriraVex14ConnectionString
                ' This local conn hides the shared field, and Using disposes it even if a fill
                ' throws.
                Using conn As New SqlConnection(ConnStr)
                conn.Open()
                Dim mySelectQuery As String = "SELECT * FROM Patient Where PatientNo=@PatientNo"
                Dim SqlDAP As New SqlDataAdapter(mySelectQuery, conn)
                SqlDAP.SelectCommand.Parameters.AddWithValue("@PatientNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                Dim ds As New DataSet()
                SqlDAP.Fill(ds, "Patient")
                ' The store row is looked up by the company name shown on frmMain. It goes into
                ' the same DataSet as a table named StoreInfo, next to Patient, and the whole set
                ' is passed to the report.
                mySelectQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim SqlDAP5 As New SqlDataAdapter(mySelectQuery, conn)
                SqlDAP5.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                SqlDAP5.Fill(ds, "StoreInfo")
                Dim Rpt As New rptPatients
                Rpt.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = Rpt
                ' The viewer is shown as a non-modal MDI child of frmMain, so this handler returns
                ' at once.
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                conn.Close()
                End Using
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same report as print-selected but over every Patient row. It needs no selection and does not
    ''' read Flag.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim ConnStr As String
            ConnStr = My.Settings.BriraVex14ConnectionString
            Using conn As New SqlConnection(ConnStr)
            conn.Open()
            Dim mySelectQuery As String = "SELECT * FROM Patient"
            Dim SqlDAP As New SqlDataAdapter(mySelectQuery, conn)
            Dim ds As New DataSet()
            SqlDAP.Fill(ds, "Patient")
            mySelectQuery = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim SqlDAP5 As New SqlDataAdapter(mySelectQuery, conn)
            SqlDAP5.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            SqlDAP5.Fill(ds, "StoreInfo")
            Dim Rpt As New rptPatients
            Rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = Rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
