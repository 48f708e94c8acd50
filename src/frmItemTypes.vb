Imports System.Data.SqlClient
''' <summary>
''' Item types list: the boxes above the grid add a type (Add New gives the next number) or edit the
''' one clicked in the grid. Their names fill cmbItemTypes of the item forms.
''' </summary>
Public Class frmItemTypes
    ''' <summary>
    ''' Opened by Save and Delete and closed after each succeeds. The adapter fills open and close
    ''' it themselves when it is closed.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    ''' <summary>
    ''' Returns True when the name is empty, which is the case that blocks Save.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        If txtName.Text = "" Then
            txtName.BackColor = Color.Silver
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        txtName.BackColor = Color.White
        Return False
    End Function

    Private Sub frmItemTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+N, Ctrl+S and Ctrl+C each act only with Control as the sole modifier.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmItemTypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid, shows Delete only when the main form's designation reads
        ' "Administrator", and then starts in add mode.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        Me.btnDelete.Visible = (frmMain.txtdesig.Text = "Administrator")
        btnAddNew_Click(sender, e)
    End Sub

    ''' <summary>
    ''' One-shot: the first tick expands the panel, then the timer stops.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Expando1.Collapsed = False
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Empties the boxes and puts the next number in the id box: 10001, or the highest id plus one.
    ''' </summary>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Try
            ' Sorting highest first puts the largest ItemTypesId in row 0.
            Dim da As New SqlDataAdapter("Select * from ItemTypes ORDER BY ItemTypesId DESC", conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' For example, an empty table gives "10001", and a highest id of 10012 gives "10013".
            txtItemTypesId.Text = If(dt.Rows.Count = 0, "10001", Val(dt.Rows(0).Item(0) + 1))
            txtName.Text = ""
            txtNotes.Text = ""
            ' Focus goes to the name so typing can start at once.
            txtName.Select()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the boxes as a new type, or updates the type whose id is in the id box.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' When validation fails, nothing is saved and the silver box shows what is missing.
        If Not textfieldsValidations() Then
            Try
                If txtNotes.Text = "" Then txtNotes.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' Whether the id in the box already exists decides the statement. After Add
                    ' New the id is new, so the row is inserted; after a grid click the id exists,
                    ' so that row is updated.
                    Dim cmd As New SqlCommand("Select Count(*) from ItemTypes Where ItemTypesId=@ItemTypesId", conn)
                    cmd.Parameters.AddWithValue("@ItemTypesId", txtItemTypesId.Text)
                    ' ExecuteScalar returns an Object, which is compared with 0 through late
                    ' binding.
                    If cmd.ExecuteScalar() = 0 Then
                        ' With no column list, the id, name and notes must follow the ItemTypes
                        ' column order.
                        str = "Insert Into ItemTypes Values (@ItemTypesId,@Name,@Notes)"
                    Else
                        str = "Update ItemTypes Set Name=@Name,Notes=@Notes Where ItemTypesId=@ItemTypesId"
                    End If
                    ' A new command is built for the chosen statement, because the count command
                    ' already holds its own parameter.
                    cmd = New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@ItemTypesId", txtItemTypesId.Text)
                    cmd.Parameters.AddWithValue("@Name", txtName.Text)
                    cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refreshing the grid and then returning to add mode means the next Save
                    ' inserts a new type instead of updating the one just saved.
                    ToolStripButton1_Click(sender, e)
                    btnAddNew_Click(sender, e)
                Else
                    MsgBox("Save Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    'A CLICK ON THE GRID PUTS THE ROW IN THE BOXES FOR EDITING AND SELECTS IT FOR DELETE
    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Try
            ' With no current row this throws before Flag is set, and the empty Catch makes that
            ' click do nothing.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            Flag = True
            ' Copying the row into the boxes turns the next Save into an update of this id.
            txtItemTypesId.Text = dgrdItems(0, i).Value
            txtName.Text = dgrdItems(1, i).Value
            txtNotes.Text = dgrdItems(2, i).Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete From ItemTypes Where ItemTypesId=@ItemTypesId"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The id is taken from the grid's current row, not from the id box, so edits
                    ' in the box do not change which type is deleted.
                    cmd.Parameters.AddWithValue("@ItemTypesId", dgrdItems(0, dgrdItems.CurrentRow.Index).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ToolStripButton1_Click(sender, e)
                    ' After the delete the grid is refreshed and the boxes return to add mode with
                    ' the next free id.
                    btnAddNew_Click(sender, e)
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
                ' Cleared after delete or cancel, so another grid click is needed before a second
                ' delete.
                Flag = False
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'FILTER ON BASIS OF ITEM TYPE NAME
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Try
            ' Substring match on the type name. Empty text gives LIKE '%%', which lists every type
            ' with a non-null name.
            Dim da As New SqlDataAdapter("Select * from ItemTypes where Name LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtSearch.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            dgrdItems.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Rebinding to the binding source undoes any search, which had set a separate DataTable.
        Me.ItemTypesTableAdapter.Fill(Me.PharmacyPro12DataSet.ItemTypes)
        dgrdItems.DataSource = ItemTypesBindingSource
    End Sub
End Class
