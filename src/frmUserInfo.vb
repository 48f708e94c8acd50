' Lists the rows of the UserAccount table in a grid, filters them as text is typed into any of
' three search boxes, and lets the user delete the picked row or open it in the edit form. Every
' query uses the one shared SqlConnection field: searches open it when it is closed, and the
' delete handler closes it afterwards. The grid is either bound to a new DataSet table from a
' search, or bound back to the designer's binding source after the table adapter refills the typed
' dataset. The Flag field links the two steps of a delete: a grid click sets it, and the delete
' handlers refuse to run until it is set.
Imports System.Data.SqlClient
Public Class frmUserInfo
    ''' <summary>
    ''' Shared by all queries on this form, so its open or closed state carries over from one
    ''' handler to the next.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Set True by any click on the grid and set back to False only after a delete succeeds.
    ''' </summary>
    Dim Flag As Boolean
    Private Sub frmUserInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            frmUserInfoAdd.ShowDialog()
        End If
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            ' The prompt puts the name from the quick-launch form's label first, and the form
            ' closes only on Yes.
            If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    Private Sub frmUserInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserAccountTableAdapter.Fill(Me.PharmacyPro12DataSet.UserAccount)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Value is reset to 0 and then raised to 10, so the check below is true on every tick. The
        ' first tick therefore expands Expando1 and stops the timer, which makes this a one-shot
        ' delay.
        ProgressBar1.Value = 0
        ProgressBar1.Value = ProgressBar1.Value + 10
        If ProgressBar1.Value = 10 Then
            Expando1.Collapsed = False
            Timer1.Stop()
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Me.Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtUSerName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.Click

    End Sub

    ''' <summary>
    ''' Runs a new query on every keystroke. With the '%' wildcards on both sides this is a
    ''' substring match: "ad" matches "admin" and "Head", and empty text matches every row. The text
    ''' goes in as a parameter, so a typed quote character does not end the SQL string.
    ''' </summary>
    Private Sub txtUSerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUSerName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim ad As New SqlDataAdapter("Select * from UserAccount where UserName LIKE '%' + @UserName + '%'", conn)
            ad.SelectCommand.Parameters.AddWithValue("@UserName", txtUSerName.Text)
            Dim ds As New DataSet
            ad.Fill(ds, "UserAccount")
            ' Replaces the grid's source with a new, separate table. Later handlers read cells by
            ' position, so they depend on the column order that SELECT * returns.
            dgrdUserAccount.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFullName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.Click

    End Sub

    Private Sub txtFullName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same pattern on FullName. Each search box filters on its own column only; its filter
            ' is not combined with the text in the other boxes.
            Dim ad As New SqlDataAdapter("Select * from UserAccount where FullName LIKE '%' + @FullName + '%'", conn)
            ad.SelectCommand.Parameters.AddWithValue("@FullName", txtFullName.Text)
            Dim ds As New DataSet
            ad.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtDesignation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDesignation.Click

    End Sub

    Private Sub txtDesignation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDesignation.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim ad As New SqlDataAdapter("Select * from UserAccount where Designation LIKE '%' + @Designation + '%'", conn)
            ad.SelectCommand.Parameters.AddWithValue("@Designation", txtDesignation.Text)
            Dim ds As New DataSet
            ad.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Shows all rows again, even though the search boxes keep whatever text they hold.
            Dim ad As New SqlDataAdapter("Select * from UserAccount", conn)
            Dim ds As New DataSet
            ad.Fill(ds, "UserAccount")
            dgrdUserAccount.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgrdUserAccount_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdUserAccount.CellContentClick

    End Sub

    Private Sub dgrdUserAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdUserAccount.Click
        ' Fires for a click anywhere on the grid, so a later delete acts on whatever CurrentRow is
        ' at that moment.
        Flag = True
    End Sub

    Private Sub dgrdUserAccount_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdUserAccount.DoubleClick
        Try
            ' Cells are read by position: 0 user name, 1 full name, 2 designation, 3 password. The
            ' password fills both password boxes so that they match. A null in column 0 or 3
            ' cannot be assigned as text and lands in the Catch. Columns 1 and 2 go through
            ' Convert.ToString, which turns a null into empty text.
            Dim introw As Integer = dgrdUserAccount.CurrentRow.Index
            frmUserInfoEdit.txtUserName.Text = dgrdUserAccount.Item(0, introw).Value
            frmUserInfoEdit.txtFirstName.Text = Convert.ToString(dgrdUserAccount.Item(1, introw).Value)
            frmUserInfoEdit.cboDesignation.Text = Convert.ToString(dgrdUserAccount.Item(2, introw).Value)
            frmUserInfoEdit.txtPassword.Text = dgrdUserAccount.Item(3, introw).Value
            frmUserInfoEdit.txtConfirmPassword.Text = dgrdUserAccount.Item(3, introw).Value
            ' The edit form opens modally, and this grid is not reloaded after it closes.
            frmUserInfoEdit.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by the user name in column 0, then refills the typed dataset. The empty Catch means
    ''' any failure here passes without a message.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim intRow As Integer = dgrdUserAccount.CurrentRow.Index
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    str = "Delete from UserAccount Where UserName=@UserName"
                    Dim cmd As SqlCommand = New SqlCommand(str, conn)
                    ' The key comes from the grid cell, not from the search boxes, so every row
                    ' with that UserName is removed.
                    cmd.Parameters.AddWithValue("@UserName", dgrdUserAccount.Item(0, intRow).Value)
                    cmd.ExecuteNonQuery()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    conn.Close()
                    Me.UserAccountTableAdapter.Fill(Me.PharmacyPro12DataSet.UserAccount)
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripSplitButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.Click
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' With no current row this throws, and the Catch shows the error without
                    ' deleting.
                    Dim intRow As Integer = dgrdUserAccount.CurrentRow.Index
                    If conn.State = ConnectionState.Closed Then
                        conn.Open()
                    End If
                    ' The user name is passed as a parameter in the same way as in the search
                    ' handlers.
                    str = "Delete from UserAccount Where UserName=@UserName"
                    Dim cmd As SqlCommand = New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@UserName", dgrdUserAccount.Item(0, intRow).Value)
                    ' If this throws, the Catch shows the error, the connection stays open and
                    ' Flag stays True, so the user can retry without clicking again.
                    cmd.ExecuteNonQuery()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ' Closed here; the next search reopens it because of its own state check.
                    conn.Close()
                    ' The refill updates only the typed dataset. After a search, the grid points
                    ' at a separate DataSet table, so it is bound back to the binding source to
                    ' show the refilled rows.
                    Me.UserAccountTableAdapter.Fill(Me.PharmacyPro12DataSet.UserAccount)
                    dgrdUserAccount.DataSource = UserAccountBindingSource
                    ' Cleared so that a second delete needs a new click on the grid.
                    Flag = False
                End If
            Else
                MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Opens the same add dialog as Ctrl+N.
        frmUserInfoAdd.ShowDialog()
    End Sub
End Class
