Imports System.Data.SqlClient

''' <summary>
''' Loads every DamageStockItem row whose ItemAdjustmentId matches txtAdjustmentId into dgrdItems,
''' then lets the user close the form after a yes/no prompt. The form-level connection is opened
''' only for that query.
''' </summary>
Public Class frmDamageStockEdit
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean

    Private Sub frmDamageStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening an already open SqlConnection throws, so it is opened only when closed.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            Dim da = New SqlDataAdapter("Select * from DamageStockItem where ItemAdjustmentId=@ItemAdjustmentId", conn)
            ' The caller must fill txtAdjustmentId before the form loads; an empty id matches no
            ' rows and leaves the grid empty.
            da.SelectCommand.Parameters.AddWithValue("@ItemAdjustmentId", txtAdjustmentId.Text)
            Dim ds As New DataSet
            da.Fill(ds, "DamageStockItem")
            dgrdItems.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success or failure, so the next load reopens the connection.
            conn.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
