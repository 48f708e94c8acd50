' Lists purchase invoice headers from the Purchase table in dgrdItems and lets the user narrow
' them with three filter boxes, view a header's item lines, add, edit, delete and print invoices.
' Adding reserves the next number in the PurchaseId table first, then opens the add dialog with
' that number already filled in. Clicking a header row loads its PurchaseItem rows into the hidden
' second split panel and sets Flag, which the delete and print-selected handlers require. Most
' handlers share the conn field, opening it only when it is Closed, while the two print handlers
' build their own local connection and SQL string.
Imports System.Data.SqlClient
Public Class frmPurchaseInvoice
    ''' <summary>
    ''' One connection shared by the add, row-click, filter and delete handlers. The filter and
    ''' row-click handlers never close it, so a later handler's Closed check usually finds it
    ''' already open and reuses it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch SQL text reused by every handler that touches the shared connection; no value is
    ''' carried from one handler to the next.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Starts False and only dgrdItems_Click sets it; nothing in this class clears it, so after one
    ''' click, delete and print-selected act on whatever row is current.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Ctrl+N runs the same number allocation as btnAddNew_Click, and Ctrl+C asks before closing.
    ''' Modifiers must equal Control exactly, so Ctrl+Shift+N matches neither branch.
    ''' </summary>
    Private Sub frmPurchaseInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The whole PurchaseId table is read only to learn whether any number has been
                ' issued yet.
                str = "Select * from PurchaseId"
                Dim da As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' With no numbers issued yet, numbering starts at 10001.
                If dt.Rows.Count = 0 Then
                    frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = "10001"
                    str = "Insert Into PurchaseId Values (@PurchaseNo)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                    cmd.ExecuteNonQuery()
                    ' The number is inserted before the dialog opens, so it stays used whatever
                    ' happens in the dialog; the connection is closed only after the modal dialog
                    ' returns.
                    frmPurchaseInvoiceAdd.ShowDialog()
                    conn.Close()
                Else
                    ' When SL.isRegistered is True, no limit on the number of invoices is applied.
                    If SL.isRegistered = True Then
                        ' Sorting descending puts the highest PurchaseNo in Rows(0), and Item(0)
                        ' is read as that number; for example 10007 gives 10008.
                        str = "Select * from PurchaseId ORDER BY PurchaseNo DESC"
                        Dim da1 As New SqlDataAdapter(str, conn)
                        Dim dtX As New DataTable
                        da1.Fill(dtX)
                        frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(dtX.Rows(0).Item(0) + 1)
                        str = "Insert Into PurchaseId Values (@PurchaseNo)"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                        cmd.ExecuteNonQuery()
                        frmPurchaseInvoiceAdd.ShowDialog()
                        conn.Close()
                    Else
                        ' When SL.isRegistered is not True, the limit counts Purchase header rows,
                        ' not PurchaseId numbers.
                        str = "Select * from Purchase"
                        Dim daZ As New SqlDataAdapter(str, conn)
                        Dim dtZ As New DataTable
                        daZ.Fill(dtZ)
                        ' At 5 or more headers, the two dialogs are shown one after the other and
                        ' no number is allocated or inserted.
                        If dtZ.Rows.Count >= 5 Then
                            MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                            frmTrial.ShowDialog()
                            frmActivate.ShowDialog()
                        Else
                            ' Under the limit, the same allocation as the registered branch runs.
                            str = "Select * from PurchaseId ORDER BY PurchaseNo DESC"
                            Dim da1 As New SqlDataAdapter(str, conn)
                            Dim dtX As New DataTable
                            da1.Fill(dtX)
                            frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(dtX.Rows(0).Item(0) + 1)
                            str = "Insert Into PurchaseId Values (@PurchaseNo)"
                            Dim cmd As New SqlCommand(str, conn)
                            cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                            cmd.ExecuteNonQuery()
                            frmPurchaseInvoiceAdd.ShowDialog()
                            conn.Close()
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Any failure in opening, reading or inserting ends here, and the connection may
                ' stay open for the next handler to reuse.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt combines the user name label from frmQuickLaunch with this form's
            ' caption.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmPurchaseInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset tables behind the binding sources; the grid shows these rows
        ' until a filter box replaces its DataSource.
        Me.PurchaseItemTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseItem)
        Me.PurchaseTableAdapter.Fill(Me.PharmacyPro12DataSet.Purchase)
        ' The item panel stays hidden until a header row is clicked.
        SplitContainer1.Panel2Collapsed = True
        ' The delete button is shown only when the designation text on frmMain is exactly
        ' "Administrator".
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 before adding 10, so the check always sees 10; the first tick
        ' therefore expands Expando1 and stops the timer.
        ProgressBar1.Value = 0
        ProgressBar1.Value += 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Same allocation logic as the Ctrl+N branch of the KeyDown handler: seed 10001 when
    ''' PurchaseId is empty, otherwise highest plus one, with the five-header limit applied when
    ''' SL.isRegistered is not True.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from PurchaseId"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = "10001"
                str = "Insert Into PurchaseId Values (@PurchaseNo)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                cmd.ExecuteNonQuery()
                frmPurchaseInvoiceAdd.ShowDialog()
                conn.Close()
            Else
                If SL.isRegistered = True Then
                    str = "Select * from PurchaseId ORDER BY PurchaseNo DESC"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim dtX As New DataTable
                    da1.Fill(dtX)
                    frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(dtX.Rows(0).Item(0) + 1)
                    str = "Insert Into PurchaseId Values (@PurchaseNo)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                    cmd.ExecuteNonQuery()
                    frmPurchaseInvoiceAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from Purchase"
                    Dim daZ As New SqlDataAdapter(str, conn)
                    Dim dtZ As New DataTable
                    daZ.Fill(dtZ)
                    If dtZ.Rows.Count >= 5 Then
                        MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                        frmTrial.ShowDialog()
                        frmActivate.ShowDialog()
                    Else
                        str = "Select * from PurchaseId ORDER BY PurchaseNo DESC"
                        Dim da1 As New SqlDataAdapter(str, conn)
                        Dim dtX As New DataTable
                        da1.Fill(dtX)
                        frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text = Val(dtX.Rows(0).Item(0) + 1)
                        str = "Insert Into PurchaseId Values (@PurchaseNo)"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@PurchaseNo", frmPurchaseInvoiceAdd.txtPurchaseInvoiceNo.Text)
                        cmd.ExecuteNonQuery()
                        frmPurchaseInvoiceAdd.ShowDialog()
                        conn.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Column 0 of the current header row holds the purchase number, which is matched against
    ''' ItemPurchaseNo to fetch that invoice's lines into dgrdItems_Item.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try

            Dim ind As Integer
            ind = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo", conn)
            ' Appending an empty string forces the cell value to a String before it is bound as
            ' the parameter.
            da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", dgrdItems.Item(0, ind).Value & "")
            Dim dss As New DataSet
            da.Fill(dss, "PurchaseItem")
            dgrdItems_Item.DataSource = dss.Tables(0)
            ' The split panel is shown only after the item lines are bound, so it never opens
            ' empty on a failed lookup.
            SplitContainer1.Panel2Collapsed = False
        Catch ex As Exception

        End Try
        ' Flag is set after the Try block, so it becomes True even when the lookup above throws
        ' and is silently ignored.
        Flag = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

    End Sub

    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
        ' Double-clicking the item grid hides the item panel again, back to the layout set in
        ' Load.
        SplitContainer1.Panel2Collapsed = True
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Despite its name, this box filters on PurchaseNo. The query reruns on every keystroke as a
    ''' substring match, so an empty box gives '%%' and lists every header with a non-null number.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Purchase where PurchaseNo LIKE '%' + @PurchaseNo + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtUSerName.Text)
            Dim ds1 As New DataSet
            da.Fill(ds1, "Purchase")
            ' Binding a fresh table detaches the grid from PurchaseBindingSource until the delete
            ' handler rebinds it.
            dgrdItems.DataSource = ds1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtVendorName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    ''' <summary>
    ''' Substring filter on VendorName, rerun on every keystroke; it replaces any result from the
    ''' other two filter boxes rather than combining with them.
    ''' </summary>
    Private Sub txtVendorName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Purchase where VendorName LIKE '%' + @VendorName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
            Dim ds1 As New DataSet
            da.Fill(ds1, "Purchase")
            dgrdItems.DataSource = ds1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub

    ''' <summary>
    ''' Substring filter on Address, working the same way as the other two boxes and likewise
    ''' replacing the grid's rows.
    ''' </summary>
    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlDataAdapter("Select * from Purchase where Address LIKE '%' + @Address + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Address", txtAddress.Text)
            Dim ds1 As New DataSet
            da.Fill(ds1, "Purchase")
            dgrdItems.DataSource = ds1.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current header only after a row has been clicked, and only when it has no
    ''' PurchaseItem rows.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim idx As Integer
                idx = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The header's number is looked up as ItemPurchaseNo; for example, an invoice with
                ' three item lines returns three rows and is refused.
                str = "Select * from PurchaseItem Where ItemPurchaseNo=@ItemPurchaseNo"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", dgrdItems.Item(0, idx).Value & "")
                Dim dt As New DataTable
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Only the Purchase row is removed; its number stays in PurchaseId, so it
                        ' is not handed out again by the add logic.
                        str = "Delete  from Purchase Where PurchaseNo=@PurchaseNo"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, idx).Value & "")
                        cmd.ExecuteNonQuery()
                        MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                        ' The refill updates the dataset behind PurchaseBindingSource, and the grid is
                        ' bound back to it in case a filter box replaced its DataSource.
                        Me.PurchaseTableAdapter.Fill(Me.PharmacyPro12DataSet.Purchase)
                        dgrdItems.DataSource = PurchaseBindingSource
                    Else
                        MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                    End If
                Else
                    MsgBox("You Cannot Delete This Record" & vbCr & "There Are Items Related To This Record!" & vbCr & _
                           "Please Delete Items First of This Record!", MsgBoxStyle.Critical)
                End If
            Else
                ' Reached only while Flag is still False, that is, before any header row has been
                ' clicked.
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Copies grid columns 0 to 10 by position into the edit dialog, so the grid's column order
    ''' must stay number, date, month, vendor number, vendor name, address, amount, tax, additional
    ''' tax, discount, total. Administrators get the _Admin variant of the dialog.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick

        Try
            If frmMain.txtdesig.Text = "Administrator" Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                ' Each cell is converted implicitly to String, so a null cell throws and the Catch
                ' shows the message before the dialog opens.
                frmPurchaseInvoiceEdit_Admin.txtPurchaseInvoiceNo.Text = dgrdItems.Item(0, i).Value
                frmPurchaseInvoiceEdit_Admin.dtpDate.Text = dgrdItems.Item(1, i).Value
                frmPurchaseInvoiceEdit_Admin.dtpMonth.Text = dgrdItems.Item(2, i).Value
                frmPurchaseInvoiceEdit_Admin.txtVendorNo.Text = dgrdItems.Item(3, i).Value
                frmPurchaseInvoiceEdit_Admin.txtVendorName.Text = dgrdItems.Item(4, i).Value
                frmPurchaseInvoiceEdit_Admin.txtAddress.Text = dgrdItems.Item(5, i).Value
                frmPurchaseInvoiceEdit_Admin.txtAmount.Text = dgrdItems.Item(6, i).Value
                frmPurchaseInvoiceEdit_Admin.txtTax.Text = dgrdItems.Item(7, i).Value
                frmPurchaseInvoiceEdit_Admin.txtAdditionalTax.Text = dgrdItems.Item(8, i).Value
                frmPurchaseInvoiceEdit_Admin.txtDiscount.Text = dgrdItems.Item(9, i).Value
                frmPurchaseInvoiceEdit_Admin.txtTotalAmount.Text = dgrdItems.Item(10, i).Value

                frmPurchaseInvoiceEdit_Admin.ShowDialog()
            Else
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                frmPurchaseInvoiceEdit.txtPurchaseInvoiceNo.Text = dgrdItems.Item(0, i).Value
                frmPurchaseInvoiceEdit.dtpDate.Text = dgrdItems.Item(1, i).Value
                frmPurchaseInvoiceEdit.dtpMonth.Text = dgrdItems.Item(2, i).Value
                frmPurchaseInvoiceEdit.txtVendorNo.Text = dgrdItems.Item(3, i).Value
                frmPurchaseInvoiceEdit.txtVendorName.Text = dgrdItems.Item(4, i).Value
                frmPurchaseInvoiceEdit.txtAddress.Text = dgrdItems.Item(5, i).Value
                frmPurchaseInvoiceEdit.txtAmount.Text = dgrdItems.Item(6, i).Value
                frmPurchaseInvoiceEdit.txtTax.Text = dgrdItems.Item(7, i).Value
                frmPurchaseInvoiceEdit.txtAdditionalTax.Text = dgrdItems.Item(8, i).Value
                frmPurchaseInvoiceEdit.txtDiscount.Text = dgrdItems.Item(9, i).Value
                frmPurchaseInvoiceEdit.txtTotalAmount.Text = dgrdItems.Item(10, i).Value

                frmPurchaseInvoiceEdit.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one DataSet from three queries and hands it to the report, so the table names
    ''' Purchase, PurchaseItem and StoreInfo given to Fill are what the report's tables bind to.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim id As Integer
                id = dgrdItems.CurrentRow.Index
                Dim constring As String = My.Settings.BriraVex14ConnectionString
                ' A local connection and SQL string shadow the fields, so this handler leaves the
                ' shared connection alone.
                Dim conn As New SqlClient.SqlConnection(constring)
                conn.Open()
                '------Purchase-----
                Dim str As String
                str = "SELECT * FROM Purchase Where PurchaseNo=@PurchaseNo"
                Dim da As SqlClient.SqlDataAdapter
                da = New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", dgrdItems.Item(0, id).Value & "")
                Dim ds As New DataSet()
                da.Fill(ds, "Purchase")
                '----PurchaseItem-----
                str = "SELECT * FROM PurchaseItem where ItemPurchaseNo= @ItemPurchaseNo"
                da = New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", dgrdItems.Item(0, id).Value & "")
                da.Fill(ds, "PurchaseItem")
                '-------StoreInfo
                str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da = New SqlClient.SqlDataAdapter(str, conn)
                ' The store details row is picked by the company name label on frmMain; a name
                ' with no match leaves StoreInfo empty.
                da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                da.Fill(ds, "StoreInfo")
                Dim rptDoc As rptPurchaseInvoiceSelected
                rptDoc = New rptPurchaseInvoiceSelected
                rptDoc.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
                frmReportsViewer.MdiParent = frmMain
                ' The viewer opens as a non-modal MDI child of frmMain, so the connection is
                ' closed right after Show returns, while the report already holds its data.
                frmReportsViewer.Show()
                conn.Close()
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints every Purchase header with the store details, ignoring any filter applied to the grid
    ''' and without item lines or a selected row.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim constring As String = My.Settings.BriraVex14ConnectionString
            Dim conn As New SqlClient.SqlConnection(constring)
            conn.Open()
            '------Purchase-----
            Dim str As String
            str = "SELECT * FROM Purchase"
            Dim da As SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter(str, conn)
            Dim ds As New DataSet()
            da.Fill(ds, "Purchase")

            '-------StoreInfo
            str = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            da = New SqlClient.SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")
            Dim rptDoc As rptPurchaseInvoice
            rptDoc = New rptPurchaseInvoice
            rptDoc.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptDoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub
End Class
