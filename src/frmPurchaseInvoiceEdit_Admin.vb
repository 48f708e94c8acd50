' Lets an administrator edit a saved purchase invoice whose number and vendor number are already
' in txtPurchaseInvoiceNo and txtVendorNo when the form loads, since the load queries read them.
' Load fills the grid with that invoice's PurchaseItem rows, the vendor's stored Amount and the
' store's tax rates. Clicking a row copies it into the text boxes, and Remove then lowers that
' batch's stock, deletes the line and lowers the on-screen totals. Save, by button or Ctrl+S,
' writes the header totals to Purchase and the balance to Vendor, refreshes frmPurchaseInvoice and
' closes. Every handler shares one connection, opening it only when closed, and str holds the SQL
' in use.
Imports System.Data.SqlClient
Public Class frmPurchaseInvoiceEdit_Admin
    ''' <summary>
    ''' One connection serves every handler; each step opens it only if it is closed and most close
    ''' it again right after their command.
    ''' </summary>
    Private conn As SqlConnection = New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Double
    'clear all controls
    Sub clearAllFields()
        ' Only controls placed directly on the form are in Me.Controls, so boxes inside panels or
        ' group boxes are left as they are; errors setting Text are skipped so the loop carries
        ' on.
        On Error Resume Next
        Dim o As Object
        For Each o In Me.Controls
            If TypeOf o Is TextBox Or TypeOf o Is ComboBox Then
                o.Text = ""
            End If
        Next
    End Sub
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try

            Dim i As Integer
            ' If no row is current this throws, and the outer Catch ends the handler silently with
            ' Remove still disabled.
            i = dgrdItems.CurrentRow.Index
            ' Columns are read by position from the Select * result: 1 item no, 2 name, 3 batch, 4
            ' purchase qty, 5 cost, 6 amount.
            txtItemNo.Text = dgrdItems(1, i).Value


            Try

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The line's own batch is read.
                str = "Select Qty From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
                Dim da1 As New SqlDataAdapter(str, conn)
                da1.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems(1, i).Value)
                da1.SelectCommand.Parameters.AddWithValue("@BatchNo", dgrdItems(3, i).Value)
                Dim dtbl1 As New DataTable
                da1.Fill(dtbl1)
                ' With no matching SubItems row, Rows(0) throws and the inner Catch leaves
                ' txtQtyInStock at its previous value, while the line's other fields are still
                ' filled below.
                txtQtyInStock.Text = (dtbl1.Rows(0).Item(0))
            Catch ex As Exception

            End Try
            txtMEdicineName.Text = dgrdItems(2, i).Value
            txtBatchNo.Text = dgrdItems(3, i).Value
            txtPurchaseQty.Text = dgrdItems(4, i).Value

            txtCostPrice.Text = dgrdItems(5, i).Value

            txtItemAmount.Text = dgrdItems(6, i).Value

            ' Remove stays disabled from Load until a row has been copied into the boxes, so it
            ' always acts on a selected line.
            btnRemove.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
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
            If MsgBox("Are You Sure To Remove Items ? " + Chr(13) + "You Cannot Restore the Items Once You  Removed", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Try
                    ' Worked example: 50 in stock, 20 purchased and a cost of 4 give 30 left and a
                    ' stock value of 120; Val turns empty or non-numeric text into 0.
                    txtQtyLeft.Text = Val(txtQtyInStock.Text) - Val(txtPurchaseQty.Text)
                    txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCostPrice.Text)
                    ' The item amount is recomputed here as qty times cost (20 * 4 = 80), and that
                    ' value is what gets subtracted from the invoice amount and the vendor balance
                    ' below.
                    txtItemAmount.Text = Val(txtPurchaseQty.Text) * Val(txtCostPrice.Text)

                Catch ex As Exception

                End Try
                'subtract removed item quantity from inventory
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Qty is set to the computed remainder, not decremented in SQL, so the result
                ' depends on the stock value read when the row was clicked.
                str = ("Update SubItems set Qty=@Qty,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)")
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@Qty", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                ' The stock change is committed here, before the line is deleted, so a failure in
                ' the delete below leaves the stock already lowered.
                cmd.ExecuteReader()
                conn.Close()
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The delete matches only invoice number and item number, so every row for this
                ' item on the invoice goes, whatever its batch.
                str = ("Delete From PurchaseItem Where ItemPurchaseNo=@ItemPurchaseNo And ItemNo=@ItemNo")
                Dim cmd4 As New SqlCommand(str, conn)
                cmd4.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseInvoiceNo.Text)
                cmd4.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd4.ExecuteNonQuery()
                conn.Close()
                ' The grid row is removed only from the bound DataTable; the database row was
                ' deleted just above.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                'Here we subtract remove item amount from previous amount
                txtAmount.Text = Val(txtAmount.Text) - Val(txtItemAmount.Text)
                ' Example: invoice amount 500 and vendor balance 1000 minus an item amount of 80
                ' give 420 and 920; these totals reach the database only when Save runs, while
                ' stock and the deleted line are already written.
                txtBalanceAmount.Text = Val(txtBalanceAmount.Text) - Val(txtItemAmount.Text)
                ' Tax, additional tax and discount are taken as they stand in their boxes; nothing
                ' here recomputes them from the rates.
                txtTotalAmount.Text = Val(txtAmount.Text) + Val(txtTax.Text) + Val(txtAdditionalTax.Text) - Val(txtDiscount.Text)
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
            ' A failure after the confirmation shows the message, but any database step that
            ' already ran stays applied.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    Private Sub frmPurchaseInvoiceEdit_Admin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Comparing Modifiers for equality means Ctrl alone must be held; Ctrl+Shift+S does not
        ' match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try

                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    'update Purchase table record

                    str = ("Update Purchase Set Vendor=@VendorNo,VendorName=@VendorName,Address=@Address,Amount=@Amount,Tax=@Tax,AdditionalTax=@AdditionalTax,Discount=@Discount,TotalAmount=@TotalAmount Where PurchaseNo=(@PurchaseNo)")
                    Dim cmd1 As New SqlCommand(str, conn)
                    cmd1.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd1.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd1.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd1.Parameters.AddWithValue("@Amount", txtAmount.Text)
                    cmd1.Parameters.AddWithValue("@Tax", txtTax.Text)
                    cmd1.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                    cmd1.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                    cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    cmd1.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The header update runs the same statement as btnSave, with the vendor
                    ' parameter named @VendorNo instead of @Vendor.
                    cmd1.ExecuteReader()
                    conn.Close()

                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = ("Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo")
                    Dim cmd2 As New SqlCommand(str, conn)
                    ' txtBalanceAmount replaces the vendor's Amount outright; it holds the value
                    ' read at load minus any item amounts removed since.
                    cmd2.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                    cmd2.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd2.ExecuteReader()
                    conn.Close()

                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refilling frmPurchaseInvoice's Purchase table lets that form show the edited
                    ' totals once this one closes.
                    frmPurchaseInvoice.PurchaseTableAdapter.Fill(frmPurchaseInvoice.PharmacyPro12DataSet.Purchase)
                    conn.Close()
                    clearAllFields()
                    Me.Close()

                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Ctrl+C closes the form after a confirmation that greets the user named on
        ' frmQuickLaunch.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            Dim result As Boolean
            result = (MsgBox(frmQuickLaunch.lblUserName.Text & ", " & "Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
            If result = True Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmPurchaseInvoiceEdit_Admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This fills the designer dataset with all PurchaseItem rows; the grid is bound below to a
        ' separate, filtered table.
        Me.PurchaseItemTableAdapter.Fill(Me.PharmacyPro12DataSet.PurchaseItem)

        'load data grid
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' An empty invoice number matches no rows, leaving the grid empty without an error.
            Dim da As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseInvoiceNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseItem")
            ' Binding to the new DataTable replaces any binding the grid had, so the column
            ' positions used in dgrdItems_Click come from this query.
            dgrdItems.DataSource = ds.Tables(0)
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select Amount From Vendor Where VendorNo=@VendorNo"
            Dim da1 As New SqlDataAdapter(str, conn)
            da1.SelectCommand.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)

            Dim dtbl1 As New DataTable
            da1.Fill(dtbl1)
            ' No vendor row makes Rows(0) throw, which the Catch shows as a message and leaves
            ' txtBalanceAmount unset.
            txtBalanceAmount.Text = (dtbl1.Rows(0).Item(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'load tax in tax text
        Try

            ' The store row is matched on the company name shown on frmMain; this query runs on
            ' whatever state the connection was left in above, and it is not closed afterwards.
            str = "Select * from StoreInfo Where StoreName=@StoreName"

            Dim da2 As New SqlDataAdapter(str, conn)
            da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            Dim dtbl2 As New DataTable
            da2.Fill(dtbl2)
            ' Columns 10 and 12 of the StoreInfo row supply the tax and additional tax rates; they
            ' are only displayed here.
            txtTaxRate.Text = dtbl2.Rows(0).Item(10)
            txtAdditionalTaxRate.Text = dtbl2.Rows(0).Item(12)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Remove is disabled until a grid row is clicked.
        btnRemove.Enabled = False

        txtVendorNo.Select()
    End Sub
    ''' <summary>
    ''' Same save sequence as Ctrl+S: Purchase header first, then the vendor balance, then refresh
    ''' and close.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                'update Purchase table record
                str = ("Update Purchase Set Vendor=@Vendor,VendorName=@VendorName,Address=@Address,Amount=@Amount,Tax=@Tax,AdditionalTax=@AdditionalTax,Discount=@Discount,TotalAmount=@TotalAmount Where PurchaseNo=(@PurchaseNo)")
                Dim cmd1 As New SqlCommand(str, conn)
                ' All values go in as text taken from the boxes; SQL Server converts them to the
                ' column types, so non-numeric text in an amount box makes the update fail.
                cmd1.Parameters.AddWithValue("@Vendor", txtVendorNo.Text)
                cmd1.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd1.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd1.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd1.Parameters.AddWithValue("@Tax", txtTax.Text)
                cmd1.Parameters.AddWithValue("@AdditionalTax", txtAdditionalTax.Text)
                cmd1.Parameters.AddWithValue("@Discount", txtDiscount.Text)
                cmd1.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                cmd1.Parameters.AddWithValue("@PurchaseNo", txtPurchaseInvoiceNo.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd1.ExecuteReader()
                conn.Close()
                ' If the vendor update fails, the Purchase update already made stays and the form
                ' stays open.
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                str = ("Update Vendor Set Amount=@Amount Where VendorNo=@VendorNo")
                Dim cmd2 As New SqlCommand(str, conn)
                ' Without this second update the vendor's stored balance would keep its old value
                ' even though the invoice total changed.
                cmd2.Parameters.AddWithValue("@Amount", txtBalanceAmount.Text)
                cmd2.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd2.ExecuteReader()
                conn.Close()

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmPurchaseInvoice.PurchaseTableAdapter.Fill(frmPurchaseInvoice.PharmacyPro12DataSet.Purchase)

                conn.Close()
                ' Fields are cleared before closing, though the form closes right after either
                ' way.
                clearAllFields()
                Me.Close()

            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The same confirmation as Ctrl+C; answering No leaves the form and its edits as they are.
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", " & "Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' This and the other empty handlers below are wired to events but do nothing, so typing in
    ''' discount, quantity or amount does not recompute any total.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

    End Sub

    Private Sub txtPurchaseQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPurchaseQty.TextChanged

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged

    End Sub
End Class
