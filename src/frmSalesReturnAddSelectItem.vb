''' <summary>
''' Pick list of the items on the sales invoice named in frmSalesReturnAdd.txtPurchaseInvoiceNo;
''' the picked line and its batch's stock are written straight into that form's boxes.
''' </summary>
Public Class frmSalesReturnAddSelectItem
    ''' <summary>
    ''' One connection serves Load and Select; each opens it only if closed, and FormClosed closes
    ''' it.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmSalesReturnAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub frmSalesReturnAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Flag is cleared on every load, so a fresh pick list needs a new click before Select
        ' works.
        Flag = False
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlClient.SqlDataAdapter("Select * from SalesItem where ItemSalesNo=@ItemSalesNo", conn)
            ' txtPurchaseInvoiceNo holds the sales number frmSalesReturnAddSelectSales wrote
            ' there, so only that invoice's SalesItem rows are listed.
            da.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", frmSalesReturnAdd.txtPurchaseInvoiceNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "SalesItem")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Flag = True
        ' A double click both marks the selection and runs the same path as the Select button.
        btnSelect_Click(sender, e)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag = False Then
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' With an empty grid CurrentRow is Nothing, so reading its Index throws and the Catch
        ' reports it before any box is touched.
        Try
            ' Cells by designer column: 0 ItemNo, 1 ManufacturerName, 2 MedicineName, 3 BatchNo,
            ' 4 Qty sold, 5 Price.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Stock and cost come from the SubItems row for this item and batch.
            str = "Select Qty,CostPrice From SubItems Where ItemNo=@ItemNo AND BatchNo=@BatchNo"
            Dim da As New SqlClient.SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@ItemNo", dgrdItems.Item(0, i).Value)
            da.SelectCommand.Parameters.AddWithValue("@BatchNo", dgrdItems.Item(3, i).Value)
            Dim dt As New DataTable
            ' Fill may return zero rows; then Rows(0) below throws before any box is written and
            ' the Catch shows the message.
            da.Fill(dt)
            ' Stock, batch cost, sold qty and price go in first: setting txtReturnQty last makes
            ' frmSalesReturnAdd work out the stock left and the line amount from them.
            frmSalesReturnAdd.txtQtyInStock.Text = dt.Rows(0).Item(0)
            frmSalesReturnAdd.txtCP.Text = dt.Rows(0).Item(1)
            frmSalesReturnAdd.txtPurchaseQty.Text = dgrdItems.Item(4, i).Value
            frmSalesReturnAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value
            frmSalesReturnAdd.txtMfgName.Text = dgrdItems.Item(1, i).Value
            frmSalesReturnAdd.txtMEdicineName.Text = dgrdItems.Item(2, i).Value
            frmSalesReturnAdd.txtBatchNo.Text = dgrdItems.Item(3, i).Value
            ' txtCostPrice takes the sale price from cell 5, while txtCP above holds the batch
            ' cost from SubItems.
            frmSalesReturnAdd.txtCostPrice.Text = dgrdItems.Item(5, i).Value
            ' The return quantity starts at the full quantity sold, e.g. 10 sold gives 10 to
            ' return, and focus goes there for editing.
            frmSalesReturnAdd.txtReturnQty.Text = dgrdItems.Item(4, i).Value
            frmSalesReturnAdd.txtReturnQty.Select()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub frmSalesReturnAddSelectItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+C closes through the same confirmation but
        ' Ctrl+Shift+C does not.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
