' Shows the return items whose PurchaseReturnItemNo matches the return number text box in the
' items grid when the form loads, and closes the form only after the user confirms a Yes/No prompt
' that greets them by the name on the quick-launch form.
Imports System.Data.SqlClient
Public Class frmPurchaseReturnEdit
    ''' <summary>
    ''' The form's handlers share this one connection. Load opens it only if it is closed and always
    ''' closes it in Finally.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.TalreTroConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Dim Total As Integer

    Private Sub frmPurchaseReturnEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            If conn.State = ConnectionState.Closed Then conn.Open()
            Dim DA As SqlDataAdapter
            Dim DS As DataSet

            DA = New SqlDataAdapter("Select * from PurchaseReturnItem where PurchaseReturnItemNo = @PurchaseReturnItemNo", conn)
            ' The filter is read from txtPurchaseReturnNo at load time, so the caller must fill
            ' that box before the form is shown.
            DA.SelectCommand.Parameters.AddWithValue("@PurchaseReturnItemNo", Me.txtPurchaseReturnNo.Text)
            DS = New DataSet
            DA.Fill(DS, "PurchaseReturnItem")
            ' Table 0 is the "PurchaseReturnItem" table, because the fresh DataSet holds only what
            ' this single Fill added.
            Me.dgrdItems.DataSource = DS.Tables(0)

        Catch ex As Exception
            ' Any failure while opening the connection or filling is only shown to the user, and
            ' the grid is left unbound.
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Answering No leaves the form open.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Me.Close()

        End If

    End Sub
End Class
