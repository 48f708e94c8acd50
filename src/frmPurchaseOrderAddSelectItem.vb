Imports System.Data.SqlClient

''' <summary>
''' Item picker for the purchase order. Each search box filters on its own column, and the chosen item
''' is copied into frmPurchaseOrderAdd, whose quantity box then takes the focus.
''' </summary>
Public Class frmPurchaseOrderAddSelectItem
    ''' <summary>
    ''' One connection serves every search and is closed when the form closes.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim Flag As Boolean

    Private Sub frmPurchaseOrderAddSelectItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        conn.Close()
    End Sub

    Private Sub frmPurchaseOrderAddSelectItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Flag = False
        ' An empty text matches every item whose ItemNo is not null, so the full list appears
        ' first.
        Search("ItemNo", "")
    End Sub

    Private Sub Search(ByVal column As String, ByVal text As String)
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            ' The four named columns fix the grid's indexes: 0 is ItemNo and 3 is MedicineName.
            ' ItemTypes and ManufacturerName are shown but not copied. The column name comes from
            ' the handlers' fixed literals, and only the text is a parameter.
            Dim da As New SqlDataAdapter("Select ItemNo, ItemTypes, ManufacturerName, MedicineName from Items where " & column & " LIKE '%' + @Search + '%'", conn)
            da.SelectCommand.Parameters.AddWithValue("@Search", text)
            Dim ds As New DataSet
            da.Fill(ds, "Items")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtItemNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNo.TextChanged
        Search("ItemNo", txtItemNo.Text)
    End Sub

    Private Sub txtItemName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemName.TextChanged
        ' The name box filters on MedicineName, the column that is copied at index 3.
        Search("MedicineName", txtItemName.Text)
    End Sub

    Private Sub dgrdItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.Click
        Flag = True
    End Sub

    Private Sub dgrdItems_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgrdItems.DoubleClick
        Flag = True
        ' PerformClick runs the same checks and copy as the Select button.
        btnSelect.PerformClick()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Both a click on the grid and a current row are required. An empty result has no current
        ' row.
        If Flag = False Or dgrdItems.CurrentRow Is Nothing Then
            MsgBox("No Record Selected!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim i As Integer = dgrdItems.CurrentRow.Index
        frmPurchaseOrderAdd.txtItemNo.Text = dgrdItems.Item(0, i).Value & ""
        frmPurchaseOrderAdd.txtMEdicineName.Text = dgrdItems.Item(3, i).Value & ""
        ' After the item is copied, the focus moves to the order's quantity box.
        frmPurchaseOrderAdd.txtOrderQty.Select()
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
