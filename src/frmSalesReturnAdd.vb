' Records a customer return against an existing sale. The user picks a sale, then items sold on
' it, and each confirmed item at once raises the batch stock in SubItems and adds a
' SalesReturnItem row, while the grid and the amount, tax and total boxes keep a running tally.
' Data passes through the form's text boxes: lookups fill them, txtReturnQty's TextChanged handler
' derives stock and amounts, and the add, remove and save handlers read them into SQL. Saving
' writes the SalesReturn header and an AccountRegister ledger row, then closes the form.
Imports System.Data.SqlClient
Public Class frmSalesReturnAdd

    ''' <summary>
    ''' One connection is shared by every handler. Each handler opens it only when it finds it
    ''' closed, and some leave it open after they finish, so the next handler may find it already
    ''' open.
    ''' </summary>
    Private conn As SqlConnection = New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' This is a shared buffer for SQL text. Every handler assigns it before building its command,
    ''' so no handler depends on a query left behind by another.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' This is the grand total. It is rebuilt from txtAmount, txtTax and txtAdditionalTax after
    ''' each add or remove, and then copied into txtTotalAmount.
    ''' </summary>
    Dim Total As Double
#Region " Clear All Fields "
    ''' <summary>
    ''' Blanks only the text boxes and combo boxes that sit directly in Me.Controls. The loop does
    ''' not descend into containers, so boxes inside panels or group boxes keep their text. Date
    ''' pickers and the grid are not touched. On Error Resume Next skips any control that fails.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        ' The variable is untyped, so contrl.Text binds late and works for both TextBox and
        ' ComboBox.
        Dim contrl
        For Each contrl In Me.Controls
            If TypeOf contrl Is TextBox Or TypeOf contrl Is ComboBox Then
                contrl.Text = ""
            End If
        Next
    End Sub
#End Region
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        ' Shows the sale picker as a modal dialog, so this handler waits until that form closes.
        frmSalesReturnAddSelectSales.ShowDialog()
    End Sub

    ''' <summary>
    ''' Pressing Enter looks up the typed sale number. An unknown number is cleared. A known one
    ''' fills the date and customer fields, but only if SalesReturn has no row for that sale yet.
    ''' The empty Catch means a database error here shows nothing to the user.
    ''' </summary>
    Private Sub txtPurchaseInvoiceNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseInvoiceNo.KeyPress
        ' Keys.Return has the value 13, which is the character code Enter produces in KeyPress.
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = "Select * from Sales Where SalesNo=@SalesNo"
                Dim sda As New SqlDataAdapter(str, conn)
                sda.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                Dim dt As New DataTable
                sda.Fill(dt)
                ' When no Sales row matches, the box is emptied so the user can type a different
                ' number.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Sales Invoice Exist!", MsgBoxStyle.Critical)
                    txtPurchaseInvoiceNo.Clear()
                Else
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' A return of this sale already on record shows the message below and leaves
                    ' the customer fields unchanged.
                    str = "Select * from SalesReturn Where SalesNo=@SalesNo"
                    Dim sds As New SqlDataAdapter(str, conn)
                    sds.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    Dim ds As New DataTable
                    sds.Fill(ds)
                    If ds.Rows.Count = 0 Then
                        ' Fields are read by column position, so the Sales table must keep number,
                        ' date, customer number, name and address at positions 0, 1, 3, 4 and 5.
                        ' Position 2 is not used here.
                        txtPurchaseInvoiceNo.Text = dt.Rows(0).Item(0)
                        dtpPurchaseDate.Text = dt.Rows(0).Item(1)
                        txtVendorNo.Text = dt.Rows(0).Item(3)
                        txtVendorName.Text = dt.Rows(0).Item(4)
                        txtAddress.Text = dt.Rows(0).Item(5)
                    Else
                        MsgBox("This Sales Number Already Returned", MsgBoxStyle.Critical)

                    End If
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub txtPurchaseInvoiceNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseInvoiceNo.TextChanged

    End Sub

    ''' <summary>
    ''' The only check is that a sale number was entered. The item picker opens even if the Enter
    ''' lookup never succeeded.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If txtPurchaseInvoiceNo.Text = "" Then
            MsgBox("Select Sales Invoice No First!", MsgBoxStyle.Critical)
        Else
            frmSalesReturnAddSelectItem.ShowDialog()
        End If

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Adds the current item to the return. The checks reject an empty item, an empty quantity and
    ''' a quantity whose text is exactly "0"; text such as "00" passes. After the user confirms, the
    ''' stock update and the row insert run in that order, and the grid and totals change only if
    ''' both succeed.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReturnQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReturnQty.Text = "0" Then
                MsgBox("Sales Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The stock update and the row insert are separate commands with no transaction.
                ' If the insert throws, the new quantity stays in SubItems.
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Qty is set to txtQtyLeft, which txtReturnQty's TextChanged handler computed as
                ' stock plus returned quantity. For example, 40 in stock plus 5 returned writes 45
                ' to that batch.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim cmdl As New SqlCommand(str, conn)
                cmdl.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmdl.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmdl.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmdl.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmdl.ExecuteNonQuery()
                ' The insert gives no column list, so the eight values must match
                ' SalesReturnItem's column order. The return number comes from
                ' txtPurchaseReturnNo.
                str = "Insert into SalesReturnItem values(@ReturnNo,@ItemNo,@MfgName,@MedicineName,@BatchNo,@Qty,@CostPrice,@Amount)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@Qty", txtReturnQty.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                cmd.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                cmd.ExecuteNonQuery()
                Dim j As Integer
                ' Grid columns 0 to 5 hold item number, name, batch, quantity, cost price and
                ' amount. dgrdItems_Click reads them back by these same indexes.
                j = dgrdItems.Rows.Add()
                dgrdItems.Item(0, j).Value = txtItemNo.Text
                dgrdItems.Item(1, j).Value = txtMEdicineName.Text
                dgrdItems.Item(2, j).Value = txtBatchNo.Text
                dgrdItems.Item(3, j).Value = txtReturnQty.Text
                dgrdItems.Item(4, j).Value = txtCostPrice.Text
                dgrdItems.Item(5, j).Value = txtItemAmount.Text
                ' Val turns an empty txtAmount into 0, so the first item starts the tally. For
                ' example, 100 already in the box plus a 50 line gives 150.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                ' Tax is recomputed on the whole running amount, not per line. For example, 150 at
                ' a rate of 12 gives 18. The string-times-string product relies on implicit
                ' conversion, so a blank or non-numeric rate throws here, after both database
                ' writes have run.
                txtTax.Text = Val(((txtAmount.Text * txtTaxRate.Text) / 100))
                txtAdditionalTax.Text = Val(((txtAmount.Text * txtAdditionalTaxRate.Text) / 100))
                ' For example, 150 + 18 + 7.5 gives 175.5.
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                ' Only the per-item boxes are cleared. Batch and manufacturer keep their text
                ' until the next item lookup overwrites them.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            Else
                ' When the user declines, nothing is written, and the same per-item boxes are
                ' cleared.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            End If
        Catch ex As Exception
            ' The message is the exception's own text, such as a SQL error from either command.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter in the quantity box runs the same checks and database writes as btnAdd. This
    ''' path differs in three ways: the connection is closed between the update and the insert, tax
    ''' and additional tax are set to 0, and the batch box is cleared afterwards.
    ''' </summary>
    Private Sub txtReturnQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReturnQty.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtReturnQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtReturnQty.Text = "0" Then
                    MsgBox("Sales Return Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' This path updates the batch row in SubItems, matched on both ItemNo and
                    ' BatchNo, as btnAdd does.
                    str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                    Dim cmdl As New SqlCommand(str, conn)
                    cmdl.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                    cmdl.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmdl.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmdl.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    ' ExecuteReader leaves a SqlDataReader open on conn. Closing the connection
                    ' next releases it; while a reader is open, the same connection cannot run
                    ' another command unless multiple active result sets are enabled.
                    cmdl.ExecuteReader()
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Insert into SalesReturnItem values(@ReturnNo,@ItemNo,@MfgName,@MedicineName,@BatchNo,@Qty,@CostPrice,@Amount)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ReturnNo", txtPurchaseReturnNo.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MfgName", txtMfgName.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    cmd.Parameters.AddWithValue("@Qty", txtReturnQty.Text)
                    cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                    cmd.ExecuteNonQuery()
                    Dim j As Integer
                    j = dgrdItems.Rows.Add()
                    dgrdItems.Item(0, j).Value = txtItemNo.Text
                    dgrdItems.Item(1, j).Value = txtMEdicineName.Text
                    dgrdItems.Item(2, j).Value = txtBatchNo.Text
                    dgrdItems.Item(3, j).Value = txtReturnQty.Text
                    dgrdItems.Item(4, j).Value = txtCostPrice.Text
                    dgrdItems.Item(5, j).Value = txtItemAmount.Text
                    txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                    ' With both taxes zeroed, the total equals the amount. For example, an amount
                    ' of 150 gives a total of 150. A later btnAdd or btnRemove recomputes tax from
                    ' the rates.
                    txtTax.Text = 0
                    txtAdditionalTax.Text = 0
                    Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                    txtTotalAmount.Text = Total
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    ' Unlike btnAdd, this path also clears the batch.
                    txtBatchNo.Clear()
                    txtQtyInStock.Clear()
                    txtReturnQty.Clear()
                    txtQtyLeft.Clear()
                    txtCostPrice.Clear()
                    txtItemAmount.Clear()
                Else
                    MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtQtyInStock.Clear()
                    txtReturnQty.Clear()
                    txtQtyLeft.Clear()
                    txtCostPrice.Clear()
                    txtBatchNo.Clear()
                    txtItemAmount.Clear()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub txtReturnQty_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtReturnQty.PreviewKeyDown

    End Sub

    ''' <summary>
    ''' Handles txtReturnQty.TextChanged. It fires on every keystroke and whenever code sets or
    ''' clears that box, including the item lookup and dgrdItems_Click.
    ''' </summary>
    Private Sub txtPurchaseQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReturnQty.TextChanged
        Try
            ' The return may not exceed the quantity sold on this sale line, which is held in
            ' txtPurchaseQty. Clearing the box fires this handler again with empty text, which Val
            ' reads as 0.
            If Val(txtReturnQty.Text) > Val(txtPurchaseQty.Text) Then
                MsgBox("Return Qty Cannot Be More Than Purchase Qty. " & txtPurchaseQty.Text & "", MsgBoxStyle.Critical, "Low Stock Level")
                txtReturnQty.Clear()
                Exit Sub
            End If
            ' Stock left is the current batch stock plus the returned quantity. Stock value uses
            ' txtCP, the SubItems price, while the line amount uses txtCostPrice, the sale line
            ' price. For example, 40 in stock and 5 returned with txtCP 2.5 and txtCostPrice 3
            ' gives 45, 112.5 and 15.
            txtQtyLeft.Text = Val(txtQtyInStock.Text) + Val(txtReturnQty.Text)
            ' The string products convert implicitly. If a box is blank or not numeric, this
            ' throws, the empty Catch swallows the error, and any box not yet reached keeps its
            ' previous value.
            txtStockValue.Text = Val(txtQtyLeft.Text * txtCP.Text)
            txtItemAmount.Text = Val(txtReturnQty.Text * txtCostPrice.Text)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Pressing Enter loads the typed item from the chosen sale. It first needs a sale number, then
    ''' the SalesItem row for that sale and item, then that batch's stock and price from SubItems.
    ''' Setting txtReturnQty last lets the TextChanged handler compute the derived boxes.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            If txtPurchaseInvoiceNo.Text = "" Then
                MsgBox("Select Sales Invoice First!", MsgBoxStyle.Critical)
                txtPurchaseInvoiceNo.Clear()
                Exit Sub
            End If
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from SalesItem Where ItemSalesNo=@SalesNo and ItemNo=@ItemNo"
                Dim sda As New SqlDataAdapter(str, conn)
                sda.SelectCommand.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                sda.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable
                sda.Fill(dt)
                ' When the item was not sold on this sale, the item box is cleared and nothing
                ' else changes.
                If dt.Rows.Count = 0 Then
                    MsgBox("Item No. Does Not Exist in Current Sales", MsgBoxStyle.Critical)
                    txtItemNo.Clear()
                Else
                    ' SalesItem is read by position. Columns 1 to 7 are item number, manufacturer,
                    ' name, batch, quantity sold, cost price and amount.
                    txtItemNo.Text = dt.Rows(0).Item(1)
                    txtMfgName.Text = dt.Rows(0).Item(2)
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtBatchNo.Text = dt.Rows(0).Item(4)
                    txtPurchaseQty.Text = dt.Rows(0).Item(5)
                    txtCostPrice.Text = dt.Rows(0).Item(6)
                    txtItemAmount.Text = dt.Rows(0).Item(7)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Select Qty,CostPrice From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
                    Dim sds As New SqlDataAdapter(str, conn)
                    ' The batch is matched by item and batch together, so only the batch sold on
                    ' this line is read.
                    sds.SelectCommand.Parameters.AddWithValue("@ItemNo", dt.Rows(0).Item(1))
                    sds.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    Dim ds As New DataTable
                    sds.Fill(ds)
                    ' If SubItems has no row for that batch, Rows(0) throws. The message is shown,
                    ' and txtReturnQty is left unset.
                    txtQtyInStock.Text = ds.Rows(0).Item(0)
                    txtCP.Text = ds.Rows(0).Item(1)
                    ' Set last, as the item picker does: txtReturnQty.TextChanged works out the
                    ' stock left and the line amount from the boxes above. The sold quantity
                    ' becomes the default return quantity.
                    txtReturnQty.Text = dt.Rows(0).Item(5)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' btnRemove starts hidden in the designer, and dgrdItems_Click enables it. It takes the
    ''' returned quantity back out of the batch's stock and deletes every SalesReturnItem row for this
    ''' item on this return.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' The outer Catch shows any database or grid error. Writes that ran before the error stay
        ' in the database.
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReturnQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReturnQty.Text = "0" Then
                MsgBox("Sales Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Add Items ? " & Chr(13) & "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' Recomputes the values from the boxes that dgrdItems_Click filled, taking the
                    ' returned quantity out of stock. For example, stock 45 minus 5 gives 40.
                    ' Stock value here is the quantity times txtCostPrice. If the arithmetic
                    ' fails, the boxes keep their previous values and the update still runs.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtReturnQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
                    txtItemAmount.Text = Val(txtReturnQty.Text * txtCostPrice.Text)
                Catch ex As Exception
                End Try

                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The batch comes from txtBatchNo as it currently stands; dgrdItems_Click does not
                ' fill that box.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"

                Dim cmdl As New SqlCommand(str, conn)
                cmdl.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmdl.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmdl.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmdl.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmdl.ExecuteNonQuery()
                str = "Delete From SalesReturnItem Where ItemReturnNo=@ReturnNo And ItemNo=@ItemNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                ' Removes whichever grid row is current. That is the row dgrdItems_Click loaded,
                ' as long as the selection has not moved since.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                ' Subtracts the line from the running amount, then recomputes both taxes on what
                ' is left. For example, 150 minus 50 gives 100, and 100 at a rate of 12 gives 12.
                txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                txtTax.Text = Val(((txtAmount.Text * txtTaxRate.Text) / 100))
                txtAdditionalTax.Text = Val(((txtAmount.Text * txtAdditionalTaxRate.Text) / 100))
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyInStock.Clear()
                txtReturnQty.Clear()
                txtQtyLeft.Clear()
                txtCostPrice.Clear()
                txtItemAmount.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the grid loads the current row back into the item boxes and enables btnRemove. The
    ''' outer Catch swallows errors such as having no current row.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim index As Integer
            index = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, index).Value
            Try
                ' If the SubItems lookup fails, txtQtyInStock and txtCP keep their previous values,
                ' and the grid values are still copied below.
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The query matches on ItemNo only, so when an item has several batches, the stock
                ' and price come from the first row returned.
                str = "Select Qty,CostPrice From SubItems Where ItemNo=@ItemNo"
                Dim sda As New SqlDataAdapter(str, conn)
                sda.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, index).Value)
                Dim dt As New DataTable
                sda.Fill(dt)
                txtQtyInStock.Text = dt.Rows(0).Item(0)
                txtCP.Text = dt.Rows(0).Item(1)
            Catch ex As Exception
            End Try
            txtMEdicineName.Text = dgrdItems.Item(1, index).Value
            ' Setting txtReturnQty fires the TextChanged handler, which recomputes stock left and
            ' the line amount. At that moment txtCostPrice still holds its previous text, so the
            ' next two lines load the row's own price and amount.
            txtReturnQty.Text = dgrdItems.Item(3, index).Value
            txtCostPrice.Text = dgrdItems.Item(4, index).Value
            txtItemAmount.Text = dgrdItems.Item(5, index).Value
            ' btnRemove_Click works on the boxes filled above, so this is the only place here that
            ' enables it.
            btnRemove.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S saves and Ctrl+C closes. The save branch repeats btnSave_Click, so any change to
    ''' saving must be made in both places. A form gets KeyDown while a child control has focus only
    ''' if KeyPreview is on.
    ''' </summary>
    Private Sub frmSalesReturnAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control alone, so Ctrl+Shift+S does not match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtDescription.Text = "" Then
                    txtDescription.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The header is written at save time, after its item rows were already
                    ' inserted one by one. The values are positional, and the ninth column always
                    ' receives the literal '--'.
                    str = "Insert Into SalesReturn Values (@ReturnNo,@Date,@SalesNo,@SalesDate,@Month,@CustomerNo,@CustomerName,@Address,'--',@Amount,@Tax,@AdditionalTax,@TotalAmount,@Description)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ReturnNo", txtPurchaseReturnNo.Text)
                    cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                    cmd.Parameters.AddWithValue("@SalesDate", dtpPurchaseDate.Text)
                    cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    ' The command was built before this point, so the connection only has to be
                    ' open by the time it executes.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Select * from AccountRegister"
                    Dim sda As New SqlDataAdapter(str, conn)
                    Dim dt As New DataTable
                    sda.Fill(dt)
                    ' An empty register starts the voucher numbers at 100001 with an opening
                    ' balance of 0.
                    If dt.Rows.Count = 0 Then
                        txtVoucherNo.Text = "100001"
                        txtOpeningBalance.Text = "0"
                    Else
                        str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                        Dim sds As New SqlDataAdapter(str, conn)
                        Dim ds As New DataTable
                        sds.Fill(ds)
                        ' Takes the highest VoucherNo and adds 1. Column 10 of that row is its
                        ' Balance, matching the position of @Balance in the insert below, so the
                        ' balance carries forward from row to row.
                        txtVoucherNo.Text = Val(ds.Rows(0).Item(0) + 1)
                        txtOpeningBalance.Text = ds.Rows(0).Item(10)
                    End If
                    ' AccountRegister is also positional. Balance is the opening balance minus
                    ' this return's total. For example, an opening balance of 5000 and a total of
                    ' 175.5 give 4824.5 under the next voucher number.
                    str = "Insert Into AccountRegister Values (@VoucherNo,@Date,@Month,@Year,'10004','Sales Return',@Particulars,@OpeningBalance,'0',@TotalAmount,@Balance,'--')"
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                    ' Date, month and year come from the clock as formatted strings, not from
                    ' dtpDate.
                    cmd1.Parameters.AddWithValue("@Date", Format(Now, "yyyy/MM/dd"))
                    cmd1.Parameters.AddWithValue("@Month", Format(Now, "yyyy/MMMM"))
                    cmd1.Parameters.AddWithValue("@Year", Format(Now, "yyyy"))
                    cmd1.Parameters.AddWithValue("@Particulars", "Customer Return From " & txtVendorName.Text & " Sales Return No: " & txtPurchaseInvoiceNo.Text)
                    cmd1.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                    cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd1.Parameters.AddWithValue("@Balance", Val(txtOpeningBalance.Text) - Val(txtTotalAmount.Text))
                    cmd1.ExecuteNonQuery()
                    conn.Close()

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Reloads the SalesReturn list on the default instance of frmSalesReturn so
                    ' that it shows the new header.
                    frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyPro12DataSet.SalesReturn)
                    conn.Close()
                    ' Fields and grid are emptied before closing, so the default instance opens
                    ' blank when it is shown again.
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
            ' The prompt names the user shown on frmQuickLaunch and this form's title.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads both tax rates from the StoreInfo row whose StoreName matches the company label on
    ''' frmMain. They come from columns 10 and 12. If no row matches, the index error is shown and
    ''' both rate boxes keep their designer text.
    ''' </summary>
    Private Sub frmSalesReturnAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            str = "Select * from StoreInfo Where StoreName=@StoreName"
            Dim sda As New SqlDataAdapter(str, conn)
            sda.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dt As New DataTable
            ' Fill opens a closed connection itself and closes it again, so conn is not left open
            ' here.
            sda.Fill(dt)
            txtTaxRate.Text = dt.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dt.Rows(0).Item(12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing asks for the same confirmation as Ctrl+C.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the return. The SalesReturn header goes in first, then the next AccountRegister
    ''' voucher, then the list form is refreshed and this form closes. If the ledger insert fails,
    ''' the header is already saved, the error is shown and the form stays open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Customer First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                str = "Insert Into SalesReturn Values (@ReturnNo,@Date,@SalesNo,@SalesDate,@Month,@CustomerNo,@CustomerName,@Address,'--',@Amount,@Tax,@AdditionalTax,@TotalAmount,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ReturnNo", txtPurchaseReturnNo.Text)
                cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                cmd.Parameters.AddWithValue("@SalesNo", txtPurchaseInvoiceNo.Text)
                cmd.Parameters.AddWithValue("@SalesDate", dtpPurchaseDate.Text)
                cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@CustomerNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@CustomerName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from AccountRegister"
                Dim sda As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                sda.Fill(dt)
                ' With no ledger rows yet, the first voucher is 100001 and the opening balance is
                ' 0.
                If dt.Rows.Count = 0 Then
                    txtVoucherNo.Text = "100001"
                    txtOpeningBalance.Text = "0"
                Else
                    str = "Select * From AccountRegister ORDER BY VoucherNo DESC"
                    Dim sds As New SqlDataAdapter(str, conn)
                    Dim ds As New DataTable
                    sds.Fill(ds)
                    ' The newest voucher number plus one becomes this voucher's number, and its
                    ' balance becomes this row's opening balance.
                    txtVoucherNo.Text = Val(ds.Rows(0).Item(0) + 1)
                    txtOpeningBalance.Text = ds.Rows(0).Item(10)
                End If
                str = "Insert Into AccountRegister Values (@VoucherNo,@Date,@Month,@Year,'10004','Sales Return',@Particulars,@OpeningBalance,'0',@TotalAmount,@Balance,'--')"
                Dim cmd1 As New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@VoucherNo", txtVoucherNo.Text)
                cmd1.Parameters.AddWithValue("@Date", Format(Now, "yyyy/MM/dd"))
                cmd1.Parameters.AddWithValue("@Month", Format(Now, "yyyy/MMMM"))
                cmd1.Parameters.AddWithValue("@Year", Format(Now, "yyyy"))
                cmd1.Parameters.AddWithValue("@Particulars", "Customer Return From " & txtVendorName.Text & " Sales Return No: " & txtPurchaseInvoiceNo.Text)
                cmd1.Parameters.AddWithValue("@OpeningBalance", txtOpeningBalance.Text)
                cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                ' A sales return reduces the running balance by the return total.
                cmd1.Parameters.AddWithValue("@Balance", Val(txtOpeningBalance.Text) - Val(txtTotalAmount.Text))
                cmd1.ExecuteNonQuery()
                conn.Close()

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmSalesReturn.SalesReturnTableAdapter.Fill(frmSalesReturn.PharmacyPro12DataSet.SalesReturn)
                conn.Close()
                ' The boxes and the grid are reset before the form closes.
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
End Class
