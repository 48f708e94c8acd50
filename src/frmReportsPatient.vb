' Builds patient listings as a Crystal report. Four buttons each load rows from the Patient table:
' all of them, or those whose full name, city or state contains the typed text. Each also loads
' the StoreInfo row named by the company label on the main form, binds both tables to an
' rptPatients report and shows it in the shared report viewer inside the main MDI window. The four
' handlers run the same steps and differ only in the Patient query and the text box they read. A
' fifth button asks for confirmation before closing the form.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine


Public Class frmReportsPatient

    ''' <summary>
    ''' Unfiltered variant: every row of Patient goes into the report.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click

        Try

            Dim MyCmd As SqlDataAdapter

            Dim MyConnectionString As String


            Dim MyString As String

            Dim mycmd1 As SqlDataAdapter
            Dim myConnection As SqlConnection
            ' The connection string comes from application settings, and each click opens and
            ' disposes its own connection.
            MyConnectionString = My.Settings.BriraVex14ConnectionString

            myConnection = New SqlConnection(MyConnectionString)

            ' The Using block disposes the connection even when a Fill or report call throws, so
            ' the Catch below is reached with the connection already released.
            Using myConnection
            myConnection.Open()
            MyString = "SELECT * FROM Patient"

            MyCmd = New SqlDataAdapter(MyString, myConnection)
            Dim ds As New DataSet
            ' "Patient" and "StoreInfo" are the names under which the tables are added to the
            ' DataSet, and so the table names the report receives.
            MyCmd.Fill(ds, "Patient")

            MyString = "SELECT * FROM StoreInfo where StoreName= @StoreName"

            mycmd1 = New SqlDataAdapter(MyString, myConnection)
            ' StoreName must equal the label text exactly; if no store matches, StoreInfo is
            ' filled with zero rows and the report still gets the patient table.
            mycmd1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            mycmd1.Fill(ds, "StoreInfo")

            Dim rptdoc As New rptPatients
            ' The whole DataSet, holding both tables, becomes the report's data.
            rptdoc.SetDataSource(ds)

            '- this one is the crystal report window
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptdoc
            ' frmReportsViewer is the default form instance, so repeated clicks reuse one viewer
            ' window and replace its report source rather than opening new windows.
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            myConnection.Close()
            End Using

            Exit Sub


        Catch ex As Exception
            ' Any failure, such as a connection, query or report load error, is only shown to the
            ' user; nothing is rethrown and no report is displayed.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Name search: patients whose FullName contains the text in txtPatientName.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click

        Try

            Dim MyCmd As SqlDataAdapter

            Dim MyConnectionString As String


            Dim MyString As String

            Dim mycmd1 As SqlDataAdapter
            Dim myConnection As SqlConnection
            MyConnectionString = My.Settings.BriraVex14ConnectionString

            myConnection = New SqlConnection(MyConnectionString)

            Using myConnection
            myConnection.Open()
            MyString = "SELECT * FROM Patient Where FullName LIKE @Search"

            MyCmd = New SqlDataAdapter(MyString, myConnection)
            ' The text is wrapped in % on both sides so LIKE matches it anywhere; "ann" becomes
            ' "%ann%" and matches "Joanne". An empty box gives "%", which matches every row whose
            ' FullName is not null.
            MyCmd.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtPatientName.Text & "%")
            Dim ds As New DataSet
            MyCmd.Fill(ds, "Patient")

            MyString = "SELECT * FROM StoreInfo where StoreName= @StoreName"

            mycmd1 = New SqlDataAdapter(MyString, myConnection)
            mycmd1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            mycmd1.Fill(ds, "StoreInfo")

            Dim rptdoc As New rptPatients
            rptdoc.SetDataSource(ds)

            '- this one is the crystal report window
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptdoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            myConnection.Close()
            End Using

            Exit Sub


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' City search: the same steps, matching City against txtCity.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Try

            Dim MyCmd As SqlDataAdapter

            Dim MyConnectionString As String


            Dim MyString As String

            Dim mycmd1 As SqlDataAdapter
            Dim myConnection As SqlConnection
            MyConnectionString = My.Settings.BriraVex14ConnectionString

            myConnection = New SqlConnection(MyConnectionString)

            Using myConnection
            myConnection.Open()
            MyString = "SELECT * FROM Patient Where City LIKE @Search"

            MyCmd = New SqlDataAdapter(MyString, myConnection)
            ' The same wrapping as the name search applies, so an empty box lists every patient
            ' with a non-null City.
            MyCmd.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtCity.Text & "%")
            Dim ds As New DataSet
            MyCmd.Fill(ds, "Patient")

            MyString = "SELECT * FROM StoreInfo where StoreName= @StoreName"

            mycmd1 = New SqlDataAdapter(MyString, myConnection)
            mycmd1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            mycmd1.Fill(ds, "StoreInfo")

            Dim rptdoc As New rptPatients
            rptdoc.SetDataSource(ds)

            '- this one is the crystal report window
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptdoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            myConnection.Close()
            End Using

            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' State search: the same steps, matching State against txtState.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Try

            Dim MyCmd As SqlDataAdapter

            Dim MyConnectionString As String


            Dim MyString As String

            Dim mycmd1 As SqlDataAdapter
            Dim myConnection As SqlConnection
            MyConnectionString = My.Settings.BriraVex14ConnectionString

            myConnection = New SqlConnection(MyConnectionString)

            Using myConnection
            myConnection.Open()
            MyString = "SELECT * FROM Patient Where State LIKE @Search"

            MyCmd = New SqlDataAdapter(MyString, myConnection)
            ' An empty txtState gives "%", which lists every patient with a non-null State.
            MyCmd.SelectCommand.Parameters.AddWithValue("@Search", "%" & txtState.Text & "%")
            Dim ds As New DataSet
            MyCmd.Fill(ds, "Patient")

            MyString = "SELECT * FROM StoreInfo where StoreName= @StoreName"

            mycmd1 = New SqlDataAdapter(MyString, myConnection)
            mycmd1.SelectCommand.Parameters.AddWithValue("@StoreName", frmMain.lblCompanyName.Text)
            mycmd1.Fill(ds, "StoreInfo")

            Dim rptdoc As New rptPatients
            rptdoc.SetDataSource(ds)

            '- this one is the crystal report window
            frmReportsViewer.CrystalReportViewer1.ReportSource = rptdoc
            frmReportsViewer.MdiParent = frmMain
            frmReportsViewer.Show()
            myConnection.Close()
            End Using

            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Close button for this form.
    ''' </summary>
    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click

        ' The prompt uses the user name shown on frmQuickLaunch and this form's title, and the
        ' form closes only when the answer is Yes.
        Select Case MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close " & Me.Text & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                Me.Close()

        End Select
    End Sub
End Class
