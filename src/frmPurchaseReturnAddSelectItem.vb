' Lets the user pick one line of a purchase invoice for a return. On load it fills a grid with the
' PurchaseItem rows whose invoice number matches the one typed on frmPurchaseReturnAdd. It
' re-queries that grid whenever the item-number or medicine-name box changes. Choosing a row
' copies its values, plus the SubItems stock quantity, into the parent form and closes this one.
' Every handler shares one connection field, opening it only when it is closed and leaving it open
' until the form closes.
Imports System.Data.SqlClient

Public Class frmPurchaseReturnAddSelectItem
    ''' <summary>
    ''' Shared by all handlers; each checks State first, so later queries reuse the already open
    ''' connection.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Private Sub frmPurchaseReturnAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the connection that the handlers leave open.
        conn.Close()
    End Sub

    Private Sub frmPurchaseReturnAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            Dim oeasy03Cmd As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo", conn)
            ' The invoice number comes from the parent form's textbox, so it must be filled before
            ' this form loads; an unmatched value leaves the grid empty.
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", frmPurchaseReturnAdd.txtPurchaseInvoiceNo.Text)

            Dim ds As New DataSet()
            oeasy03Cmd.Fill(ds, "PurchaseItem")
            ' Assigning a new table rebinds the grid, which resets its rows and current row.
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' The wildcards on both sides make this a substring match: typing 12 matches A123 and
            ' 120. Empty text matches every item on the invoice, as on Load. A typed % or _ also
            ' acts as a wildcard.
            Dim oeasy03Cmd As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo And ItemNo LIKE '%' + @ItemNo + '%'", conn)
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", frmPurchaseReturnAdd.txtPurchaseInvoiceNo.Text)
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)

            Dim ds As New DataSet()
            oeasy03Cmd.Fill(ds, "PurchaseItem")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            ' This query ignores txtItemNo, so whichever filter box was edited last decides what
            ' the grid shows.
            Dim oeasy03Cmd As New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo And MedicineName LIKE '%' + @MedicineName + '%'", conn)
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", frmPurchaseReturnAdd.txtPurchaseInvoiceNo.Text)
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@MedicineName", txtItemName.Text)

            Dim ds As New DataSet()
            oeasy03Cmd.Fill(ds, "PurchaseItem")
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try

            ' CurrentRow is Nothing when the grid has no rows; the resulting exception is caught
            ' and shown.
            Dim RowIndex As Integer = dgrdItems.CurrentRow.Index

            ' Cells are read by position, so columns 1 to 5 of the SELECT * result fill these five
            ' boxes in table column order. Reordering PurchaseItem's columns changes what lands in
            ' each box.
            frmPurchaseReturnAdd.txtItemNo.Text = dgrdItems(1, RowIndex).Value
            frmPurchaseReturnAdd.txtMEdicineName.Text = CType(dgrdItems(2, RowIndex).Value, Object)
            frmPurchaseReturnAdd.txtPurchaseQty.Text = CType(dgrdItems(3, RowIndex).Value, Object)
            frmPurchaseReturnAdd.txtCostPrice.Text = CType(dgrdItems(4, RowIndex).Value, Object)
            frmPurchaseReturnAdd.txtItemAmount.Text = CType(dgrdItems(5, RowIndex).Value, Object)

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select Qty From SubItems Where ItemNo=@ItemNo"

            Dim oeasy03Cmd As New SqlDataAdapter(str, conn)
            ' Convert.ToString turns a DBNull cell into an empty string instead of throwing.
            oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemNo", Convert.ToString(dgrdItems(1, RowIndex).Value))

            Dim dt As New DataTable
            oeasy03Cmd.Fill(dt)

            ' If SubItems has no row for the item, Rows(0) throws. The message is shown and the
            ' form stays open, but the parent boxes above are already filled.
            frmPurchaseReturnAdd.txtQtyInStock.Text = dt.Rows(0).Item(0)

            ' Reached only when every step succeeded.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Gates btnSelect: while False, the button only shows a message.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag = True Then
            Try

                ' Same steps as the double-click, but any exception is caught without a message
                ' and the form stays open.
                Dim RowIndex As Integer = dgrdItems.CurrentRow.Index

                frmPurchaseReturnAdd.txtItemNo.Text = dgrdItems(1, RowIndex).Value
                frmPurchaseReturnAdd.txtMEdicineName.Text = CType(dgrdItems(2, RowIndex).Value, Object)
                frmPurchaseReturnAdd.txtPurchaseQty.Text = CType(dgrdItems(3, RowIndex).Value, Object)
                frmPurchaseReturnAdd.txtCostPrice.Text = CType(dgrdItems(4, RowIndex).Value, Object)
                frmPurchaseReturnAdd.txtItemAmount.Text = CType(dgrdItems(5, RowIndex).Value, Object)

                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Select Qty From SubItems Where ItemNo=@ItemNo"

                Dim oeasy03Cmd As New SqlDataAdapter(str, conn)
                oeasy03Cmd.SelectCommand.Parameters.AddWithValue("@ItemNo", Convert.ToString(dgrdItems(1, RowIndex).Value))

                Dim dt As New DataTable
                oeasy03Cmd.Fill(dt)

                frmPurchaseReturnAdd.txtQtyInStock.Text = dt.Rows(0).Item(0)

                Me.Close()

            Catch ex As Exception

            End Try
        Else
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
        End If


    End Sub
End Class
