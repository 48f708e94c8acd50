Imports System.Data.SqlClient
''' <summary>
''' Customer list with search boxes. Add New opens the add form with the next number, a double click
''' opens the edit form with the row, and Delete removes the clicked row.
''' </summary>
Public Class frmCustomer
    ''' <summary>
    ''' Add New opens this connection, and SqlDataAdapter.Fill leaves an already open connection
    ''' open, so it may still be open later. Each method checks the state before calling Open.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by a click on the grid; delete refuses to run while it is False.
    ''' </summary>
    Dim Flag As Boolean

    Private Sub frmCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N adds and Ctrl+C closes, with Control as the only modifier.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            btnAddNew_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub frmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet.Customer)
        ' Only an administrator sees Delete.
        Me.btnDelete.Visible = (frmMain.txtdesig.Text = "Administrator")
    End Sub

    ''' <summary>
    ''' One-shot: the first tick expands the panel, and stopping the timer keeps it from firing
    ''' again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Expando1.Collapsed = False
        Timer1.Stop()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Sorting the highest number first puts the largest CustomerNo in row 0.
            str = "Select * from Customer ORDER BY CustomerNo DESC"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' An empty table starts numbering at 10001, otherwise the highest number plus one.
            If dt.Rows.Count = 0 Then
                ' For example, when the highest stored number is 10057, the next case sets
                ' "10058".
                frmCustomersAdd.txtCustomerNo.Text = "10001"
            Else
                frmCustomersAdd.txtCustomerNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            ' The number is set on the add form's default instance before it is shown modally.
            frmCustomersAdd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    'EDIT CUSTOMER DETAILS
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' On an empty grid CurrentRow is Nothing, and the resulting exception is caught and
            ' shown.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Cells 0 to 4 are taken as number, name, address, city and phone, in the grid's
            ' column order.
            frmCustomersEdit.txtCustomerNo.Text = dgrdItems(0, i).Value
            frmCustomersEdit.txtCustomerName.Text = dgrdItems(1, i).Value
            frmCustomersEdit.txtAddress.Text = dgrdItems(2, i).Value
            frmCustomersEdit.txtCity.Text = dgrdItems(3, i).Value
            frmCustomersEdit.txtPhoneNo.Text = dgrdItems(4, i).Value
            frmCustomersEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Flag is True only after a grid click since the last delete attempt.
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    Dim i As Integer = dgrdItems.CurrentRow.Index
                    str = "Delete From Customer Where CustomerNo=@CustomerNo"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The key comes from column 0 of the current row, not from the search boxes.
                    cmd.Parameters.AddWithValue("@CustomerNo", dgrdItems(0, i).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refills, then rebinds to the binding source, because a search replaces the
                    ' grid's DataSource with its own DataTable.
                    Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet.Customer)
                    dgrdItems.DataSource = CustomerBindingSource
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
                ' Reset after both delete and cancel, so each delete needs a fresh click on the
                ' grid.
                Flag = False
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'FILTER ON BASIS OF CUSTOMER NO, NAME OR CITY
    Private Sub txtCustomerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNo.TextChanged
        ' Each box filters on its own column only, and the text in the other boxes is ignored.
        Filter("CustomerNo", txtCustomerNo.Text)
    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged
        Filter("CustomerName", txtCustomerName.Text)
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Filter("City", txtCity.Text)
    End Sub

    ''' <summary>
    ''' The column name is joined into the SQL, so callers must pass a real column name; only the
    ''' search text is a parameter. Empty text gives LIKE '%%', which matches every non-null value,
    ''' and "ram" matches any value containing "ram".
    ''' </summary>
    Private Sub Filter(ByVal column As String, ByVal text As String)
        Try
            Dim da As New SqlDataAdapter("Select * from Customer where " & column & " LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The grid now shows a separate DataTable, detached from the typed dataset until the
            ' toolbar refresh rebinds it.
            dgrdItems.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drops any search result and shows the whole refilled Customer table again.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.CustomerTableAdapter.Fill(Me.PharmacyPro12DataSet.Customer)
        dgrdItems.DataSource = CustomerBindingSource
    End Sub
End Class
