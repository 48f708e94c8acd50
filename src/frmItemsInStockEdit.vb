' Edits one stock item and its batches against the SQL Server database named in the application
' settings. Pressing Enter in the item number, which the Load handler also simulates, reads the
' Items row into the header fields and that item's SubItems rows into the grid. Enter in the
' quantity field appends a new SubItems batch. Clicking a grid row copies that batch into the
' fields so Remove can delete it. Save or Ctrl+S writes the header fields back to Items, refreshes
' the stock list on frmItemsInStock and closes. Every database step shares the one conn field and
' opens it only when it is closed, while the validation result passes through the Flag field.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class frmItemsInStockEdit
    ''' <summary>
    ''' One connection serves every query on this form. Each handler opens it only when it is
    ''' closed, so a connection left open by an earlier step is reused.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by textfieldsValidations: it becomes False once any required field is blank.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Blanks only the text boxes and combo boxes held directly in the form's Controls collection.
    ''' Controls inside a container are not visited, and the expiry picker keeps its date. On Error
    ''' Resume Next lets the loop go on past any control whose Text cannot be set.
    ''' </summary>
    Sub clearAllFields()
        On Error Resume Next
        For Each critem In Me.Controls

            If TypeOf critem Is TextBox Or TypeOf critem Is ComboBox Then
                critem.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Checks type, medicine name, batch, both prices, quantity and expiry for blank text, painting
    ''' each blank one silver and each filled one white. The result is inverted. When something is
    ''' missing it shows the error box and returns True. When all seven are filled it reaches End
    ''' Function with no Return, so it yields False, and False is what callers test for before
    ''' saving.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean

        Flag = True
        If cmbItemTypes.Text = "" Then
            cmbItemTypes.BackColor = Color.Silver
            Flag = False
        Else
            cmbItemTypes.BackColor = Color.White
        End If

        If txtMEdicineName.Text = "" Then
            txtMEdicineName.BackColor = Color.Silver
            Flag = False
        Else
            txtMEdicineName.BackColor = Color.White
        End If


        If txtBatchNo.Text = "" Then
            txtBatchNo.BackColor = Color.Silver
            Flag = False
        Else
            txtBatchNo.BackColor = Color.White
        End If

        If txtCostPrice.Text = "" Then
            txtCostPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtCostPrice.BackColor = Color.White
        End If

        If txtSellingPrice.Text = "" Then
            txtSellingPrice.BackColor = Color.Silver
            Flag = False
        Else
            txtSellingPrice.BackColor = Color.White
        End If

        If txtQtyAvailable.Text = "" Then
            txtQtyAvailable.BackColor = Color.Silver
            Flag = False
        Else
            txtQtyAvailable.BackColor = Color.White
        End If

        If dtpExpiry.Text = "" Then
            dtpExpiry.BackColor = Color.Silver
            Flag = False
        Else
            dtpExpiry.BackColor = Color.White
        End If

        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If

    End Function

    ''' <summary>
    ''' Ctrl+S runs the same steps as the Save button; Ctrl+C asks before closing.
    ''' </summary>
    Private Sub frmItemsInStockEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.S And e.Modifiers = Keys.Control) Then
            Try

                ' Notes and manufacturer are optional, and a blank is stored as "--". This happens
                ' before validation, so the "--" stays in the field even when the save is refused.
                If txtAdditionalNotes.Text = "" Then
                    txtAdditionalNotes.Text = "--"
                End If

                If cmbManufacturer.Text = "" Then
                    cmbManufacturer.Text = "--"
                End If

                If textfieldsValidations() = False Then

                    If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Only the Items header columns are written here. Batches change only
                        ' through the quantity Enter handler and Remove.
                        str = "Update Items Set ItemTypes=@ItemTypes,ManufacturerName=@ManufacturerName,MedicineName=@MedicineName,AdditionalNotes=@AdditionalNotes Where ItemNo=@ItemNo"
                        If conn.State = ConnectionState.Closed Then conn.Open()
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@ItemTypes", cmbItemTypes.Text)
                        cmd.Parameters.AddWithValue("@ManufacturerName", cmbManufacturer.Text)
                        cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                        cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                        cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                        cmd.ExecuteReader()
                        conn.Close()
                        clearAllFields()
                        MsgBox("Records Updated Successfully!", MsgBoxStyle.Information)
                        frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                        Me.Close()
                    Else
                        MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                        clearAllFields()
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

        'statements for closing the dialog box
        If (e.KeyCode = Keys.C And e.Modifiers = Keys.Control) Then
            ' Same confirmation as the Close button.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If

        End If

    End Sub
    ''' <summary>
    ''' The two lookup tables are filled first so the type and manufacturer combo boxes have their
    ''' lists before the item is read.
    ''' </summary>
    Private Sub frmItemsInStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Loads the batches for the item number already placed in txtItemNo. The simulated
            ' Enter lookup below loads them a second time.
            Dim da As New SqlDataAdapter("Select * from SubItems where ItemNo=@ItemNo", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
            Dim ds As New DataSet()
            da.Fill(ds, "SubItems")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The stock list sets the type and manufacturer before their lists are filled above, so they
        ' did not take; the Enter lookup of the item number sets them again.
        txtItemNo_KeyPress(txtItemNo, New KeyPressEventArgs(ChrW(13)))
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Picking a value moves focus along the entry order: type, then manufacturer, then medicine
    ''' name.
    ''' </summary>
    Private Sub cmbItemTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItemTypes.SelectedIndexChanged
        cmbManufacturer.Select()
    End Sub

    Private Sub cmbManufacturer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbManufacturer.SelectedIndexChanged
        txtMEdicineName.Select()
    End Sub


    ''' <summary>
    ''' Enter walks the fields in this order: name, batch, cost price, selling price, expiry,
    ''' quantity. Enter in the quantity field then saves the batch.
    ''' </summary>
    Private Sub txtMEdicineName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMEdicineName.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtBatchNo.Select()
        End If
    End Sub

    Private Sub txtMEdicineName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMEdicineName.TextChanged

    End Sub

    Private Sub txtBatchNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchNo.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtCostPrice.Select()
        End If
    End Sub

    Private Sub txtBatchNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatchNo.TextChanged

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event runs it.
    ''' </summary>
    Private Sub txtLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Stock value is quantity times cost price. Multiplying the two strings relies on VB's
    ''' implicit conversion, so quantity "12" and cost "3.5" give 42. If either field is blank or
    ''' not numeric, the conversion throws, the empty Catch swallows it, and the stock value keeps
    ''' its previous text.
    ''' </summary>
    Private Sub txtCostPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCostPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                txtStockValue.Text = (Val(txtQtyAvailable.Text * txtCostPrice.Text))
            Catch ex As Exception
            End Try
            txtSellingPrice.Select()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the stock value as the cost is typed, by the same rule as the Enter handler.
    ''' </summary>
    Private Sub txtCostPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCostPrice.TextChanged
        Try
            txtStockValue.Text = (Val(txtQtyAvailable.Text * txtCostPrice.Text))
        Catch ex As Exception
        End Try
    End Sub
    Private Sub txtSellingPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSellingPrice.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            dtpExpiry.Select()
        End If
    End Sub

    Private Sub txtSellingPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSellingPrice.TextChanged
    End Sub

    ''' <summary>
    ''' Enter here appends a new batch row, but only when validation finds every required field
    ''' filled.
    ''' </summary>
    Private Sub txtQtyAvailable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQtyAvailable.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If textfieldsValidations() = False Then
                    ' Recomputed here so the stored stock value matches the quantity and cost
                    ' being saved.
                    txtStockValue.Text = (Val(txtQtyAvailable.Text * txtCostPrice.Text))
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The insert names no columns, so the eight values must follow the SubItems
                    ' column order. The grid click reads that same order back by position, with
                    ' batch at index 2 through stock value at index 7.
                    str = "Insert Into SubItems Values (@ItemNo,@MedicineName,@BatchNo,@CostPrice,@SellingPrice,@QtyAvailable,@ExpiryDate,@StockValue)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                    cmd.Parameters.AddWithValue("@CostPrice", txtCostPrice.Text)
                    cmd.Parameters.AddWithValue("@SellingPrice", txtSellingPrice.Text)
                    cmd.Parameters.AddWithValue("@QtyAvailable", txtQtyAvailable.Text)
                    ' The expiry is sent as the picker's displayed text, not as its Value.
                    cmd.Parameters.AddWithValue("@ExpiryDate", dtpExpiry.Text)
                    cmd.Parameters.AddWithValue("@StockValue", txtStockValue.Text)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    dtpExpiry.Refresh()
                    ' The batch fields are cleared but the item fields stay, so the next batch for
                    ' the same item can be typed straight away.
                    txtBatchNo.Clear()
                    txtCostPrice.Clear()
                    txtSellingPrice.Clear()
                    txtQtyAvailable.Clear()
                    txtStockValue.Clear()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Keeps the stock value current while the quantity is typed. A blank field leaves the value
    ''' unchanged, as in the cost handler.
    ''' </summary>
    Private Sub txtQtyAvailable_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyAvailable.TextChanged

        Try
            txtStockValue.Text = (Val(txtQtyAvailable.Text * txtCostPrice.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpExpiry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtpExpiry.KeyPress
        If Asc(e.KeyChar) = Keys.Return Then
            txtQtyAvailable.Select()
        End If
    End Sub

    Private Sub dtpExpiry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpExpiry.ValueChanged

    End Sub

    ''' <summary>
    ''' Writes the header fields back to Items after validation and a Yes/No prompt. On Yes it
    ''' clears the fields, refills frmItemsInStock's Items table so the list shows the change, and
    ''' closes. On No it only clears the fields and the form stays open. Any exception is shown in a
    ''' message box.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtAdditionalNotes.Text = "" Then
                txtAdditionalNotes.Text = "--"
            End If

            If cmbManufacturer.Text = "" Then
                cmbManufacturer.Text = "--"
            End If

            If textfieldsValidations() = False Then

                If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Save The Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Update Items Set ItemTypes=@ItemTypes,ManufacturerName=@ManufacturerName,MedicineName=@MedicineName,AdditionalNotes=@AdditionalNotes Where ItemNo=@ItemNo"
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemTypes", cmbItemTypes.Text)
                    cmd.Parameters.AddWithValue("@ManufacturerName", cmbManufacturer.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@AdditionalNotes", txtAdditionalNotes.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.ExecuteReader()
                    conn.Close()
                    clearAllFields()
                    MsgBox("Records Updated Successfully!", MsgBoxStyle.Information)
                    frmItemsInStock.ItemsTableAdapter.Fill(frmItemsInStock.PharmacyPro12DataSet.Items)
                    Me.Close()
                Else
                    MsgBox("No Modifications Have Taken Place!", MsgBoxStyle.Information, "No Modifications!")
                    clearAllFields()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the clicked batch into the entry fields by column position: 2 batch, 3 cost, 4
    ''' selling, 5 quantity, 6 expiry, 7 stock value. It then reveals Remove. With no current row or
    ''' a null cell the code throws and the empty Catch ignores it. Because Remove is revealed last,
    ''' it keeps its previous visibility in that case.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            Dim rowindex As Integer
            rowindex = dgrdItems.CurrentRow.Index

            txtBatchNo.Text = dgrdItems.Item(2, rowindex).Value
            txtCostPrice.Text = dgrdItems.Item(3, rowindex).Value
            txtSellingPrice.Text = dgrdItems.Item(4, rowindex).Value
            txtQtyAvailable.Text = dgrdItems.Item(5, rowindex).Value
            dtpExpiry.Text = dgrdItems.Item(6, rowindex).Value
            txtStockValue.Text = dgrdItems.Item(7, rowindex).Value
            btnRemove.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes every SubItems row for this item whose batch number equals the batch field, which
    ''' the grid click filled in. The grid's current row is then removed locally rather than
    ''' reloaded from the database.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            Else
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = ("Delete From SubItems Where ItemNo=@ItemNo And BatchNo=@BatchNo")
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@BatchNo", txtBatchNo.Text)
                cmd.ExecuteNonQuery()
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)
                conn.Close()
                btnRemove.Visible = False
                ' The item number, medicine name and batch fields are blanked. Type, manufacturer,
                ' notes, stock value and expiry keep their values.
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtQtyAvailable.Clear()
                txtCostPrice.Clear()
                txtSellingPrice.Clear()
                txtBatchNo.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, loads the item and its batches. If no item matches, or a read column is null, the
    ''' error is shown. Fields assigned before that point keep their new values.
    ''' </summary>
    Private Sub txtItemNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Return Then

                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * From Items Where ItemNo=@ItemNo"
                Dim sda As New SqlDataAdapter(str, conn)
                sda.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dtb As New DataTable
                sda.Fill(dtb)


                ' Items columns are read by position: 0 item number, 1 type, 2 manufacturer, 3
                ' medicine name, 5 notes. Column 4 is not read.
                txtItemNo.Text = dtb.Rows(0).Item(0)
                cmbItemTypes.Text = dtb.Rows(0).Item(1)
                cmbManufacturer.Text = dtb.Rows(0).Item(2)
                txtMEdicineName.Text = dtb.Rows(0).Item(3)

                txtAdditionalNotes.Text = dtb.Rows(0).Item(5)

                Try


                    ' Batches load in their own Try, so a failure here is reported without undoing
                    ' the header fields already filled.
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    Dim da As New SqlDataAdapter("Select * from SubItems where ItemNo=@ItemNo", conn)
                    da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    Dim ds As New DataSet()
                    da.Fill(ds, "SubItems")
                    dgrdItems.DataSource = ds.Tables(0)


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Empty: typing an item number does nothing until Enter runs the lookup.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub
End Class
