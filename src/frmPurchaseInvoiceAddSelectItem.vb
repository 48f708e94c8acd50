' Lets the user pick a stock item for a purchase invoice. On load the grid lists every Items row
' whose ExpiryDate is today or later. Each of four search boxes re-queries on its own column while
' keeping the same expiry filter. A double-click copies the chosen row's first column into the
' invoice form's item number box and closes this dialog. All handlers share one connection, opened
' on demand and closed when the form closes. A toolbar button opens the item-add form, with a
' row-count limit applied when SL.isRegistered is not True.
Imports System.Data.SqlClient
Public Class frmPurchaseInvoiceAddSelectItem
    ''' <summary>
    ''' Shared by every handler; each opens it only when it is Closed, so it stays open between
    ''' searches until FormClosed closes it.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmPurchaseInvoiceAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' If this form is shown again, Load finds the connection Closed and reopens it.
        conn.Close()
    End Sub

    Private Sub frmPurchaseInvoiceAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Now is formatted as a year/month/day string literal, so only rows whose ExpiryDate
            ' is today or later are listed.
            Dim da As New SqlDataAdapter("Select * from Items where ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            ' Fill created a single table named Items, so index 0 is that result.
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.Click

    End Sub

    Private Sub txtItemNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.Click

    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The search text is wrapped in '%' on both sides, so any substring matches: typing 12
            ' lists ItemNo values such as A123 or 120. An empty box gives '%%', which matches
            ' every non-null ItemNo and restores the full unexpired list.
            Dim da As New SqlDataAdapter("Select * from Items where ItemNo LIKE '%' + @Search + '%' and ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemNo.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.Click

    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same contains-match on MedicineName. Text left in the other boxes is ignored, so the
            ' box edited last alone decides what the grid shows.
            Dim da As New SqlDataAdapter("Select * from Items where MedicineName LIKE '%' + @Search + '%' And ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemName.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemType.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same contains-match and expiry filter, applied to the ItemTypes column.
            Dim da As New SqlDataAdapter("Select * from Items where ItemTypes LIKE '%' + @Search + '%' AND ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtItemType.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtManufacturer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.Click

    End Sub

    Private Sub txtManufacturer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManufacturer.TextChanged
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' Same contains-match and expiry filter, applied to the ManufacturerName column.
            Dim da As New SqlDataAdapter("Select * from Items where ManufacturerName LIKE '%' + @Search + '%' AND ExpiryDate >= '" & Format(Now, "yyyy/MM/dd") & "'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", txtManufacturer.Text)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub dgrdItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgrdItems.CellContentClick

    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Try
            ' With no rows CurrentRow is Nothing, and the Catch shows the error and leaves the dialog open.
            Dim i As Integer = dgrdItems.CurrentRow.Index
            ' Select * leaves column order to the Items table, so column 0 is whatever the table
            ' defines first. Its value goes into the invoice form's item number box.
            frmPurchaseInvoiceAdd.txtItemNo.Text = CStr(dgrdItems.Item(0, i).Value)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The prompt names the user shown on the quick-launch form and this form's caption. Only
        ' Yes closes the form.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            str = "Select * from Items"
            Dim da As New SqlDataAdapter(str, conn)
            Dim dt As New DataTable
            da.Fill(dt)

            ' When SL.isRegistered is True, the add form opens with no count check.
            If SL.isRegistered = True Then
                frmItemsInStockAdd.ShowDialog()
            Else
                str = "Select * from Items"
                Dim da1 As New SqlDataAdapter(str, conn)
                Dim dt1 As New DataTable
                da1.Fill(dt1)
                ' This counts every Items row, including expired ones the grid hides. With 5 rows
                ' the add form opens; with 6 or more the activation dialog opens instead.
                If dt1.Rows.Count >= 6 Then
                    MsgBox("You Cannot Add More Than 5 Items in Trial. Please Activate..", MsgBoxStyle.Critical)
                    frmActivate.ShowDialog()
                Else
                    frmItemsInStockAdd.ShowDialog()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
