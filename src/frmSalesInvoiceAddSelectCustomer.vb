' Lets the user find a customer and copy the chosen one into frmSalesInvoiceAdd. Each of the four
' search boxes runs its own LIKE query through the shared conn and rebinds dgrdItems to the
' result. A single click on the grid sets Flag, which btnSelect needs before it copies a row,
' while a double-click copies the current row without that check. Both copy paths fill the
' invoice's number, name and address fields and then close this form. The toolbar button works out
' the next customer number and opens frmCustomersAdd, and conn is closed when the form closes.
Imports System.Data.SqlClient

Public Class frmSalesInvoiceAddSelectCustomer
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Private Sub frmSalesInvoiceAddSelectCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first grid contents come from the typed table adapter, not from conn; any search
        ' replaces DataSource with its own freshly built table.
        Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet1.Customer)
    End Sub

    Private Sub frmSalesInvoiceAddSelectCustomer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closes the connection that the search and toolbar handlers open on first use; closing a
        ' SqlConnection that was never opened does not throw.
        conn.Close()
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            ' The one connection is opened on first use and left open until the form closes, so
            ' each later keystroke reuses it.
            If conn.State = ConnectionState.Closed Then conn.Open()


            ' The text is sent as a parameter and wrapped in % on the server, so it matches
            ' anywhere in CustomerNo, and an empty box becomes '%%', which matches every row whose
            ' CustomerNo is not null.
            Dim cmd As New SqlDataAdapter("Select * from Customer where CustomerNo LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim dtTable As New DataSet
            cmd.Fill(dtTable, "Customer")
            ' The grid shows only the latest result, with its columns in Select * order; the copy
            ' code below reads cells by that position.
            dgrdItems.DataSource = dtTable.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()


            ' Same pattern as the number search, filtering on CustomerName.
            Dim cmd As New SqlDataAdapter("Select * from Customer where CustomerName LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtItemName.Text)
            Dim dtTable As New DataSet
            cmd.Fill(dtTable, "Customer")
            dgrdItems.DataSource = dtTable.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()


            ' This box filters on the Address column.
            Dim cmd As New SqlDataAdapter("Select * from Customer where Address LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtItemType.Text)
            Dim dtTable As New DataSet
            cmd.Fill(dtTable, "Customer")
            dgrdItems.DataSource = dtTable.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()


            ' This box filters on the City column.
            Dim cmd As New SqlDataAdapter("Select * from Customer where City LIKE '%' + @Search + '%'", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@Search", txtManufacturer.Text)
            Dim dtTable As New DataSet
            cmd.Fill(dtTable, "Customer")
            dgrdItems.DataSource = dtTable.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    ''' <summary>
    ''' Set True by the first click on the grid and never set back in this form, so after one click
    ''' btnSelect copies whatever row is current, even after a new search.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' When the grid has no rows, CurrentRow is Nothing and the resulting exception is
            ' shown by the Catch.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Cells are read by position: 0 goes to the number, 1 to the name, and 2 and 3 are
            ' joined with ", " into the address.
            frmSalesInvoiceAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
            frmSalesInvoiceAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
            frmSalesInvoiceAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
            ' Focus moves to the invoice's item box before this form closes.
            frmSalesInvoiceAdd.txtItemNo.Select()
            Me.Close()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Without an earlier click on the grid, a message is shown instead of copying the
            ' default current row.
            If Flag = True Then
                Try
                    Dim i As Integer = dgrdItems.CurrentRow.Index
                    frmSalesInvoiceAdd.txtVendorNo.Text = dgrdItems.Item(0, i).Value
                    frmSalesInvoiceAdd.txtVendorName.Text = dgrdItems.Item(1, i).Value
                    frmSalesInvoiceAdd.txtAddress.Text = dgrdItems.Item(2, i).Value & ", " & dgrdItems.Item(3, i).Value
                    frmSalesInvoiceAdd.txtItemNo.Select()
                    Me.Close()
                Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt includes the user name shown on frmQuickLaunch and this form's caption.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' This first query only checks whether the Customer table has any rows.
            str = "Select * from Customer"
            Dim cmds As New SqlDataAdapter(str, conn)
            Dim tblds As New DataTable
            cmds.Fill(tblds)
            If tblds.Rows.Count() = 0 Then
                ' An empty table starts numbering at 10001.
                frmCustomersAdd.txtCustomerNo.Text = "10001"
                frmCustomersAdd.ShowDialog()
            Else
                str = "Select * from Customer ORDER BY CustomerNo DESC"
                Dim cmd As New SqlDataAdapter(str, conn)
                Dim tbld As New DataTable
                cmd.Fill(tbld)
                ' Otherwise the first column of the top row, ordered by CustomerNo descending, is
                ' increased by one; for example a value of 10057 becomes 10058, and Val turns it
                ' into the number shown as "10058".
                frmCustomersAdd.txtCustomerNo.Text = Microsoft.VisualBasic.Val((tbld.Rows(0).Item(0)) + 1)
                frmCustomersAdd.ShowDialog()
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
