' Lists purchase orders in a grid, shows the line items of the clicked order, and lets the user
' create, edit, delete, search and print orders. New order numbers come from the PurchaseOrderId
' table. The next number is written there before the add dialog opens. The shared connection field
' is opened on demand by each handler and closed by only some of them, so every handler checks its
' State before opening it. The Flag field is set by a grid click, and delete and print-selected
' refuse to run until it is set.
Imports System.Data.SqlClient
Public Class frmPurchaseOrder
    ''' <summary>
    ''' One connection shared by every handler except the two print handlers, which each open their
    ''' own local connection under the same name. Handlers test State before Open because the search
    ''' and row-click handlers leave it open.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch SQL text, reassigned before each query and never read between handlers.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Becomes True on the first click in the orders grid, and nothing in this form sets it back to
    ''' False. Delete and print-selected then act on whatever row is current.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Ctrl+N repeats the numbering and limit logic of btnAddNew_Click, except that at the record
    ''' limit it also shows frmTrial before frmActivate. Ctrl+C asks for confirmation and then
    ''' closes the form.
    ''' </summary>
    Private Sub frmPurchaseOrder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The whole PurchaseOrderId table is read only to learn whether it is empty.
                str = "Select * from PurchaseOrderId"
                Dim a As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                a.Fill(dt)
                ' With no numbers issued yet, numbering starts at 10001. That number is stored
                ' before the add dialog opens, so the next request sees a non-empty table and
                ' takes the ordered branch below.
                If dt.Rows.Count = 0 Then
                    frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = "10001"
                    str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                    Dim cm As New SqlCommand(str, conn)
                    cm.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                    cm.ExecuteNonQuery()
                    frmPurchaseOrderAdd.ShowDialog()
                    conn.Close()
                    Exit Sub
                End If

                ' When SL.isRegistered is True, the next number is issued with no cap. Otherwise
                ' issuing depends on how many rows PurchaseOrder already holds.
                If SL.isRegistered Then
                    str = "Select * from PurchaseOrderId ORDER BY PurchaseOrderNo DESC"
                    Dim cmd As New SqlDataAdapter(str, conn)
                    Dim dtbl As New DataTable
                    cmd.Fill(dtbl)
                    ' The first column of the top row, after a descending sort, plus one. For
                    ' example, if the top row holds 10005, the add dialog receives 10006.
                    frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = Val(dtbl.Rows(0)(0) + 1)
                    ' The insert runs before ShowDialog, so the new number is already in
                    ' PurchaseOrderId while the add dialog is open.
                    str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                    Dim cm As New SqlCommand(str, conn)
                    cm.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                    cm.ExecuteNonQuery()
                    frmPurchaseOrderAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from PurchaseOrder"
                    Dim cmd As New SqlDataAdapter(str, conn)
                    Dim dtbl As New DataTable
                    cmd.Fill(dtbl)
                    ' The count is taken from PurchaseOrder, not PurchaseOrderId. For example,
                    ' with 4 orders saved a fifth may be added, and with 5 the message appears and
                    ' no number is issued.
                    If dtbl.Rows.Count >= 5 Then
                        MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                        frmTrial.ShowDialog()
                        frmActivate.ShowDialog()
                    Else
                        str = "Select * from PurchaseOrderId ORDER BY PurchaseOrderNo DESC"
                        Dim a1 As New SqlDataAdapter(str, conn)
                        Dim d1t As New DataTable
                        a1.Fill(d1t)
                        frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = Val(d1t.Rows(0)(0) + 1)
                        str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                        Dim c1m As New SqlCommand(str, conn)
                        c1m.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                        c1m.ExecuteNonQuery()
                        frmPurchaseOrderAdd.ShowDialog()
                        conn.Close()
                    End If

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        ' The Ctrl+N block above has no Exit Sub after its work, so this Ctrl+C test still runs.
        ' It only matches when C is pressed, so the two blocks never both act.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            Dim Ans As Boolean
            ' The prompt greets the user by the name shown on frmQuickLaunch and names this form
            ' by its caption.
            Ans = MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes
            If Ans Then
                Me.Close()
            End If
        End If

    End Sub
    ''' <summary>
    ''' The item table is filled before the order table, both into the typed dataset behind the
    ''' designer bindings. The lower split panel that shows line items starts hidden until a row is
    ''' clicked.
    ''' </summary>
    Private Sub frmPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PurchaseOrderItemTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseOrderItem)
        Me.PurchaseOrderTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseOrder)
        SplitContainer1.Panel2Collapsed = True
        ' Only the exact designation text "Administrator" on frmMain shows the delete button. Any
        ' other value, including an empty one, hides it.
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Value is reset to 0 and then raised to 10 on every tick, so the test always passes. The
    ''' first tick therefore expands Expando1 and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Same numbering and limit rules as the Ctrl+N path. At the record limit it shows only the
    ''' activation dialog.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from PurchaseOrderId"
            Dim a As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            a.Fill(dt)
            ' First-run case: the number 10001 is stored and the dialog is shown. Exit Sub then
            ' skips the SL.isRegistered branch, which would otherwise issue 10002 at once.
            If dt.Rows.Count = 0 Then
                frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = "10001"
                str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                Dim cm As New SqlCommand(str, conn)
                cm.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                cm.ExecuteNonQuery()
                frmPurchaseOrderAdd.ShowDialog()
                conn.Close()
                Exit Sub
            End If

            If SL.isRegistered Then
                str = "Select * from PurchaseOrderId ORDER BY PurchaseOrderNo DESC"
                Dim cmd As New SqlDataAdapter(str, conn)
                Dim dtbl As New DataTable
                cmd.Fill(dtbl)
                ' Val converts the incremented value to a number, and assigning it to Text stores
                ' it as a string. The parameter below is therefore sent as text.
                frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = Val(dtbl.Rows(0)(0) + 1)
                str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                Dim cm As New SqlCommand(str, conn)
                cm.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                cm.ExecuteNonQuery()
                frmPurchaseOrderAdd.ShowDialog()
                conn.Close()
            Else
                str = "Select * from PurchaseOrder"
                Dim cmd As New SqlDataAdapter(str, conn)
                Dim dtbl As New DataTable
                cmd.Fill(dtbl)
                ' Five or more saved orders blocks the add dialog, and the connection is left open
                ' on this path.
                If dtbl.Rows.Count >= 5 Then
                    MsgBox("You Cannot Enter More Than 5 Records in Trial", MsgBoxStyle.Critical)
                    frmActivate.ShowDialog()
                Else
                    str = "Select * from PurchaseOrderId ORDER BY PurchaseOrderNo DESC"
                    Dim a1 As New SqlDataAdapter(str, conn)
                    Dim d1t As New DataTable
                    a1.Fill(d1t)
                    frmPurchaseOrderAdd.txtPurchaseOrderNo.Text = Val(d1t.Rows(0)(0) + 1)
                    str = "Insert Into PurchaseOrderId Values (@PurchaseOrderNo)"
                    Dim c1m As New SqlCommand(str, conn)
                    c1m.Parameters.AddWithValue("@PurchaseOrderNo", frmPurchaseOrderAdd.txtPurchaseOrderNo.Text)
                    c1m.ExecuteNonQuery()
                    frmPurchaseOrderAdd.ShowDialog()
                    conn.Close()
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
    Private Sub dgrdItems_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads the items of the clicked order into the lower grid and reveals it. Column 0 of the
    ''' current row is taken as the order number. Any failure, such as no current row, is swallowed
    ''' without a message.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim rowindex As Integer
            rowindex = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim cmd As New SqlDataAdapter("Select * from PurchaseOrderItem where ItemOrderNo=@OrderNo", conn)
            ' Column 0 of the orders grid must hold the order number, because it is matched
            ' against ItemOrderNo.
            cmd.SelectCommand.Parameters.AddWithValue("@OrderNo", dgrdItems.Item(0, rowindex).Value)
            Dim dset As New DataSet
            cmd.Fill(dset, "PurchaseOrderItem")
            dgrdItems_Item.DataSource = dset.Tables(0)
            SplitContainer1.Panel2Collapsed = False
        Catch ex As Exception
        End Try
        ' Set outside the Try, so Flag becomes True even when the item query failed.
        Flag = True
    End Sub

    Private Sub dgrdItems_Item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-clicking the item grid hides the item panel again. The next order click shows it
    ''' again.
    ''' </summary>
    Private Sub dgrdItems_Item_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
        SplitContainer1.Panel2Collapsed = True
    End Sub

    ''' <summary>
    ''' Deletes the current order only after the user has clicked a row and the order has no rows in
    ''' PurchaseOrderItem. Items must be removed first, so an order row is never deleted while its
    ''' items remain.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim ro As Integer
                ro = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from PurchaseOrderItem Where ItemOrderNo=@OrderNo"
                Dim cd As New SqlDataAdapter(str, conn)
                cd.SelectCommand.Parameters.AddWithValue("@OrderNo", dgrdItems.Item(0, ro).Value)
                Dim dt As New DataTable
                cd.Fill(dt)
                ' Zero matching items is the only case that reaches the confirmation prompt. One
                ' or more items leads to the refusal message instead.
                If dt.Rows.Count = 0 Then
                    If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        str = "Delete  from PurchaseOrder Where OrderNo=@OrderNo"
                        Dim c As New SqlCommand(str, conn)
                        c.Parameters.AddWithValue("@OrderNo", dgrdItems.Item(0, ro).Value)
                        c.ExecuteNonQuery()
                        MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                        ' Refilling the typed dataset and rebinding to PurchaseOrderBindingSource
                        ' replaces any filtered search table that was bound. The full order list
                        ' shows again after a delete.
                        Me.PurchaseOrderTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseOrder)
                        dgrdItems.DataSource = PurchaseOrderBindingSource
                    Else
                        MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)

                    End If
                Else
                    MsgBox("You Cannot Delete This Record" & vbCr & "There Are Items Related To This Record!" & vbCr & "Please Delete Items First of This Record!", MsgBoxStyle.Critical)

                End If

            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the administrator edit form for "Administrator" and the plain edit form for "User".
    ''' Any other designation does nothing. Both forms are filled from grid columns 0 to 6 in order:
    ''' number, date, month, vendor number, vendor name, address and description. The column order
    ''' must match these positions.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        If frmMain.txtdesig.Text = "Administrator" Then
            Try
                Dim ro As Integer
                ro = dgrdItems.CurrentRow.Index
                frmPurchaseOrderEdit_Admin.txtPurchaseOrderNo.Text = dgrdItems.Item(0, ro).Value
                frmPurchaseOrderEdit_Admin.dtpDate.Text = dgrdItems.Item(1, ro).Value
                frmPurchaseOrderEdit_Admin.dtpMonth.Text = dgrdItems.Item(2, ro).Value
                frmPurchaseOrderEdit_Admin.txtVendorNo.Text = dgrdItems.Item(3, ro).Value
                frmPurchaseOrderEdit_Admin.txtVendorName.Text = dgrdItems.Item(4, ro).Value
                frmPurchaseOrderEdit_Admin.txtAddress.Text = dgrdItems.Item(5, ro).Value
                frmPurchaseOrderEdit_Admin.txtDescription.Text = dgrdItems.Item(6, ro).Value
                frmPurchaseOrderEdit_Admin.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        ElseIf frmMain.txtdesig.Text = "User" Then
            ' This branch copies the same seven columns into the plain edit form, so the two
            ' branches must be changed together if the grid columns change.
            Try
                Dim ro As Integer
                ro = dgrdItems.CurrentRow.Index
                frmPurchaseOrderEdit.txtPurchaseOrderNo.Text = dgrdItems.Item(0, ro).Value
                frmPurchaseOrderEdit.dtpDate.Text = dgrdItems.Item(1, ro).Value
                frmPurchaseOrderEdit.dtpMonth.Text = dgrdItems.Item(2, ro).Value
                frmPurchaseOrderEdit.txtVendorNo.Text = dgrdItems.Item(3, ro).Value
                frmPurchaseOrderEdit.txtVendorName.Text = dgrdItems.Item(4, ro).Value
                frmPurchaseOrderEdit.txtAddress.Text = dgrdItems.Item(5, ro).Value
                frmPurchaseOrderEdit.txtDescription.Text = dgrdItems.Item(6, ro).Value
                frmPurchaseOrderEdit.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke and binds a fresh DataTable to the orders grid. This replaces
    ''' the designer binding until a delete rebinds it. The typed text is wrapped in % on the
    ''' server, so empty text matches every row whose OrderNo is not null. Any % or _ typed by the
    ''' user also act as LIKE wildcards.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The search value stays a parameter, and the wildcards are added in SQL rather than
            ' in the string.
            Dim cmd As New SqlDataAdapter("Select * from PurchaseOrder where OrderNo LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtUSerName.Text)
            Dim dset As New DataSet
            cmd.Fill(dset, "PurchaseOrder")
            dgrdItems.DataSource = dset.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    ''' <summary>
    ''' Same per-keystroke search as the order-number box, filtering on VendorName instead.
    ''' </summary>
    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim cmd As New SqlDataAdapter("Select * from PurchaseOrder where VendorName LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtVendorName.Text)
            Dim dset As New DataSet
            cmd.Fill(dset, "PurchaseOrder")
            dgrdItems.DataSource = dset.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub

    ''' <summary>
    ''' Same per-keystroke search again, this time on Address. Each of the three search boxes
    ''' replaces the grid source independently of the others.
    ''' </summary>
    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim cmd As New SqlDataAdapter("Select * from PurchaseOrder where Address LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtAddress.Text)
            Dim dset As New DataSet
            cmd.Fill(dset, "PurchaseOrder")
            dgrdItems.DataSource = dset.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a dataset with three tables, named PurchaseOrder, PurchaseOrderItem and StoreInfo,
    ''' for the selected-order report. The names passed to Fill must match the tables the report
    ''' expects. The report is shown in the shared viewer form as an MDI child of frmMain.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim rowindex As Integer
                rowindex = dgrdItems.CurrentRow.Index
                Dim connstring As String = My.Settings.BriraVex14ConnectionString
                ' A local connection that shadows the field, so this handler neither reuses nor
                ' changes the shared connection's state.
                Dim conn As New SqlConnection(connstring)
                conn.Open()

                Dim sql As String
                sql = "SELECT * FROM PurchaseOrder Where OrderNo=@OrderNo"
                Dim da As New SqlDataAdapter(sql, conn)
                da.SelectCommand.Parameters.AddWithValue("@OrderNo", dgrdItems.Item(0, rowindex).Value)
                Dim ds As New DataSet
                da.Fill(ds, "PurchaseOrder")

                sql = "SELECT * FROM PurchaseOrderItem where ItemOrderNo= @OrderNo"
                da = New SqlDataAdapter(sql, conn)
                da.SelectCommand.Parameters.AddWithValue("@OrderNo", dgrdItems.Item(0, rowindex).Value)
                da.Fill(ds, "PurchaseOrderItem")

                ' The store header row is picked by matching StoreName to the company name shown
                ' on frmMain. If nothing matches, the report gets an empty StoreInfo table.
                sql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                da = New SqlDataAdapter(sql, conn)
                da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)

                da.Fill(ds, "StoreInfo")

                Dim objrptstu As New rptPurchaseOrderSelected
                ' The dataset is handed to the report before the viewer receives it as its source.
                objrptstu.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = objrptstu
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                conn.Close()
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Prints every purchase order with no row selection, so it does not depend on Flag. It loads
    ''' all of PurchaseOrder plus the matching StoreInfo row into one dataset for the all-orders
    ''' report.
    ''' </summary>
    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try

            Dim connstring As String = My.Settings.BriraVex14ConnectionString
            Dim conn As New SqlConnection(connstring)
            conn.Open()
            Dim sql As String
            sql = "SELECT * FROM PurchaseOrder"
            Dim da As New SqlDataAdapter(sql, conn)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseOrder")

            ' The same StoreName lookup as the selected-order print, so both reports show the same
            ' store header.
            sql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            da = New SqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)

            da.Fill(ds, "StoreInfo")

            Dim objrptstu As New rptPurchaseOrder
            objrptstu.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = objrptstu
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub
End Class
