' Builds a purchase invoice in the database while the user enters it. The user picks a vendor and
' a stock batch, and each confirmed quantity immediately raises that batch's stock in SubItems,
' writes a PurchaseItem row, adds a line to dgrdItems and recalculates the amount, taxes and
' total. Saving (btnSave or Ctrl+S) inserts the Purchase header, adds the invoice total to the
' vendor's stored amount, refreshes frmPurchaseInvoice's list and closes the form. Removing a line
' reverses its stock change using QtyInStock, which a click on that line loads first. Every
' handler shares conn and keeps its running figures in text boxes, reading them back with Val.
Imports System.Data.SqlClient
Public Class frmPurchaseInvoiceAdd
    ''' <summary>
    ''' One connection shared by every handler. Each handler opens it only when its state is Closed,
    ''' so a handler that leaves it open simply hands it on to the next one.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of the command being built. It is overwritten before each use, so it only
    ''' means something right after it is assigned.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Amount plus both taxes; for example, 100.4 + 5.02 = 105.42. The discount handler subtracts
    ''' from this figure.
    ''' </summary>
    Dim Total As Double
    ''' <summary>
    ''' Stock quantity of the batch on the dgrdItems line last clicked. btnRemove_Click subtracts
    ''' the line's quantity from it. If the lookup fails, the previous value stays.
    ''' </summary>
    Dim QtyInStock As Integer = 0

    ''' <summary>
    ''' Reaches only controls placed directly on the form, because Me.Controls lists top-level
    ''' children. Blanking the rate and tax boxes fires their TextChanged handlers, where Val("")
    ''' gives 0, so the derived amounts also drop to zero.
    ''' </summary>
    Sub clearAllFields()
        ' Skips any control whose Text assignment throws and moves on to the next.
        On Error Resume Next
        For Each TextBox In Me.Controls
            If TypeOf TextBox Is TextBox Or TypeOf TextBox Is ComboBox Then
                TextBox.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the vendor picker as a modal dialog on its default instance, so this form waits until
    ''' the picker closes.
    ''' </summary>
    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        frmPurchaseInvoiceAddSelectVendor.ShowDialog()
    End Sub
    ''' <summary>
    ''' Clicking the vendor number box opens the same modal picker as the button.
    ''' </summary>
    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmPurchaseInvoiceAddSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the stock-edit form modally through its default instance.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmItemsInStockEdit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Double-clicking the form background hides the batch picker without copying anything from it.
    ''' </summary>
    Private Sub frmPurchaseInvoiceAdd_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        dgrdSelectSubItem.Visible = False
    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same validation, insert, vendor update and close as btnSave_Click. Ctrl+C
    ''' asks before closing.
    ''' </summary>
    Private Sub frmPurchaseInvoiceAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Comparing Modifiers with Keys.Control needs Control alone, so Ctrl+Shift+S does not
        ' match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then

            Try

                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                ' Blank discount and rates become "0" so the stored values are numeric. Setting a
                ' rate box fires its TextChanged handler, which recalculates that tax from
                ' txtAmount.
                If txtDiscount.Text = "" Then
                    txtDiscount.Text = "0"
                End If

                If txtTaxRate.Text = "" Then
                    txtTaxRate.Text = 0
                End If

                If txtAdditionalTaxRate.Text = "" Then
                    txtAdditionalTaxRate.Text = 0
                End If

                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' No column list is given, so the eleven values must follow the Purchase
                    ' table's column order. Each is passed as text and converted by SQL Server.
                    str = "Insert Into Purchase Values (@PurchaseNo,@PurchaseDate,@PurchaseMonth,@VendorNo,@VendorName,@Address,@Amount,@Tax,@AdditionalTax,@Discount,@TotalAmount)"
                    Dim sqlCmd As New SqlCommand(str, conn)
                    sqlCmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                    sqlCmd.Parameters.AddWithValue("@PurchaseDate", dtpDate.Text)
                    sqlCmd.Parameters.AddWithValue("@PurchaseMonth", dtpMonth.Text)
                    sqlCmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    sqlCmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    sqlCmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    sqlCmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    sqlCmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                    sqlCmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    sqlCmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                    sqlCmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    sqlCmd.ExecuteNonQuery()
                    conn.Close()

                    ' The new vendor figure is the old one plus this invoice's total. For example,
                    ' 500 + 105.42 = 605.42, written back as text.
                    txtBalanceAmount.Text = Val(txtBalanceAmount.Text) + Val(txtTotalAmount.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If

                    ' The update runs when ExecuteReader executes. The reader itself is never
                    ' read.
                    str = "Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo"
                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    Dim dr As SqlDataReader
                    dr = cmd.ExecuteReader()
                    conn.Close()

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the Purchase table on frmPurchaseInvoice's default instance so the
                    ' new header shows in that list.
                    frmPurchaseInvoice.PurchaseTableAdapter.Fill(frmPurchaseInvoice.PharmacyPro12DataSet.Purchase)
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
        End If

        ' The prompt names the user shown on frmQuickLaunch's label.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then

            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPurchaseInvoiceAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        dgrdSelectSubItem.Visible = False
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the clicked line into the entry boxes: column 0 is the item, 2 the batch, 3 the
    ''' quantity and 4 the cost. These indices match the order txtPurchaseQty_KeyPress writes.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim i As Integer = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, i).Value
            txtBatchNo.Text = dgrdItems.Item(2, i).Value
            txtCostPrice.Text = dgrdItems.Item(4, i).Value
            txtPurchaseQty.Text = dgrdItems.Item(3, i).Value

            Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Reads the batch's current quantity for btnRemove_Click. If no row matches,
                ' dt.Rows(0) throws, and the empty Catch leaves QtyInStock unchanged.
                str = "Select Qty From SubItems Where ItemNo=@ItemNo and BatchNo=@BatchNo"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", CStr(dgrdItems.Item(0, i).Value))
                da.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                QtyInStock = dt.Rows(0).Item(0)
            Catch ex As Exception
            End Try

            ' Remove appears only once a line has been clicked, so btnRemove_Click normally finds
            ' the entry boxes filled from that line.
            btnRemove.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves only the header and the vendor figure. The item lines and stock changes were already
    ''' written as each quantity was entered.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtDiscount.Text = "" Then
                txtDiscount.Text = "0"
            End If

            If txtTaxRate.Text = "" Then
                txtTaxRate.Text = 0
            End If

            If txtAdditionalTaxRate.Text = "" Then
                txtAdditionalTaxRate.Text = 0
            End If

            ' Choosing No leaves the item lines already written in PurchaseItem and SubItems in
            ' place.
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Insert Into Purchase Values (@PurchaseNo,@PurchaseDate,@PurchaseMonth,@VendorNo,@VendorName,@Address,@Amount,@Tax,@AdditionalTax,@Discount,@TotalAmount)"
                Dim sqlCmd As New SqlCommand(str, conn)
                sqlCmd.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                sqlCmd.Parameters.AddWithValue("@PurchaseDate", dtpDate.Text)
                sqlCmd.Parameters.AddWithValue("@PurchaseMonth", dtpMonth.Text)
                sqlCmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                sqlCmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                sqlCmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                sqlCmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                sqlCmd.Parameters.AddWithValue("@Tax", txtTax.Text)
                sqlCmd.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                sqlCmd.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                sqlCmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                sqlCmd.ExecuteNonQuery()
                conn.Close()

                ' Same balance step as the Ctrl+S path: the old vendor figure plus txtTotalAmount.
                txtBalanceAmount.Text = Val(txtBalanceAmount.Text) + Val(txtTotalAmount.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo"
                Dim cmd As SqlCommand
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                Dim dr As SqlDataReader
                dr = cmd.ExecuteReader()
                conn.Close()

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmPurchaseInvoice.PurchaseTableAdapter.Fill(frmPurchaseInvoice.PharmacyPro12DataSet.Purchase)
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter lists the item's batches that expire today or later and have a quantity other
    ''' than 0. Today's date is sent as yyyy/MM/dd text.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Qty NOT In (0) is the same as Qty <> 0, so batches with a negative quantity are
                ' listed too.
                Dim da As New SqlDataAdapter("Select * from SubItems where ItemNo=@ItemNo and ExpiryDate >= @ExpiryDate AND Qty NOT In (0)", conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                da.SelectCommand.Parameters.AddWithValue("@ExpiryDate", Format(Now, "yyyy/MM/dd"))
                Dim ds As New DataSet
                da.Fill(ds, "SubItems")
                ' The grid is rebound on every search. Later handlers read it by index: 0 is the
                ' item, 1 the name, 2 the batch, 3 the price and 5 the quantity.
                dgrdSelectSubItem.DataSource = ds.Tables(0)
                dgrdSelectSubItem.Visible = True


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' The total is the pre-discount Total minus the discount. For example, 105.42 - 5 = 100.42.
    ''' Val reads only leading digits, so "abc" counts as 0.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        Try
            txtTotalAmount.Text = Val(Total) - Val(txtDiscount.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgrdSelectSubItem_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdSelectSubItem.CellContentClick
    End Sub


    Private Sub dgrdSelectSubItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectSubItem.Click

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click


    End Sub

    ''' <summary>
    ''' Pressing Enter here is the only path that adds a line. It writes stock and the invoice line
    ''' at once, before the invoice header exists.
    ''' </summary>
    Private Sub txtPurchaseQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPurchaseQty.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try

                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                If txtPurchaseQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                ' Only the exact text "0" is rejected. "00" or "0.0" passes this check.
                If txtPurchaseQty.Text = "0" Then
                    MsgBox("Purchase Qty Cannot Be Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If


                If txtVendorName.Text = "" Then
                    MsgBox("Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                Dim row As Integer
                ' Reads the batch picker's current row even after the picker has been hidden. If
                ' there is no current row, the exception reaches the Catch below.
                row = dgrdSelectSubItem.CurrentRow.Index
                ' New stock is the batch quantity plus the purchase quantity, for example 40 + 10
                ' = 50. Stock value is then 50 × price 2.5 = 125, and the line amount is 10 × 2.5
                ' = 25. The * operator converts the text operands to numbers.
                txtQtyLeft.Text = Val(dgrdSelectSubItem.Item(5, row).Value) + Val(txtPurchaseQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text * dgrdSelectSubItem.Item(3, row).Value)
                txtItemAmount.Text = Val(txtPurchaseQty.Text * dgrdSelectSubItem.Item(3, row).Value)

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' A batch is identified by item number and batch number together.
                str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) and BatchNo=(@BatchNo)"
                Dim cmd As SqlCommand
                cmd = New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                Dim dr As SqlDataReader
                dr = cmd.ExecuteReader()
                conn.Close()

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Positional insert of seven values. PurchaseNo links the line to the header that
                ' saving inserts later.
                str = "Insert into PurchaseItem values(@PurchaseNo,@ItemNo,@MedicineName,@BatchNo,@Qty,@Price,@Amount)"
                Dim cmd2 As SqlCommand
                cmd2 = New SqlCommand(str, conn)
                cmd2.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                cmd2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd2.Parameters.AddWithValue("@MedicineName", dgrdSelectSubItem.Item(1, row).Value)
                cmd2.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd2.Parameters.AddWithValue("@Qty", txtPurchaseQty.Text)
                cmd2.Parameters.AddWithValue("@Price", dgrdSelectSubItem.Item(3, row).Value)
                cmd2.Parameters.AddWithValue("@Amount", txtItemAmount.Text)
                ' conn is left open here, and the next handler reuses it because its state is not
                ' Closed.
                cmd2.ExecuteNonQuery()

                Dim iIndex As Integer = dgrdItems.Rows.Add() 'a new row is added and returns index of new row

                ' dgrdItems columns are item, name, batch, quantity, price and amount.
                ' dgrdItems_Click reads columns 0, 2, 3 and 4 back.
                dgrdItems.Item(0, iIndex).Value = txtItemNo.Text
                dgrdItems.Item(1, iIndex).Value = dgrdSelectSubItem.Item(1, row).Value
                dgrdItems.Item(2, iIndex).Value = txtBatchNo.Text
                dgrdItems.Item(3, iIndex).Value = txtPurchaseQty.Text
                dgrdItems.Item(4, iIndex).Value = dgrdSelectSubItem.Item(3, row).Value
                dgrdItems.Item(5, iIndex).Value = txtItemAmount.Text

                ' Running totals example: amount 75 + 25 = 100. A 5% rate gives tax 5, and a 0.4%
                ' additional rate gives 0.4, so Total is 105.4. Setting txtTax first fires its
                ' handler with the old additional tax; the lines after it then set the final
                ' figures.
                txtAmount.Text = Val(txtAmount.Text) + Val(txtItemAmount.Text)
                txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
                txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
                Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
                txtTotalAmount.Text = Total - Val(txtDiscount.Text)

                ' Clears the entry boxes for the next item. txtBatchNo and txtCostPrice keep their
                ' values.
                txtItemNo.Text = ""
                txtPurchaseQty.Clear()
                txtQtyLeft.Clear()
                txtItemAmount.Clear()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub txtPurchaseQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseQty.TextChanged

    End Sub

    ''' <summary>
    ''' Copies item, batch and cost price from picker columns 0, 2 and 3, then moves focus to the
    ''' quantity box so the user can type a quantity and press Enter.
    ''' </summary>
    Private Sub dgrdSelectSubItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdSelectSubItem.DoubleClick
        Dim row As Integer
        row = dgrdSelectSubItem.CurrentRow.Index

        txtItemNo.Text = dgrdSelectSubItem.Item(0, row).Value
        txtBatchNo.Text = dgrdSelectSubItem.Item(2, row).Value
        txtCostPrice.Text = dgrdSelectSubItem.Item(3, row).Value
        txtPurchaseQty.Select()
        dgrdSelectSubItem.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the grid moves the current row down before KeyPress fires, so one is subtracted to
    ''' get the row the user was on. This path does not copy the cost price or move focus.
    ''' </summary>
    Private Sub dgrdSelectSubItem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrdSelectSubItem.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Dim row As Integer
            row = dgrdSelectSubItem.CurrentRow.Index - 1

            txtItemNo.Text = dgrdSelectSubItem.Item(0, row).Value
            txtBatchNo.Text = dgrdSelectSubItem.Item(2, row).Value
            dgrdSelectSubItem.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Reverses the clicked line. Using the line's stored quantity and cost price: QtyInStock 50 -
    ''' 10 = 40, stock value 40 × 2.5 = 100, and line amount 10 × 2.5 = 25, which is then subtracted
    ''' from txtAmount.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Try
                ' If the text is not numeric, the empty Catch keeps the previous derived values
                ' and the update below still runs.
                txtQtyLeft.Text = Val(QtyInStock) - Val(txtPurchaseQty.Text)
                txtStockValue.Text = Val(txtQtyLeft.Text * txtCostPrice.Text)
                txtItemAmount.Text = Val(txtPurchaseQty.Text * txtCostPrice.Text)
            Catch ex As Exception
            End Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) and BatchNo=(@BatchNo)"
            Dim cmd As SqlCommand
            cmd = New SqlCommand(str, conn)
            cmd.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
            cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
            cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
            cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            ' The reader is closed before the next command, because the shared connection allows
            ' only one open reader at a time.
            dr.Close()

            ' Matches on invoice and item but not batch, so every line of that item on this
            ' invoice is deleted.
            str = "Delete From PurchaseItem Where ItemPurchaseNo=@PurchaseNo And ItemNo=@ItemNo"
            Dim cmd2 As SqlCommand
            cmd2 = New SqlCommand(str, conn)
            cmd2.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
            cmd2.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
            cmd2.ExecuteNonQuery()

            ' Removes the grid's current row. This is the line dgrdItems_Click loaded as long as
            ' the selection has not moved.
            dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
            btnRemove.Visible = False

            ' Same recalculation as adding a line, but with subtraction. For example, 100 - 25 =
            ' 75, and then tax at 5% is 3.75.
            txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
            txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
            txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
            Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
            txtTotalAmount.Text = Total - Val(txtDiscount.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form for adding a new stock item modally.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        frmItemsInStockAdd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same confirm-and-close as btnClose_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus from the tax rate to the additional tax rate.
    ''' </summary>
    Private Sub txtTaxRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxRate.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then

            txtAdditionalTaxRate.Select()

        End If
    End Sub

    Private Sub txtTaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged
        ' Tax follows txtAmount when the rate text changes and when an item is added or removed;
        ' for example, amount 200 at rate 5 gives 10.
        txtTax.Text = Val(txtAmount.Text) * Val(txtTaxRate.Text) / 100
    End Sub

    ''' <summary>
    ''' Mirrors the tax-rate handler. For example, amount 200 at 2 gives 4.
    ''' </summary>
    Private Sub txtAdditionalTaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdditionalTaxRate.TextChanged
        txtAdditionalTax.Text = Val(txtAmount.Text) * Val(txtAdditionalTaxRate.Text) / 100
    End Sub

    Private Sub txtTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTax.TextChanged
        ' This sum is before discount. The discount is then subtracted from it for the total.
        Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
        txtTotalAmount.Text = Total - Val(txtDiscount.Text)
    End Sub

    ''' <summary>
    ''' Mirrors txtTax_TextChanged, so a change to either tax updates Total and txtTotalAmount.
    ''' </summary>
    Private Sub txtAdditionalTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdditionalTax.TextChanged
        Total = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text)
        txtTotalAmount.Text = Total - Val(txtDiscount.Text)
    End Sub

    Private Sub txtBalanceAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBalanceAmount.TextChanged

    End Sub
End Class
