Imports System.Data.SqlClient
Public Class frmSalesReturnEdit


    ''' <summary>
    ''' Shared by the form's handlers: Load opens it only when it is closed, and the Finally block
    ''' closes it again.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Double
    Private Sub frmSalesReturnEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If (conn.State = ConnectionState.Closed) Then
                conn.Open()
            End If
            Dim COMMAND As SqlDataAdapter
            COMMAND = New SqlDataAdapter("Select * from SalesReturnItem where ItemReturnNo = @ItemReturnNo", conn)
            ' The filter key is whatever txtPurchaseReturnNo holds when the form loads.
            COMMAND.SelectCommand.Parameters.AddWithValue("@ItemReturnNo", Me.txtPurchaseReturnNo.Text)
            Dim ds As DataSet = New DataSet
            COMMAND.Fill(ds, "SalesReturnItem")
            ' Tables(0) is the SalesReturnItem table that Fill just created.
            Me.dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' On any failure the error text is shown and the grid is left unbound.
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The prompt includes the user name from frmQuickLaunch, and the form closes only on Yes.
        If (MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", vbQuestion + vbYesNo) = vbYes) Then
            Me.Close()
        End If
    End Sub
End Class
