' Lists damage stock adjustment headers and their item lines, allocates new adjustment numbers,
' filters either grid by typed text, deletes headers that have no items, and builds Crystal
' reports for one or all adjustments. Most handlers share the conn field and open it only when it
' is closed, while the two print handlers open and close their own connection. Clicking a header
' row loads that adjustment's items into the lower grid, shows the lower panel and sets Flag,
' which delete and print-selected both require. New numbers come from the DamageStockId table:
' 10001 when it is empty, otherwise the highest number plus one, inserted before the add dialog
' opens.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Drawing.Printing
Imports System
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmDamageStock
  ''' <summary>
  ''' Shared connection for the grid, filter, allocation and delete handlers; it may be left open
  ''' between events and is closed when the form closes.
  ''' </summary>
  Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Reused buffer for SQL text; each handler overwrites it before use.
    ''' </summary>
    Dim str As String
  ''' <summary>
  ''' False until the header grid is clicked; nothing in this form sets it back to False, so one
  ''' click enables delete and print-selected for whatever row is current later.
  ''' </summary>
  Dim Flag As Boolean
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The value is reset to 0 and then raised to 10 on every tick, so the check below is true
        ' on the first tick; the timer only delays expanding Expando1 by one interval and then
        ' stops.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub
  Private Sub frmDamageStock_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    ' Ctrl+N runs the same number allocation as ToolStripButton3; Ctrl+C asks before closing.
    If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
      Try
        If conn.State = ConnectionState.Closed Then
          conn.Open()
        End If
        str = "Select * from DamageStockId"
        Dim da As New SqlDataAdapter(str, conn)
        Dim dt As New DataTable
        da.Fill(dt)
        ' An empty DamageStockId table means no number has been issued yet, so numbering starts at
        ' 10001.
        If dt.Rows.Count = 0 Then
          frmDamageStockAdd.txtAdjustmentId.Text = "10001"
          str = "Insert Into DamageStockId Values (@DamageStockNo)"
          Dim cmd As New SqlCommand(str, conn)
          cmd.Parameters.AddWithValue("@DamageStockNo", frmDamageStockAdd.txtAdjustmentId.Text)
          ' The number is inserted before the dialog opens, so it stays reserved even if the add
          ' dialog is cancelled.
          cmd.ExecuteNonQuery()
          frmDamageStockAdd.ShowDialog()
          ' The shared connection is closed only after the modal add dialog returns.
          conn.Close()
        Else
          ' Sorting descending puts the highest issued number in row 0.
          str = "Select * from DamageStockId ORDER BY DamageStockNo DESC"
          Dim daLast As New SqlDataAdapter(str, conn)
          Dim dtLast As New DataTable
          daLast.Fill(dtLast)
          ' The increment happens before Val, so a last number of 10007 gives 10008 in the add
          ' form's id box.
          frmDamageStockAdd.txtAdjustmentId.Text = Val(dtLast.Rows(0)(0) + 1)
          str = "Insert Into DamageStockId Values (@DamageStockNo)"
          Dim cmd As New SqlCommand(str, conn)
          cmd.Parameters.AddWithValue("@DamageStockNo", frmDamageStockAdd.txtAdjustmentId.Text)
          cmd.ExecuteNonQuery()
          frmDamageStockAdd.ShowDialog()
          conn.Close()
        End If

      Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Critical)
      End Try
    End If
    If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
      If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        Me.Close()
      End If
    End If
  End Sub

  Private Sub frmDamageStock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    ' Both grids start from the typed dataset; the item panel stays hidden until a header row is
    ' clicked.
    Me.DamageStockItemTableAdapter.Fill(Me.PharmacyPro12DataSet.DamageStockItem)
    Me.DamageStockTableAdapter.Fill(Me.PharmacyPro12DataSet.DamageStock)
    Me.SplitContainer1.Panel2Collapsed = True
    ' Only the designation text "Administrator" on frmMain shows the delete button.
    If frmMain.txtdesig.Text = "Administrator" Then
      btnDelete.Visible = True
    Else
      btnDelete.Visible = False
    End If
  End Sub

  Private Sub frmDamageStock_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    conn.Close()
  End Sub

  Private Sub dgrdItems_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick
  End Sub

  Private Sub dgrdItems_Click(sender As Object, e As System.EventArgs) Handles dgrdItems.Click
    Try
            Dim k As Integer
            ' Column 0 of the current header row holds the adjustment id used to find its item
            ' lines.
            k = Me.dgrdItems.CurrentRow.Index

      If conn.State = ConnectionState.Closed Then
        conn.Open()
      End If
        Dim da As New SqlDataAdapter("Select * from DamageStockItem where ItemAdjustmentId=@ItemAdjustmentId", conn)
        ' Items are matched by ItemAdjustmentId equal to the header's id, compared as text.
        da.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", Convert.ToString(dgrdItems.Item(0, k).Value))
      Dim ds As New DataSet
      da.Fill(ds, "DamageStockItem")
      dgrdItems_Item.DataSource = ds.Tables(0)
      ' The item panel is shown only when the lookup succeeds; any exception, such as no current
      ' row, is ignored and the panel keeps its state.
      SplitContainer1.Panel2Collapsed = False
    Catch ex As Exception

    End Try
    ' Set after the Try block, so any click on the header grid sets it, whether or not the item
    ' lookup succeeded.
    Flag = True
  End Sub

  Private Sub dgrdItems_Item_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems_Item.CellContentClick

  End Sub

  Private Sub dgrdItems_Item_DoubleClick(sender As Object, e As System.EventArgs) Handles dgrdItems_Item.DoubleClick
    ' Double-clicking the item grid hides the item panel again.
    Me.SplitContainer1.Panel2Collapsed = True
  End Sub

  ''' <summary>
  ''' Toolbar path for allocating a new adjustment number, identical to the Ctrl+N path in the
  ''' KeyDown handler.
  ''' </summary>
  Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
    Try
      If conn.State = ConnectionState.Closed Then
        conn.Open()
      End If
      str = "Select * from DamageStockId"
      Dim da As New SqlDataAdapter(str, conn)
      Dim dt As New DataTable
      da.Fill(dt)
      If dt.Rows.Count = 0 Then
        frmDamageStockAdd.txtAdjustmentId.Text = "10001"
        str = "Insert Into DamageStockId Values (@DamageStockNo)"
        Dim cmd As New SqlCommand(str, conn)
        cmd.Parameters.AddWithValue("@DamageStockNo", frmDamageStockAdd.txtAdjustmentId.Text)
        cmd.ExecuteNonQuery()
        frmDamageStockAdd.ShowDialog()
        conn.Close()
      Else
        str = "Select * from DamageStockId ORDER BY DamageStockNo DESC"
        Dim daLast As New SqlDataAdapter(str, conn)
        Dim dtLast As New DataTable
        daLast.Fill(dtLast)
        frmDamageStockAdd.txtAdjustmentId.Text = Val(dtLast.Rows(0)(0) + 1)
        str = "Insert Into DamageStockId Values (@DamageStockNo)"
        Dim cmd As New SqlCommand(str, conn)
        cmd.Parameters.AddWithValue("@DamageStockNo", frmDamageStockAdd.txtAdjustmentId.Text)
        cmd.ExecuteNonQuery()
        frmDamageStockAdd.ShowDialog()
        conn.Close()
      End If

    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical)
    End Try
  End Sub

  Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
    If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
      Me.Close()
    End If
  End Sub

  Private Sub dgrdItems_DoubleClick(sender As Object, e As System.EventArgs) Handles dgrdItems.DoubleClick
    ' The edit form is chosen by designation: "Administrator" opens the admin editor, "User" opens
    ' the plain editor, and any other value opens nothing.
    If frmMain.txtdesig.Text = "Administrator" Then
      Try
        Dim mVar As Integer
        mVar = Me.dgrdItems.CurrentRow.Index
                ' Header grid columns 0 to 4 are read as id, date, description, entered-by and
                ' total, so the grid's column order must match these form fields.
                frmDamageStockEdit_Admin.txtAdjustmentId.Text = Me.dgrdItems(0, mVar).Value
        frmDamageStockEdit_Admin.dtpDate.Text = Me.dgrdItems(1, mVar).Value
        frmDamageStockEdit_Admin.txtDescription.Text = Me.dgrdItems(2, mVar).Value
                frmDamageStockEdit_Admin.txtEnteredBy.Text = Me.dgrdItems(3, mVar).Value
        frmDamageStockEdit_Admin.txtTotalAmount.Text = Me.dgrdItems(4, mVar).Value
                frmDamageStockEdit_Admin.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
    ElseIf frmMain.txtdesig.Text = "User" Then
    Try
            Dim mVar As Integer
            mVar = Me.dgrdItems.CurrentRow.Index
            frmDamageStockEdit.txtAdjustmentId.Text = Me.dgrdItems(0, mVar).Value
            frmDamageStockEdit.dtpDate.Text = Me.dgrdItems(1, mVar).Value
            frmDamageStockEdit.txtDescription.Text = Me.dgrdItems(2, mVar).Value
            frmDamageStockEdit.txtEnteredBy.Text = Me.dgrdItems(3, mVar).Value
            frmDamageStockEdit.txtTotalAmount.Text = Me.dgrdItems(4, mVar).Value
            frmDamageStockEdit.ShowDialog()
      Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Critical)
      End Try
    End If
  End Sub

  Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
    Try
      ' Flag guards against deleting before any header row has been clicked.
      If Flag = True Then
        Dim mVar As Integer
        mVar = Me.dgrdItems.CurrentRow.Index
        If conn.State = ConnectionState.Closed Then
          conn.Open()
        End If
        str = "Select * from DamageStockItem Where ItemAdjustmentId=@ItemAdjustmentId"
        Dim da As New SqlDataAdapter(str, conn)
        da.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", Convert.ToString(dgrdItems.Item(0, mVar).Value))
        Dim dt As New DataTable
        da.Fill(dt)
                ' A header is deleted only when no DamageStockItem row still references its id;
                ' otherwise the user is told to remove the items first.
                If dt.Rows.Count = 0 Then
                    If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        str = "Delete  from DamageStock Where AdjustmentId=@AdjustmentId"
                        Dim cmd As New SqlCommand(str, conn)
                        cmd.Parameters.AddWithValue("@AdjustmentId", Convert.ToString(dgrdItems.Item(0, mVar).Value))
                        cmd.ExecuteNonQuery()
                        MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                        ' Refilling the typed table and rebinding to DamageStockBindingSource
                        ' restores the header grid after txtUSerName_TextChanged has replaced its
                        ' DataSource with a one-off table.
                        Me.DamageStockTableAdapter.Fill(Me.PharmacyPro12DataSet.DamageStock)
                        dgrdItems.DataSource = DamageStockBindingSource
                    Else
                        MsgBox("Delete Process Cancelled By USer!", MsgBoxStyle.Exclamation)
                    End If
        Else
          MsgBox("You Cannot Delete This Record. It Will Disturb Inventory " & vbCr & "There Are Items Related To This Record!" & vbCr & "Please Dlete Items First of This Record!", MsgBoxStyle.Critical)
        End If
      Else
        MsgBox("No Record Selected!", MsgBoxStyle.Critical)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical)
    End Try
  End Sub

  Private Sub txtFullName_Click(sender As System.Object, e As System.EventArgs) Handles txtFullName.Click

  End Sub

  Private Sub txtFullName_TextChanged(sender As Object, e As System.EventArgs) Handles txtFullName.TextChanged
    Try
      If conn.State = ConnectionState.Closed Then
        conn.Open()
      End If

            ' The wildcards are joined in SQL around the parameter, so typed text matches anywhere
            ' in MedicineName and an empty box matches every non-null name.
            Dim da As New SqlDataAdapter("Select * from DamageStockItem where MedicineName LIKE '%' + @MedicineName + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@MedicineName", txtFullName.Text)

      Dim ds As New DataSet
      da.Fill(ds, "DamageStockItem")
      ' Filtering replaces the item grid's data source with a fresh table on every keystroke.
      dgrdItems_Item.DataSource = ds.Tables(0)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub txtDesignation_Click(sender As System.Object, e As System.EventArgs)

  End Sub

  Private Sub txtUSerName_Click(sender As System.Object, e As System.EventArgs) Handles txtUSerName.Click

  End Sub

  Private Sub txtUSerName_TextChanged(sender As Object, e As System.EventArgs) Handles txtUSerName.TextChanged
    Try
      If conn.State = ConnectionState.Closed Then
        conn.Open()
      End If

            ' The typed text is matched as a substring of AdjustmentDate, again with the wildcards
            ' joined in SQL.
            Dim da As New SqlDataAdapter("Select * from DamageStock where AdjustmentDate LIKE '%' + @AdjustmentDate + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@AdjustmentDate", txtUSerName.Text)

            Dim ds As New DataSet
            da.Fill(ds, "DamageStock")
            ' This binds the header grid directly to the query result, detaching it from
            ' DamageStockBindingSource until a delete rebinds it.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

  ''' <summary>
  ''' Prints the current header row through rptDamageStockSelected, using a private connection so
  ''' the shared conn state is untouched.
  ''' </summary>
  Private Sub PrintSelectedToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PrintSelectedToolStripMenuItem.Click
    Try
      Dim da As SqlDataAdapter
      Dim db As SqlDataAdapter
      If Flag = True Then
        Dim mVar As Integer
        mVar = Me.dgrdItems.CurrentRow.Index

        Dim ConnectionString As String
        ConnectionString = My.Settings.BriraVex14ConnectionString
        Dim myConnection As SqlConnection
        myConnection = New SqlConnection(ConnectionString)
        ' The inner Finally closes this connection whether the queries or report setup succeed or
        ' fail.
        myConnection.Open()
        Try
        Dim strSQL As String

        strSQL = "SELECT * FROM DamageStock Where AdjustmentId=@AdjustmentId"
        da = New SqlDataAdapter(strSQL, myConnection)
        da.SelectCommand.Parameters.AddWithValue("@AdjustmentId", Convert.ToString(dgrdItems.Item(0, mVar).Value))
        Dim ds As New DataSet
        ' The three tables are filled into one DataSet under the names DamageStock,
        ' DamageStockItem and StoreInfo, which SetDataSource hands to the report together.
        da.Fill(ds, "DamageStock")

        strSQL = "SELECT * FROM DamageStockItem where ItemAdjustmentId= @ItemAdjustmentId"
        db = New SqlDataAdapter(strSQL, myConnection)
        db.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", Convert.ToString(dgrdItems.Item(0, mVar).Value))
        ' Item lines use the same header id from column 0 of the current row.
        db.Fill(ds, "DamageStockItem")

        strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
        db = New SqlDataAdapter(strSQL, myConnection)
        ' Store details are looked up by the company name shown on frmMain, so a name with no
        ' StoreInfo row leaves that table empty in the report.
        db.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
        db.Fill(ds, "StoreInfo")
        Dim myReport As rptDamageStockSelected = New rptDamageStockSelected
        myReport.SetDataSource(ds)
        frmReportsViewer.CrystalReportViewer1.ReportSource = myReport
        ' The report viewer opens as an MDI child of frmMain rather than as a modal dialog.
        frmReportsViewer.MdiParent = frmMain
        frmReportsViewer.Show()
        Finally
        myConnection.Close()
        End Try
      Else
        MsgBox("No Record Selected", MsgBoxStyle.Critical)
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Prints every DamageStock header with the store details through rptDamageStock; item lines are
  ''' not loaded for this report.
  ''' </summary>
  Private Sub PrintAllToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PrintAllToolStripMenuItem.Click
    Try

      Dim da As SqlDataAdapter
      Dim db As SqlDataAdapter

      Dim ConnectionString As String

      ConnectionString = My.Settings.BriraVex14ConnectionString

      Dim myConnection As SqlConnection

      myConnection = New SqlConnection(ConnectionString)
      ' Opened outside the inner Try, so a failed open goes straight to the outer Catch and never
      ' reaches the Finally below.
      myConnection.Open()
      Try


      Dim strSQL As String
      strSQL = "SELECT * FROM DamageStock"
      da = New SqlDataAdapter(strSQL, myConnection)
      Dim ds As New DataSet
      da.Fill(ds, "DamageStock")

      strSQL = "SELECT * FROM StoreInfo where StoreName= @StoreName"
      db = New SqlDataAdapter(strSQL, myConnection)
      db.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
      db.Fill(ds, "StoreInfo")

      Dim myReport As rptDamageStock = New rptDamageStock

      myReport.SetDataSource(ds)
      frmReportsViewer.CrystalReportViewer1.ReportSource = myReport
      frmReportsViewer.MdiParent = frmMain
      frmReportsViewer.Show()

      Finally
      myConnection.Close()
      End Try

    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub
End Class
