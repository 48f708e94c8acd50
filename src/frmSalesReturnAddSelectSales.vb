''' <summary>
''' Pick list of the sales invoices for frmSalesReturnAdd; the picked invoice is written straight
''' into that form's boxes, unless a return of it is already saved.
''' </summary>
Public Class frmSalesReturnAddSelectSales
    ''' <summary>
    ''' The form keeps one connection for every search and the duplicate check; it is opened on
    ''' demand and closed in FormClosed.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub ShowSales(ByVal where As String, ByVal search As String)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim da As New SqlClient.SqlDataAdapter("Select * from Sales" & where, conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", search)
            Dim ds As New DataSet
            da.Fill(ds, "Sales")
            ' Each call binds a new table, so the grid always shows only the latest search result.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmSalesReturnAddSelectSales_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub frmSalesReturnAddSelectSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Flag = False
        ShowSales("", "")
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        ' Every keystroke in txtItemNo reruns the search on SalesNo; the other box's text is not
        ' combined with it.
        ShowSales(" where SalesNo LIKE '%' + @Search + '%'", txtItemNo.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        ' 'son' lists invoices whose CustomerName contains it; an empty box lists every row with a
        ' CustomerName.
        ShowSales(" where CustomerName LIKE '%' + @Search + '%'", txtItemName.Text)
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Flag = True
        ' Double clicking sets Flag itself, so it selects even without an earlier single click.
        btnSelect_Click(sender, e)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag = False Then
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Try
            ' Cells by designer column: 0 SalesNo, 1 SalesDate, 2 Customer, 3 CustomerName, 4 Address.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' A sale with any saved SalesReturn row is refused, so one invoice gets at most one
            ' return through this form.
            str = "Select * from SalesReturn Where SalesNo=@SalesNo"
            Dim da As New SqlClient.SqlDataAdapter(str, conn)
            da.SelectCommand.Parameters.AddWithValue("@SalesNo", dgrdItems.Item(0, i).Value)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                MsgBox("This Sales Number Already Returned", MsgBoxStyle.Critical)
                ' Exiting here keeps the pick list open so another invoice can be chosen.
                Exit Sub
            End If
            ' The sales number goes into txtPurchaseInvoiceNo, which frmSalesReturnAddSelectItem
            ' then reads to list that invoice's items.
            frmSalesReturnAdd.txtPurchaseInvoiceNo.Text = dgrdItems.Item(0, i).Value
            frmSalesReturnAdd.dtpPurchaseDate.Text = dgrdItems.Item(1, i).Value
            ' Customer columns 2 to 4 fill frmSalesReturnAdd's vendor-named boxes.
            frmSalesReturnAdd.txtVendorNo.Text = dgrdItems.Item(2, i).Value
            frmSalesReturnAdd.txtVendorName.Text = dgrdItems.Item(3, i).Value
            frmSalesReturnAdd.txtAddress.Text = dgrdItems.Item(4, i).Value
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

    Private Sub frmSalesReturnAddSelectSales_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+C, with no other modifier, asks the same close confirmation as btnClose.
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub
End Class
