' Loads the line items of one purchase order into a grid when the form opens. The order number is
' read from txtPurchaseOrderNo, and the form's shared connection is opened only for that query.
' Ctrl+C and the Close button both ask for confirmation before closing the form.
Imports System.Data.SqlClient
Public Class frmPurchaseOrderEdit

    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean


    Private Sub frmPurchaseOrderEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only Ctrl alone with C matches, because Modifiers must equal Control exactly, so
        ' Ctrl+Shift+C does nothing.
        If (e.KeyCode = Keys.C And e.Modifiers = Keys.Control) Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If


    End Sub


    Private Sub frmPurchaseOrderEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DataAdaperItem As New SqlDataAdapter("Select * from PurchaseOrderItem where ItemOrderNo=@ItemOrderNo", conn)
            ' The order number must already be in the textbox before Load fires.
            DataAdaperItem.SelectCommand.Parameters.AddWithValue("@ItemOrderNo", txtPurchaseOrderNo.Text)
            Dim DataSetItems As New DataSet
            DataAdaperItem.Fill(DataSetItems, "PurchaseOrderItem")
            ' The grid binds to the filled in-memory table, so the connection can close straight
            ' after.
            dgrdItems.DataSource = DataSetItems.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even if Open or Fill threw, so the connection never stays open.
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
