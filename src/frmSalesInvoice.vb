' Lists sales invoices in a grid and lets the user search them, see an invoice's line items, edit,
' delete or print one, print all, or start a new one. A new invoice gets its number from the
' SalesId table. The number is the highest stored SalesNo plus one, or 10001 when the table is
' empty, and it is inserted into SalesId before frmSalesInvoiceAdd opens with it. When
' SL.isRegistered is false, a new invoice is refused once Sales already holds five or more rows. A
' click on the main grid loads that invoice's SalesItem rows into the second panel and sets Flag,
' which delete and print-selected require first.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmSalesInvoice

    ''' <summary>
    ''' Shared by the key, button, grid and search handlers; each opens it only when it is closed,
    ''' so a connection still open from an earlier handler is reused rather than reopened.
    ''' </summary>
    Dim conn As New System.Data.SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built; it is reassigned before every use,
    ''' so no value carries over between handlers.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Ctrl+N runs the same numbering and trial checks as btnAddNew but opens the add form modally
    ''' on every path; Ctrl+C asks before closing. Modifiers must equal Control alone, so
    ''' Ctrl+Shift+N does nothing.
    ''' </summary>
    Private Sub frmSalesInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Only the row count matters here: an empty SalesId means no invoice number has
                ' been issued yet.
                str = "Select * from SalesId"
                Dim myAdapter As New SqlDataAdapter(str, conn)
                Dim ds As New DataTable()
                myAdapter.Fill(ds)
                If ds.Rows.Count = 0 Then
                    ' First number ever issued; it is stored in SalesId at once, so the next
                    ' request takes the other branch and yields 10002.
                    frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = "10001"
                    str = "Insert Into SalesId Values (@SalesNo)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                    cmd.ExecuteNonQuery()
                    ' ShowDialog blocks until the add form closes, so conn stays open for that
                    ' whole time and is closed only afterwards.
                    frmSalesInvoiceAdd.ShowDialog()
                    conn.Close()
                Else
                    If SL.isRegistered Then
                        str = "Select * from SalesId ORDER BY SalesNo DESC"
                        Dim myAdapter2 As New SqlDataAdapter(str, conn)
                        Dim ds2 As New DataTable()
                        myAdapter2.Fill(ds2)
                        ' Reads the first column of the top row, which the DESC order makes the
                        ' highest SalesNo, and adds one; with 10005 stored the new number is
                        ' 10006. Val returns a Double, which the text box shows as 10006.
                        frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(ds2.Rows(0).Item(0) + 1)
                        str = "Insert Into SalesId Values (@SalesNo)"
                        Dim cmd As New SqlCommand(str, conn)
                        ' The number is inserted before the form opens, so the next request
                        ' already reads it as the highest and issues the one after it.
                        cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                        cmd.ExecuteNonQuery()
                        frmSalesInvoiceAdd.ShowDialog()
                        conn.Close()
                    Else
                        ' The trial limit counts rows in Sales, not in SalesId.
                        str = "Select * from Sales"
                        Dim myAdapter2 As New SqlDataAdapter(str, conn)
                        Dim ds2 As New DataTable()
                        myAdapter2.Fill(ds2)
                        ' Five or more saved invoices block a new one: no number is issued, and
                        ' frmTrial and then frmActivate are shown modally one after the other.
                        If ds2.Rows.Count >= 5 Then
                            MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                            frmTrial.ShowDialog()
                            frmActivate.ShowDialog()
                        Else
                            str = "Select * from SalesId ORDER BY SalesNo DESC"
                            Dim myAdapter3 As New SqlDataAdapter(str, conn)
                            Dim ds3 As New DataTable()
                            myAdapter3.Fill(ds3)
                            ' Same derivation as the SL.isRegistered branch: highest SalesNo plus
                            ' one.
                            frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(ds3.Rows(0).Item(0) + 1)
                            str = "Insert Into SalesId Values (@SalesNo)"
                            Dim cmd As New SqlCommand(str, conn)
                            cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                            cmd.ExecuteNonQuery()
                            frmSalesInvoiceAdd.ShowDialog()
                            conn.Close()
                        End If
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt names the user from frmQuickLaunch.lblUserName and includes this form's
            ' caption.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads Sales and SalesItem into PharmacyPro12DataSet and hides the item panel until an
    ''' invoice is clicked. It also shows btnDelete only when frmMain.txtdesig holds
    ''' "Administrator".
    ''' </summary>
    Private Sub frmSalesInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesItemTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesItem)
        Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
        Me.SalesItemTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesItem)
        Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
        SplitContainer1.Panel2Collapsed = True
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Same numbering as Ctrl+N: 10001 for an empty SalesId, otherwise highest SalesNo plus one,
    ''' with the trial limit when SL.isRegistered is false. Only the first-number path opens
    ''' frmSalesInvoiceAdd as a non-modal MDI child of frmMain; the other paths open it modally.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select * from SalesId"
            Dim myAdapter As New SqlDataAdapter(str, conn)
            Dim ds As New DataTable()
            myAdapter.Fill(ds)
            If ds.Rows.Count = 0 Then
                frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = "10001"
                str = "Insert Into SalesId Values (@SalesNo)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                cmd.ExecuteNonQuery()
                frmSalesInvoiceAdd.MdiParent = frmMain
                ' Show returns at once, so conn is closed right after the form appears rather than
                ' when it closes.
                frmSalesInvoiceAdd.Show()
                conn.Close()
            Else
                If SL.isRegistered Then
                    str = "Select * from SalesId ORDER BY SalesNo DESC"
                    Dim myAdapter2 As New SqlDataAdapter(str, conn)
                    Dim ds2 As New DataTable()
                    myAdapter2.Fill(ds2)
                    frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(ds2.Rows(0).Item(0) + 1)
                    str = "Insert Into SalesId Values (@SalesNo)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                    cmd.ExecuteNonQuery()
                    frmSalesInvoiceAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from Sales"
                    Dim myAdapter2 As New SqlDataAdapter(str, conn)
                    Dim ds2 As New DataTable()
                    myAdapter2.Fill(ds2)
                    ' Unlike the Ctrl+N path, only frmActivate is shown here when the limit is
                    ' reached.
                    If ds2.Rows.Count >= 5 Then
                        MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                        frmActivate.ShowDialog()
                    Else
                        str = "Select * from SalesId ORDER BY SalesNo DESC"
                        Dim myAdapter3 As New SqlDataAdapter(str, conn)
                        Dim ds3 As New DataTable()
                        myAdapter3.Fill(ds3)
                        frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(ds3.Rows(0).Item(0) + 1)
                        str = "Insert Into SalesId Values (@SalesNo)"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@SalesNo", frmSalesInvoiceAdd.txtPurchaseInvoiceNo.Text)
                        cmd.ExecuteNonQuery()
                        frmSalesInvoiceAdd.ShowDialog()
                        conn.Close()
                    End If
                End If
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
    ''' <summary>
    ''' Value is reset to 0 before ten is added, so the check holds on the first tick: Expando1
    ''' expands and the timer stops after a single tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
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
    ''' Set by a click on dgrdItems; btnDelete and the print-selected menu item refuse to act until
    ''' it is True, and then they use the grid's current row.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Treats column 0 of the current row as the SalesNo, queries SalesItem for it and binds the
    ''' result to dgrdItems_Item, then uncollapses the panel that holds that grid.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim x As Integer
            x = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from SalesItem where ItemSalesNo=@SalesNo", conn)
            da.SelectCommand.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, x).Value)
            Dim ds As New DataSet
            da.Fill(ds, "SalesItem")
            dgrdItems_Item.DataSource = ds.Tables(0)
            SplitContainer1.Panel2Collapsed = False
        Catch ex As Exception

        End Try
        ' Set after the Try, so it becomes True on any click of the grid, even one whose item
        ' query failed and was ignored.
        Flag = True
    End Sub

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-clicking the item grid hides the item panel again.
    ''' </summary>
    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
        SplitContainer1.Panel2Collapsed = True
    End Sub

    ''' <summary>
    ''' Copies the current row into frmSalesInvoiceEdit by column position: columns 0 to 5 and 7 to
    ''' 13, with column 6 not used, so reordering the grid's columns changes which field lands in
    ''' which box.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim x As Integer
            x = dgrdItems.CurrentRow.Index
            frmSalesInvoiceEdit.txtPurchaseInvoiceNo.Text = dgrdItems.Item(0, x).Value
            frmSalesInvoiceEdit.dtpDate.Text = dgrdItems.Item(1, x).Value
            frmSalesInvoiceEdit.dtpMonth.Text = dgrdItems.Item(2, x).Value
            frmSalesInvoiceEdit.txtVendorNo.Text = dgrdItems.Item(3, x).Value
            frmSalesInvoiceEdit.txtVendorName.Text = dgrdItems.Item(4, x).Value
            frmSalesInvoiceEdit.txtAddress.Text = dgrdItems.Item(5, x).Value
            frmSalesInvoiceEdit.txtAmount.Text = dgrdItems.Item(7, x).Value
            frmSalesInvoiceEdit.txtTax.Text = dgrdItems.Item(8, x).Value
            frmSalesInvoiceEdit.txtAdditionalTax.Text = dgrdItems.Item(9, x).Value
            frmSalesInvoiceEdit.txtDiscount.Text = dgrdItems.Item(10, x).Value
            frmSalesInvoiceEdit.txtTotalAmount.Text = dgrdItems.Item(11, x).Value
            frmSalesInvoiceEdit.txtAmountReceived.Text = dgrdItems.Item(12, x).Value
            frmSalesInvoiceEdit.txtChangeReturn.Text = dgrdItems.Item(13, x).Value
            ' Any error above, including having no current row, is shown and the edit form
            ' does not open.
            frmSalesInvoiceEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes from the user, deletes the invoice whose SalesNo is in column 0 of the current
    ''' row, first from Sales and then its lines from SalesItem.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim x As Integer
                x = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The Sales row is removed first, then every SalesItem row carrying the same
                    ' number.
                    str = "Delete  from Sales Where SalesNo=@SalesNo"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, x).Value)
                    cmd1.ExecuteNonQuery()
                    str = "Delete From SalesItem Where ItemSalesNo=@SalesNo"
                    Dim cmd2 As New SqlCommand(str, conn)
                    cmd2.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, x).Value)
                    cmd2.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refills Sales and rebinds the grid to SalesBindingSource, replacing any
                    ' result table that a search handler bound.
                    Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
                    dgrdItems.DataSource = SalesBindingSource
                Else
                    MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtAddress_Click(sender As Object, e As EventArgs) Handles txtAddress.Click

    End Sub

    ''' <summary>
    ''' Refilters the grid on every keystroke to rows whose Address contains the text anywhere. An
    ''' empty box matches every row with a non-null Address. The grid's DataSource becomes a new
    ''' DataTable rather than SalesBindingSource.
    ''' </summary>
    Private Sub txtAddress_TextChanged(sender As Object, e As EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Sales where Address LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAddress.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtVendorName_Click(sender As Object, e As EventArgs) Handles txtVendorName.Click

    End Sub

    ''' <summary>
    ''' Same contains-search as the address box, on CustomerName.
    ''' </summary>
    Private Sub txtVendorName_TextChanged(sender As Object, e As EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Sales where CustomerName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtVendorName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtUSerName_Click(sender As Object, e As EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Same contains-search on SalesNo; typing 12 matches numbers such as 10012 or 11203 that
    ''' contain those digits.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(sender As Object, e As EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Sales where SalesNo LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtUSerName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints all invoices. Sales, and the StoreInfo row whose StoreName equals
    ''' frmMain.lblCompanyName, are filled into one DataSet under the table names Sales and
    ''' StoreInfo. That DataSet is handed to rptSalesInvoice, and the report opens in
    ''' frmReportsViewer as an MDI child of frmMain.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim myConnection As SqlConnection
            Dim myCommand As SqlDataAdapter
            Dim myCommand2 As SqlDataAdapter
            Dim myCommand3 As SqlDataAdapter
            Dim myDataSet As DataSet
            Dim SQL As String
            ' Opens its own connection from the same setting instead of conn, so printing leaves
            ' the shared connection's state untouched.
            Dim ConnectionString As String = My.Settings.BriraVex14ConnectionString
            myConnection = New SqlConnection(ConnectionString)
            myConnection.Open()
            SQL = "SELECT * FROM Sales"
            myCommand = New SqlDataAdapter(SQL, myConnection)
            myDataSet = New DataSet()
            myCommand.Fill(myDataSet, "Sales")
            SQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            myCommand2 = New SqlDataAdapter(SQL, myConnection)
            myCommand2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            myCommand2.Fill(myDataSet, "StoreInfo")
            Dim report As New rptSalesInvoice
            report.SetDataSource(myDataSet)
            frmReportsViewer.CrystalReportViewer1.ReportSource = report
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            ' All rows are already in myDataSet by this point, so closing the connection here does
            ' not take data away from the report.
            myConnection.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints only the current invoice. Its Sales row and SalesItem lines, both selected by the
    ''' column 0 value, plus the matching StoreInfo row go to rptSalesInvoiceSelected. The viewer is
    ''' then shown and PrintReport is called straight away.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim x As Integer
                x = dgrdItems.CurrentRow.Index
                Dim myConnection As SqlConnection
                Dim myCommand As SqlDataAdapter
                Dim myCommand2 As SqlDataAdapter
                Dim myCommand3 As SqlDataAdapter
                Dim myDataSet As DataSet
                Dim SQL As String
                Dim ConnectionString As String = My.Settings.BriraVex14ConnectionString
                myConnection = New SqlConnection(ConnectionString)
                myConnection.Open()
                SQL = "SELECT * FROM Sales Where SalesNo=@SalesNo"
                myCommand = New SqlDataAdapter(SQL, myConnection)
                ' Column 0 of the current row supplies the SalesNo for both the Sales and
                ' SalesItem queries, so header and lines always refer to the same invoice.
                myCommand.SelectCommand.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, x).Value)
                myDataSet = New DataSet()
                myCommand.Fill(myDataSet, "Sales")
                SQL = "SELECT * FROM SalesItem where ItemSalesNo= @SalesNo"
                myCommand2 = New SqlDataAdapter(SQL, myConnection)
                myCommand2.SelectCommand.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, x).Value)
                myCommand2.Fill(myDataSet, "SalesItem")
                SQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                myCommand3 = New SqlDataAdapter(SQL, myConnection)
                myCommand3.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                myCommand3.Fill(myDataSet, "StoreInfo")
                Dim report As New rptSalesInvoiceSelected
                report.SetDataSource(myDataSet)
                frmReportsViewer.CrystalReportViewer1.ReportSource = report
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                frmReportsViewer.CrystalReportViewer1.PrintReport()
                myConnection.Close()
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
