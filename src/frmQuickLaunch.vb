' Acts as the quick-launch dashboard shown inside frmMain. On load it fills three dataset tables.
' It then looks up the account whose name was typed on frmLogin and copies its columns into a
' label and into frmMain's text boxes. Most buttons open a form as an MDI child of frmMain, and
' Button1 switches between activating and cancelling registration according to its caption. Timer1
' refreshes a clock, and Timer3 fills a progress bar and then hands control back to frmLogin.
Imports System.Data.SqlClient
Imports SoftwareLock.SoftwareLock
Public Class frmQuickLaunch
    ''' <summary>
    ''' Opened only for the lookup in the Load handler, and closed in its Finally block.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    Dim str As String
    Dim Flag As Boolean
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        SL.AppName = "BriraVex14"

        ' The software password.
        SL.Password = "<software-lock-password>"
        SL.HashAlgorithm = SoftwareLock.SoftwareLock.HashAlgorithms.SHA1
        SL.ReferenceLength = 6
        SL.RegistryBaseKey = "QuavoFen\BriraVex14"
        SL.RegistrySubKey = "SerialNo"
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Runs on each tick and shows a 12-hour time with seconds and AM/PM, so the clock only
        ' updates as often as Timer1 fires.
        lblDateTime.Text = "Today is " & Format(Now(), "MMMM dd, yyyy, hh:mm:ss tt")
    End Sub

    Private Sub frmQuickLaunch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesItemTableAdapter.Fill(Me.PharmacyPro12DataSet.SalesItem)
        Me.SalesTableAdapter.Fill(Me.PharmacyPro12DataSet.Sales)
        Me.SubItemsTableAdapter.Fill(Me.PharmacyPro12DataSet.SubItems)

        Try
            ' Opening a connection that is already open throws, so the state is checked first.
            If conn.State = ConnectionState.Closed Then conn.Open()
            str = "Select * from UserAccount Where UserName=@UserName"
            Dim da As New SqlDataAdapter(str, conn)
            ' Matches the name currently in frmLogin's text box, so the login form must still hold
            ' that value when this form loads.
            da.SelectCommand.Parameters.AddWithValue("@UserName", frmLogin.txtUserName.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Columns are read by position from Select *, with 1 as the display name, 2 as the
            ' designation, 0 as the user name and 3 as the password. For example, values "X" and
            ' "Y" give "X (Y)". If no row matches, Rows(0) throws, a message box shows the error
            ' and the labels stay unchanged.
            lblUserName.Text = dt.Rows(0).Item(1) & " (" & dt.Rows(0).Item(2) & ")"
            frmMain.txtdesig.Text = dt.Rows(0).Item(2)
            frmMain.txtUserName.Text = dt.Rows(0).Item(0)
            frmMain.txtPassword.Text = dt.Rows(0).Item(3)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs whether or not the lookup failed, so the connection is never left open.
            conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim btn As Button
        ' The caption doubles as state. "Activate Now" opens the modal activation dialog. Any
        ' other caption cancels registration, and the caption changes back only when
        ' SL.CancelRegistration returns True.
        btn = sender
        If btn.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        Else
            If SL.CancelRegistration Then
                Label1.Text = "Software not Activated."
                btn.Text = "Activate Now"
            End If
        End If
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Starting from 0, ten ticks reach exactly 100. The equality test below relies on the
        ' value staying a multiple of ten.
        ProgressBar1.Value = ProgressBar1.Value + 10
        ' Log off ends when the bar is full: back to frmLogin, as frmMain.Timer2_Tick does after idle time.
        If ProgressBar1.Value = 100 Then
            ' Stopping the timer before resetting keeps a later tick from adding past 100, and the
            ' reset to 0 lets the next log off start over.
            Timer3.Enabled = False
            ProgressBar1.Value = 0
            frmLogin.txtUserName.ReadOnly = False
            frmLogin.Show()
            frmLogin.Activate()
            ' frmMain is hidden rather than closed, so the same instance is there after the next
            ' login.
            frmMain.Hide()
        End If
    End Sub

    Private Sub Ex4_StateChanged(ByVal sender As System.Object, ByVal e As XPExplorerBar.ExpandoEventArgs)

    End Sub

    Private Sub Ex1_StateChanged(ByVal sender As System.Object, ByVal e As XPExplorerBar.ExpandoEventArgs)

    End Sub

    Private Sub TaskPane2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Setting MdiParent before Show opens the default instance inside frmMain. Activate brings
        ' it to the front when it is already open. The handlers below follow the same pattern.
        frmItemsInStock.MdiParent = frmMain
        frmItemsInStock.Show()
        frmItemsInStock.Activate()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        frmDamageStock.MdiParent = frmMain
        frmDamageStock.Show()
        frmDamageStock.Activate()
    End Sub

    Private Sub TaskPane1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmVendors.MdiParent = frmMain
        frmVendors.Show()
        frmVendors.Activate()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmPurchaseInvoice.MdiParent = frmMain
        frmPurchaseInvoice.Show()
        frmPurchaseInvoice.Activate()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmPurchaseReturn.MdiParent = frmMain
        frmPurchaseReturn.Show()
        frmPurchaseReturn.Activate()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        frmAccountRegister.MdiParent = frmMain
        frmAccountRegister.Show()
        frmAccountRegister.Activate()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmPatient.MdiParent = frmMain
        frmPatient.Show()
        frmPatient.Activate()
    End Sub

    Private Sub btnSalesInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesInvoice.Click
        frmSalesInvoice.MdiParent = frmMain
        frmSalesInvoice.Show()
        frmSalesInvoice.Activate()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmSalesReturn.MdiParent = frmMain
        frmSalesReturn.Show()
        frmSalesReturn.Activate()
    End Sub

    Private Sub TaskPane3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler is wired to Paint but draws nothing, so the panel shows only its default
    ''' appearance.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub RadPivotGrid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadChartView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
