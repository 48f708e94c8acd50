' Records a return of goods against an existing purchase invoice, reducing batch stock and the
' vendor's balance. Enter on the invoice number loads the purchase header and the vendor's
' balance, but only if no return for that invoice exists yet. Enter on an item number loads that
' purchase line and its batch stock. Enter on the quantity, or the Add button, writes the reduced
' stock and a PurchaseReturnItem row at once and then updates the grid and totals. Clicking a grid
' row loads it back so Remove can reverse it. Save inserts the return header and debits the
' vendor; every handler shares one connection field and one SQL text field.
Imports System.Data.SqlClient
Public Class frmPurchaseReturnAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler uses this one connection. Each opens it only when its State is Closed, and
    ''' only some paths close it afterwards, so it can stay open from one event to the next.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text for whichever statement is being built. Each handler assigns it before
    ''' use, so no value carries over between handlers.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Running grand total before it is copied into txtTotalAmount. Assigning a Double to this
    ''' Integer rounds to the nearest whole number with halves to even, so a sum of 203.3 becomes
    ''' 203 and 12.5 becomes 12.
    ''' </summary>
    Dim Total As Integer
    ''' <summary>
    ''' Blanks every TextBox and ComboBox in Me.Controls, which holds only controls placed directly
    ''' on the form, not those inside containers. On Error Resume Next skips any control whose Text
    ''' cannot be set, and ctrl.Text is resolved at run time because ctrl is typed Object.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows the purchase picker modally; this handler does nothing after the dialog closes.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        frmPurchaseReturnAddSelectPurchase.ShowDialog()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the invoice box looks up the purchase and, if it has not been returned
    ''' yet, fills the header fields and the vendor balance.
    ''' </summary>
    Private Sub txtPurchaseInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseInvoiceNo.KeyPress
        ' Asc of the typed character is 13 for Enter, which equals the numeric value of
        ' Keys.Enter, so the comparison detects the Return key.
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Purchase Where PurchaseNo=@PurchaseNo"
                Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                Dim dt As DataTable = New DataTable
                da.Fill(dt)
                ' An unknown invoice number is rejected and cleared before the return check runs,
                ' so dt.Rows(0) below is only read when a row exists.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Purchase Invoice Exist!", MsgBoxStyle.Critical)
                    txtPurchaseInvoiceNo.Clear()
                    Exit Sub
                End If
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' A return of this purchase already on record stops the header from loading.
                str = "Select * from PurchaseReturn Where PurchaseNo=@PurchaseNo"
                Dim da1 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da1.SelectCommand.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                Dim dt1 As DataTable = New DataTable
                da1.Fill(dt1)
                If dt1.Rows.Count = 0 Then
                    ' Header fields are read by column position from the Purchase row: 0 invoice
                    ' number, 1 purchase date, 3 vendor number, 4 vendor name, 5 address. Column 2
                    ' is not used, and any change to the table's column order shifts these values.
                    txtPurchaseInvoiceNo.Text = dt.Rows(0).Item(0)
                    dtpPurchaseDate.Text = dt.Rows(0).Item(1)
                    txtVendorNo.Text = dt.Rows(0).Item(3)
                    txtVendorName.Text = dt.Rows(0).Item(4)
                    txtAddress.Text = dt.Rows(0).Item(5)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The vendor's stored Amount becomes the starting balance. The save handlers
                    ' subtract the return total from it and write it back.
                    str = "Select Amount From Vendor Where VendorNo=@VendorNo"
                    Dim dab As SqlDataAdapter = New SqlDataAdapter(str, conn)
                    dab.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    Dim dtb As DataTable = New DataTable
                    dab.Fill(dtb)
                    ' If no vendor row matches, Rows(0) throws and the empty Catch below discards
                    ' the error, leaving the balance box as it was.
                    txtBalanceAmount.Text = dtb.Rows(0).Item(0)
                Else
                    MsgBox("This Purchase Number Already Returned", MsgBoxStyle.Critical)
                End If
            Catch ex As Exception

            End Try
          
        End If
    End Sub

    Private Sub txtPurchaseInvoiceNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseInvoiceNo.TextChanged

    End Sub

    ''' <summary>
    ''' An invoice number must be present before the item picker opens, because item lookups are
    ''' limited to that invoice.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If txtPurchaseInvoiceNo.Text = "" Then
            MsgBox("Select Purchase Invoice No First!", MsgBoxStyle.Critical)
            Exit Sub
        Else

            frmPurchaseReturnAddSelectItem.ShowDialog()
        End If

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Validates the current item, then saves it to the database, adds it to the grid and
    ''' recomputes subtotal, taxes and total. The quantity Enter handler does the same writes but
    ''' skips the taxes.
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
            ' The zero check compares text, so it rejects only the exact string "0".
            If txtPurchaseQty.Text = "0" Then
                MsgBox("Purchase Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtVendorName.Text = "" Then
                MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Yes writes the stock update and the return item row right away, before any header
            ' exists. No keeps nothing and clears the item fields.
            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The new quantity and stock value come from txtQtyLeft and txtStockValue, which
                ' txtPurchaseQty_TextChanged keeps current as the quantity is typed.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) And BatchNo=(@BatchNo)"
                Dim cmds As SqlCommand = New SqlCommand(str, conn)
                cmds.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmds.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmds.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmds.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmds.ExecuteReader()
                ' Positional insert: the seven values must match PurchaseReturnItem's column
                ' order, with the return number first.
                str = "Insert into PurchaseReturnItem values(@PurchaseReturnNo,@ItemNo,@MedicineName,@BatchNo,@Qty,@CostPrice,@Amount)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                Dim i As Integer
                i = dgrdItems.Rows.Add()
                dgrdItems(0, i).Value = txtItemNo.Text
                dgrdItems(1, i).Value = txtMEdicineName.Text
                dgrdItems(2, i).Value = txtPurchaseQty.Text
                dgrdItems(3, i).Value = txtCostPrice.Text
                dgrdItems(4, i).Value = txtItemAmount.Text
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' The text operands of * and / are converted to numbers at run time, so with
                ' subtotal 190 and rate 5 the tax is 190 * 5 / 100 = 9.5.
                txtTax.Text = Val(txtAmount.Text * txtTaxRate.Text / 100)
                txtAdditionalTax.Text = Val(txtAmount.Text * txtAdditionalTaxRate.Text / 100)
                ' Grand total is the subtotal plus both taxes. Example: 190 + 9.5 + 3.8 (2%
                ' additional) = 203.3, stored in the Integer as 203.
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                ' Only the per-item fields are cleared. Batch number, stock value and the header
                ' totals stay for the next item.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            Else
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


    ''' <summary>
    ''' Enter in the quantity box recomputes the derived fields, then runs the same checks and
    ''' writes as btnAdd_Click. Here the total is the subtotal, with no tax added.
    ''' </summary>
    Private Sub txtPurchaseQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseQty.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Try
                ' Example: stock 50 and return quantity 8 give 42 left, stock value 42 * 12.5 =
                ' 525, and line amount 8 * 12.5 = 100. Non-numeric text in a multiplication
                ' throws, and the empty Catch then leaves the earlier values in place.
                txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
                txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
            Catch ex As Exception

            End Try
            Try
                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtPurchaseQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtPurchaseQty.Text = "0" Then
                    MsgBox("Purchase Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtVendorName.Text = "" Then
                    MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Writes the reduced quantity and stock value for this item and batch pair
                    ' only.
                    str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) And BatchNo=(@BatchNo)"
                    Dim cmds As SqlCommand = New SqlCommand(str, conn)
                    cmds.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                    cmds.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmds.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmds.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    cmds.ExecuteReader()
                    ' The connection is closed and reopened between the stock update and the item
                    ' insert, so the insert starts on a freshly opened connection.
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Insert into PurchaseReturnItem values(@PurchaseReturnNo,@ItemNo,@MedicineName,@BatchNo,@Qty,@CostPrice,@Amount)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseReturnNo.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    cmd.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                    cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                    cmd.ExecuteNonQuery()
                    Dim i As Integer
                    ' This row layout is item, name, batch, quantity, cost, amount in columns 0 to
                    ' 5. dgrdItems_Click reads rows back by these positions.
                    i = dgrdItems.Rows.Add()
                    dgrdItems(0, i).Value = txtItemNo.Text
                    dgrdItems(1, i).Value = txtMEdicineName.Text
                    dgrdItems(2, i).Value = txtBatchNo.Text
                    dgrdItems(3, i).Value = txtPurchaseQty.Text
                    dgrdItems(4, i).Value = txtCostPrice.Text
                    dgrdItems(5, i).Value = txtItemAmount.Text
                    ' Subtotal grows by the line amount, and the total is set equal to it, so
                    ' taxes from btnAdd_Click are not included on this path.
                    txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                    Total = Val(txtAmount.Text)
                    txtTotalAmount.Text = Total
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtQtyInStock.Clear()
                    txtPurchaseQty.Clear()
                    txtQtyLeft.Clear()
                    txtCostPrice.Clear()
                    txtItemAmount.Clear()
                Else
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
        End If
    End Sub

    ''' <summary>
    ''' Recomputes quantity left, stock value and line amount on every change, so btnAdd_Click and
    ''' btnRemove_Click read up-to-date values.
    ''' </summary>
    Private Sub txtPurchaseQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseQty.TextChanged
        Try
            ' Val of an empty quantity is 0, so a cleared quantity shows the full stock as
            ' quantity left.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
            txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
            txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
        Catch ex As Exception

        End Try
       
    End Sub

    ''' <summary>
    ''' Enter in the item box loads that item from the selected purchase, then reads its current
    ''' batch stock.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Without an invoice number the purchase line cannot be found, so the lookup stops
            ' here.
            If txtPurchaseInvoiceNo.Text = "" Then
                MsgBox("Select Purchase Invoice First!", MsgBoxStyle.Critical)
                txtPurchaseInvoiceNo.Clear()
                Exit Sub
            End If
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Matches on both the invoice and the item, so only items bought on that invoice
                ' can be returned.
                str = "Select * from PurchaseItem Where ItemPurchaseNo=@ItemPurchaseNo and ItemNo=@ItemNo"
                Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseInvoiceNo.Text)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As DataTable = New DataTable
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    MsgBox("Item No. Does Not Exist in Current Purchase", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                    Exit Sub
                Else
                    ' Purchase line columns by position: 1 item number, 2 name, 3 batch, 4
                    ' quantity, 5 cost, 6 amount. The return quantity starts as the full purchased
                    ' quantity.
                    txtItemNo.Text = dt.Rows(0).Item(1)
                    txtMEdicineName.Text = dt.Rows(0).Item(2)
                    txtBatchNo.Text = dt.Rows(0).Item(3)
                    txtPurchaseQty.Text = dt.Rows(0).Item(4)
                    txtCostPrice.Text = dt.Rows(0).Item(5)
                    txtItemAmount.Text = dt.Rows(0).Item(6)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' Current stock is read per item and batch, the same key the stock updates
                    ' use.
                    str = "Select Qty From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
                    Dim da1 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                    da1.SelectCommand.Parameters.AddWithValue("@ItemNo", dt.Rows(0).Item(1))
                    da1.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    Dim dt1 As DataTable = New DataTable
                    da1.Fill(dt1)
                    ' If no stock row exists for that batch, Rows(0) throws and the Catch shows
                    ' the message.
                    txtQtyInStock.Text = dt1.Rows(0).Item(0)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Reverses an added item. It adds the quantity back to stock, deletes the return item row,
    ''' removes the grid row and subtracts its amount from the subtotal.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtPurchaseQty.Text = "0" Then
                MsgBox("Purchase Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtVendorName.Text = "" Then
                MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                Try
                    ' Stock is increased here instead of decreased. Example: stock 42 plus
                    ' returned 8 restores 50, with stock value 50 * cost.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtPurchaseQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
                    txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
                Catch ex As Exception

                End Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim cmds As SqlCommand = New SqlCommand(str, conn)
                cmds.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                cmds.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmds.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmds.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmds.ExecuteNonQuery()
                ' Deletes by the return number, matched against the PurchaseReturnItemNo column,
                ' together with the item and batch, so only this return's row for that batch is
                ' removed.
                str = "Delete From PurchaseReturnItem Where PurchaseReturnItemNo=@PurchaseReturnItemNo And ItemNo=@ItemNo AND BatchNo=@BatchNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseReturnItemNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteNonQuery()
                ' Removes the row that is selected in the grid, which is the row dgrdItems_Click
                ' loaded into the fields.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                ' Remove stays hidden until another grid row is clicked.
                btnRemove.Visible = False
                txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                Total = Val(txtAmount.Text)
                txtTotalAmount.Text = Total
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
                txtBatchNo.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtPurchaseQty.Clear()
                txtBatchNo.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the clicked grid row back into the item fields and refreshes its batch stock, so
    ''' Remove acts on that row.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim i As Integer
            ' With no current row this throws, and the outer empty Catch leaves the fields
            ' unchanged.
            i = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems(0, i).Value
            ' Column 2 is read as the batch, which matches the layout written by the quantity
            ' Enter handler.
            txtBatchNo.Text = dgrdItems(2, i).Value
            ' The stock lookup has its own Try, so a missing stock row still lets name, quantity,
            ' cost and amount load below.
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select Qty From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
                Dim da1 As SqlDataAdapter = New SqlDataAdapter(str, conn)
                da1.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems(0, i).Value)
                da1.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                Dim dt1 As DataTable = New DataTable
                da1.Fill(dt1)
                txtQtyInStock.Text = dt1.Rows(0).Item(0)
            Catch ex As Exception

            End Try
           
            txtMEdicineName.Text = dgrdItems(1, i).Value
            ' Setting the quantity fires txtPurchaseQty_TextChanged, which recomputes the derived
            ' fields from the stock and cost loaded at that moment.
            txtPurchaseQty.Text = dgrdItems(3, i).Value
            txtCostPrice.Text = dgrdItems(4, i).Value
            txtItemAmount.Text = dgrdItems(5, i).Value
            btnRemove.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S saves the return the same way btnSave_Click does, and Ctrl+C asks before closing. The
    ''' form's KeyDown sees these keys while a child control has focus only if KeyPreview is
    ''' enabled.
    ''' </summary>
    Private Sub frmPurchaseReturnAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtDescription.Text = "" Then
                    ' An empty description is replaced with "--" so a value is always stored.
                    txtDescription.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ' Positional insert of thirteen values into PurchaseReturn, two of them fixed
                    ' as '0'. The order must match the table's columns.
                    str = "Insert Into PurchaseReturn Values (@PurchaseReturnNo,@Date,@Month,@PurchaseNo,@PurchaseDate,@VendorNo,@VendorName,@Address,@Amount,'0','0',@TotalAmount,@Description)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseReturnNo.Text)
                    cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@PurchaseDate", dtpPurchaseDate.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The header is written only after confirmation, while the item rows were
                    ' already written as each item was added.
                    cmd.ExecuteNonQuery()
                    conn.Close()

                    ' The vendor balance is reduced by the return total. Example: 5000 - 203 =
                    ' 4797, which is then written to Vendor.Amount.
                    txtBalanceAmount.Text = Val(txtBalanceAmount.Text) - Val(txtTotalAmount.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo"
                    Dim cmds As SqlCommand = New SqlCommand(str, conn)
                    cmds.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                    cmds.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmds.ExecuteReader()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the list form's PurchaseReturn table so the new header appears
                    ' there.
                    frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(frmPurchaseReturn.PharmacyPro12DataSet.PurchaseReturn)
                    conn.Close()
                    ' Fields and grid are cleared before the form closes.
                    clearAllFields()
                    dgrdItems.Rows.Clear()
                    Me.Close()
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The confirmation is addressed to the user name shown on the quick launch form.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the two tax rates from the StoreInfo row whose StoreName matches the main form's
    ''' company label. Fill opens the connection itself when it is closed and closes it again.
    ''' </summary>
    Private Sub frmPurchaseReturnAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            str = "Select * from StoreInfo Where StoreName=@StoreName"

            Dim da As SqlDataAdapter = New SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim tblstrDt As DataTable = New DataTable

            da.Fill(tblstrDt)
            ' The rates are read by position, columns 10 and 12. If no store row matches, Rows(0)
            ' throws and the message box shows the error.
            txtTaxRate.Text = tblstrDt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = tblstrDt.Rows(0).Item(12)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
    End Sub
    ''' <summary>
    ''' Closes only after the user confirms.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same save sequence as Ctrl+S: insert the header, debit the vendor balance, refresh the list
    ''' form and close.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                str = "Insert Into PurchaseReturn Values (@PurchaseReturnNo,@Date,@Month,@PurchaseNo,@PurchaseDate,@VendorNo,@VendorName,@Address,@Amount,'0','0',@TotalAmount,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@PurchaseDate", dtpPurchaseDate.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()

                ' Uses the balance loaded when the invoice was entered, minus the return total.
                ' Example: 5000 - 203 = 4797.
                txtBalanceAmount.Text = Val(txtBalanceAmount.Text) - Val(txtTotalAmount.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo"
                Dim cmds As SqlCommand = New SqlCommand(str, conn)
                cmds.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                cmds.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmds.ExecuteReader()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Refreshing here lets the list form show the saved return after this form closes.
                frmPurchaseReturn.PurchaseReturnTableAdapter.Fill(frmPurchaseReturn.PharmacyPro12DataSet.PurchaseReturn)
                conn.Close()
                clearAllFields()
                dgrdItems.Rows.Clear()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmPurchaseReturnAdd_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MinimumSizeChanged

    End Sub
End Class
