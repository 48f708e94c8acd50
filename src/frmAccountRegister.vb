' Lists AccountRegister rows in a grid, filters them from three text boxes, and opens the income,
' expense and edit dialogs and the Crystal report viewer. Every handler shares one SqlConnection
' field and opens it only if it is closed. The add paths close it after their dialog returns,
' while the filter and delete paths leave it open for the next handler to reuse. Add income and
' add expense seed their dialog from the row with the highest VoucherNo. A grid click sets Flag,
' and delete and print-selected require Flag before they act on the current row.
Imports System.Data.SqlClient

Public Class frmAccountRegister
    ''' <summary>
    ''' Shared by every handler except the print handlers, which open their own connection in a
    ''' Using block so it is disposed even when a fill fails.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Scratch SQL text, overwritten before each query; no value is carried between handlers.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Set True by any click on dgrdItems, and nothing here sets it back to False, so after the
    ''' first click delete and print-selected act on whatever row is current.
    ''' </summary>
    Dim Flag As Boolean
    ''' <summary>
    ''' Ctrl+I, Ctrl+E and Ctrl+C repeat btnIncome_Click, btnExpenses_Click and btnClose_Click; the
    ''' three Ifs are independent, but one key code can match at most one of them.
    ''' </summary>
    Private Sub frmAccountRegister_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.I And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Select * from AccountRegister"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' With an empty register there is no previous voucher, so the dialog starts at
                ' receipt 10001 with a zero opening balance.
                If dt.Rows.Count = 0 Then
                    frmAccountRegisterAddIncome.txtReceiptNo.Text = "10001"
                    frmAccountRegisterAddIncome.txtOpeningBal.Text = "0.00"
                    frmAccountRegisterAddIncome.ShowDialog()
                    ' The connection is closed only after ShowDialog returns, so it stays open
                    ' while the modal dialog is up.
                    conn.Close()
                Else
                    ' Sorting descending puts the highest VoucherNo in row 0; the unsorted first
                    ' query only decides whether any row exists.
                    str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                    Dim dat As New SqlClient.SqlDataAdapter(str, conn)
                    Dim dtt As New DataTable
                    dat.Fill(dtt)
                    ' Column 0 of the top row plus one gives the next receipt number and column 10
                    ' gives the opening balance; for example, a top row with VoucherNo 10007 and
                    ' 2500 in column 10 yields receipt 10008 and opening balance 2500.
                    frmAccountRegisterAddIncome.txtReceiptNo.Text = Val(dtt.Rows(0).Item(0) + 1)
                    frmAccountRegisterAddIncome.txtOpeningBal.Text = Val(dtt.Rows(0).Item(10))
                    frmAccountRegisterAddIncome.ShowDialog()
                    conn.Close()
                End If
            Catch ex As Exception
                ' Any failure opening, filling or showing the dialog lands here, and the
                ' connection is then left in whatever state it reached.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.E And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                str = "Select * from AccountRegister"
                Dim da As New SqlClient.SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                If dt.Rows.Count = 0 Then
                    frmAccountRegisterAddExpenses.txtReceiptNo.Text = "10001"
                    frmAccountRegisterAddExpenses.txtOpeningBal.Text = "0.00"
                    frmAccountRegisterAddExpenses.ShowDialog()
                    conn.Close()
                Else
                    str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                    Dim dat As New SqlClient.SqlDataAdapter(str, conn)
                    Dim dtt As New DataTable
                    dat.Fill(dtt)
                    frmAccountRegisterAddExpenses.txtReceiptNo.Text = Val(dtt.Rows(0).Item(0) + 1)
                    frmAccountRegisterAddExpenses.txtOpeningBal.Text = Val(dtt.Rows(0).Item(10))
                    frmAccountRegisterAddExpenses.ShowDialog()
                    conn.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt names the user from frmQuickLaunch's label and the form from its caption;
            ' only Yes closes.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmAccountRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the designer dataset that the grid starts out showing before any filter replaces
        ' its DataSource.
        Me.AccountRegisterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountRegister)

        ' An exact, case-sensitive match on the designation text is the only way btnDelete becomes
        ' visible.
        If frmMain.txtdesig.Text = "Administrator" Then
            btnDelete.Visible = True
        Else
            btnDelete.Visible = False
        End If
    End Sub

    Private Sub btnIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncome.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select * from AccountRegister"
            Dim da As New SqlClient.SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmAccountRegisterAddIncome.txtReceiptNo.Text = "10001"
                frmAccountRegisterAddIncome.txtOpeningBal.Text = "0.00"
                frmAccountRegisterAddIncome.ShowDialog()
                conn.Close()
            Else
                str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                Dim dat As New SqlClient.SqlDataAdapter(str, conn)
                Dim dtt As New DataTable
                dat.Fill(dtt)
                frmAccountRegisterAddIncome.txtReceiptNo.Text = Val(dtt.Rows(0).Item(0) + 1)
                frmAccountRegisterAddIncome.txtOpeningBal.Text = Val(dtt.Rows(0).Item(10))
                frmAccountRegisterAddIncome.ShowDialog()
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnIncome_Click that fills frmAccountRegisterAddExpenses instead.
    ''' </summary>
    Private Sub btnExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpenses.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select * from AccountRegister"
            Dim da As New SqlClient.SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count = 0 Then
                frmAccountRegisterAddExpenses.txtReceiptNo.Text = "10001"
                frmAccountRegisterAddExpenses.txtOpeningBal.Text = "0.00"
                frmAccountRegisterAddExpenses.ShowDialog()
                conn.Close()
            Else
                str = "Select * from AccountRegister ORDER BY VoucherNo DESC"
                Dim dat As New SqlClient.SqlDataAdapter(str, conn)
                Dim dtt As New DataTable
                dat.Fill(dtt)
                frmAccountRegisterAddExpenses.txtReceiptNo.Text = Val(dtt.Rows(0).Item(0) + 1)
                frmAccountRegisterAddExpenses.txtOpeningBal.Text = Val(dtt.Rows(0).Item(10))
                frmAccountRegisterAddExpenses.ShowDialog()
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the record whose VoucherNo is in column 0 of the current grid row, after a Yes
    ''' confirmation.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                Dim i As Integer
                ' The row index is taken before the confirmation prompt, so the row deleted is the
                ' one current when the button was pressed.
                i = dgrdItems.CurrentRow.Index
                If conn.State = ConnectionState.Closed Then
                    conn.Open()
                End If

                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    str = "Delete  from AccountRegister Where VoucherNo=@VoucherNo"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The key travels as a parameter, converted to string, so the cell value is
                    ' never spliced into the SQL text.
                    cmd.Parameters.AddWithValue("@VoucherNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                    ' The connection is left open after the delete; later handlers reuse it
                    ' because they open only when it is closed.
                    cmd.ExecuteNonQuery()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' This refills the designer's dataset and binds the grid back to it, so a
                    ' filter's table no longer shows the removed record.
                    Me.AccountRegisterTableAdapter.Fill(Me.PharmacyPro12DataSet.AccountRegister)
                    dgrdItems.DataSource = AccountRegisterBindingSource
                Else
                    MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Raised for a click anywhere on the grid, not only on a data cell.
        Flag = True
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Filters by substring of AccountName; the % wildcards are concatenated inside SQL so the
    ''' typed text stays a parameter, yet % or _ typed by the user still act as wildcards, and empty
    ''' text matches every row.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlClient.SqlDataAdapter("Select * from AccountRegister where AccountName LIKE '%' + @AccountName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@AccountName", txtUSerName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "AccountRegister")
            ' Binding a fresh table detaches the grid from AccountRegisterBindingSource until a
            ' delete rebinds it.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFullName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.Click

    End Sub

    ''' <summary>
    ''' Same substring filter as txtUSerName_TextChanged, applied to the Period column.
    ''' </summary>
    Private Sub txtFullName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlClient.SqlDataAdapter("Select * from AccountRegister where Period LIKE '%' + @Period + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Period", txtFullName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "AccountRegister")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    ''' <summary>
    ''' Same substring filter, applied to the FiscalYear column.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New SqlClient.SqlDataAdapter("Select * from AccountRegister where FiscalYear LIKE '%' + @FiscalYear + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@FiscalYear", ToolStripTextBox1.Text)
            Dim ds As New DataSet
            da.Fill(ds, "AccountRegister")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Resetting to 0 and adding 10 makes the value 10 on every tick (given a range that
        ' reaches 10), so the first tick expands Expando1 and stops the timer.
        ProgressBar1.Value = 0
        ProgressBar1.Value += 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row into the edit dialog by column position 0 to 11, so the grid's column
    ''' order must match these assignments; a null cell or an out-of-range index is caught and shown
    ''' as a message.
    ''' </summary>
    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            Dim i As Integer
            i = dgrdItems.CurrentRow.Index
            frmAccountRegisterEdit.txtReceiptNo.Text = dgrdItems.Item(0, i).Value
            frmAccountRegisterEdit.dtpDate.Text = dgrdItems.Item(1, i).Value
            frmAccountRegisterEdit.dtpPeriod.Text = dgrdItems.Item(2, i).Value
            frmAccountRegisterEdit.dtpYear.Text = dgrdItems.Item(3, i).Value
            frmAccountRegisterEdit.txtAccountNo.Text = dgrdItems.Item(4, i).Value
            frmAccountRegisterEdit.txtAccountName.Text = dgrdItems.Item(5, i).Value
            frmAccountRegisterEdit.txtParticular.Text = dgrdItems.Item(6, i).Value
            frmAccountRegisterEdit.txtOpeningBal.Text = dgrdItems.Item(7, i).Value
            frmAccountRegisterEdit.txtAmount.Text = dgrdItems.Item(8, i).Value
            frmAccountRegisterEdit.txtExpense.Text = dgrdItems.Item(9, i).Value
            frmAccountRegisterEdit.txtClosingBal.Text = dgrdItems.Item(10, i).Value
            frmAccountRegisterEdit.txtDescription.Text = dgrdItems.Item(11, i).Value
            frmAccountRegisterEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
        Try
            Dim strsql, sqlcon As String
            sqlcon = My.Settings.BriraVex14ConnectionString
            Using con As New SqlConnection(sqlcon)
            con.Open()
            strsql = "SELECT * FROM AccountRegister"
            Dim da As New SqlDataAdapter(strsql, con)
            Dim ds As New DataSet
            ' The table names passed to Fill are how the report's data source finds its
            ' AccountRegister and StoreInfo tables in the shared DataSet.
            da.Fill(ds, "AccountRegister")

            strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            Dim da2 As New SqlDataAdapter(strsql, con)
            ' Store details are matched on the company name shown on frmMain; if no store has that
            ' exact name, StoreInfo is empty.
            da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            da2.Fill(ds, "StoreInfo")

            Dim rpt As New rptAccountsRegister
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            ' The viewer opens as a non-modal MDI child of frmMain, so this handler returns while
            ' the report is still shown.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the current row only, using the same Flag gate and column-0 VoucherNo key as
    ''' btnDelete_Click.
    ''' </summary>
    Private Sub PrintSelectedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
        Try
            If Flag = True Then
                Dim i As Integer
                i = dgrdItems.CurrentRow.Index
                Dim strsql, sqlcon As String
                sqlcon = My.Settings.BriraVex14ConnectionString
                Using con As New SqlConnection(sqlcon)
                con.Open()
                strsql = "SELECT * FROM AccountRegister Where VoucherNo=@VoucherNo"
                Dim da As New SqlDataAdapter(strsql, con)
                da.SelectCommand.Parameters.AddWithValue("@VoucherNo", Convert.ToString(dgrdItems.Item(0, i).Value))
                Dim ds As New DataSet
                ' The filtered result keeps the AccountRegister table name so
                ' rptAccountRegisterSelected can bind it just as the print-all report does.
                da.Fill(ds, "AccountRegister")

                strsql = "SELECT * FROM StoreInfo where StoreName= @StoreName"
                Dim da2 As New SqlDataAdapter(strsql, con)
                da2.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
                da2.Fill(ds, "StoreInfo")

                Dim rpt As New rptAccountRegisterSelected
                rpt.SetDataSource(ds)
                frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
                frmReportsViewer.MdiParent = frmMain
                frmReportsViewer.Show()
                con.Close()
                End Using
            Else
                ' Reached until the grid has been clicked at least once.
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
