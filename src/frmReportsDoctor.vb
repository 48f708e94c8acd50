' Four button handlers each fill a DataSet table named "Doctor" with doctor rows, either all of
' them or those whose FullName, City or State contains the typed text. Each adds a "StoreInfo"
' table for the company name shown on frmMain, binds both tables to a new rptDoctor report and
' shows it in frmReportsViewer as an MDI child of frmMain. Each handler opens its own connection
' from My.Settings and disposes of it through Using. Any exception along the way is shown in a
' message box, and no report appears. A fifth handler closes the form after a Yes/No confirmation.
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmReportsDoctor

    ''' <summary>
    ''' This is the unfiltered listing: every Doctor row goes into the report.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Try
            Dim SqlString As String = My.Settings.BriraVex14ConnectionString
            Using con As SqlConnection = New SqlConnection(SqlString)
            Dim commandstring As String
            Dim pAdapter As SqlDataAdapter
            Dim faAdapter As SqlDataAdapter
            Dim dSet As DataSet
            con.Open()

            'First Table 
            commandstring = "SELECT * FROM Doctor"
            pAdapter = New SqlDataAdapter(commandstring, con)
            dSet = New DataSet
            ' The names passed to Fill become the DataSet table names, and the report receives
            ' both tables together in this one DataSet, so every handler uses the same two names.
            pAdapter.Fill(dSet, "Doctor")

            commandstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            faAdapter = New SqlDataAdapter(commandstring, con)
            ' The store header comes from whatever text frmMain.lblCompanyName shows at the moment
            ' of the click. If no StoreInfo row has exactly that StoreName, the table is filled
            ' with no rows and the report still opens.
            faAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            faAdapter.Fill(dSet, "StoreInfo")

            Dim rpt As New rptDoctor
            rpt.SetDataSource(dSet)

            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            ' frmReportsViewer is the form's default instance, so a later click reuses the same
            ' viewer and replaces its ReportSource rather than opening a second window.
            frmReportsViewer.Show()
            con.Close()
            End Using

        Catch ex As Exception
            ' Failures from opening the connection, from either query or from binding the report
            ' all land here, and the user sees only the message text.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        Try
            Dim SqlString As String = My.Settings.BriraVex14ConnectionString
            Using con As SqlConnection = New SqlConnection(SqlString)
            Dim commandstring As String
            Dim pAdapter As SqlDataAdapter
            Dim faAdapter As SqlDataAdapter
            Dim dSet As DataSet
            con.Open()

            'First Table 
            commandstring = "SELECT * FROM Doctor Where FullName LIKE '%' + @FullName + '%'"
            pAdapter = New SqlDataAdapter(commandstring, con)
            ' The parameter is wrapped in % on both sides, so typing "son" matches any FullName
            ' containing "son" anywhere. An empty box gives '%%', which matches every row whose
            ' FullName is not NULL.
            pAdapter.SelectCommand.Parameters.AddWithValue("@FullName", txtPatientName.Text)
            dSet = New DataSet
            pAdapter.Fill(dSet, "Doctor")

            commandstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            faAdapter = New SqlDataAdapter(commandstring, con)
            faAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            faAdapter.Fill(dSet, "StoreInfo")

            Dim rpt As New rptDoctor
            rpt.SetDataSource(dSet)

            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try
            Dim SqlString As String = My.Settings.BriraVex14ConnectionString
            Using con As SqlConnection = New SqlConnection(SqlString)
            Dim commandstring As String
            Dim pAdapter As SqlDataAdapter
            Dim faAdapter As SqlDataAdapter
            Dim dSet As DataSet
            con.Open()

            'First Table 
            commandstring = "SELECT * FROM Doctor Where City LIKE '%' + @City + '%'"
            pAdapter = New SqlDataAdapter(commandstring, con)
            ' This is the same contains-match as the name search, applied to City with the text
            ' from txtCity.
            pAdapter.SelectCommand.Parameters.AddWithValue("@City", txtCity.Text)
            dSet = New DataSet
            pAdapter.Fill(dSet, "Doctor")

            commandstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            faAdapter = New SqlDataAdapter(commandstring, con)
            faAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            faAdapter.Fill(dSet, "StoreInfo")

            Dim rpt As New rptDoctor
            rpt.SetDataSource(dSet)

            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try
            Dim SqlString As String = My.Settings.BriraVex14ConnectionString
            Using con As SqlConnection = New SqlConnection(SqlString)
            Dim commandstring As String
            Dim pAdapter As SqlDataAdapter
            Dim faAdapter As SqlDataAdapter
            Dim dSet As DataSet
            con.Open()

            'First Table 
            commandstring = "SELECT * FROM Doctor Where State LIKE '%' + @State + '%'"
            pAdapter = New SqlDataAdapter(commandstring, con)
            ' This is the same contains-match again, applied to State with the text from txtState.
            pAdapter.SelectCommand.Parameters.AddWithValue("@State", txtState.Text)
            dSet = New DataSet
            pAdapter.Fill(dSet, "Doctor")

            commandstring = "SELECT * FROM StoreInfo where StoreName= @StoreName"
            faAdapter = New SqlDataAdapter(commandstring, con)
            faAdapter.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            faAdapter.Fill(dSet, "StoreInfo")

            Dim rpt As New rptDoctor
            rpt.SetDataSource(dSet)

            frmReportsViewer.CrystalReportViewer1.ReportSource = rpt
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            con.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        Dim msg As String
        ' The prompt combines the user name label on frmQuickLaunch with this form's own caption.
        msg = "" + frmQuickLaunch.lblUserName.Text + ", Are You Sure To Close " + Text + " ?"
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult
        style = MsgBoxStyle.YesNo Or MsgBoxStyle.Question
        response = MsgBox(msg, style)
        ' Only an explicit Yes closes the form; No leaves it open with its search boxes unchanged.
        If response = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
