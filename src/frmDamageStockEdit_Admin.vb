' Edits an existing damage-stock adjustment: on load it lists the adjustment's saved item rows,
' lets the user add or remove damaged item batches one at a time, and finally saves the header
' description and running total. Adding or removing an item writes the batch's new quantity and
' stock value to SubItems, then inserts or deletes the matching DamageStockItem row, all on one
' shared connection. The running total in txtTotalAmount changes in memory after each add or
' remove and reaches the DamageStock row only on save. Clicking a grid row switches the form into
' remove mode, and a completed or cancelled remove switches it back to add mode.
Imports System.Data.SqlClient
Public Class frmDamageStockEdit_Admin

    '''''''''''DECLARATIONS'''''''''''
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built. Several handlers reuse it, so it
    ''' carries no meaning between calls.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Only controls placed directly on the form are in Me.Controls, so boxes nested inside panels
    ''' or group boxes keep their text.
    ''' </summary>
    Public Sub clearAllFields()
        ' An error on one control is skipped, and the loop carries on with the rest.
        On Error Resume Next
        ' function to clear the text fields on the form by delegation
        Dim ctl
        ' ctl is untyped, so .Text is resolved at run time. The TypeOf check limits the assignment
        ' to text boxes and combo boxes.
        For Each ctl In Me.Controls
            ' check the field type to prevent mistakes steps ( freeze program )	
            If TypeOf ctl Is TextBox _
            Or TypeOf ctl Is ComboBox Then
                ' attempt to clear		
                ctl.Text = ""
            End If		' check next control
        Next
    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same save as btnSave_Click, and Ctrl+C shows the same close prompt as
    ''' btnClose_Click. A form-level KeyDown reaches this handler while a child control has focus
    ''' only when KeyPreview is set.
    ''' </summary>
    Private Sub frmDamageStockEdit_Admin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtDescription.Text = "" Then txtDescription.Text = "--"

                Dim result = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                If result = MsgBoxResult.Yes Then

                    ' Only the header's description and total are written here, because
                    ' btnAdd_Click and btnRemove_Click already wrote each item row as it was added
                    ' or removed.
                    str = "Update DamageStock Set Description=@Description,TotalAmount=@TotalAmount Where AdjustmentId=@AdjustmentId"
                    Dim saveCmd As New SqlCommand(str, conn)
                    saveCmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    saveCmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    saveCmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The update runs when the reader is created. No rows are read from it.
                    saveCmd.ExecuteReader()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the list on frmDamageStock so that it shows the new description and
                    ' total.
                    frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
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


        ' The prompt addresses the user by the name shown on frmQuickLaunch's label.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds the grid to a new DataSet holding this adjustment's DamageStockItem rows.
    ''' txtAdjustmentId must already hold the id when Load runs, because its text is the only
    ''' filter.
    ''' </summary>
    Private Sub frmDamageStockEdit_Admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim cmd As New SqlDataAdapter("Select * from DamageStockItem where ItemAdjustmentId=@AdjustmentId", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "DamageStockItem")
            dgrdItems.DataSource = (ds.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The form starts in add mode. Remove becomes enabled only when a grid row is clicked.
        btnRemove.Enabled = False
        txtQtyLeft.Clear()


    End Sub

    ''' <summary>
    ''' Opens the item picker modally, the same picker that btnSelect opens.
    ''' </summary>
    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        frmDamageStockAddSelectItem.ShowDialog()
    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Recomputes the derived fields on each change. Example: 50 available, damage 8 and cost 2.5
    ''' give 42 left, a stock value of 105 and an amount of 20. Val returns 0 for empty text, but
    ''' CDbl throws on an empty or non-numeric box. The empty Catch then leaves the later fields
    ''' with their old values.
    ''' </summary>
    Private Sub txtDamageQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDamageQty.TextChanged
        Try
            txtQtyLeft.Text = Val(txtQtyAvailable.Text) - Val(txtDamageQty.Text)
            txtStockValue.Text = Val(CDbl(txtQtyLeft.Text) * CDbl(txtCOstPrice.Text))
            txtAmount.Text = Val(CDbl(txtDamageQty.Text) * CDbl(txtCOstPrice.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds one damaged batch: it writes the batch's reduced quantity and stock value, inserts the
    ''' item row, raises the running total and appends a grid row. The stored values are the texts
    ''' that txtDamageQty_TextChanged computed, passed as strings for SQL Server to convert.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' A blank reason is stored as "--", the same way a blank description is.
            If txtReason.Text = "" Then txtReason.Text = "--"

            Dim result = MsgBox("Are You Sure To Add Items ? " & vbCr & "You Cannot Restore the Items Once You Add", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If result = MsgBoxResult.Yes Then
                ' The update and the insert run without a transaction. If the insert fails after
                ' the update, the stock change stays and the Catch only shows the message.
                If conn.State = ConnectionState.Closed Then conn.Open()

                ' Qty is overwritten with the precomputed quantity left rather than reduced in
                ' SQL, so the result depends on txtQtyAvailable being current.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim updtCmd As New SqlCommand(str, conn)
                updtCmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                updtCmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                updtCmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                updtCmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                updtCmd.ExecuteNonQuery()
                ''End of Update Code

                str = "Insert into DamageStockItem values(@AdjustmentId,@ItemNo,@MedicineName,@BatchNo,@CostPrice,@DamageQty,@Amount,@Reason)"
                ' The values bind by column position, so their order must match the column order
                ' of DamageStockItem.
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@CostPrice", txtCOstPrice.Text)
                cmd.Parameters.AddWithValue("@DamageQty", txtDamageQty.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Reason", txtReason.Text)
                cmd.ExecuteNonQuery()

                ' Example: a total of 120 plus an amount of 20 gives 140. Val treats an empty
                ' total as 0.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) + Val(txtAmount.Text)

                Dim i, n As Integer
                ' Rows.Add returns the new row's index, and the five cell writes below use that
                ' index.
                i = dgrdItems.Rows.Add
                n = i.ToString()
                dgrdItems.Item(0, n).Value = txtItemNo.Text
                dgrdItems.Item(1, n).Value = txtMEdicineName.Text
                dgrdItems.Item(2, n).Value = txtCOstPrice.Text
                dgrdItems.Item(3, n).Value = txtDamageQty.Text
                dgrdItems.Item(4, n).Value = txtAmount.Text


                ' Clears the entry boxes for the next item. txtBatchNo keeps its value.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                txtQtyAvailable.Clear()


            Else
                ' Cancelling clears the same entry boxes except txtQtyAvailable, and txtBatchNo is
                ' kept.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses an add for the clicked grid row. The damage qty goes back onto the batch, one
    ''' matching DamageStockItem row is deleted and the total drops by the row's amount. It relies
    ''' on dgrdItems_Click having filled the boxes, including txtQtyAvailable with the batch's
    ''' current Qty.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try

            'QUANNTITY ADDED TO STOCK WHEN ITEMS ARE REMOVED
            txtQtyLeft.Text = (Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text))
            ' Example: 42 in stock plus 8 taken back gives 50, and at a cost of 2.5 the stock
            ' value is 125. These run before the checks below, so the boxes change even when a
            ' check stops the remove.
            txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)
            '' END


            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If txtReason.Text = "" Then txtReason.Text = "--"

            Dim result = MsgBox("Are You Sure To Remove Item ? " & vbCr & "You Cannot Restore the Items Once You Removed", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If result = MsgBoxResult.Yes Then
                If conn.State = ConnectionState.Closed Then conn.Open()

                ''''''''UPDATE CODE '''''
                'QUANTITY UPDATED IN DATABASE ITEMS WHEN ITEMS REMOVED FROM ISSUE
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim updtCmd As New SqlCommand(str, conn)
                updtCmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                updtCmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                updtCmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                updtCmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                updtCmd.ExecuteNonQuery()
                ''End of Update Code

                'DELETE THE ITEM NO FROM DB ISSUANCE
                str = "Delete Top (1) from DamageStockItem Where ItemAdjustmentId=@AdjustmentId and ItemNo=@ItemNo and BatchNo=@BatchNo and DamageQty=@DamageQty"
                ' TOP (1) deletes a single row even when several rows share the same adjustment,
                ' item, batch and quantity, so each click removes one duplicate line.
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.Parameters.AddWithValue("@DamageQty", txtDamageQty.Text)
                cmd.ExecuteNonQuery()

                txtTotalAmount.Text = Val(txtTotalAmount.Text) - Val(txtAmount.Text) 'Update the total amount after deletion(removal) of selected item

                ''''''Removing DataGridView SELECTED ROW
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)

                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                ' Back to add mode until another row is clicked.
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub


    ''' <summary>
    ''' Copies the clicked row into the entry boxes and switches to remove mode. The mode switch
    ''' happens before the Try, so it stays in place even when loading the row fails.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        btnRemove.Enabled = True
        btnAdd.Enabled = False

        Try
            ' CurrentRow is Nothing when the grid has no rows, which ends in the Catch.
            Dim curRow As Integer = dgrdItems.CurrentRow.Index
            ' Cells are read by index: 1 is taken as the item number, 2 the name, 3 the cost, 4
            ' the damage qty and 5 the amount.
            txtItemNo.Text = dgrdItems.Item(1, curRow).Value

            Dim dAdp As SqlDataAdapter

            If conn.State = ConnectionState.Closed Then conn.Open()

            ' BatchNo is read by column name from the row's bound data item instead of by cell
            ' index.
            txtBatchNo.Text = dgrdItems.CurrentRow.DataBoundItem("BatchNo")
            str = "Select Qty From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
            dAdp = New SqlDataAdapter(str, conn)
            dAdp.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(1, curRow).Value)
            dAdp.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)

            Dim dTbl As New DataTable
            dAdp.Fill(dTbl)
            ' If no SubItems row matches the ItemNo and batch, Rows(0) throws and the fields below stay
            ' unfilled, though Remove is already enabled.
            txtQtyAvailable.Text = dTbl.Rows(0).Item(0)

            txtMEdicineName.Text = dgrdItems.Item(2, curRow).Value
            txtCOstPrice.Text = dgrdItems.Item(3, curRow).Value
            ' The cost and the available quantity are set before the damage qty, because setting
            ' txtDamageQty fires txtDamageQty_TextChanged, which recomputes qty left, stock value
            ' and amount from them. txtAmount is then overwritten with the stored amount.
            txtDamageQty.Text = dgrdItems.Item(4, curRow).Value
            txtAmount.Text = dgrdItems.Item(5, curRow).Value


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save as the Ctrl+S branch of the KeyDown handler, so a change to one copy
    ''' belongs in both.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtDescription.Text = "" Then txtDescription.Text = "--"

            Dim result = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If result = MsgBoxResult.Yes Then

                str = "Update DamageStock Set Description=@Description,TotalAmount=@TotalAmount Where AdjustmentId=@AdjustmentId"
                Dim saveCmd As New SqlCommand(str, conn)
                saveCmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                saveCmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                saveCmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                If conn.State = ConnectionState.Closed Then conn.Open()
                saveCmd.ExecuteReader()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
                conn.Close()
                clearAllFields()
                Me.Close()
            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Closing here does not save the header, but items already added or removed stay in the
    ''' database.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub



    ''' <summary>
    ''' Opens the same picker as clicking txtItemNo. ShowDialog returns only after the picker
    ''' closes.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmDamageStockAddSelectItem.ShowDialog()
    End Sub

End Class
