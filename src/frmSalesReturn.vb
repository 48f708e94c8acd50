' Lists sales returns in a grid and drives the screens around them: adding, editing, deleting,
' searching and printing. New return numbers come from the SalesReturnId table, which is read,
' incremented and written back before the add form opens, with a five-record cap on SalesReturn
' whenever SL.isRegistered is false. Clicking a grid row loads its line items into a second grid
' and sets Flag, which delete and print-selected require before they act. Most handlers share the
' form-level connection and open it only when it is closed, while the two print handlers open
' their own local connection.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmSalesReturn
    ''' <summary>
    ''' Used by the numbering, item-load, delete and search handlers; each opens it only if it is
    ''' closed, so a handler that leaves it open hands it on to the next one.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch SQL text reused across handlers; nothing reads a value left here by an earlier call.
    ''' </summary>
    Dim str As String
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Resetting to 0 and then adding 10 makes the check below true on the first tick, so the
        ' expando opens and the timer stops after a single tick.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If (ProgressBar1.Value = 10) Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub
    Private Sub frmSalesReturn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+N runs the same numbering and trial check as btnAddNew, except that when the trial
        ' cap is reached it shows frmTrial before frmActivate.
        If (e.KeyCode = Keys.N And e.Modifiers = Keys.Control) Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from SalesReturnId"
                Dim cmd As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                cmd.Fill(dt)
                ' An empty SalesReturnId means no number has been issued yet, so numbering starts
                ' at 10001 and that value is stored before the add form opens.
                If dt.Rows.Count = 0 Then
                    frmSalesReturnAdd.txtPurchaseReturnNo.Text = "10001"
                    str = "Insert Into SalesReturnId Values (@ReturnNo)"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                    cmd1.ExecuteNonQuery()
                    frmSalesReturnAdd.ShowDialog()
                    conn.Close()
                ElseIf SL.isRegistered = True Then
                    ' Sorting descending puts the highest issued number in the first row; its
                    ' first column plus one becomes the next number, so 10007 gives 10008.
                    str = "Select * from SalesReturnId ORDER BY SalesReturnNo DESC"
                    Dim my_cmd As New SqlDataAdapter(str, conn)
                    Dim my_dt As New DataTable
                    my_cmd.Fill(my_dt)
                    frmSalesReturnAdd.txtPurchaseReturnNo.Text = Val(my_dt.Rows(0).Item(0) + 1)

                    str = "Insert Into SalesReturnId Values (@ReturnNo)"
                    Dim my_cmd1 As New SqlCommand(str, conn)
                    my_cmd1.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                    ' The number is inserted before the dialog is shown, so it is used up even if
                    ' the add form is closed without saving a return.
                    my_cmd1.ExecuteNonQuery()
                    frmSalesReturnAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from SalesReturn"
                    Dim cmd3 As New SqlDataAdapter(str, conn)
                    Dim dt3 As New DataTable
                    cmd3.Fill(dt3)
                    ' The cap counts SalesReturn rows, not issued numbers: with four rows the else
                    ' branch still issues a number and allows a fifth, and from five rows on no
                    ' number is issued.
                    If dt3.Rows.Count >= 5 Then
                        MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                        frmTrial.ShowDialog()
                        frmActivate.ShowDialog()
                    Else
                        str = "Select * from SalesReturnId ORDER BY SalesReturnNo DESC"
                        Dim cmd2 As New SqlDataAdapter(str, conn)
                        Dim dt2 As New DataTable
                        cmd2.Fill(dt2)
                        frmSalesReturnAdd.txtPurchaseReturnNo.Text = Val(dt2.Rows(0).Item(0) + 1)


                        str = "Insert Into SalesReturnId Values (@ReturnNo)"
                        Dim cmd23 As New SqlCommand(str, conn)
                        cmd23.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                        cmd23.ExecuteNonQuery()
                        frmSalesReturnAdd.ShowDialog()
                        conn.Close()
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If



        ' Ctrl+C asks for confirmation, addressing the user by the name shown on frmQuickLaunch,
        ' before closing this form.
        If (e.KeyCode = Keys.C And e.Modifiers = Keys.Control) Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmSalesReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed table that SalesReturnBindingSource presents; the delete handler repeats
        ' this fill and rebinds the grid to restore the full list.
        Me.SalesReturnTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesReturn)
    End Sub
    ''' <summary>
    ''' Same flow as the Ctrl+N path: seed at 10001, increment the highest number, or refuse under
    ''' the trial cap, then open frmSalesReturnAdd with the number in its return-number box.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from SalesReturnId"
            Dim cmd As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            cmd.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmSalesReturnAdd.txtPurchaseReturnNo.Text = "10001"
                str = "Insert Into SalesReturnId Values (@ReturnNo)"
                Dim cmd1 As New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                cmd1.ExecuteNonQuery()
                frmSalesReturnAdd.ShowDialog()
                conn.Close()
            ElseIf SL.isRegistered = True Then
                str = "Select * from SalesReturnId ORDER BY SalesReturnNo DESC"
                Dim my_cmd As New SqlDataAdapter(str, conn)
                Dim my_dt As New DataTable
                my_cmd.Fill(my_dt)
                frmSalesReturnAdd.txtPurchaseReturnNo.Text = Val(my_dt.Rows(0).Item(0) + 1)

                str = "Insert Into SalesReturnId Values (@ReturnNo)"
                Dim my_cmd1 As New SqlCommand(str, conn)
                my_cmd1.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                my_cmd1.ExecuteNonQuery()
                frmSalesReturnAdd.ShowDialog()
                conn.Close()
            Else
                str = "Select * from SalesReturn"
                Dim cmd3 As New SqlDataAdapter(str, conn)
                Dim dt3 As New DataTable
                cmd3.Fill(dt3)
                ' Here reaching the cap shows only frmActivate.
                If dt3.Rows.Count >= 5 Then
                    MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                    frmActivate.ShowDialog()
                Else
                    str = "Select * from SalesReturnId ORDER BY SalesReturnNo DESC"
                    Dim cmd2 As New SqlDataAdapter(str, conn)
                    Dim dt2 As New DataTable
                    cmd2.Fill(dt2)
                    frmSalesReturnAdd.txtPurchaseReturnNo.Text = Val(dt2.Rows(0).Item(0) + 1)


                    str = "Insert Into SalesReturnId Values (@ReturnNo)"
                    Dim cmd23 As New SqlCommand(str, conn)
                    cmd23.Parameters.AddWithValue("@ReturnNo", frmSalesReturnAdd.txtPurchaseReturnNo.Text)
                    cmd23.ExecuteNonQuery()
                    frmSalesReturnAdd.ShowDialog()
                    conn.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Set by a click on the return grid; delete and print-selected act only when it is True.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim index As Integer
            ' CurrentRow is Nothing when the grid has no rows; the exception that follows is
            ' swallowed by the empty Catch.
            index = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlDataAdapter("Select * from SalesReturnItem where ItemReturnNo=@ReturnNo", conn)
            ' Column 0 of the clicked row is the return number that links SalesReturnItem rows to
            ' their header.
            da.SelectCommand.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturnItem")
            dgrdItems_Item.DataSource = ds.Tables(0)
            ' Expanding the second panel makes the items grid visible beside the returns grid.
            SplitContainer1.Panel2Collapsed = False
        Catch ex As Exception
        End Try
        ' Set after the Try block, so Flag becomes True even when the item lookup fails.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim index As Integer
            index = dgrdItems.CurrentRow.Index
            ' Grid columns map onto the edit form by position: 0 number, 1 date, 2 invoice, 3
            ' invoice date, 4 month, 5 to 7 customer fields, 9 to 13 amounts and description;
            ' column 8 is not copied.
            frmSalesReturnEdit.txtPurchaseReturnNo.Text = dgrdItems.Item(0, index).Value
            frmSalesReturnEdit.dtpDate.Text = dgrdItems.Item(1, index).Value
            frmSalesReturnEdit.dtpMonth.Text = dgrdItems.Item(4, index).Value
            frmSalesReturnEdit.txtPurchaseInvoiceNo.Text = dgrdItems.Item(2, index).Value
            frmSalesReturnEdit.dtpPurchaseDate.Text = dgrdItems.Item(3, index).Value
            frmSalesReturnEdit.txtVendorNo.Text = dgrdItems.Item(5, index).Value
            frmSalesReturnEdit.txtVendorName.Text = dgrdItems.Item(6, index).Value
            frmSalesReturnEdit.txtAddress.Text = dgrdItems.Item(7, index).Value
            frmSalesReturnEdit.txtAmount.Text = dgrdItems.Item(9, index).Value
            frmSalesReturnEdit.txtTax.Text = dgrdItems.Item(10, index).Value
            frmSalesReturnEdit.txtAdditionalTax.Text = dgrdItems.Item(11, index).Value
            frmSalesReturnEdit.txtTotalAmount.Text = dgrdItems.Item(12, index).Value
            frmSalesReturnEdit.txtDescription.Text = dgrdItems.Item(13, index).Value
            ' A DBNull in any copied cell throws before this line, and the Catch shows the error
            ' instead of opening the edit form.
            frmSalesReturnEdit.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim index As Integer
                index = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then conn.Open()
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The header is deleted first, then its items, both by the same number and
                    ' without a transaction; if the first delete throws, the second is skipped and
                    ' the Catch shows the error.
                    str = "Delete  from SalesReturn Where SalesReturnNo=@ReturnNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
                    cmd.ExecuteNonQuery()

                    str = "Delete From SalesReturnItem Where ItemReturnNo=@ReturnNo"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
                    cmd1.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refilling and rebinding replaces any filtered table a search left in the
                    ' grid with the full list.
                    Me.SalesReturnTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesReturn)
                    dgrdItems.DataSource = SalesReturnBindingSource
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

    Private Sub txtUSerName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The text is wrapped in wildcards, so an empty box matches every row whose SalesNo is
            ' not null; any % or _ typed by the user also acts as a pattern.
            Dim da As New SqlDataAdapter("Select * from SalesReturn where SalesNo LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtUSerName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            ' The grid now shows a plain search table until delete rebinds it; errors here leave
            ' the previous contents in place without a message.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtVendorName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same search as the SalesNo box, applied to CustomerName.
            Dim da As New SqlDataAdapter("Select * from SalesReturn where CustomerName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtVendorName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Same search applied to the Address column.
            Dim da As New SqlDataAdapter("Select * from SalesReturn where Address LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtAddress.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesReturn")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try

            If Flag = True Then
                Dim index = dgrdItems.CurrentRow.Index
                Dim connString As String = My.Settings.BriraVex14ConnectionString
                ' This local connection hides the form-level field, so printing neither uses nor
                ' changes the shared connection.
                Dim conn As New SqlConnection(connString)
                conn.Open()
                Dim query As String = "SELECT * FROM SalesReturn Where SalesReturnNo=@ReturnNo"
                Dim cmd As New SqlDataAdapter(query, conn)
                cmd.SelectCommand.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
                Dim ds As New DataSet

                ' The table names given to Fill are the names the report's data source is matched
                ' against, so they must stay as they are.
                cmd.Fill(ds, "SalesReturn")

                query = "SELECT * FROM SalesReturnItem where ItemReturnNo= @ReturnNo"
                Dim cmd1 As New SqlDataAdapter(query, conn)
                cmd1.SelectCommand.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
                cmd1.Fill(ds, "SalesReturnItem")

                query = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim cmd2 As New SqlDataAdapter(query, conn)
                ' Store details are picked by the company name shown on frmMain; if no StoreInfo
                ' row has that name, the table is empty.
                cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)

                cmd2.Fill(ds, "StoreInfo")
                Dim objRpt As New rptSalesReturnSelected
                objRpt.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = objRpt
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                ' The viewer is shown as a child of frmMain before PrintReport is called on it.
                frmReportsViewer.CrystalReportViewer1.PrintReport()
                conn.Close()
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            ' The current row is needed only for the item query below; with no current row this
            ' throws and the Catch shows the message.
            Dim index = dgrdItems.CurrentRow.Index
            Dim connString As String = My.Settings.BriraVex14ConnectionString
            Dim conn As New SqlConnection(connString)
            conn.Open()
            ' All return headers are loaded, unfiltered.
            Dim query As String = "SELECT * FROM SalesReturn"
            Dim cmd As New SqlDataAdapter(query, conn)
            Dim ds As New DataSet

            cmd.Fill(ds, "SalesReturn")

            query = "SELECT * FROM SalesReturnItem where ItemReturnNo= @ReturnNo"
            Dim cmd1 As New SqlDataAdapter(query, conn)
            ' Items are loaded only for the return in the current grid row, so the report receives
            ' every header but just one return's items.
            cmd1.SelectCommand.Parameters.AddWithValue("@ReturnNo", dgrdItems.Item(0, index).Value)
            cmd1.Fill(ds, "SalesReturnItem")

            query = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim cmd2 As New SqlDataAdapter(query, conn)
            cmd2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)

            cmd2.Fill(ds, "StoreInfo")
            Dim objRpt As New rptSalesReturn
            objRpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objRpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            frmReportsViewer.CrystalReportViewer1.PrintReport()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
