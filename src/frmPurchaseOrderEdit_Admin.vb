' Edits an existing purchase order: on load the item grid is filled with PurchaseOrderItem rows
' whose ItemOrderNo equals txtPurchaseOrderNo, so that box must hold the order number before the
' form loads. Clicking a grid row copies its values into the text boxes and switches to remove
' mode, and removing deletes that item from both the database and the grid. Saving, by button or
' Ctrl+S, rewrites the order's vendor and description columns, refills frmPurchaseOrder's
' PurchaseOrder table and closes the form. All database work shares the one connection field.
Imports System.Data.SqlClient
Public Class frmPurchaseOrderEdit_Admin
    ''' <summary>
    ''' Each step opens this connection only when it is closed, so a connection left open by an
    ''' earlier failed step is reused instead of opened a second time.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Holds the SQL text of whichever command is being built.
    ''' </summary>
    Dim str As String
    Dim Flag As Boolean
    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub btnSelectVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVendor.Click
        ' The vendor picker is shown modally, so this handler waits until it closes.
        frmPurchaseOrderEdit_AdminSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.Click
        frmPurchaseOrderEdit_AdminSelectVendor.ShowDialog()
    End Sub

    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged

    End Sub

    ''' <summary>
    ''' Selecting a row switches the buttons to remove mode; Add stays disabled until a remove
    ''' finishes or is cancelled.
    ''' </summary>
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        btnRemove.Enabled = True
        btnAdd.Enabled = False
        Try
            Dim i As Integer
            ' With no current row this throws, and the empty Catch leaves the text boxes as they
            ' were.
            i = dgrdItems.CurrentRow.Index
            ' Cells are read by column position 1, 2 and 3, so the grid's column order, taken from
            ' Select *, decides which fields land in which box.
            txtItemNo.Text = dgrdItems.Item(1, i).Value
            txtMEdicineName.Text = dgrdItems.Item(2, i).Value
            txtOrderQty.Text = dgrdItems.Item(3, i).Value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If txtItemNo.Text = "" Then
                MsgBox("Please Enter Item No.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If txtOrderQty.Text = "" Then
                MsgBox("Please Enter Damage Qty.", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The quantity is compared as text, so only the exact string "0" is rejected here.
            If txtOrderQty.Text = "0" Then
                MsgBox("Order Qty. Cannot Be Zero", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If (MsgBox("Are You Sure To Remove Item ? " & vbCr & "You Cannot Restore the Items Once You Removed", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then

                If conn.State = ConnectionState.Closed Then conn.Open()
                ' Matching on both order number and item number limits the delete to this order's
                ' rows for that item.
                str = "Delete from PurchaseOrderItem Where ItemOrderNo=@ItemOrderNo and ItemNo=@ItemNo"
                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@ItemOrderNo", txtPurchaseOrderNo.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.ExecuteNonQuery()
                conn.Close()

                ' The grid row goes only after the delete succeeds; if the delete throws, the
                ' Catch shows the message and the row stays.
                dgrdItems.Rows.Remove(dgrdItems.CurrentRow)

                txtItemNo.Text = ""
                txtMEdicineName.Clear()

                txtOrderQty.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            Else
                ' Both branches clear the selection and return the buttons to add mode.
                MsgBox("The Process Was Cancelled", MsgBoxStyle.Information)
                txtItemNo.Text = ""
                txtMEdicineName.Clear()

                txtOrderQty.Clear()
                btnRemove.Enabled = False
                btnAdd.Enabled = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmPurchaseOrderEdit_Admin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Modifiers must equal Control alone, so Ctrl+Shift+S does not save; this branch repeats
        ' btnSave_Click, and the two must be changed together.
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Try
                If txtVendorNo.Text = "" Then MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical) : Exit Sub
                ' An empty description is stored as "--" rather than an empty string.
                If txtDescription.Text = "" Then txtDescription.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Only vendor and description columns change here; items are changed only
                    ' through the remove button.
                    str = "Update PurchaseOrder Set VendorNo=@VendorNo,VendorName=@VendorName,Address=@Address,Description=@Description Where OrderNo=@OrderNo"

                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                    cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                    cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmd.Parameters.AddWithValue("@OrderNo", txtPurchaseOrderNo.Text)

                    If conn.State = ConnectionState.Closed Then conn.Open()
                    cmd.ExecuteReader()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refilled after the update so the list form shows the new vendor for this
                    ' order.
                    frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
                    conn.Close()
                    Me.Close()

                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt joins the user name from frmQuickLaunch with this form's caption.
            If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then Me.Close()
        End If
    End Sub

    Private Sub frmPurchaseOrderEdit_Admin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' If txtPurchaseOrderNo is empty when the form loads, no row matches the parameter and
            ' the grid shows no items.
            Dim da As New SqlDataAdapter("Select * from PurchaseOrderItem where ItemOrderNo=@ItemOrderNo", conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemOrderNo", txtPurchaseOrderNo.Text)
            Dim DS As New DataSet
            da.Fill(DS, "PurchaseOrderItem")
            dgrdItems.DataSource = (DS.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes the connection whether or not the fill succeeded.
            conn.Close()
        End Try
        ' Remove starts disabled until a grid row is clicked.
        btnRemove.Enabled = False
        txtVendorNo.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Only the vendor is required; the same check as the Ctrl+S path.
            If txtVendorNo.Text = "" Then MsgBox("Please Select Vendor First!", MsgBoxStyle.Critical) : Exit Sub
            If txtDescription.Text = "" Then txtDescription.Text = "--"
            If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                str = "Update PurchaseOrder Set VendorNo=@VendorNo,VendorName=@VendorName,Address=@Address,Description=@Description Where OrderNo=@OrderNo"

                Dim cmd As New SqlCommand(str, conn)
                cmd.Parameters.AddWithValue("@VendorNo", txtVendorNo.Text)
                cmd.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
                cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
                cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                cmd.Parameters.AddWithValue("@OrderNo", txtPurchaseOrderNo.Text)

                If conn.State = ConnectionState.Closed Then conn.Open()
                cmd.ExecuteReader()
                conn.Close()
                MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                ' Runs only after the update, so the refreshed list includes the saved vendor and
                ' description.
                frmPurchaseOrder.PurchaseOrderTableAdapter.Fill(frmPurchaseOrder.PharmacyPro12DataSet.PurchaseOrder)
                conn.Close()
                Me.Close()

            Else
                MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then Me.Close()
    End Sub

End Class
