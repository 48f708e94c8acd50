Imports System.Data.SqlClient
Public Class frmVendors
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by a click on the grid; delete refuses to run while it is False.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Ctrl+N runs Add New and Ctrl+C runs Close; there is no save shortcut because saving happens
    ''' in the add and edit dialogs.
    ''' </summary>
    Private Sub frmCustomer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            btnAddNew_Click(sender, e)
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            btnClose_Click(sender, e)
        End If
    End Sub

    Private Sub frmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)
        ' Only an administrator sees Delete.
        Me.btnDelete.Visible = (frmMain.txtdesig.Text = "Administrator")
    End Sub

    ''' <summary>
    ''' One-shot: the first tick expands Expando1, and stopping the timer keeps it from firing
    ''' again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Expando1.Collapsed = False
        Timer1.Stop()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' A Fill that finds the connection already open leaves it open, so this method ends
            ' with the connection open; the other handlers check State before opening.
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Descending order puts the highest VendorNo in row 0.
            str = "Select * from Vendor ORDER BY VendorNo DESC"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' An empty table starts numbering at 10001, otherwise the highest number plus one.
            If dt.Rows.Count = 0 Then
                frmVendorsAdd.txtVendorNo.Text = "10001"
            Else
                ' The first column of the top row plus one: a highest VendorNo of 10042 gives
                ' 10043.
                frmVendorsAdd.txtVendorNo.Text = Val(dt.Rows(0).Item(0) + 1)
            End If
            ' ShowDialog waits until frmVendorsAdd closes; that dialog refills this form's Vendor
            ' table after a save.
            frmVendorsAdd.ShowDialog()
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
        ' Any click on the grid sets Flag; Delete then works on whichever row is current.
        Flag = True
    End Sub

    'EDIT VENDOR DETAILS
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' Cells are read by position, so grid columns 0 to 5 must be number, name, address,
            ' city, phone and balance; with no current row the Catch shows the exception.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            frmVendorsEdit.txtVendorNo.Text = dgrdItems(0, i).Value
            frmVendorsEdit.txtVendorName.Text = dgrdItems(1, i).Value
            frmVendorsEdit.txtAddress.Text = dgrdItems(2, i).Value
            frmVendorsEdit.txtCity.Text = dgrdItems(3, i).Value
            frmVendorsEdit.txtPhoneNo.Text = dgrdItems(4, i).Value
            frmVendorsEdit.txtBalAmount.Text = dgrdItems(5, i).Value
            ' The edit dialog opens modally with these values already in its boxes.
            frmVendorsEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' The row is taken from the grid's current row at delete time.
                    Dim i As Integer = dgrdItems.CurrentRow.Index
                    str = "Delete From Vendor Where VendorNo=@VendorNo"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@VendorNo", dgrdItems(0, i).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)
                    ' Rebinding restores the full list, because a filter replaces the grid's
                    ' DataSource with its own table.
                    dgrdItems.DataSource = VendorBindingSource
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
                ' Reset after confirm or cancel, so each delete needs a fresh grid click.
                Flag = False
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'FILTER ON BASIS OF VENDOR NO, NAME OR CITY
    Private Sub txtVendorNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorNo.TextChanged
        ' Each box filters on its own column only; the last box typed in decides the grid, and the
        ' others are ignored.
        Filter("VendorNo", txtVendorNo.Text)
    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Filter("VendorName", txtVendorName.Text)
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Filter("City", txtCity.Text)
    End Sub

    Private Sub Filter(ByVal column As String, ByVal text As String)
        Try
            ' Only the column name is joined into the SQL text, and it comes from the three
            ' handlers above; the typed text is a parameter, so typing "ab" in the name box gives
            ' VendorName LIKE '%ab%'.
            Dim da As New SqlDataAdapter("Select * from Vendor where " & column & " LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", text)
            Dim dt As New DataTable
            da.Fill(dt)
            dgrdItems.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The refresh button reloads the table and shows the full, unfiltered list again.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.VendorTableAdapter.Fill(Me.PharmacyPro12DataSet.Vendor)
        dgrdItems.DataSource = VendorBindingSource
    End Sub
End Class
