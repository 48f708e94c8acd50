' When opened, fills the grid with the SalesItem rows whose ItemSalesNo equals the invoice number
' textbox, and closes only after the user confirms.
Imports System.Data.SqlClient

Public Class frmSalesInvoiceEdit
    Inherits System.Windows.Forms.Form

    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Private Sub frmSalesInvoiceEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opened only if closed; the Finally block closes it again whether the query succeeds
            ' or fails.
            If conn.State = ConnectionState.Closed Then conn.Open()

            Dim cmd As New SqlDataAdapter("Select * from SalesItem where ItemSalesNo=@ItemSalesNo", conn)
            cmd.SelectCommand.Parameters.AddWithValue("@ItemSalesNo", txtPurchaseInvoiceNo.Text)
            Dim ds As New DataSet
            cmd.Fill(ds, "SalesItem")

            ''''''''''''' Populate Grid '''''''''''''''
            dgrdItems.DataSource = ds.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' 36 is Yes/No buttons (4) plus the question icon (32).
        If MsgBox(frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", 36) = vbYes Then
            Me.Close()
        End If
    End Sub
End Class
