' Runs a manufacturer list form: the grid loads from a typed dataset at startup, and toolbar
' buttons, Ctrl shortcuts and grid clicks open add and edit dialogs, delete a row, refresh, or
' close the form. One SqlConnection field is shared by every handler, and each opens it only when
' it finds it closed. The add paths derive the next manufacturer number before showing the add
' dialog. Delete needs the grid to have been clicked first, through the Flag field. Typing in the
' name or city box rebinds the grid to a filtered DataTable until a refresh or delete rebinds it
' to ManufacturerBindingSource.
Imports System.Data.SqlClient
Public Class frmManufacture
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set True by a grid click and back to False after a delete; the delete button refuses to act
    ''' while it is False.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmManufacture_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                str = "Select * from Manufacturer"
                Dim da As New SqlDataAdapter(str, conn)
                Dim dt As New DataTable
                da.Fill(dt)
                ' An empty table starts numbering at 10001.
                If dt.Rows.Count = 0 Then
                    frmManufactureAdd.txtCustomerNo.Text = "10001"
                    frmManufactureAdd.ShowDialog()


                Else
                    ' Sorting by ManufacturerId descending puts the highest id in row 0. Its first
                    ' column plus one becomes the proposed number, so a value of 10005 gives
                    ' 10006.
                    str = "Select * from Manufacturer ORDER BY ManufacturerId DESC"
                    Dim da1 As New SqlDataAdapter(str, conn)
                    Dim dt1 As New DataTable
                    da1.Fill(dt1)
                    frmManufactureAdd.txtCustomerNo.Text = Val(dt1.Rows(0).Item(0) + 1)

                    frmManufactureAdd.ShowDialog()
                  
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Ctrl+O does the same as a double-click on the grid. Here, an error such as having no
        ' current row is ignored without a message.
        If e.KeyCode = Keys.O And e.Modifiers = Keys.Control Then
            Try
                Dim Index As Integer
                Index = dgrdManufacture.CurrentRow.Index
                ' Grid columns 0, 1 and 2 are copied in order into the edit dialog's number, name
                ' and city boxes.
                frmManufactureEdit.txtCustomerNo.Text = dgrdManufacture.Item(0, Index).Value()
                frmManufactureEdit.txtName.Text = dgrdManufacture.Item(1, Index).Value()
                frmManufactureEdit.txtCity.Text = dgrdManufacture.Item(2, Index).Value()
                frmManufactureEdit.ShowDialog()
            Catch ex As Exception

            End Try
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt includes the user name shown on frmQuickLaunch, and the form closes only
            ' on Yes.
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

    End Sub

    Private Sub frmManufacture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)

    End Sub

    ''' <summary>
    ''' Value is reset to 0 before adding 10, so the check passes on the first tick. The panel
    ''' expands and the timer stops after one tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from Manufacturer"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Same numbering as the Ctrl+N shortcut, but the connection is closed again after the
            ' dialog returns.
            If dt.Rows.Count = 0 Then
                frmManufactureAdd.txtCustomerNo.Text = "10001"
                frmManufactureAdd.ShowDialog()
                conn.Close()

            Else
                str = "Select * from Manufacturer ORDER BY ManufacturerId DESC"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                frmManufactureAdd.txtCustomerNo.Text = Val(dt1.Rows(0).Item(0) + 1)

                frmManufactureAdd.ShowDialog()
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub dgrdManufacture_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdManufacture.CellContentClick

    End Sub

    Private Sub dgrdManufacture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdManufacture.Click
        Flag = True
    End Sub

    Private Sub dgrdManufacture_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdManufacture.DoubleClick
        Try
            Dim Index As Integer
            Index = dgrdManufacture.CurrentRow.Index
            frmManufactureEdit.txtCustomerNo.Text = dgrdManufacture.Item(0, Index).Value()
            frmManufactureEdit.txtName.Text = dgrdManufacture.Item(1, Index).Value()
            frmManufactureEdit.txtCity.Text = dgrdManufacture.Item(2, Index).Value()
            frmManufactureEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgrdManufacture_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgrdManufacture.KeyPress

    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            ' Flag is only True after the grid has been clicked, so the current row is one the
            ' user chose.
            If Flag = True Then
                If conn.State = ConnectionState.Closed Then conn.Open()
                Dim Index As Integer
                Index = dgrdManufacture.CurrentRow.Index
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    str = "Delete From Manufacturer Where ManufacturerId=@ManufacturerId"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The id comes from column 0 of the current row and is passed as a parameter,
                    ' not spliced into the SQL text.
                    cmd.Parameters.AddWithValue("@ManufacturerId", dgrdManufacture.Item(0, Index).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Refilling the dataset and rebinding the grid to the binding source also
                    ' undoes any filter that had bound the grid to a separate DataTable.
                    Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
                    dgrdManufacture.DataSource = ManufacturerBindingSource
                    Flag = False
                Else
                    MsgBox("Delete Process Cancelled By User", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'FILTER ON BASIS OF MANUFACTURER NAME OR CITY (the search boxes had no handlers)
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Filter("ManufacturerName", txtName.Text)
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        Filter("ManufacturerCity", txtCity.Text)
    End Sub

    Private Sub Filter(ByVal column As String, ByVal text As String)
        Try
            ' The column name is spliced into the SQL, while the typed text goes in as a parameter
            ' wrapped in % wildcards, so any substring matches. Empty text matches every row with
            ' a non-null value in that column. Fill opens a closed connection itself and closes it
            ' again.
            Dim da As New SqlDataAdapter("Select * from Manufacturer where " & column & " LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The grid now shows this DataTable instead of ManufacturerBindingSource, so later
            ' dataset refills do not show until the refresh button rebinds it.
            dgrdManufacture.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Reloads all rows and restores the binding, clearing any name or city filter.
        Me.ManufacturerTableAdapter.Fill(Me.PharmacyPro12DataSet.Manufacturer)
        dgrdManufacture.DataSource = ManufacturerBindingSource
    End Sub
End Class
