' Lists vendor payment records in a grid, filters them by vendor name or address, opens separate
' add and edit dialogs, deletes the selected row and prints a report of all payments. Ctrl+N and
' the Add New button both work out the next PaymentId and then show the add dialog modally. A
' double-click copies the current grid row into the edit dialog. The add, search and delete
' handlers share the form-level connection, and each opens it only when it is closed. Flag links
' the grid's Click to btnDelete: a delete runs only after the grid has been clicked since the last
' delete or cancel.
Imports System.Data.SqlClient
Public Class frmVendorsPayment
    ''' <summary>
    ''' Opened on demand by the handlers below rather than at load. Printing uses a connection of
    ''' its own instead.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set by clicking the grid and cleared after a delete is confirmed or cancelled. btnDelete
    ''' refuses to act while it is False.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmVendorsPayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Uses the same next-id logic as btnAddNew_Click, so any change to payment numbering must
        ' be made in both places.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from VendorPayment"
                Dim adp As New SqlDataAdapter(str, conn)
                Dim tbl As New DataTable
                adp.Fill(tbl)
                If tbl.Rows.Count = 0 Then
                    frmVendorsPaymentAdd.txtPaymentId.Text = "10001"
                    frmVendorsPaymentAdd.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from VendorPayment ORDER BY PaymentId DESC"
                    Dim adp1 As New SqlDataAdapter(str, conn)
                    Dim tbl1 As New DataTable
                    adp1.Fill(tbl1)
                    ' The descending sort puts the highest PaymentId first, so if the top value is
                    ' 10005 the dialog gets 10006. The connection is closed only after the modal
                    ' dialog returns.
                    frmVendorsPaymentAdd.txtPaymentId.Text = Val(tbl1.Rows(0).Item(0) + 1)
                    frmVendorsPaymentAdd.ShowDialog()
                    conn.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' Ctrl+C closes the form after a yes/no prompt addressed to the user name shown on the
            ' quick-launch form.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + vbYesNo) = vbYes Then Me.Close()
        End If

    End Sub

    Private Sub frmVendorsPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid starts from the designer-bound dataset. The delete button is shown only when
        ' the main form's designation text is exactly Administrator.
        Me.VendorPaymentTableAdapter.Fill(Me.PharmacyPro12DataSet.VendorPayment)

        'Defining Access Level
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Value is reset to 0 and raised to 10 on every tick, so the test below is true on the
        ' first tick. The panel then expands and the timer stops after one interval.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub


    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click on the grid arms btnDelete. The row that gets deleted is whatever CurrentRow
        ' is when the delete is confirmed.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim r As Integer
            ' With no rows CurrentRow is Nothing. The Catch then shows the error and the
            ' double-click does nothing else.
            r = dgrdItems.CurrentRow.Index
            ' Cells are read by position, so the grid's columns 0 to 11 must keep the order these
            ' edit fields expect. This holds both for the designer columns and for the Select *
            ' results that the search handlers bind.
            frmVendorsPaymentEdit.txtPaymentId.Text = dgrdItems.Item(0, r).Value
            frmVendorsPaymentEdit.dtpDate.Text = dgrdItems.Item(1, r).Value
            frmVendorsPaymentEdit.dtpPeriod.Text = dgrdItems.Item(2, r).Value
            frmVendorsPaymentEdit.txtVendorNo.Text = dgrdItems.Item(3, r).Value
            frmVendorsPaymentEdit.txtVendorName.Text = dgrdItems.Item(4, r).Value
            frmVendorsPaymentEdit.txtAddress.Text = dgrdItems.Item(5, r).Value
            frmVendorsPaymentEdit.txtAmountToPay.Text = dgrdItems.Item(6, r).Value
            frmVendorsPaymentEdit.txtAmountPaid.Text = dgrdItems.Item(7, r).Value
            frmVendorsPaymentEdit.txtBalanceAmount.Text = dgrdItems.Item(8, r).Value
            frmVendorsPaymentEdit.cmbPaymentMode.Text = dgrdItems.Item(9, r).Value
            ' Convert.ToString turns a DBNull cell into an empty string, so a null cheque number
            ' or description does not raise a cast error.
            frmVendorsPaymentEdit.txtChequeNo.Text = Convert.ToString(dgrdItems.Item(10, r).Value)
            frmVendorsPaymentEdit.txtDescription.Text = Convert.ToString(dgrdItems.Item(11, r).Value)
            frmVendorsPaymentEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + vbYesNo) = vbYes Then Me.Close()
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' The first query only decides whether any payment exists. An empty table starts
            ' numbering at 10001; otherwise the id is the highest PaymentId plus one.
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from VendorPayment"
            Dim adp As New SqlDataAdapter(str, conn)
            Dim tbl As New DataTable
            adp.Fill(tbl)
            If tbl.Rows.Count = 0 Then
                frmVendorsPaymentAdd.txtPaymentId.Text = "10001"
                frmVendorsPaymentAdd.ShowDialog()
                conn.Close()
            Else
                str = "Select * from VendorPayment ORDER BY PaymentId DESC"
                Dim adp1 As New SqlDataAdapter(str, conn)
                Dim tbl1 As New DataTable
                adp1.Fill(tbl1)
                frmVendorsPaymentAdd.txtPaymentId.Text = Val(tbl1.Rows(0).Item(0) + 1)
                frmVendorsPaymentAdd.ShowDialog()
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtVendorName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorName.Click

    End Sub

    Private Sub txtVendorName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVendorName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Each keystroke reruns the search and rebinds the grid to a fresh table, replacing
            ' the designer binding. The text goes in as a parameter inside the LIKE pattern, so an
            ' empty box gives '%%' and matches every row with a non-null VendorName.
            Dim a As New SqlDataAdapter("Select * from VendorPayment where VendorName LIKE '%' + @VendorName + '%'", conn)
            a.SelectCommand.Parameters.AddWithValue("@VendorName", txtVendorName.Text)
            Dim ds As New DataSet
            a.Fill(ds, "VendorPayment")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtAddress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.Click

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' Follows the same pattern as the vendor-name search, but matches on Address.
            ' Whichever box was edited last decides the grid's contents, because the two filters
            ' are not combined.
            Dim a As New SqlDataAdapter("Select * from VendorPayment where Address LIKE '%' + @Address + '%'", conn)
            a.SelectCommand.Parameters.AddWithValue("@Address", txtAddress.Text)
            Dim ds As New DataSet
            a.Fill(ds, "VendorPayment")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then 'Ignore Invalid Selection
                If conn.State = ConnectionState.Closed Then conn.Open()
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = vbYes Then
                    Dim r As Integer
                    ' CurrentRow is read after confirmation, so the row deleted is the one that is
                    ' current when Yes is pressed.
                    r = dgrdItems.CurrentRow.Index
                    str = "Delete From VendorPayment Where PaymentId=@PaymentId"
                    Dim cmd As New SqlCommand(str, conn)
                    ' A Nothing cell is sent as a database null rather than as an unset parameter
                    ' value.
                    cmd.Parameters.AddWithValue("@PaymentId", If(dgrdItems.Item(0, r).Value, DBNull.Value))
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' The designer-bound table is refilled and shown, so the deleted row drops out.
                    Me.VendorPaymentTableAdapter.Fill(Me.PharmacyPro12DataSet.VendorPayment)
                    ' Rebinding to the binding source also drops any search filter set through the
                    ' text boxes.
                    dgrdItems.DataSource = VendorPaymentBindingSource
                    Flag = False
                Else
                    MsgBox("Delete Processm Cancelled By User!", MsgBoxStyle.Exclamation)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim sqlconn As System.String = My.Settings.BriraVex14ConnectionString
            ' Uses its own connection, disposed by Using, so the shared field's state is left as
            ' it was. The local str shadows the field.
            Using con As New SqlConnection(sqlconn)
            con.Open()
            Dim str As String
            str = "SELECT * FROM VendorPayment"
            Dim da As New SqlDataAdapter(str, con)
            Dim ds As New DataSet
            ' Every payment is printed, regardless of the filter shown in the grid.
            da.Fill(ds, "VendorPayment")

            str = "SELECT * FROM StoreInfo where StoreName= @StoreName"

            Dim da1 As New SqlDataAdapter(str, con)
            ' Store details are picked by the company name shown on the main form. If no store
            ' matches, the StoreInfo table is empty.
            da1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            da1.Fill(ds, "StoreInfo")
            Dim rpt As New rptVendorsPayment
            ' The DataSet carries both tables under the names given to Fill, and SetDataSource
            ' uses those names to match the report's tables.
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            ' The viewer is shown non-modally as an MDI child of frmMain.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
