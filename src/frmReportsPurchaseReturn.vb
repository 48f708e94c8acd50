Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report launcher for purchase returns. Each Show button fills one DataSet with a PurchaseReturn table (all
''' rows or one filter), the PurchaseReturnItem rows of those returns and a StoreInfo table for the header, then
''' shows it as a plain report document (no purchase return report exists).
''' </summary>
Public Class frmReportsPurchaseReturn

    ''' <summary>
    ''' where is "" (Show All) or a condition on @Search, which takes search.
    ''' </summary>
    Private Sub ShowReport(ByVal where As String, ByVal search As String)
        Try
            Using con As New SqlConnection(My.Settings.BriraVex14ConnectionString)
            con.Open()
            Dim da As New SqlDataAdapter("SELECT * FROM PurchaseReturn" & where, con)
            da.SelectCommand.Parameters.AddWithValue("@Search", search)
            Dim ds As New DataSet
            da.Fill(ds, "PurchaseReturn")

            da = New SqlDataAdapter("SELECT * FROM PurchaseReturnItem Where PurchaseReturnItemNo IN (SELECT PurchaseReturnNo FROM PurchaseReturn" & where & ")", con)
            da.SelectCommand.Parameters.AddWithValue("@Search", search)
            da.Fill(ds, "PurchaseReturnItem")

            da = New SqlDataAdapter("SELECT * FROM StoreInfo where StoreName= @StoreName", con)
            da.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            da.Fill(ds, "StoreInfo")

            Dim rpt As New ReportDocument
            rpt.SetDataSource(ds)
            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ShowReport("", "")
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        ShowReport(" Where PurchaseNo LIKE '%' + @Search + '%'", txtPurchaseNo.Text)
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        ShowReport(" Where VendorName LIKE '%' + @Search + '%'", txtVendorName.Text)
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        ShowReport(" Where Address LIKE '%' + @Search + '%'", txtAddress.Text)
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
