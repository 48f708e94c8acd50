' Builds one purchase order. Looking up an item number in the Items table fills in its name, and
' each confirmed line goes straight into PurchaseOrderItem while also being added as a row in
' dgrdItems. Clicking a grid row loads it into the same three text boxes and switches to remove
' mode, where the matching PurchaseOrderItem row is deleted. The PurchaseOrder header (dates,
' vendor, description) is written only by Save or Ctrl+S. After that the list form's PurchaseOrder
' table is refilled and this form closes. Every database call goes through the one connection
' field, which is opened when found closed and closed only by the save paths.
Imports System.Data.SqlClient
Public Class frmPurchaseOrderAdd
    ''' <summary>
    ''' Shared by every handler here; whichever handler needs it first opens it, and it stays open
    ''' between calls until a save closes it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch holder for the SQL text of the command being built; nothing in it carries meaning
    ''' from one handler to the next.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    ''' <summary>
    ''' Blanks the Text of every TextBox and ComboBox in the form's own Controls collection, which
    ''' holds only direct children, so boxes inside a container are not reached; On Error Resume
    ''' Next skips any control that throws.
    ''' </summary>
    Public Sub clearAllFields()
        On Error Resume Next
        Dim ctrl As Object
        For Each ctrl In Controls
            If TypeOf ctrl Is TextBox Or TypeOf ctrl Is ComboBox Then
                ctrl.Text = ""

            End If
        Next
    End Sub
    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' Shows the vendor picker's default instance modally, so this form waits until the picker
        ' closes.
        frmPurchaseOrderAddSelectVendor.ShowDialog()
    End Sub
    Private Sub txtVendorNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        ' Clicking the vendor box opens the same picker as the button.
        frmPurchaseOrderAddSelectVendor.ShowDialog()
    End Sub
    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub
    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click
        ' Clicking the item box opens the same item picker as btnSelect.
        frmPurchaseOrderAddSelectItem.ShowDialog()
    End Sub
    Private Sub txtItemNo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItemNo.KeyPress
        ' Enter runs the lookup instead of adding a character.
        If Asc(e.KeyChar) = Keys.Return Then
            ' Any failure here, including a failed Open, is swallowed by the empty Catch, so the
            ' user sees no message.
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' Parameterised lookup by exact item number; more than one match still uses only
                ' the first row.
                str = "Select * from Items Where ItemNo=@ItemNo"
                Dim da As New SqlDataAdapter(str, conn)
                da.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                ' An unknown number empties the box so the user can retype it.
                If dt.Rows.Count = 0 Then
                    MsgBox("No Item Exist With This Item No", MsgBoxStyle.Critical)
                    txtItemNo.Clear()

                Else
                    ' The fourth column (index 3) of the first matching row becomes the name, and
                    ' focus moves to the quantity box, where Enter adds the line.
                    txtMEdicineName.Text = dt.Rows(0).Item(3)
                    txtOrderQty.Select()
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        frmPurchaseOrderAddSelectItem.ShowDialog()
    End Sub
    ''' <summary>
    ''' The three checks run in this order and each exits before any database work.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Only the exact text "0" is rejected; no numeric parse is done, so text such as "00"
            ' passes this check.
            If txtOrderQty.Text = "0" Then
                MsgBox("Order Qty. Cannot Be Zero!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtOrderQty.Text = "" Then
                MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The line is written only when the user answers Yes.
            Dim Msg As Boolean = MsgBox("Are You Sure To Add Items ? " + vbCr + "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If Msg = True Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                ' The positional VALUES list depends on PurchaseOrderItem's column order: order
                ' number, item number, name, quantity.
                str = "Insert into PurchaseOrderItem values(@PurchaseOrderNo,@ItemNo,@MedicineName,@OrderQty)"
                Dim cmd As New SqlCommand(str, conn)
                ' Every value is bound from a string, so AddWithValue sends them all as nvarchar,
                ' and the quantity is sent as text.
                cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                cmd.Parameters.AddWithValue("@OrderQty", txtOrderQty.Text)
                ' The line is committed here at once; the PurchaseOrder header row is inserted
                ' only later, by a save.
                cmd.ExecuteNonQuery()

                ' Grid columns 0 to 2 hold item number, name and quantity, the same layout
                ' dgrdItems_Click reads back.
                Dim rowIndex As Integer = dgrdItems.Rows.Add()
                dgrdItems.Item(0, rowIndex).Value = txtItemNo.Text
                dgrdItems.Item(1, rowIndex).Value = txtMEdicineName.Text
                dgrdItems.Item(2, rowIndex).Value = txtOrderQty.Text

                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()

                ' Clears the working line and returns focus so the next item can be entered
                ' straight away.
                txtItemNo.Select()
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
            End If


        Catch ex As Exception
            ' If the insert throws, the grid and the text boxes are left unchanged.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub
    ''' <summary>
    ''' Switches the form into remove mode before anything else, so the buttons toggle even if
    ''' loading the row fails.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        btnRemove.Enabled = True
        btnAdd.Enabled = False
        Try
            ' With no current row, CurrentRow is Nothing; the exception is swallowed and the text
            ' boxes keep their old values.
            Dim RowIndex As Integer = dgrdItems.CurrentRow.Index
            txtItemNo.Text = dgrdItems.Item(0, RowIndex).Value
            txtMEdicineName.Text = dgrdItems.Item(1, RowIndex).Value
            txtOrderQty.Text = dgrdItems.Item(2, RowIndex).Value
        Catch ex As Exception

        End Try
   
    End Sub
    ''' <summary>
    ''' Handles Ctrl+S (save) and Ctrl+C (close); keys typed into child controls reach this handler
    ''' only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub frmPurchaseOrderAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Modifiers must equal exactly Control, so Ctrl+Shift+S does not match.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try

                If txtVendorNo.Text = "" Then
                    MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                    Exit Sub

                End If
                ' The "--" placeholder is set before the confirmation, so it stays in the box even
                ' if the user cancels.
                If txtDescription.Text = "" Then

                    txtDescription.Text = ("--")

                End If

                Dim msg As Boolean = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                If msg = True Then

                    ' Seven positional values, matched to PurchaseOrder's column order.
                    str = "Insert Into PurchaseOrder Values (@PurchaseOrderNo,@Date,@Month,@VendorNo,@VendorName,@Address,@Description)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                    ' Both dates are sent as the pickers' displayed text, so their format follows
                    ' each picker's Format settings.
                    cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                    cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    cmd.ExecuteNonQuery()
                    ' Closing after the insert means the next handler that needs the connection
                    ' opens it again.
                    conn.Close()


                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)

                    ' Refills the PurchaseOrder table of frmPurchaseOrder's default instance so
                    ' the new header appears there.
                    frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
                    ' Close on an already closed SqlConnection raises no error.
                    conn.Close()
                    clearAllFields()
                    ' The grid is cleared and the form closed only after a successful insert; an
                    ' exception leaves everything in place.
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
            ' The prompt uses the user name shown on frmQuickLaunch's default instance.
            Dim msg As Boolean = MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If msg = True Then
                Me.Close()
            End If
        End If

    End Sub
    Private Sub frmPurchaseOrderAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Remove stays disabled until a grid row is clicked.
        btnRemove.Enabled = False
        txtVendorNo.Select()
    End Sub
    ''' <summary>
    ''' Deletes the line last loaded from the grid and returns the form to add mode.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
     
        Try


            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Same empty/"0" checks as adding, in a different order; only exact "0" is rejected.
            If txtOrderQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtOrderQty.Text = "0" Then
                MsgBox("Order Qty. Cannot Be Zero", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim Msg As Boolean = MsgBox("Are You Sure To Remove Item ? " + vbCr + "You Cannot Restore the Items Once You Removed", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If Msg = True Then
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                ' Every stored row with this order number in ItemOrderNo and this item number is
                ' deleted, so an item added twice loses both rows, while the grid drops only the
                ' selected one.
                str = "Delete from PurchaseOrderItem Where ItemOrderNo=@PurchaseOrderNo  and ItemNo=@ItemNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()

                ' Removes the grid's current row, the one whose values were loaded by
                ' dgrdItems_Click.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)


                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
                ' Both the Yes and No paths restore add mode, so the buttons never stay in remove
                ' mode after a prompt.
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            Else
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()
                txtOrderQty.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True

            End If


           
        Catch ex As Exception
            ' If the delete throws, the grid row stays and remove mode remains active.
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

  
    End Sub
    ''' <summary>
    ''' Repeats the Ctrl+S branch of frmPurchaseOrderAdd_KeyDown step for step, so a change to the
    ''' header insert must be made in both places.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            If txtVendorNo.Text = "" Then
                MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtDescription.Text = "" Then

                txtDescription.Text = ("--")

            End If
            Dim msg As Boolean = MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
            If msg = True Then

                str = "Insert Into PurchaseOrder Values (@PurchaseOrderNo,@Date,@Month,@VendorNo,@VendorName,@Address,@Description)"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@Date", dtpDate.Text)
                cmd.Parameters.AddWithValue("@Month", dtpMonth.Text)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If
                cmd.ExecuteNonQuery()
                conn.Close()

                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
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
        ' Same confirmation as the Ctrl+C shortcut.
        Dim Msg As Boolean = MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
        If Msg = True Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Enter in the quantity box adds the line exactly as btnAdd_Click does, and both copies must
    ''' be kept in step.
    ''' </summary>
    Private Sub txtOrderQty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrderQty.KeyPress
        ' Keys.Return equals 13, the character code that Enter produces in KeyPress.
        If Asc(e.KeyChar) = Keys.Return Then
            Try
                If txtItemNo.Text = "" Then
                    MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                If txtOrderQty.Text = "0" Then
                    MsgBox("Order Qty. Cannot Be Zero!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                If txtOrderQty.Text = "" Then
                    MsgBox("Please Enter Qty.", MsgBoxStyle.Critical)
                    Exit Sub
                End If


                Dim Msg As Boolean = MsgBox("Are You Sure To Add Items ? " + vbCr + "You Cannot Restore the Items Once You Add", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                If Msg = True Then

                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Insert into PurchaseOrderItem values(@PurchaseOrderNo,@ItemNo,@MedicineName,@OrderQty)"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@PurchaseOrderNo", txtPurchaseOrderNo.Text)
                    cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                    cmd.Parameters.AddWithValue("@MedicineName", txtMEdicineName.Text)
                    cmd.Parameters.AddWithValue("@OrderQty", txtOrderQty.Text)
                    ' A throw here skips the grid update and leaves the text boxes filled for
                    ' another try.
                    cmd.ExecuteNonQuery()

                    Dim rowIndex As Integer = dgrdItems.Rows.Add()
                    dgrdItems.Item(0, rowIndex).Value = txtItemNo.Text
                    dgrdItems.Item(1, rowIndex).Value = txtMEdicineName.Text
                    dgrdItems.Item(2, rowIndex).Value = txtOrderQty.Text

                   
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtOrderQty.Clear()

                    ' Focus goes back to the item box so the next number can be typed and looked
                    ' up with Enter.
                    txtItemNo.Select()
                Else
                    MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                    txtItemNo.Text = ""
                    txtMEdicineName.Clear()
                    txtOrderQty.Clear()
                End If


            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    Private Sub txtOrderQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrderQty.TextChanged

    End Sub
End Class
