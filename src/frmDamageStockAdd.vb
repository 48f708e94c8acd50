' Records damaged stock as one adjustment made of several item lines. The user loads an item by
' number from SubItems, types a damaged quantity, and each Add at once lowers that batch's Qty and
' StockValue, inserts a DamageStockItem row, and adds the line to the grid and to txtTotalAmount.
' Clicking a grid row puts the form in remove mode, where Remove puts the quantity back and
' deletes one matching line. Save, by button or Ctrl+S, then writes the DamageStock header with
' the total, refreshes frmDamageStock and closes. Item lines are committed as they are added,
' before any header exists, so closing without saving leaves them in the database.
Imports System.Data.SqlClient

Public Class frmDamageStockAdd
    ''' <summary>
    ''' One connection shared by every handler. Each handler opens it only when it is closed; the
    ''' lookup, grid-click, Add and Remove handlers leave it open, and only the save paths close it.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever handler is running; no value is carried from one handler to
    ''' the next.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks the Text of each TextBox and ComboBox in Me.Controls, which lists only the form's
    ''' direct children, so boxes inside a panel or group box keep their text. Text is set
    ''' late-bound, and On Error Resume Next skips any control that fails.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim ctrl As Object

        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same save steps as btnSave_Click, and Ctrl+C shows the same prompt as
    ''' btnClose_Click, so a change to either path must be made in both places.
    ''' </summary>
    Private Sub frmDamageStockAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Keys.Control exactly, so Ctrl+Shift+S does not save.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                ' The "--" is set before the confirmation, so it stays in the box even if the user
                ' answers No.
                If txtDescription.Text = "" Then
                    txtDescription.Text = "--"
                End If
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' With no column list, the five values bind by position to the DamageStock
                    ' columns in table order. The date is sent as dtpDate's display text, which
                    ' the server converts.
                    str = "Insert Into DamageStock Values (@AdjustmentId,@Date,@Description,@EnteredBy,@TotalAmount)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                    cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmd.Parameters.AddWithValue("@EnteredBy", txtEnteredBy.Text)
                    cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refills the DamageStock table of frmDamageStock's dataset, so the listing
                    ' form shows the new header.
                    frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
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
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmDamageStockAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This name is what the save paths later write to EnteredBy. Disabling btnRemove starts
        ' the form in add mode, where txtDamageQty_TextChanged enforces the available-quantity
        ' limit.
        txtEnteredBy.Text = frmQuickLaunch.lblUserName.Text
        Me.btnRemove.Enabled = False

        Me.txtQtyLeft.Clear()
        Me.txtStockValue.Clear()
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        ' Shown modally, so this form waits until the selection dialog closes.
        frmDamageStockAddSelectItem.ShowDialog()

    End Sub

    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Item details load only on Enter, not as the user types.
        If Asc(e.KeyChar) = Keys.Return Then
            ' The empty Catch hides any connection or conversion error, so a failed lookup just
            ' leaves the fields as they were.
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Filters on ItemNo alone. If several batches share the number, only the first
                ' returned row is used, and without an ORDER BY that row's batch is not fixed.
                str = "Select * from SubItems Where ItemNo=@ItemNo"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable

                da.Fill(dt)
                ' With no match the entry fields are left untouched, including any values from an
                ' earlier item.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Items In Stock With This Item No.", MsgBoxStyle.Critical)
                Else
                    ' These are positional reads from "Select *", so they depend on the column
                    ' order of SubItems.
                    txtMEdicineName.Text = dt.Rows(0).Item(1)
                    txtBatchNo.Text = dt.Rows(0).Item(2)
                    txtCOstPrice.Text = dt.Rows(0).Item(3)
                    txtQtyAvailable.Text = dt.Rows(0).Item(5)
                    txtStockValue.Text = dt.Rows(0).Item(7)
                    ' Focus moves to the quantity box, so the next keystrokes start the
                    ' recalculation in txtDamageQty_TextChanged.
                    txtDamageQty.Select()
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    ''' <summary>
    ''' Runs on every keystroke. Example: 50 available at cost 2, typing 5 gives qty left 45, stock
    ''' value 90 and amount 10. Typing 60 shows the message and clears the box; the clear fires this
    ''' handler again with Val("") = 0, which resets qty left to 50 and amount to 0.
    ''' </summary>
    Private Sub txtDamageQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDamageQty.TextChanged
        Try
            ' Val reads only the leading number and yields 0 for text that is not numeric, so
            ' "12abc" counts as 12. A row clicked for Remove (which enables btnRemove first) loads
            ' a quantity that goes back to stock, so it is not held to what is left.
            If btnRemove.Enabled = False And Val(txtDamageQty.Text) > Val(txtQtyAvailable.Text) Then
                MsgBox("Damage Qty Cannot BE More Than Qty Available!", MsgBoxStyle.Critical)
                txtDamageQty.Clear()
            Else
                Me.txtQtyLeft.Text = Val(txtQtyAvailable.Text) - Val(txtDamageQty.Text)
                ' The two strings are multiplied by implicit conversion before Val runs, so an
                ' empty or non-numeric cost throws. The empty Catch then keeps the stock value and
                ' amount shown before.
                txtStockValue.Text = Val(txtQtyLeft.Text * txtCOstPrice.Text)
                txtAmount.Text = Val(txtDamageQty.Text * txtCOstPrice.Text)

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The update and the insert run as separate statements with no transaction, so an error in the
    ''' insert comes after the stock has already been lowered.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Try
            ' Only emptiness is checked here; the quantity limit was applied while typing.
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReason.Text = "" Then
                txtReason.Text = "--"
            End If
            If MsgBox("Are You Sure To Add Items ? " + vbCr + "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Writes the qty left and stock value computed in txtDamageQty_TextChanged.
                ' Matching on both ItemNo and BatchNo changes only the batch that was loaded.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteNonQuery()

                ' A positional insert. AdjustmentId links this line to the header that Save writes
                ' later under the same id.
                str = "Insert into DamageStockItem values(@AdjustmentId,@ItemNo,@MedicineName,@BatchNo,@CostPrice,@DamageQty,@Amount,@Reason)"
                Dim cmd1 As New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd1.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd1.Parameters.AddWithValue("@CostPrice", txtCOstPrice.Text)
                cmd1.Parameters.AddWithValue("@DamageQty", txtDamageQty.Text)
                cmd1.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd1.Parameters.AddWithValue("@Reason", txtReason.Text)
                cmd1.ExecuteNonQuery()
                ' Running total: a total of 10 and an amount of 6 give 16. Val of an empty total
                ' is 0, so the first Add starts from zero.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) + Val(txtAmount.Text)

                ' Grid columns 0 to 4 hold item no, name, cost, qty and amount. The batch no has
                ' no column and is kept in the row's Tag, which dgrdItems_Click reads back to
                ' reach the same batch.
                Dim x As Integer = dgrdItems.Rows.Add
                dgrdItems.Item(0, x).Value = txtItemNo.Text
                dgrdItems.Item(1, x).Value = txtMEdicineName.Text
                dgrdItems.Item(2, x).Value = txtCOstPrice.Text
                dgrdItems.Item(3, x).Value = txtDamageQty.Text
                dgrdItems.Item(4, x).Value = txtAmount.Text
                dgrdItems.Rows(x).Tag = txtBatchNo.Text
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                txtQtyAvailable.Clear()
                txtItemNo.Select()

            Else
                ' Nothing is written on this path. txtQtyAvailable and txtBatchNo keep their
                ' values from the lookup.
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
    ''' Works on the values that dgrdItems_Click loaded from the clicked row and from SubItems.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            ' txtQtyAvailable was reloaded from SubItems in dgrdItems_Click, after the earlier
            ' deduction. Adding the damaged qty back restores the count, so 45 + 5 gives 50. This
            ' runs before the checks below.
            Me.txtQtyLeft.Text = Val(txtQtyAvailable.Text) + Val(txtDamageQty.Text)
            Me.txtStockValue.Text = Val(txtQtyLeft.Text) * Val(txtCOstPrice.Text)

            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDamageQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtReason.Text = "" Then
                txtReason.Text = "--"
            End If
            If MsgBox("Are You Sure To Remove Item ? " + vbCr + "You Cannot Restore the Items Once You Removed", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Writes the restored quantity and its value back to the same batch.
                str = "Update SubItems set Qty=@QtyAvailable,StockValue=@StockValue where ItemNo=(@ItemNo) AND BatchNo=(@BatchNo)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyLeft.Text)
                cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteNonQuery()

                ' This removes one DamageStockItem row like the clicked line, so an item listed twice
                ' keeps its other line.
                str = "Delete Top (1) from DamageStockItem Where ItemAdjustmentId=@AdjustmentId and ItemNo=@ItemNo and BatchNo=@BatchNo and DamageQty=@DamageQty"
                Dim cmd1 As New SqlCommand(str, conn)
                cmd1.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd1.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd1.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd1.Parameters.AddWithValue("@DamageQty", txtDamageQty.Text)
                cmd1.ExecuteNonQuery()
                ' Subtracts the row's amount loaded from the grid: a total of 16 and an amount of
                ' 6 give 10.
                txtTotalAmount.Text = Val(txtTotalAmount.Text) - Val(txtAmount.Text)

                ' Removes the grid's current row, which is the loaded one as long as the selection
                ' has not moved since the click.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtDamageQty.Clear()
                txtCOstPrice.Clear()
                txtQtyLeft.Clear()
                txtAmount.Clear()
                txtStockValue.Clear()
                txtReason.Clear()
                ' Both branches switch the form back to add mode, so the quantity limit in
                ' txtDamageQty_TextChanged applies again.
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
    ''' Any click on the grid switches to remove mode before the load. If there is no current row or
    ''' no SubItems match, the empty Catch leaves the buttons switched and the fields partly loaded.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' This must happen before txtDamageQty is set below, because that assignment fires
        ' TextChanged, which skips the limit check only while btnRemove is enabled.
        Me.btnRemove.Enabled = True
        btnAdd.Enabled = False

        Try

            Dim index As Integer
            index = dgrdItems.CurrentRow.Index
            txtItemNo.Text = CStr(dgrdItems.Item(0, index).Value)
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            txtBatchNo.Text = dgrdItems.Rows(index).Tag
            str = "Select Qty From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
            Dim da As New SqlClient.SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", CStr(dgrdItems.Item(0, index).Value))
            da.SelectCommand.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
            Dim dt As New DataTable

            da.Fill(dt)
            ' This is the batch's current Qty, which already has this line's damage deducted;
            ' btnRemove_Click adds it back.
            txtQtyAvailable.Text = dt.Rows(0).Item(0)
            txtMEdicineName.Text = CStr(dgrdItems.Item(1, index).Value)
            ' Cost is set before the damage qty because setting the qty fires TextChanged, which
            ' uses this price. For example, qty 45, damage 5 and cost 2 show qty left 40 and
            ' amount 10 until btnRemove_Click recomputes qty left as 50.
            txtCOstPrice.Text = CStr(dgrdItems.Item(2, index).Value)
            txtDamageQty.Text = CStr(dgrdItems.Item(3, index).Value)
            ' Overwrites the computed amount with the value stored in the grid row.
            txtAmount.Text = CStr(dgrdItems.Item(4, index).Value)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Inserts the header even when the grid is empty, using whatever txtTotalAmount holds. Item
    ''' lines were committed earlier by each Add.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtDescription.Text = "" Then
                txtDescription.Text = "--"
            End If
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Insert Into DamageStock Values (@AdjustmentId,@Date,@Description,@EnteredBy,@TotalAmount)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@AdjustmentId", txtAdjustmentId.Text)
                cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.Parameters.AddWithValue("@EnteredBy", txtEnteredBy.Text)
                cmd.Parameters.AddWithValue("@TotalAmount", txtTotalAmount.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                cmd.ExecuteNonQuery()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmDamageStock.DamageStockTableAdapter.Fill(frmDamageStock.PharmacyPro12DataSet.DamageStock)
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing runs no database work, so item lines already added stay committed.
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Opens the same selection dialog as clicking txtItemNo.
        frmDamageStockAddSelectItem.ShowDialog()

    End Sub
End Class
