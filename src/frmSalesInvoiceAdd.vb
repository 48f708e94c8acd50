' Runs a point-of-sale screen that builds one sales invoice line by line against batch stock, then
' saves it, posts it to the ledger and prints it. Entering an item number lists its unexpired
' batches. Double-clicking a batch fills the entry boxes, and Enter in the quantity box takes
' stock off that batch in SubItems, writes a SalesItem row and adds a grid row. The subtotal, the
' two taxes, the discount and the grand total live in text boxes that recompute each other through
' TextChanged handlers. Saving is reachable from the Save button, Ctrl+S, or Enter in the
' received-amount box. It inserts the Sales header, appends an AccountRegister voucher, refreshes
' the sales list form and prints the invoice report.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Net.Dns
Imports System.Net.IPAddress
Imports System.Net.Mail
Imports System.IO.StringReader
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class frmSalesInvoiceAdd
    ''' <summary>
    ''' Shared by the handlers that touch the database, except the report blocks, which open their
    ''' own connection. Handlers test State before calling Open, so the connection can be reused
    ''' whether or not an earlier handler left it open.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch buffer for the SQL text of whichever command is being built. Each handler assigns it
    ''' before use, so its value carries no meaning between calls.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Double

    ''' <summary>
    ''' Blanks every TextBox and ComboBox that is a direct child of the form. Me.Controls does not
    ''' descend into panels or group boxes, so boxes nested there keep their text. On Error Resume
    ''' Next lets a failing assignment be skipped without stopping the loop.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim f As Object
        For Each f In Me.Controls
            If TypeOf f Is TextBox Or TypeOf f Is ComboBox Then
                f.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the customer picker as a modal dialog, so this handler does not continue until the
    ''' picker is closed.
    ''' </summary>
    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        frmSalesInvoiceAddSelectCustomer.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click

    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the item picker modally. The inline batch grid filled by txtItemNo_KeyPress is the
    ''' other way to choose an item.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmSalesInvoiceAddSelectItem.ShowDialog()
    End Sub
    ''' <summary>
    ''' Enter in the quantity box commits the current entry as an invoice line. It writes the
    ''' reduced batch quantity and stock value to SubItems, inserts the SalesItem row under the
    ''' current invoice number, appends a grid row and rebuilds the totals. Stock and line rows are
    ''' therefore written as each line is added; only the save paths write the Sales header.
    ''' </summary>
    Private Sub txtPurchaseQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseQty.KeyPress
        ' Asc of the Enter key's character is 13, the value of Keys.Return, so only Enter passes
        ' this test.
        If Asc(e.KeyChar) = Keys.Return Then
            Try

                ' The checks run in order. The first failure shows its message and leaves before
                ' anything touches the database or the grid.
                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtPurchaseQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtPurchaseQty.Text <= "0" Then
                    MsgBox("Sale Qty Cannot Be Zero Or Less Than Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtVendorName.Text = "" Then
                    MsgBox("Select Customer First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Try
                    ' Worked example: 50 in stock and a sale of 5 leave 45. With txtCP at 2 the
                    ' remaining stock is valued at 90, and with txtCostPrice at 3 the line amount
                    ' is 15. The string products convert both texts to numbers, so an empty price
                    ' throws, and the empty Catch keeps what the boxes already held from
                    ' txtPurchaseQty_TextChanged.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
                    txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
                Catch ex As Exception

                End Try

                'Updating SubItem table
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The batch row is matched on both ItemNo and BatchNo, so only the batch picked in
                ' dgrdSelectSubItem changes. Qty receives the absolute remaining amount, not a
                ' difference.
                str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"

                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                ' ExecuteReader leaves a data reader open on conn. The Close that follows releases
                ' it before the next command reuses the same connection.
                cmd.ExecuteReader()
                conn.Close()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' SalesItem is filled by position with eight values. The invoice number in
                ' txtPurchaseInvoiceNo is the key later used to delete lines in btnRemove_Click
                ' and to load them for the printed report.
                str = "Insert into SalesItem values(@SalesNo,@ItemNo,@MfgName,@MedicineName,@BatchNo,@Qty,@Price,@Amount)"

                Dim cmd3 As New SqlCommand(str, conn)
                cmd3.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                cmd3.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd3.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                cmd3.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd3.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd3.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                cmd3.Parameters.AddWithValue("@Price", txtCostPrice.Text)
                cmd3.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                cmd3.ExecuteNonQuery()

                ' conn is left open after this insert, so the next handler finds it open and skips
                ' its Open. The grid row mirrors the stored line: columns 0 to 5 hold item number,
                ' name, batch, quantity, price and amount, the order dgrdItems_Click reads back.
                Dim s As Integer
                s = dgrdItems.Rows.Add()
                dgrdItems.Item(0, s).Value = txtItemNo.Text
                dgrdItems.Item(1, s).Value = txtMEdicineName.Text
                dgrdItems.Item(2, s).Value = txtBatchNo.Text
                dgrdItems.Item(3, s).Value = txtPurchaseQty.Text
                dgrdItems.Item(4, s).Value = txtCostPrice.Text
                dgrdItems.Item(5, s).Value = txtItemAmount.Text


                lblTax.TextAlign = ContentAlignment.MiddleRight
                ' The subtotal grows by the line amount before the taxes are recomputed from it. A
                ' subtotal of 100 plus a line of 15 gives 115. At a 5 percent rate the tax is
                ' 5.75, and with no additional tax or discount the total is 120.75.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' Each tax assignment raises that box's TextChanged handler, which rebuilds the
                ' total from a half-updated set of figures. The explicit total two lines down runs
                ' last and gives the final value.
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)
                ' Clearing the entry boxes readies the form for the next item. Emptying
                ' txtQtyInStock before txtPurchaseQty means the quantity handler then compares 0
                ' with 0 and shows no low-stock message. The batch, txtCP and stock value boxes
                ' are not cleared here.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
                txtMfgName.Clear()

            Catch ex As Exception
                ' Any database or conversion failure after the checks lands here. Steps that
                ' already ran, such as the SubItems update, stay in the database.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Runs on every change to the quantity box, including the Clear calls made by other handlers.
    ''' A quantity above the batch stock is refused at once. With 10 in stock, typing 1 then 2
    ''' passes at 1, but at 12 it shows the message and empties the box, which raises this handler
    ''' again with 0.
    ''' </summary>
    Private Sub txtPurchaseQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPurchaseQty.TextChanged
        Try

            If Val(txtPurchaseQty.Text) > Val(txtQtyInStock.Text) Then
                MsgBox("Sale Qty Cannot Be More Than Current Stock Level", MsgBoxStyle.Critical, "Low Stock Level")
                txtPurchaseQty.Clear()
                Exit Sub

            Else
                ' Otherwise the remaining quantity, stock value and line amount are previewed
                ' live. They are then ready when Enter commits the line or Add reads them.
                txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
                txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This button is created with Visible = False, so users reach this handler only if it is
    ''' shown. It updates the batch in SubItems and recomputes both taxes from the rates.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text <= "0" Then
                MsgBox("Sale Qty Cannot Be Zero Or Less Than Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtVendorName.Text = "" Then
                MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Unlike the Enter path, this one asks for confirmation and does not recompute the
            ' remaining quantity or stock value. It stores whatever txtPurchaseQty_TextChanged
            ' last wrote into txtQtyLeft and txtStockValue.
            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"

                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteReader()
                conn.Close()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Insert into SalesItem values(@SalesNo,@ItemNo,@MfgName,@MedicineName,@BatchNo,@Qty,@Price,@Amount)"

                Dim cmd3 As New SqlCommand(str, conn)
                cmd3.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                cmd3.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd3.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                cmd3.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd3.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd3.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                cmd3.Parameters.AddWithValue("@Price", txtCostPrice.Text)
                cmd3.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                cmd3.ExecuteNonQuery()

                Dim s As Integer
                ' This path fills five cells: item number and name, then quantity in column 2,
                ' price in column 3 and amount in column 4.
                s = dgrdItems.Rows.Add()
                dgrdItems.Item(0, s).Value = txtItemNo.Text
                dgrdItems.Item(1, s).Value = txtMEdicineName.Text
                dgrdItems.Item(2, s).Value = txtPurchaseQty.Text
                dgrdItems.Item(3, s).Value = txtCostPrice.Text
                dgrdItems.Item(4, s).Value = txtItemAmount.Text


                lblTax.TextAlign = ContentAlignment.MiddleRight
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)

                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
                txtMfgName.Clear()
            Else
                ' Declining only clears the entry boxes; nothing has been written to the database
                ' at this point.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
                txtMfgName.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Form-level shortcuts: Ctrl+S runs the save, post and print sequence, and Ctrl+C asks before
    ''' closing. Both compare Modifiers with Control alone, so Ctrl+Shift+S does not match.
    ''' </summary>
    Private Sub frmSalesInvoiceAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try

                ' A customer is required. An empty discount and empty tax rates default to 0, so
                ' the stored discount and later arithmetic see a number rather than an empty
                ' string. A received amount is also required before the confirmation.
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                    Exit Sub
                ElseIf txtDiscount.Text = "" Then
                    txtDiscount.Text = "0"
                End If
                If txtTaxRate.Text = "" Then
                    txtTaxRate.Text = 0
                End If
                If txtAdditionalTaxRate.Text = "" Then
                    txtAdditionalTaxRate.Text = 0
                End If

                If txtAmountReceived.Text = "" Then
                    MsgBox("Enter Received Amount First", MsgBoxStyle.Critical)
                    txtAmountReceived.Select()
                    Exit Sub
                End If


                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' The Sales header is inserted by position, and the literal '--' fills the
                    ' column between the address and the amount. All amounts go in as the text of
                    ' their boxes.
                    str = "Insert Into Sales Values (@SalesNo,@SalesDate,@SalesMonth,@CustomerNo,@CustomerName,@Address,'--',@Amount,@Tax,@AdditionalTax,@Discount,@TotalAmount,@AmountReceived,@ChangeReturn)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@SalesDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@SalesMonth", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@AmountReceived", txtAmountReceived.Text)
                    cmd.Parameters.AddWithValue("@ChangeReturn", txtChangeReturn.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()


                    ' The connection is closed and reopened between the header and the ledger
                    ' entry. The two writes are separate commands with no transaction joining
                    ' them.
                    conn.Close()
                    '=================================Account Register==============
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    Dim da As SqlDataAdapter

                    Dim dt As DataTable

                    ' The whole ledger is read here only to test whether it is empty. An empty
                    ' AccountRegister starts at voucher 100001 with an opening balance of 0.
                    str = "Select * from AccountRegister"
                    da = New SqlDataAdapter(str, conn)

                    dt = New DataTable
                    da.Fill(dt)
                    If dt.Rows.Count = 0 Then
                        txtVoucherNo.Text = "100001"
                        txtOpeningBalance.Text = "0"

                    Else
                        ' Otherwise the row with the highest VoucherNo supplies both values. Its
                        ' number plus one becomes the new voucher number. Its column 10, where the
                        ' insert below writes ClosingBalance, becomes the opening balance, so each
                        ' voucher carries on from the last.
                        str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                        Dim daLast As SqlDataAdapter
                        daLast = New SqlDataAdapter(str, conn)
                        Dim dtLast As DataTable
                        dtLast = New DataTable
                        daLast.Fill(dtLast)
                        ' Example: if the last voucher was 100007 with a closing balance of 5000,
                        ' the new voucher is 100008 with an opening balance of 5000.
                        txtVoucherNo.Text = Val(dtLast.Rows(0).Item(0) + 1)
                        txtOpeningBalance.Text = dtLast.Rows(0).Item(10)

                    End If

                    ' '10002' and 'Sales' are fixed for every sale voucher. The sale total goes in
                    ' the column after the opening balance, with '0' in the one after that.
                    str = "Insert Into AccountRegister Values (@VoucherNo,@VoucherDate,@VoucherMonth,@VoucherYear,'10002','Sales',@Description,@OpeningBalance,@TotalAmount,'0',@ClosingBalance,'--')"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                    ' The voucher dates are built from the clock, not from dtpDate: yyyy/MM/dd,
                    ' the year with the full month name, and the year alone.
                    cmd1.Parameters.AddWithValue("@VoucherDate", Format(Now, "yyyy/MM/dd"))
                    cmd1.Parameters.AddWithValue("@VoucherMonth", Format(Now, "yyyy/MMMM"))
                    cmd1.Parameters.AddWithValue("@VoucherYear", Format(Now, "yyyy"))
                    cmd1.Parameters.AddWithValue("@Description", "Customer Payment From " & txtVendorName.Text & " Sales Invoice No: " & txtPurchaseInvoiceNo.Text)
                    cmd1.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                    cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    ' The closing balance is the opening balance plus this sale's total: 5000 plus
                    ' 120.75 gives 5120.75, passed as text.
                    cmd1.Parameters.AddWithValue("@ClosingBalance", CStr(Val(txtOpeningBalance.Text) + Val(txtTotalAmount.Text)))
                    cmd1.ExecuteNonQuery()

                    conn.Close()


                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Reloading the Sales table on frmSalesInvoice makes the new header appear on
                    ' that form without reopening it.
                    frmSalesInvoice.SalesTableAdapter.Fill(frmSalesInvoice.PharmacyPro12DataSet.Sales)


                    conn.Close()
                    ' The item grid is emptied once the records are saved. The printed invoice
                    ' reads its lines from SalesItem, not from this grid.
                    dgrdItems.Rows.Clear()

                    ' Printing has its own connection and its own Try, so a report failure shows a
                    ' message while the sale and ledger rows stay saved.
                    Try

                        Dim connString As String = My.Settings.BriraVex14ConnectionString
                        Dim connection As New SqlConnection(connString)
                        connection.Open()

                        Dim queryBK As String
                        Dim daBK As SqlDataAdapter
                        Dim ds As DataSet
                        Dim daP As SqlDataAdapter

                        ' Three result sets go into one DataSet under the names Sales, SalesItem
                        ' and StoreInfo. They are filtered to this invoice number or to the
                        ' current store name, and the set becomes the report's data source.
                        queryBK = "SELECT * FROM Sales Where SalesNo=@SalesNo"

                        daBK = New SqlDataAdapter(queryBK, connection)
                        daBK.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                        ds = New DataSet()

                        daBK.Fill(ds, "Sales")


                        queryBK = "SELECT * FROM SalesItem where ItemSalesNo= @ItemSalesNo"
                        da = New SqlDataAdapter(queryBK, connection)
                        da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
                        da.Fill(ds, "SalesItem")

                        queryBK = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                        daP = New SqlDataAdapter(queryBK, connection)
                        daP.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                        daP.Fill(ds, "StoreInfo")


                        Dim report As New rptSalesInvoiceSelected
                        report.SetDataSource(ds)
                        CrystalReportViewer1.ReportSource = report

                        ' The viewer is hidden at load. This path shows it before printing.
                        CrystalReportViewer1.Show()

                        CrystalReportViewer1.PrintReport()
                        connection.Close()
                        ' Save is disabled only once PrintReport returns without error.
                        ' btnClose_Click turns it back on.
                        btnSave.Enabled = False



                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)

                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try
        End If

        ' Ctrl+C asks, addressing the user by name, before closing the form. Answering No leaves
        ' everything as it was.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                Me.Close()
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides the report viewer, preloads a default walk-in customer and reads both tax rates from
    ''' columns 10 and 12 of the current store's StoreInfo row. Fill opens and closes conn by
    ''' itself. The customer defaults are set before the rates. If no row matches, Rows(0) throws
    ''' and the message appears, leaving the customer boxes filled and the rates empty.
    ''' </summary>
    Private Sub frmSalesInvoiceAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CrystalReportViewer1.Visible = False
            str = "Select * from StoreInfo Where StoreName=@StoreName"
            Dim daTaxAmount As SqlDataAdapter
            daTaxAmount = New SqlDataAdapter(str, conn)
            daTaxAmount.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)

            Dim dtTaxAmount As DataTable
            dtTaxAmount = New DataTable
            daTaxAmount.Fill(dtTaxAmount)

            txtVendorNo.Text = "10001"

            txtVendorName.Text = "Cash"

            txtAddress.Text = "--"
            txtTaxRate.Text = dtTaxAmount.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dtTaxAmount.Rows(0).Item(12)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses one line chosen in dgrdItems. dgrdItems_Click must run first to load the line and
    ''' its current batch stock into the entry boxes. This handler raises the batch stock by the
    ''' line quantity, deletes the SalesItem rows, removes the current grid row, and rebuilds the
    ''' subtotal, taxes, total and change.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try

            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtVendorName.Text = "" Then
                MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Remove Items ? " & vbCr & "You Cannot Restore the Items Once You Remove", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                'Updating SubItem table
                Try
                    ' Stock goes back up: with 45 left in the batch and a line of 5, the batch
                    ' returns to 50, valued at 100 when txtCP is 2. The line amount is recomputed
                    ' from the line's quantity and price, so the subtotal below drops by the same
                    ' figure.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtPurchaseQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
                    txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
                Catch ex As Exception

                End Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"

                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteReader()
                conn.Close()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The delete matches only the invoice number and the item number, so every line of
                ' that item in this invoice is deleted, whatever its batch.
                str = "Delete From SalesItem Where ItemSalesNo=@ItemSalesNo And ItemNo=@ItemNo"

                Dim cmd3 As New SqlCommand(str, conn)
                cmd3.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
                cmd3.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd3.ExecuteNonQuery()

                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                ' A subtotal of 115 less a line of 15 gives 100, and the taxes and total are
                ' rebuilt from it. Unlike the add paths, this path also refreshes the change to
                ' return.
                txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)
                txtChangeReturn.Text = Val(txtAmountReceived.Text) - Val(txtTotalAmount.Text)

                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            Else
                ' Declining clears the entry boxes and leaves the stock, SalesItem and grid
                ' untouched.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads the clicked invoice line back into the entry boxes for Remove. Name, batch, quantity,
    ''' price and amount come from grid columns 1 to 5, and the current stock is read fresh from
    ''' SubItems. Any failure, such as a click with no current row, is swallowed, and Remove is then
    ''' not enabled.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim a As Integer
            a = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, a).Value
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The lookup is by ItemNo and the line's batch. With no rows, Rows(0) throws, the
                ' inner catch swallows it, and the stock boxes keep their old values.
                str = "Select Qty, CostPrice From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"

                Dim daQty As SqlDataAdapter
                daQty = New SqlDataAdapter(str, conn)
                daQty.SelectCommand.Parameters.AddWithValue("@ItemNo", CStr(dgrdItems.Item(0, a).Value))
                daQty.SelectCommand.Parameters.AddWithValue("@BatchNo", CStr(dgrdItems.Item(2, a).Value))

                Dim dtQty As DataTable
                dtQty = New DataTable
                daQty.Fill(dtQty)
                ' Qty fills txtQtyInStock, and CostPrice fills txtCP, the price btnRemove_Click
                ' uses to value the restored stock.
                txtQtyInStock.Text = dtQty.Rows(0).Item(0)
                txtCP.Text = dtQty.Rows(0).Item(1)

            Catch ex As Exception

            End Try


            txtMEdicineName.Text = dgrdItems.Item(1, a).Value
            txtBatchNo.Text = dgrdItems.Item(2, a).Value
            txtPurchaseQty.Text = dgrdItems.Item(3, a).Value
            txtCostPrice.Text = dgrdItems.Item(4, a).Value
            txtItemAmount.Text = dgrdItems.Item(5, a).Value

            ' Remove is enabled only once a line has been loaded this far.
            btnRemove.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same checks and save, post and print sequence as Ctrl+S, but prints without showing
    ''' the viewer first.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                Exit Sub
            ElseIf txtDiscount.Text = "" Then
                txtDiscount.Text = "0"
            End If
            If txtTaxRate.Text = "" Then
                txtTaxRate.Text = 0
            End If
            If txtAdditionalTaxRate.Text = "" Then
                txtAdditionalTaxRate.Text = 0
            End If

            If txtAmountReceived.Text = "" Then
                MsgBox("Enter Received Amount First", MsgBoxStyle.Critical)
                txtAmountReceived.Select()
                Exit Sub
            End If


            ' Declining the confirmation leaves the database untouched and keeps the grid and
            ' totals for further editing.
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                str = "Insert Into Sales Values (@SalesNo,@SalesDate,@SalesMonth,@CustomerNo,@CustomerName,@Address,'--',@Amount,@Tax,@AdditionalTax,@Discount,@TotalAmount,@AmountReceived,@ChangeReturn)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@SalesDate", dtpDate.Text)
                cmd.Parameters.AddWithValue("@SalesMonth", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@AmountReceived", txtAmountReceived.Text)
                cmd.Parameters.AddWithValue("@ChangeReturn", txtChangeReturn.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()


                conn.Close()
                '=================================Account Register==============
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                Dim da As SqlDataAdapter

                Dim dt As DataTable

                str = "Select * from AccountRegister"
                da = New SqlDataAdapter(str, conn)

                dt = New DataTable
                da.Fill(dt)
                ' For the very first sale, the voucher is 100001 with an opening balance of 0, so
                ' the closing balance equals the sale total.
                If dt.Rows.Count = 0 Then
                    txtVoucherNo.Text = "100001"
                    txtOpeningBalance.Text = "0"

                Else
                    str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                    Dim daLast As SqlDataAdapter
                    daLast = New SqlDataAdapter(str, conn)
                    Dim dtLast As DataTable
                    dtLast = New DataTable
                    daLast.Fill(dtLast)
                    ' The highest voucher comes first in descending order, so only row 0 of the
                    ' second query is used.
                    txtVoucherNo.Text = Val(dtLast.Rows(0).Item(0) + 1)
                    txtOpeningBalance.Text = dtLast.Rows(0).Item(10)

                End If

                str = "Insert Into AccountRegister Values (@VoucherNo,@VoucherDate,@VoucherMonth,@VoucherYear,'10002','Sales',@Description,@OpeningBalance,@TotalAmount,'0',@ClosingBalance,'--')"
                Dim cmd1 As New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                cmd1.Parameters.AddWithValue("@VoucherDate", Format(Now, "yyyy/MM/dd"))
                cmd1.Parameters.AddWithValue("@VoucherMonth", Format(Now, "yyyy/MMMM"))
                cmd1.Parameters.AddWithValue("@VoucherYear", Format(Now, "yyyy"))
                cmd1.Parameters.AddWithValue("@Description", "Customer Payment From " & txtVendorName.Text & " Sales Invoice No: " & txtPurchaseInvoiceNo.Text)
                cmd1.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                ' With an opening balance of 0 and a total of 120.75, the closing balance stored
                ' is 120.75.
                cmd1.Parameters.AddWithValue("@ClosingBalance", CStr(Val(txtOpeningBalance.Text) + Val(txtTotalAmount.Text)))
                cmd1.ExecuteNonQuery()

                conn.Close()


                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' The sales list on frmSalesInvoice is refilled so the new invoice appears there.
                frmSalesInvoice.SalesTableAdapter.Fill(frmSalesInvoice.PharmacyPro12DataSet.Sales)


                conn.Close()
                dgrdItems.Rows.Clear()

                ' The report reads the saved rows back from the database through a connection of
                ' its own.
                Try

                    Dim connString As String = My.Settings.BriraVex14ConnectionString
                    Dim connection As New SqlConnection(connString)
                    connection.Open()

                    Dim queryBK As String
                    Dim daBK As SqlDataAdapter
                    Dim ds As DataSet
                    Dim daP As SqlDataAdapter

                    queryBK = "SELECT * FROM Sales Where SalesNo=@SalesNo"

                    daBK = New SqlDataAdapter(queryBK, connection)
                    daBK.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    ds = New DataSet()

                    daBK.Fill(ds, "Sales")


                    queryBK = "SELECT * FROM SalesItem where ItemSalesNo= @ItemSalesNo"
                    da = New SqlDataAdapter(queryBK, connection)
                    da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
                    da.Fill(ds, "SalesItem")

                    queryBK = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                    daP = New SqlDataAdapter(queryBK, connection)
                    daP.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                    daP.Fill(ds, "StoreInfo")


                    Dim report As New rptSalesInvoiceSelected
                    report.SetDataSource(ds)
                    CrystalReportViewer1.ReportSource = report
                    ' This path prints while the viewer may still be hidden from load.
                    CrystalReportViewer1.PrintReport()
                    connection.Close()
                    btnSave.Enabled = False



                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub

    ''' <summary>
    ''' Asks, addressing the user by name, before closing. Clearing the boxes and re-enabling Save
    ''' still run after Close within this handler.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

            Me.Close()
            clearAllFields()
            btnSave.Enabled = True
        Else

        End If

    End Sub


    ''' <summary>
    ''' Enter looks the item number up in Items and takes the manufacturer from column 2. It then
    ''' lists that item's SubItems batches in dgrdSelectSubItem for picking. An unknown number
    ''' clears the box after the message, and the batch query still runs with the emptied text.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then

            Dim da As SqlDataAdapter
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items where ItemNo= @ItemNo"
            da = New SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)

            Dim dt As DataTable
            dt = New DataTable
            da.Fill(dt)


            If dt.Rows.Count = 0 Then
                MsgBox("No Item Item Exist With This Item No. Or Item Expired!", MsgBoxStyle.Critical)
                txtItemNo.Clear()
            Else
                txtMfgName.Text = dt.Rows(0).Item(2)

            End If

            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Only batches whose ExpiryDate is today or later and whose Qty is not negative
                ' are listed.
                Dim da1 As New SqlDataAdapter("Select * from SubItems where ItemNo=@ItemNo and ExpiryDate >= @ExpiryDate AND Qty >=(0)", conn)
                da1.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                ' Today's date is passed as yyyy/MM/dd text, and the database compares it with
                ' ExpiryDate.
                da1.SelectCommand.Parameters.AddWithValue("@ExpiryDate", Format(Now, "yyyy/MM/dd"))
                Dim ds1 As New DataSet
                da1.Fill(ds1, "SubItems")
                ' The grid binds to the first table of the DataSet and is shown.
                ' dgrdSelectSubItem_DoubleClick hides it again after a pick.
                dgrdSelectSubItem.DataSource = ds1.Tables(0)
                dgrdSelectSubItem.Visible = True

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' For example, 124 + 6.2 + 0 − 10 = 120.2.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged


        Try
            ' Val reads only the leading number of each text and gives 0 for an empty box, so a
            ' blank discount counts as none.
            txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub txtCostPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged

    End Sub

    ''' <summary>
    ''' Enter in the received-amount box runs the save, post and print sequence a third time. This
    ''' path defaults the discount but not the tax rates, and shows the viewer before printing.
    ''' </summary>
    Private Sub txtAmountReceived_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmountReceived.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try

                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                ElseIf txtDiscount.Text = "" Then
                    txtDiscount.Text = "0"
                End If

                ' The received amount is checked again here, so pressing Enter on an empty box
                ' only shows the message and reselects it.
                If txtAmountReceived.Text = "" Then
                    MsgBox("Enter Received Amount First", MsgBoxStyle.Critical)
                    txtAmountReceived.Select()
                    Exit Sub
                End If


                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    str = "Insert Into Sales Values (@SalesNo,@SalesDate,@SalesMonth,@CustomerNo,@CustomerName,@Address,'--',@Amount,@Tax,@AdditionalTax,@Discount,@TotalAmount,@AmountReceived,@ChangeReturn)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@SalesDate", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@SalesMonth", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@AmountReceived", txtAmountReceived.Text)
                    cmd.Parameters.AddWithValue("@ChangeReturn", txtChangeReturn.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()


                    conn.Close()
                    '=================================Account Register==============
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    Dim da As SqlDataAdapter

                    Dim dt As DataTable

                    str = "Select * from AccountRegister"
                    da = New SqlDataAdapter(str, conn)

                    dt = New DataTable
                    da.Fill(dt)
                    ' As in the other save paths, the full ledger is read only to test whether it
                    ' is empty before the ordered query picks the latest voucher.
                    If dt.Rows.Count = 0 Then
                        txtVoucherNo.Text = "100001"
                        txtOpeningBalance.Text = "0"

                    Else
                        str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                        Dim daLast As SqlDataAdapter
                        daLast = New SqlDataAdapter(str, conn)
                        Dim dtLast As DataTable
                        dtLast = New DataTable
                        daLast.Fill(dtLast)
                        txtVoucherNo.Text = Val(dtLast.Rows(0).Item(0) + 1)
                        txtOpeningBalance.Text = dtLast.Rows(0).Item(10)

                    End If

                    str = "Insert Into AccountRegister Values (@VoucherNo,@VoucherDate,@VoucherMonth,@VoucherYear,'10002','Sales',@Description,@OpeningBalance,@TotalAmount,'0',@ClosingBalance,'--')"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                    cmd1.Parameters.AddWithValue("@VoucherDate", Format(Now, "yyyy/MM/dd"))
                    cmd1.Parameters.AddWithValue("@VoucherMonth", Format(Now, "yyyy/MMMM"))
                    cmd1.Parameters.AddWithValue("@VoucherYear", Format(Now, "yyyy"))
                    cmd1.Parameters.AddWithValue("@Description", "Customer Payment From " & txtVendorName.Text & " Sales Invoice No: " & txtPurchaseInvoiceNo.Text)
                    cmd1.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                    cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    ' Closing balance is the opening balance plus the total, so the ledger balance
                    ' grows by each sale's total.
                    cmd1.Parameters.AddWithValue("@ClosingBalance", CStr(Val(txtOpeningBalance.Text) + Val(txtTotalAmount.Text)))
                    cmd1.ExecuteNonQuery()

                    conn.Close()

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    frmSalesInvoice.SalesTableAdapter.Fill(frmSalesInvoice.PharmacyPro12DataSet.Sales)
                    conn.Close()
                    ' The grid is cleared before printing, so a print failure still leaves it
                    ' empty.
                    dgrdItems.Rows.Clear()

                    Try

                        Dim connString As String = My.Settings.BriraVex14ConnectionString
                        Dim connection As New SqlConnection(connString)
                        connection.Open()

                        Dim queryBK As String
                        Dim daBK As SqlDataAdapter
                        Dim ds As DataSet
                        Dim daP As SqlDataAdapter

                        queryBK = "SELECT * FROM Sales Where SalesNo=@SalesNo"

                        daBK = New SqlDataAdapter(queryBK, connection)
                        daBK.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                        ds = New DataSet()

                        daBK.Fill(ds, "Sales")


                        queryBK = "SELECT * FROM SalesItem where ItemSalesNo= @ItemSalesNo"
                        da = New SqlDataAdapter(queryBK, connection)
                        da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
                        da.Fill(ds, "SalesItem")

                        queryBK = "SELECT * FROM StoreInfo where StoreName= @StoreName"

                        daP = New SqlDataAdapter(queryBK, connection)
                        daP.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                        daP.Fill(ds, "StoreInfo")


                        Dim report As New rptSalesInvoiceSelected
                        report.SetDataSource(ds)
                        CrystalReportViewer1.ReportSource = report
                        CrystalReportViewer1.Show()
                        CrystalReportViewer1.PrintReport()
                        connection.Close()
                        btnSave.Enabled = False



                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)

                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try
        End If
    End Sub


    ''' <summary>
    ''' For example, 150 received against a total of 120.2 gives 29.8. The change is recomputed when
    ''' this box changes and by Remove Item, not when a line or the discount changes the total.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountReceived.TextChanged
        Try
            txtChangeReturn.Text = Val(txtAmountReceived.Text) - Val(txtTotalAmount.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgrdSelectSubItem_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectSubItem.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the double-clicked batch into the entry boxes. Column 5 is the batch quantity in
    ''' stock, column 4 the price charged on the line (txtCostPrice) and column 3 the price used to
    ''' value remaining stock (txtCP). Focus moves to the quantity box, so typing a quantity and
    ''' pressing Enter commits the line.
    ''' </summary>
    Private Sub dgrdSelectSubItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectSubItem.DoubleClick
        Try
            Dim a As Integer
            a = dgrdSelectSubItem.CurrentRow.Index
            txtItemNo.Text = dgrdSelectSubItem.Item(0, a).Value

            txtMEdicineName.Text = dgrdSelectSubItem.Item(1, a).Value
            txtBatchNo.Text = dgrdSelectSubItem.Item(2, a).Value
            txtQtyInStock.Text = dgrdSelectSubItem.Item(5, a).Value

            txtCostPrice.Text = dgrdSelectSubItem.Item(4, a).Value
            txtCP.Text = dgrdSelectSubItem.Item(3, a).Value
            txtPurchaseQty.Select()

            dgrdSelectSubItem.Visible = False
        Catch ex As Exception
            ' A double-click with no current row throws on CurrentRow, and the message shows here.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    ''' <summary>
    ''' Enter on the tax rate only moves focus to the additional rate; it commits nothing.
    ''' </summary>
    Private Sub txtTaxRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxRate.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtAdditionalTaxRate.Select()
        End If
    End Sub


    Private Sub txtTaxRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged
        Try


            ' The tax is the subtotal times the rate over 100: 200 at 7.5 gives 15. Setting txtTax
            ' raises txtTax_TextChanged, which rebuilds the total. An empty rate makes the string
            ' product throw, and the old tax stays.
            txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtAdditionalTaxRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdditionalTaxRate.TextChanged
        Try
            ' Same rule for the additional rate: 200 at 2 gives 4. The change then reaches the
            ' total through txtAdditionalTax_TextChanged.
            txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The total is rebuilt from Amount, Tax, AdditionalTax and Discount whenever a tax figure changes.
    ''' </summary>
    Private Sub txtTax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTax.TextChanged
        Try

            ' Example: a subtotal of 200, tax of 15, additional tax of 4 and discount of 9 give
            ' 210.
            txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors txtTax_TextChanged, so the total follows whichever tax box changes. The formula
    ''' matches the one in the add, remove and discount paths, so all of them agree on the total.
    ''' </summary>
    Private Sub txtAdditionalTax_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdditionalTax.TextChanged
        Try

            txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)

        Catch ex As Exception

        End Try

    End Sub
End Class
