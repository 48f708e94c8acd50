' Lists account master records in a grid bound to a typed dataset, and from there opens add and
' edit dialogs, deletes a record by AccountNo and prints a Crystal report of all accounts. Add
' requests, from the button or Ctrl+N, work out the next account number before the add dialog
' opens. A grid click sets the form-level flag that the delete handler requires. The shared
' connection is opened on demand and closed after each add or delete, while printing uses its own
' connection.
Imports System.Data.SqlClient
Public Class frmAccountsMaster
    ''' <summary>
    ''' Shared by the add and delete paths, which open it only when its State is Closed and close it
    ''' when they finish.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever command was built most recently and is reused by each
    ''' handler.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set True by a grid click and never reset here, so after one click delete is permitted for
    ''' the rest of the form's life.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmAccountsMaster_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Restarts the timer on every activation, and its first tick expands the panel.
        Timer1.Start()
    End Sub

    Private Sub frmAccountsMaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N runs the same next-number logic as the Add New button, and the check matches only
        ' when Control is the sole modifier.
        If (e.KeyCode = Keys.N) And (e.Modifiers = Keys.Control) Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from AccountMaster"
                Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
                Dim dt As DataTable = New DataTable()
                da.Fill(dt)
                ' An empty table seeds the first account number as 10001.
                If (dt.Rows.Count = 0) Then
                    frmAccountsMasterAdd.txtAccountNo.Text = "10001"
                    frmAccountsMasterAdd.ShowDialog()
                    ' ShowDialog is modal, so the connection stays open until the add dialog is
                    ' closed.
                    conn.Close()
                Else
                    str = "Select * from AccountMaster ORDER BY AccountNo DESC"
                    Dim da2 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                    Dim dt2 As DataTable = New DataTable()
                    da2.Fill(dt2)
                    ' Row 0 of the descending sort holds the highest AccountNo, assuming column 0
                    ' is AccountNo; for example 10005 yields "10006".
                    frmAccountsMasterAdd.txtAccountNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                    frmAccountsMasterAdd.ShowDialog()
                    conn.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If (e.KeyCode = Keys.C) And (e.Modifiers = Keys.Control) Then
            ' The confirmation prompt includes the user name shown on the quick launch form.
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmAccountsMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountMasterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountMaster)
        ' The Delete button is visible only when the designation text is exactly "Administrator".
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from AccountMaster"
            Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)
            ' Matches the Ctrl+N path, and Finally also closes the connection when the query
            ' throws.
            If (dt.Rows.Count = 0) Then
                frmAccountsMasterAdd.txtAccountNo.Text = "10001"
                frmAccountsMasterAdd.ShowDialog()
                conn.Close()
            Else
                str = "Select * from AccountMaster ORDER BY AccountNo DESC"
                Dim da2 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                Dim dt2 As DataTable = New DataTable()
                da2.Fill(dt2)
                frmAccountsMasterAdd.txtAccountNo.Text = Val(dt2.Rows(0).Item(0) + 1)
                frmAccountsMasterAdd.ShowDialog()
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 and raised to 10 on every tick, so the check passes on the first
        ' tick, and the panel opens one timer interval after activation.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub frmAccountsMaster_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Collapses the panel on focus loss, and the next activation expands it again through the
        ' timer.
        Expando1.Collapsed = True
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Only records that the grid was clicked; the delete handler reads the current row, not
        ' the clicked one.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim rowid As Integer
            ' Any exception here, such as no current row, is shown and no edit dialog opens.
            rowid = dgrdItems.CurrentRow.Index
            ' Columns 0 to 2 are copied into the edit dialog, and a value that cannot convert to
            ' text raises an exception that the Catch below displays.
            frmAccountsMasterEdit.txtAccountNo.Text = dgrdItems.Item(0, rowid).Value
            frmAccountsMasterEdit.txtAccountName.Text = dgrdItems.Item(1, rowid).Value
            frmAccountsMasterEdit.txtDescription.Text = dgrdItems.Item(2, rowid).Value
            frmAccountsMasterEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim rowid As Integer
                rowid = dgrdItems.CurrentRow.Index
                ' The connection is opened before the confirmation prompt, so it stays open while
                ' the prompt is showing, and Finally closes it on every path.
                If (conn.State = ConnectionState.Closed) Then conn.Open()
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    str = "Delete  from AccountMaster Where AccountNo=@AccountNo"
                    'Creating the SQLCommand object
                    Dim cmd As SqlCommand = New SqlCommand(str, conn)
                    ' The key comes from column 0 of the current row and is passed as a parameter,
                    ' not joined into the SQL text.
                    cmd.Parameters.AddWithValue("@AccountNo", dgrdItems.Item(0, rowid).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refilling the typed dataset removes the deleted row from the bound grid.
                    AccountMasterTableAdapter.Fill(PharmacyPro12DataSet.AccountMaster)
                Else
                    MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Dim sqlConnection1 As SqlConnection = Nothing
        Try
            ' A separate connection keeps the report out of the shared connection's open and close
            ' handling.
            sqlConnection1 = New SqlConnection(My.Settings.BriraVex14ConnectionString)
            sqlConnection1.Open()

            'Fetching Records from AccountMaster Table
            Dim strsql As String = "SELECT * FROM AccountMaster"
            Dim adapter1 As New SqlDataAdapter(strsql, sqlConnection1)
            Dim ds As New DataSet
            ' Both tables go into one DataSet under the names AccountMaster and StoreInfo, which
            ' is the form SetDataSource receives.
            adapter1.Fill(ds, "AccountMaster")

            'Fetching Records from StoreInfo Table
            strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim adapter2 As New SqlDataAdapter(strsql, sqlConnection1)
            ' Only the StoreInfo row whose StoreName matches the company name on the main form is
            ' loaded.
            adapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            adapter2.Fill(ds, "StoreInfo")

            Dim objRpt As rptAccountMaster
            objRpt = New rptAccountMaster

            'Mapping The DataSet to CrystalReport.
            objRpt.SetDataSource(ds)
            'Assigning CrystalReport to ReportViewer
            frmReportsViewer.CrystalReportViewer1.ReportSource = objRpt
            ' The viewer opens non-modally as an MDI child of the main form, so this handler
            ' returns right after showing it.
            frmReportsViewer.MdiParent = frmMain
            'Viewing The Report.
            frmReportsViewer.Show()
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If sqlConnection1 IsNot Nothing Then sqlConnection1.Close()
        End Try
    End Sub
End Class
