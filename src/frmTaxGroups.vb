Imports System.Data.SqlClient
''' <summary>
''' Tax groups list: the boxes above the grid add a tax group (Add New gives the next number) or edit
''' the one clicked in the grid.
''' </summary>
Public Class frmTaxGroups
    ''' <summary>
    ''' Every handler shares this connection; the ones that open it check State first, and the
    ''' adapters that find it closed open and close it themselves.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    ''' <summary>
    ''' Flag is shared: validation leaves it True when both boxes are filled, a grid click sets it
    ''' True, and delete needs it True and then resets it to False.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Returns True when tax name or rate is empty; both are highlighted at once.
    ''' </summary>
    Private Function textfieldsValidations() As Boolean
        Flag = True
        For Each box As TextBox In New TextBox() {txtTaxName, txtTaxRate}
            box.BackColor = If(box.Text = "", Color.Silver, Color.White)
            If box.Text = "" Then Flag = False
        Next
        If Flag = False Then
            MsgBox("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", MsgBoxStyle.Critical, "Please Fill Highlighted Textfields")
            Return True
        End If
        Return False
    End Function

    Private Sub frmTaxGroups_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then btnAddNew_Click(sender, e)
        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then btnSave_Click(sender, e)
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then btnClose_Click(sender, e)
    End Sub

    Private Sub frmTaxGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fills the grid, shows Delete only when frmMain's designation box reads exactly
        ' "Administrator", then clears the boxes and proposes the next id.
        ToolStripButton1_Click(sender, e)
        Me.btnDelete.Visible = (frmMain.txtdesig.Text = "Administrator")
        btnAddNew_Click(sender, e)
    End Sub

    ''' <summary>
    ''' One-shot: the first tick expands Expando1, and stopping the timer keeps it from firing
    ''' again.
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
            ' Sorting by TaxId descending puts the highest id in row 0; the adapter opens and
            ' closes the connection itself when it finds it closed.
            Dim da As New SqlDataAdapter("Select * from TaxGroup ORDER BY TaxId DESC", conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The first column of the top row plus one gives the new id, so a highest TaxId of
            ' 10007 proposes 10008.
            txtTaxId.Text = If(dt.Rows.Count = 0, "10001", Val(dt.Rows(0).Item(0) + 1))
            txtTaxName.Text = ""
            txtTaxRate.Text = ""
            txtDescription.Text = ""
            txtTaxName.Select()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the boxes as a new type, or updates the type whose id is in the id box.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not textfieldsValidations() Then
            Try
                ' The description is optional and stored as "--" when blank; this runs before the
                ' confirmation, so a cancel leaves the dashes in the box.
                If txtDescription.Text = "" Then txtDescription.Text = "--"
                If MsgBox("Are You Sure To Save Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    ' Counting rows with this id decides the statement: a new id from Add New such
                    ' as 10008 counts 0 and is inserted, while an id copied from a clicked row
                    ' counts 1 and is updated.
                    Dim cmd As New SqlCommand("Select Count(*) from TaxGroup Where TaxId=@TaxId", conn)
                    cmd.Parameters.AddWithValue("@TaxId", txtTaxId.Text)
                    If cmd.ExecuteScalar() = 0 Then
                        str = "Insert Into TaxGroup Values (@TaxId,@TaxName,@TaxRate,@Description)"
                    Else
                        str = "Update TaxGroup Set TaxName=@TaxName,TaxRate=@TaxRate,Description=@Description Where TaxId=@TaxId"
                    End If
                    cmd = New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@TaxId", txtTaxId.Text)
                    cmd.Parameters.AddWithValue("@TaxName", txtTaxName.Text)
                    cmd.Parameters.AddWithValue("@TaxRate", txtTaxRate.Text)
                    cmd.Parameters.AddWithValue("@Description", txtDescription.Text)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Records Saved Successfully!", MsgBoxStyle.Information)
                    ' Refilling the grid before Add New makes the next id include the saved row:
                    ' after inserting 10008 the boxes propose 10009.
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
            ' With no current row, CurrentRow is Nothing and the empty Catch ends the click
            ' silently; Flag is already True by then if a later cell fails to load.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            Flag = True
            ' Cells are read by position, so grid columns 0 to 3 must be TaxId, TaxName, TaxRate
            ' and Description.
            txtTaxId.Text = dgrdItems(0, i).Value
            txtTaxName.Text = dgrdItems(1, i).Value
            txtTaxRate.Text = dgrdItems(2, i).Value
            txtDescription.Text = dgrdItems(3, i).Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Flag = True Then
                If MsgBox("Are You Sure To Delete Selected Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "Delete From TaxGroup Where TaxId=@TaxId"
                    Dim cmd As New SqlCommand(str, conn)
                    ' The id comes from the grid's current row at delete time, not from the id
                    ' box, so an edited id box does not change which row is deleted.
                    cmd.Parameters.AddWithValue("@TaxId", dgrdItems(0, dgrdItems.CurrentRow.Index).Value)
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    MsgBox("Selected Record Deleted Successfully!", MsgBoxStyle.Information)
                    ToolStripButton1_Click(sender, e)
                    btnAddNew_Click(sender, e)
                Else
                    MsgBox("Delete Process Cancelled By User!", MsgBoxStyle.Exclamation)
                End If
                ' Reset after both confirm and cancel, so another delete needs another grid click
                ' or a passing validation.
                Flag = False
            Else
                MsgBox("No Record Selected", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    'FILTER ON BASIS OF TAX NAME
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Try
            ' The search text is a parameter wrapped in % wildcards, so typing "VA" matches every
            ' tax name containing VA, and an empty box matches every row whose TaxName is not
            ' null.
            Dim da As New SqlDataAdapter("Select * from TaxGroup where TaxName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtSearch.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The grid now shows a standalone table; ToolStripButton1_Click binds it back to
            ' TaxGroupBindingSource.
            dgrdItems.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' TaxGroup has no TableAdapter: the designer's table is filled here.
        Try
            ' Clearing first makes a refill hold only the current rows, so deleted groups
            ' disappear and reloaded ones are not added twice.
            Me.PharmacyPro12DataSet.TaxGroup.Clear()
            Dim da As New SqlDataAdapter("Select * from TaxGroup", conn)
            da.Fill(Me.PharmacyPro12DataSet.TaxGroup)
            dgrdItems.DataSource = TaxGroupBindingSource
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
