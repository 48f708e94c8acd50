' Lets the user pick a doctor for a prescription: it lists doctors, filters them as the user
' types, and writes the chosen row's first two columns into frmPrescriptionAdd's DoctorNo and
' DoctorName boxes before closing. The four filter handlers and the add-doctor button share the
' one connection field; each opens it only if it is closed, and it stays open until FormClosed.
' Load fills the typed dataset through its table adapter instead of that field. A row is chosen
' either by double-clicking it, or by clicking the grid (which sets Flag) and then pressing
' Select.
Imports System.Data.SqlClient
Public Class frmPrescriptionAddSelectDoctor
    ''' <summary>
    ''' One connection is shared by every handler. It is opened on first use and closed when the
    ''' form closes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' SQL text used only by ToolStripButton1_Click.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Starts False and becomes True on any grid click; btnSelect_Click does nothing while it is
    ''' False, and no shown code sets it back to False.
    ''' </summary>
    Dim Flag As Boolean

    ''' <summary>
    ''' Ctrl+C shows the same confirmation as btnClose, naming the user from frmQuickLaunch's label.
    ''' </summary>
    Private Sub frmPrescriptionAddSelectDoctor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub frmPrescriptionAddSelectDoctor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The typed table adapter fills the dataset; the shared conn is not opened here.
        Me.DoctorTableAdapter.Fill(Me.PharmacyPro12DataSet.Doctor)

    End Sub

    Private Sub frmPrescriptionAddSelectDoctor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing a SqlConnection that was never opened does not throw, so this is harmless when
        ' no handler ran.
        conn.Close()
    End Sub

    ''' <summary>
    ''' Suggests the next doctor number in frmDoctorAdd. An empty table gives 10001. Otherwise the
    ''' rows are sorted by DoctorNo descending and the top row's first column plus one is used, e.g.
    ''' top 10007 gives 10008.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' An already open connection is reused.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If

            str = "Select * from Doctor"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The first query only tests for an empty table. Its rows are not used for the number.
            If dt.Rows.Count = 0 Then
                frmDoctorAdd.txtDoctorNo.Text = "10001"
                frmDoctorAdd.ShowDialog()
            Else
                str = "Select * from Doctor ORDER BY DoctorNo DESC"
                Dim dab As New SqlDataAdapter(str, conn)
                Dim dtb As New DataTable
                dab.Fill(dtb)

                frmDoctorAdd.txtDoctorNo.Text = Val(dtb.Rows(0).Item(0) + 1)
                frmDoctorAdd.ShowDialog()
            End If
        Catch ex As Exception
            ' If the connection or a query fails, frmDoctorAdd is not shown.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub txtItemNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    ''' <summary>
    ''' Runs again on every keystroke and matches the text anywhere in DoctorNo. Empty text gives
    ''' the pattern '%%', which matches every non-null value. The typed text is sent as a parameter,
    ''' so quotes in it do not change the SQL.
    ''' </summary>
    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New System.Data.SqlClient.SqlDataAdapter("Select * from Doctor where DoctorNo LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", Me.txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            ' Each filter replaces the grid's whole data source, so the four boxes never combine;
            ' only the box typed in last applies.
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    ''' <summary>
    ''' Same pattern as the DoctorNo filter, applied to FullName.
    ''' </summary>
    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New System.Data.SqlClient.SqlDataAdapter("Select * from Doctor where FullName LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", Me.txtItemName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    ''' <summary>
    ''' Same pattern, but this box filters the Address column.
    ''' </summary>
    Private Sub txtItemType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New System.Data.SqlClient.SqlDataAdapter("Select * from Doctor where Address LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", Me.txtItemType.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    ''' <summary>
    ''' Same pattern, but this box filters the City column.
    ''' </summary>
    Private Sub txtManufacturer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da As New System.Data.SqlClient.SqlDataAdapter("Select * from Doctor where City LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", Me.txtManufacturer.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Doctor")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        ' Any click on the grid counts, including a header or an empty area, so Select may still
        ' find no current row.
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' On an empty grid CurrentRow is Nothing. The exception is shown and the form
            ' stays open.
            Dim xrow As Integer = dgrdItems.CurrentRow.Index

            ' Columns 0 and 1 follow the grid's current data source. After a filter, Select *
            ' gives them in the Doctor table's own column order.
            frmPrescriptionAdd.txtDoctorNo.Text = dgrdItems.Item(0, xrow).Value
            frmPrescriptionAdd.txtDoctorName.Text = dgrdItems.Item(1, xrow).Value
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Flag = True Then
            Try
                ' Failures here show an OK-only box instead of Critical, and the form stays open.
                Dim xrow As Integer = dgrdItems.CurrentRow.Index

                frmPrescriptionAdd.txtDoctorNo.Text = dgrdItems.Item(0, xrow).Value
                frmPrescriptionAdd.txtDoctorName.Text = dgrdItems.Item(1, xrow).Value
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            End Try
        End If
    End Sub

End Class
