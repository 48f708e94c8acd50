' A picker dialog for the sales invoice form. On load, and on each text change in one of four
' filter boxes, it queries Items joined to SubItems, keeps rows whose ExpiryDate is today or
' later, and binds the result to dgrdItems. Choosing a row, by double-click or by a grid click
' followed by btnSelect, copies cells by column position into frmSalesInvoiceAdd, shows stock and
' expiry messages, and closes this form. All queries share one SqlConnection field. Each handler
' opens it only when it is closed, and FormClosed closes it.
Imports System.Data.SqlClient
Public Class frmSalesInvoiceAddSelectItem
    ''' <summary>
    ''' Opened lazily by whichever handler runs first and then left open between queries.
    ''' </summary>
    Private conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Only ToolStripButton1_Click uses this, to hold its query text.
    ''' </summary>
    Private str As String


    Private Sub frmSalesInvoiceAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This is the only place the shared connection is closed.
        conn.Close()
    End Sub

    Private Sub frmSalesInvoiceAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the query below succeeds, its table replaces whatever the grid was bound to, so this
        ' fill does not decide what the grid shows.
        Me.ItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.Items)
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The date is sent as yyyy/MM/dd text and compared with ExpiryDate, so an item
            ' expiring today still appears (>=). SELECT * over the join returns both tables'
            ' columns followed by the QtyAvailable and SellPrice aliases.
            Dim da As New SqlDataAdapter("Select *,Qty QtyAvailable,SellingPrice SellPrice from Items join SubItems on Items.ItemNo=SubItems.ItemNo where ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            Dim DS As New DataSet
            da.Fill(DS, "Items")
            ' Each refresh builds a new DataSet, and the grid shows only its single table.
            dgrdItems.DataSource = DS.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' ItemNo is qualified because both joined tables have that column. The search text is
            ' a parameter wrapped in % on the server, so "12" matches any ItemNo containing 12. An
            ' empty box gives '%%', which lists every unexpired row, as on load.
            Dim da As New SqlDataAdapter("Select *,Qty QtyAvailable,SellingPrice SellPrice from Items join SubItems on Items.ItemNo=SubItems.ItemNo where Items.ItemNo LIKE '%' + @Search + '%' and ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)

            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub
    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Filters do not combine. Each box's handler replaces the grid with matches for that
            ' box alone and ignores the other boxes.
            Dim da As New SqlDataAdapter("Select *,Qty QtyAvailable,SellingPrice SellPrice from Items join SubItems on Items.ItemNo=SubItems.ItemNo where MedicineName LIKE '%' + @Search + '%' And ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemName.Text)

            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same pattern as the ItemNo filter, applied to the ItemTypes column.
            Dim da As New SqlDataAdapter("Select *,Qty QtyAvailable,SellingPrice SellPrice from Items join SubItems on Items.ItemNo=SubItems.ItemNo where ItemTypes LIKE '%' + @Search + '%' AND ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemType.Text)

            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub
    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same pattern on ManufacturerName, but errors here show a message box without the
            ' Critical style.
            Dim da As New SqlDataAdapter("Select *,Qty QtyAvailable,SellingPrice SellPrice from Items join SubItems on Items.ItemNo=SubItems.ItemNo where ManufacturerName LIKE '%' + @Search + '%' AND ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtManufacturer.Text)

            Dim DS As New DataSet
            da.Fill(DS, "Items")
            dgrdItems.DataSource = DS.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Set to True by any click on the grid. Nothing in this form sets it back to False, so after
    ''' one click btnSelect proceeds even if the grid is later reloaded.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    ''' <summary>
    ''' Mirrors btnSelect_Click but needs no earlier click. Any error leaves this form open and
    ''' shows its message.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim row As Integer
            ' CurrentRow is Nothing when the grid has no rows, so this line throws straight into
            ' the Catch.
            row = dgrdItems.CurrentRow.Index

            ' Cells are read by position (0 to 10) in the SELECT * column order. Adding or
            ' reordering columns in Items or SubItems changes which value lands in each box.
            frmSalesInvoiceAdd.txtItemNo.Text = dgrdItems.Item(0, row).Value
            frmSalesInvoiceAdd.txtMEdicineName.Text = dgrdItems.Item(3, row).Value
            frmSalesInvoiceAdd.txtBatchNo.Text = dgrdItems.Item(4, row).Value

            frmSalesInvoiceAdd.txtCP.Text = dgrdItems.Item(6, row).Value
            frmSalesInvoiceAdd.txtCostPrice.Text = dgrdItems.Item(7, row).Value


            frmSalesInvoiceAdd.txtQtyInStock.Text = dgrdItems.Item(8, row).Value

            frmSalesInvoiceAdd.txtExpiryDate.Text = dgrdItems.Item(9, row).Value
            frmSalesInvoiceAdd.txtMfgName.Text = dgrdItems.Item(2, row).Value

            ' Both dates are parsed from text. diff.Days counts whole days and truncates, so an
            ' expiry 36 hours after the invoice date gives 1. The result is negative if dtpDate is
            ' later than the expiry.
            Dim date1 As Date = frmSalesInvoiceAdd.txtExpiryDate.Text
            Dim date2 As Date = frmSalesInvoiceAdd.dtpDate.Text
            Dim diff As TimeSpan = date1.Subtract(date2)
            Dim days As Integer = diff.Days

            ' The text is compared with 5 as a number. A stock of 5 shows the re-order warning and
            ' 6 does not, and non-numeric text throws into the Catch.
            If frmSalesInvoiceAdd.txtQtyInStock.Text <= 5 Then

                MsgBox("Stock Re-Order Level. Item In Stock : " & dgrdItems.Item(8, row).Value & "")

            End If
            MsgBox("This Medicine Will Expire in " & days & " Days" & vbCr & "Qty In Stock: " & dgrdItems.Item(8, row).Value & "", MsgBoxStyle.Information)

            ' This is assigned after the message boxes, so an exception earlier leaves this box
            ' unchanged while the fields above are already filled.
            frmSalesInvoiceAdd.txtStockValue.Text = dgrdItems.Item(10, row).Value

            ' Focus is moved to the invoice form's quantity box before this dialog closes.
            frmSalesInvoiceAdd.txtPurchaseQty.Select()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' The body below copies the same cells in the same order as the double-click handler.
        If Flag = True Then
            Try
                Dim row As Integer
                row = dgrdItems.CurrentRow.Index

                frmSalesInvoiceAdd.txtItemNo.Text = dgrdItems.Item(0, row).Value
                frmSalesInvoiceAdd.txtMEdicineName.Text = dgrdItems.Item(3, row).Value
                frmSalesInvoiceAdd.txtBatchNo.Text = dgrdItems.Item(4, row).Value

                frmSalesInvoiceAdd.txtCP.Text = dgrdItems.Item(6, row).Value
                frmSalesInvoiceAdd.txtCostPrice.Text = dgrdItems.Item(7, row).Value


                frmSalesInvoiceAdd.txtQtyInStock.Text = dgrdItems.Item(8, row).Value

                frmSalesInvoiceAdd.txtExpiryDate.Text = dgrdItems.Item(9, row).Value
                frmSalesInvoiceAdd.txtMfgName.Text = dgrdItems.Item(2, row).Value

                Dim date1 As Date = frmSalesInvoiceAdd.txtExpiryDate.Text
                Dim date2 As Date = frmSalesInvoiceAdd.dtpDate.Text
                Dim diff As TimeSpan = date1.Subtract(date2)
                Dim days As Integer = diff.Days

                If frmSalesInvoiceAdd.txtQtyInStock.Text <= 5 Then

                    MsgBox("Stock Re-Order Level. Item In Stock : " & dgrdItems.Item(8, row).Value & "")

                End If
                MsgBox("This Medicine Will Expire in " & days & " Days" & vbCr & "Qty In Stock: " & dgrdItems.Item(8, row).Value & "", MsgBoxStyle.Information)

                frmSalesInvoiceAdd.txtStockValue.Text = dgrdItems.Item(10, row).Value

                frmSalesInvoiceAdd.txtPurchaseQty.Select()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


        Else
            ' Reached when the grid has not been clicked since this form was created.
            MsgBox("Please Select Record First!", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt includes the user name from frmQuickLaunch's label and this form's caption.
        ' Answering Yes closes the form, which runs FormClosed.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)

            ' When SL.isRegistered is True, the add-item dialog opens with no row limit.
            If SL.isRegistered = True Then
                frmItemsInStockAdd.ShowDialog()
            Else

                str = "Select * from Items"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' Every row in Items is counted. With 5 rows the dialog still opens, allowing a
                ' sixth item. With 6 or more, the message is shown and frmActivate opens instead.
                If dt1.Rows.Count >= 6 Then
                    MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                    frmActivate.ShowDialog()
                Else
                    ' ShowDialog blocks until that form closes. The grid is not reloaded
                    ' afterwards, so a newly added item appears only after a filter box changes or
                    ' this form is reopened.
                    frmItemsInStockAdd.ShowDialog()
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
