''' <summary>
''' Pick list of the stock batches (SubItems) for frmDamageStockAdd, or for
''' frmDamageStockEdit_Admin when that one is open; the picked batch is written into its boxes.
''' </summary>
Public Class frmDamageStockAddSelectItem
    ''' <summary>
    ''' Opened by the first ShowItems and closed only when the form closes, so it stays open while
    ''' the picker is shown.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim Flag As Boolean

    Private Sub ShowItems(ByVal where As String, ByVal search As String)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlClient.SqlDataAdapter("Select * from SubItems" & where, conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", search)
            Dim ds As New DataSet
            da.Fill(ds, "SubItems")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmDamageStockAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub frmDamageStockAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is cleared on every load, so a reopened picker needs a fresh click before
        ' Select works.
        Flag = False
        ShowItems("", "")
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        ' Substring match on ItemNo. An empty box gives LIKE '%%', which lists every batch with a
        ' non-null number.
        ShowItems(" where ItemNo LIKE '%' + @Search + '%'", txtItemNo.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        ShowItems(" where ItemName LIKE '%' + @Search + '%'", txtItemName.Text)
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        ' A double click counts as a selection and picks the row at once.
        Flag = True
        btnSelect_Click(sender, e)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Select refuses to run until the grid has been clicked.
        If Flag = False Then
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Try
            ' Both callers have the same boxes, straight on the form.
            Dim f As Form = frmDamageStockAdd
            ' If an instance of frmDamageStockEdit_Admin is open, it receives the batch. Otherwise
            ' the default frmDamageStockAdd instance does.
            If Application.OpenForms.OfType(Of frmDamageStockEdit_Admin)().Any() Then f = frmDamageStockEdit_Admin
            ' Cells by designer column: 0 ItemNo, 1 ItemName, 2 BatchNo, 3 CostPrice, 5 Qty, 7 StockValue.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Controls(key) compares names without regard to case, so "txtMEdicineName" and
            ' "txtCOstPrice" still find their boxes. An unknown name returns Nothing, and the
            ' NullReferenceException is caught and shown.
            f.Controls("txtItemNo").Text = dgrdItems.Item(0, i).Value
            f.Controls("txtMEdicineName").Text = dgrdItems.Item(1, i).Value
            f.Controls("txtBatchNo").Text = dgrdItems.Item(2, i).Value
            f.Controls("txtCOstPrice").Text = dgrdItems.Item(3, i).Value
            f.Controls("txtQtyAvailable").Text = dgrdItems.Item(5, i).Value
            f.Controls("txtStockValue").Text = dgrdItems.Item(7, i).Value
            ' Focus goes to the damage quantity box before the picker closes.
            f.Controls("txtDamageQty").Select()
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

    Private Sub frmDamageStockAddSelectItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
