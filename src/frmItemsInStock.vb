' Shows stock items from the Items table in a grid and lets the user search, add, edit, delete and
' print them. The search, add-check, reload and delete handlers open a single form-level
' SqlConnection when it is closed, and FormClosed closes it. Each print handler opens and closes
' its own connection instead. The grid's data source switches between the designer data set, which
' is filled on load and after a delete, and fresh DataTables from searches or reloads. A grid
' click sets Flag. Delete and the single-item prints need Flag before they act, and only delete
' clears it.
Imports System.Data.SqlClient

Public Class frmItemsInStock
    ''' <summary>
    ''' Most handlers open this only when it is closed and leave it open, so it stays open across
    ''' events. The delete handler closes it, and the next handler that needs it reopens it through
    ''' its closed-state check.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch SQL text reused by several handlers. Nothing reads it after the command that
    ''' consumes it.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True on any grid click. Delete and the single-item prints check it first, and it is
    ''' reset only after a delete prompt is answered.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 before 10 is added, so the test below succeeds on the first
        ' tick: the panel expands and the timer stops after exactly one interval.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub frmItemsInStock_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+N runs the same trial check as the add toolbar button, except that an over-limit
        ' trial goes straight to frmActivate without first showing frmTrial.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Items"
                Dim da As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' When SL.isRegistered is True, the add dialog opens with no item limit. Otherwise
                ' the current number of Items rows decides.
                If SL.isRegistered = True Then
                    frmItemsInStockAdd.ShowDialog()
                Else
                    str = "Select * from Items"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    ' With 4 rows the add dialog still opens. At 5 or more rows the message shows
                    ' and activation is offered instead, so a trial can add its fifth item but no
                    ' more.
                    If dt1.Rows.Count >= 5 Then
                        MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                    Else
                        frmItemsInStockAdd.ShowDialog()
                    End If
                End If

            Catch ex As Exception
                ' Connection or query failures are shown here and swallowed, and the key press has
                ' no further effect.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        ' Ctrl+C asks for confirmation before closing and addresses the user by the name shown on
        ' frmQuickLaunch.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmItemsInStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the designer data set that the delete handler later refills and rebinds through
        ' ItemsBindingSource.
        ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)

    End Sub

    Private Sub frmItemsInStock_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the shared connection that the search, reload and add handlers leave open.
        conn.Close()
    End Sub

    ''' <summary>
    ''' Toolbar add uses the same registration check and five-item trial cap as Ctrl+N. An
    ''' over-limit trial shows frmTrial and then frmActivate, each modally and one after the other.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If SL.isRegistered = True Then
                frmItemsInStockAdd.ShowDialog()
            Else
                str = "Select * from Items"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                If dt1.Rows.Count >= 5 Then
                    MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                    frmTrial.ShowDialog()
                    frmActivate.ShowDialog()
                Else
                    frmItemsInStockAdd.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click counts as a selection. The handlers that check Flag act on whatever CurrentRow
        ' is when they run.
        Flag = True
    End Sub


    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Copies the current row into the edit form by column position: 0 item number, 1 type,
            ' 2 manufacturer, 3 medicine name, 5 notes; column 4 is not carried over. If the
            ' grid's column order changes, these indexes must change with it. A cell that cannot
            ' become text, or a missing current row, raises an error that the catch reports.
            Dim a As Integer = dgrdItems.CurrentRow.Index
            frmItemsInStockEdit.txtItemNo.Text = dgrdItems.Item(0, a).Value
            frmItemsInStockEdit.cmbItemTypes.Text = dgrdItems.Item(1, a).Value
            frmItemsInStockEdit.cmbManufacturer.Text = dgrdItems.Item(2, a).Value
            frmItemsInStockEdit.txtMEdicineName.Text = dgrdItems.Item(3, a).Value
            frmItemsInStockEdit.txtAdditionalNotes.Text = dgrdItems.Item(5, a).Value
            frmItemsInStockEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Same confirmation-then-close as Ctrl+C.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke. The typed text is wrapped in %, so it matches anywhere in
    ''' ItemTypes: typing "tab" searches LIKE '%tab%'. Clearing the box gives '%%', which matches
    ''' every row whose ItemTypes is not NULL.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Items where ItemTypes LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtUSerName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            ' Replaces the grid's source with a fresh table, detaching the grid from
            ' ItemsBindingSource until a delete rebinds it.
            Me.dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFullName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.Click

    End Sub

    Private Sub txtFullName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same substring search as the type box, but on MedicineName.
            Dim da As New SqlDataAdapter("Select * from Items where MedicineName LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtFullName.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            Me.dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtDesignation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDesignation.Click

    End Sub

    Private Sub txtDesignation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDesignation.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same substring search, on ManufacturerName.
            Dim da As New SqlDataAdapter("Select * from Items where ManufacturerName LIKE @Search", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtDesignation.Text & "%")
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            Me.dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            ' Without a prior grid click the delete is refused. Either answer to the prompt clears
            ' Flag, so another click is needed before the next delete or single-item print.
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The key is column 0 of the current row, converted to text and matched
                    ' against ItemNo. Every row carrying that number is removed.
                    Dim a As Integer = dgrdItems.CurrentRow.Index
                    str = "Delete From Items Where ItemNo=@ItemNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemNo", Convert.ToString(dgrdItems.Item(0, a).Value))
                    cmd.ExecuteNonQuery()
                    ' Closed before the refill below, so later handlers reopen it through their
                    ' closed-state checks.
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Reloads the designer data set after the delete and shows it in the grid.
                    Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
                    Me.dgrdItems.DataSource = ItemsBindingSource
                    ' Reset only after the refill, so a failure above leaves Flag set and the user
                    ' can retry without clicking again.
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintBarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBarcodeToolStripMenuItem.Click
        ' Prints the label report for the current row only. It needs the Flag set by a grid click,
        ' and printing does not clear Flag.
        If Flag = True Then
            Try
                Dim myrow As Integer
                myrow = dgrdItems.CurrentRow.Index
                Dim sqlconnection1 As SqlConnection
                Dim connstring As String = My.Settings.BriraVex14ConnectionString
                ' A connection opened and closed within this handler, separate from the form's
                ' shared one.
                sqlconnection1 = New SqlConnection(connstring)
                sqlconnection1.Open()
                Dim sqlstrg As String
                sqlstrg = "SELECT * FROM Items Where ItemNo=@ItemNo"
                Dim sqladapter1 As SqlDataAdapter
                sqladapter1 = New SqlDataAdapter(sqlstrg, sqlconnection1)
                sqladapter1.SelectCommand.Parameters.AddWithValue("@ItemNo", Convert.ToString(dgrdItems.Item(0, myrow).Value))
                Dim sqlstrg1 As String
                Dim sqladapter2 As SqlDataAdapter
                Dim ds As New DataSet
                ' Both queries fill one DataSet, under the table names Items and StoreInfo, so the
                ' report receives the item and the store details together.
                sqladapter1.Fill(ds, "Items")
                sqlstrg1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                sqladapter2 = New SqlDataAdapter(sqlstrg1, sqlconnection1)
                ' The store row is chosen by the company name shown on frmMain. If no StoreInfo
                ' row has that exact name, the StoreInfo table comes back empty.
                sqladapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                sqladapter2.Fill(ds, "StoreInfo")
                Dim rpt As New rptItemsLabel
                rpt.SetDataSource(ds)
                ' The viewer opens as an MDI child of frmMain. Because its default instance is
                ' reused, any report it was already showing is replaced.
                frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                sqlconnection1.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Reload runs an unfiltered query into a new table, which also discards any search
            ' filter shown in the grid.
            Dim da As New SqlDataAdapter("Select * from Items", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            Me.dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stock report for all items, with the same store-details lookup as the single-item prints. It
    ''' needs no grid selection.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim sqlconnection1 As SqlConnection
            Dim connstring As String = My.Settings.BriraVex14ConnectionString
            sqlconnection1 = New SqlConnection(connstring)
            sqlconnection1.Open()
            Dim sqlstrg As String
            sqlstrg = "SELECT * FROM Items"
            Dim sqladapter1 As SqlDataAdapter
            sqladapter1 = New SqlDataAdapter(sqlstrg, sqlconnection1)
            Dim sqlstrg1 As String
            Dim sqladapter2 As SqlDataAdapter
            Dim ds As New DataSet
            sqladapter1.Fill(ds, "Items")
            sqlstrg1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            sqladapter2 = New SqlDataAdapter(sqlstrg1, sqlconnection1)
            sqladapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            sqladapter2.Fill(ds, "StoreInfo")
            Dim rpt As New rptItemsInStock
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            sqlconnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Label report for all items. It differs from PrintAll only in the report class it binds.
    ''' </summary>
    Private Sub PrintAllBarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllBarcodeToolStripMenuItem.Click
        Try
            Dim sqlconnection1 As SqlConnection
            Dim connstring As String = My.Settings.BriraVex14ConnectionString
            sqlconnection1 = New SqlConnection(connstring)
            sqlconnection1.Open()
            Dim sqlstrg As String
            sqlstrg = "SELECT * FROM Items"
            Dim sqladapter1 As SqlDataAdapter
            sqladapter1 = New SqlDataAdapter(sqlstrg, sqlconnection1)
            Dim sqlstrg1 As String
            Dim sqladapter2 As SqlDataAdapter
            Dim ds As New DataSet
            sqladapter1.Fill(ds, "Items")
            sqlstrg1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            sqladapter2 = New SqlDataAdapter(sqlstrg1, sqlconnection1)
            sqladapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            sqladapter2.Fill(ds, "StoreInfo")
            Dim rpt As New rptItemsLabel
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            sqlconnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        ' Stock report for the current row only, gated by Flag in the same way as the single
        ' barcode print. It differs from that print only in the report class.
        If Flag = True Then
            Try
                Dim myrow As Integer
                myrow = dgrdItems.CurrentRow.Index
                Dim sqlconnection1 As SqlConnection
                Dim connstring As String = My.Settings.BriraVex14ConnectionString
                sqlconnection1 = New SqlConnection(connstring)
                sqlconnection1.Open()
                Dim sqlstrg As String
                sqlstrg = "SELECT * FROM Items Where ItemNo=@ItemNo"
                Dim sqladapter1 As SqlDataAdapter
                sqladapter1 = New SqlDataAdapter(sqlstrg, sqlconnection1)
                sqladapter1.SelectCommand.Parameters.AddWithValue("@ItemNo", Convert.ToString(dgrdItems.Item(0, myrow).Value))
                Dim sqlstrg1 As String
                Dim sqladapter2 As SqlDataAdapter
                Dim ds As New DataSet
                sqladapter1.Fill(ds, "Items")
                sqlstrg1 = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                sqladapter2 = New SqlDataAdapter(sqlstrg1, sqlconnection1)
                sqladapter2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                sqladapter2.Fill(ds, "StoreInfo")
                Dim rpt As New rptItemsInStock
                rpt.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                sqlconnection1.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
