' Loads and shows the line items of one purchase invoice, filtered by the invoice number already
' in txtPurchaseInvoiceNo, and asks the user by name before the form closes.
Imports System.Data.SqlClient
Public Class frmPurchaseInvoiceEdit
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Private Flag As Boolean
    Private Sub frmPurchaseInvoiceEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If


            Dim da As SqlDataAdapter
            Dim ds As DataSet
            da = New SqlDataAdapter("Select * from PurchaseItem where ItemPurchaseNo=@ItemPurchaseNo", conn)
            ' The filter value is read when the form loads, so txtPurchaseInvoiceNo must be filled
            ' before the form is shown.
            da.SelectCommand.Parameters.AddWithValue("@ItemPurchaseNo", txtPurchaseInvoiceNo.Text)
            ds = New DataSet
            da.Fill(ds, "PurchaseItem")
            ' Only one table was filled, so Tables(0) is PurchaseItem.
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here, even after a failed Fill, keeps the Closed check above valid on the
            ' next load.
            conn.Close()
        End Try

    End Sub

    Private Sub HelpProvider1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpProvider1.Disposed
        HelpProvider1.HelpNamespace = "ABCD"

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Text + " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

End Class
