Imports Cloud.Controls
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection is shared for the life of the form. Load opens it only if it is closed, so
    ''' calling Load's code again does not throw on an already open connection.
    ''' </summary>
    Dim conn As New SqlConnection(My.Settings.BriraVex14ConnectionString)
    ''' <summary>
    ''' Counts Timer2 ticks since the last user activity. Key, mouse, move and cursor changes reset
    ''' it to 0.
    ''' </summary>
    Dim Counter As Integer = 0
    Dim TotalBub As Integer = 0

    ''' <summary>
    ''' The SL settings are set right after InitializeComponent, so they are in place before Load
    ''' reads SL.isRegistered.
    ''' </summary>
    Sub New()

        InitializeComponent()

        '############################Software Security############################
        SL.AppName = "BriraVex14"
        SL.Password = "YOUR_PASSWORD"
        SL.HashAlgorithm = SoftwareLock.SoftwareLock.HashAlgorithms.SHA1
        SL.ReferenceLength = 6
        SL.RegistryBaseKey = "QuavoFen\BriraVex14"
        SL.RegistrySubKey = "SerialNo"
        '############################End Software Security############################

    End Sub

    ' This is a very typical Child Form with handler to handle its creation as a child
    ' of the container window.
    Private Sub ShowNewForm(ByVal sender As Object, _
        ByVal e As EventArgs)
        ' Create a new instance of the form.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ' The number goes up before use, so the first window is titled "Window 1".
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ChildForm.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As Object, _
        ByVal e As EventArgs)
        ' Show the standard Open dialog to get the document 
        ' name from the user.
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        ' Show the standard Save As dialog to get the new 
        ' document name from the user.
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ''' <summary>
    ''' MdiChildren returns an array, so closing forms inside the loop does not disturb it. This
    ''' also closes frmQuickLaunch, which Load made a child.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub CloudGroup3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' End stops the process at once without raising further closing events. Because
    ''' frmBackup.ShowDialog blocks, the backup window finishes before the program ends.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'End the Application.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close ?", MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.Yes Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", There Seems To " & _
                "Be Changes In Database.. " & vbCr & _
                " " & vbCr & _
                "Do You Want To Create Backup Of Database?", vbQuestion + vbYesNo, _
               "Close Interface?") = MsgBoxResult.Yes Then
                frmBackup.ShowDialog()
                End
            Else : End
            End If
        Else : e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Alt+F4 is caught here and calls End directly, so it skips the confirmation and backup
    ''' prompts in FormClosing.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Counter = 0
        If e.KeyCode = Keys.F4 And e.Modifiers = Keys.Alt Then
            End
        End If
        ' Escape takes the same path as btnLogOff, except that the progress bar is not reset
        ' first.
        If e.KeyCode = Keys.Escape Then
            frmQuickLaunch.Timer3.Enabled = True
            frmQuickLaunch.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Timer2 is switched on at every idle pass, so the inactivity count starts as soon as the
    ''' message loop first goes idle.
    ''' </summary>
    Private Sub frmMain_Idle(ByVal sender As Object, ByVal e As System.EventArgs)
        Timer2.Enabled = True

        ' Cursor.Position is in screen coordinates, so moving the pointer anywhere, even outside
        ' this window, counts as activity and resets Counter.
        If MposL <> Cursor.Position.X Or MposT <> Cursor.Position.Y Then
            Counter = 0
            PerPixelAlphaForm.Hide()
            Timer2.Enabled = True
            ' Detaching first leaves this handler attached once, however often the pointer moves.
            RemoveHandler Application.Idle, AddressOf Me.frmMain_Idle
            AddHandler Application.Idle, AddressOf Me.frmMain_Idle

            MposL = Cursor.Position.X
            MposT = Cursor.Position.Y
        End If


    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The cursor position is saved right after the handler is attached, so startup alone does
        ' not count as movement.
        AddHandler Application.Idle, AddressOf Me.frmMain_Idle
        MposL = Cursor.Position.X
        MposT = Cursor.Position.Y
        MenuStrip.ForeColor = Color.White

        ' frmQuickLaunch is maximized and parented before it is shown, so it opens as a full-size
        ' child of this window.
        frmQuickLaunch.WindowState = FormWindowState.Maximized
        frmQuickLaunch.MdiParent = Me
        frmQuickLaunch.Show()

        '#########################QuickLaunch Variables#########################
        Expando2.Collapsed = False
        Expando3.Collapsed = True
        Expando1.Collapsed = False

        '#########################Software Security#########################
        If SL.isRegistered Then
            AutomaticUpdater1.ForceCheckForUpdate()
            Label4.Text = "Software Activated."
            Label2.Text = "Your Serial Key is: " & SL.SerialKey
            Button1.Text = "Cancel Registration"
            Button1.Visible = True
        Else
            Label4.Text = "Software Not Activated."
            Label2.Text = "Not Available"
            PictureBox2.Visible = False
            Button1.Text = "Activate Now"
        End If

        Try
            If conn.State = ConnectionState.Closed Then
                conn.Open()
            End If
            ' The StoreInfo columns are read by position: 0, 1, 2, 5, 6 and 13. The table needs at
            ' least 14 columns, and reordering them changes which field lands in each box.
            str = "Select * from StoreInfo"
            Dim AP_SI As New SqlDataAdapter(str, conn)
            Dim DT_SI As New DataTable
            AP_SI.Fill(DT_SI)
            ' If the table has no rows, or a column holds NULL, the assignment throws. The Catch
            ' then skips every assignment after it, and those controls keep their designer text.
            lblCompanyName.Text = DT_SI.Rows(0).Item(0)
            lblAddress.Text = DT_SI.Rows(0).Item(1) & ", " & DT_SI.Rows(0).Item(2)
            txtEmail.Text = DT_SI.Rows(0).Item(13)
            txtCountry.Text = DT_SI.Rows(0).Item(5)
            txtPhoneNo.Text = DT_SI.Rows(0).Item(6)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Expando1_StateChanged(ByVal sender As System.Object, ByVal e As XPExplorerBar.ExpandoEventArgs) Handles Expando1.StateChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
    End Sub

    Private Sub FileToolStripMenuItem_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.DropDownOpened
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, ExitToolStripMenuItem.Click
        'End the Application.
        If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", Are You Sure To Close ?", MsgBoxStyle.Question + vbYesNo) = MsgBoxResult.Yes Then
            If MsgBox(frmQuickLaunch.lblUserName.Text & ", There Seems To " & _
                "Be Changes In Database.. " & vbCr & _
                " " & vbCr & _
                "Do You Want To Create Backup Of Database?", vbQuestion + vbYesNo, _
               "Close Interface?") = MsgBoxResult.Yes Then
                frmBackup.ShowDialog()
                End
            Else : End
            End If
        End If
    End Sub

    Private Sub CompanyInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInformationToolStripMenuItem.Click
        frmStoreInfo.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim btn As Button = CType(sender, Button)

        ' The branch depends on the exact button text set in Load. Any other text, including a
        ' changed caption, is treated as a request to cancel registration.
        If btn.Text = "Activate Now" Then
            frmActivate.ShowDialog()
        Else
            ' The labels change only when the cancellation reports success. Label2 and PictureBox2
            ' are not touched here.
            If SL.CancelRegistration() Then
                Label4.Text = "Software not Activated."
                btn.Text = "Activate Now"
            End If
        End If
    End Sub

    ''' <summary>
    ''' This uses the same default instance as the Sales Invoice menu item, so both open one shared
    ''' window.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        frmSalesInvoice.MdiParent = Me
        frmSalesInvoice.Show()
        frmSalesInvoice.Activate()
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        frmSalesReturn.MdiParent = Me
        frmSalesReturn.Show()
    End Sub

    Private Sub btnLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogOff.Click, LogOffToolStripMenuItem.Click
        ' The progress bar is reset before Timer3 starts, so it begins from 0 on each log off.
        frmQuickLaunch.ProgressBar1.Value = 0
        frmQuickLaunch.Timer3.Enabled = True
        frmQuickLaunch.Activate()
    End Sub


    Private Sub UserAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAccountToolStripMenuItem.Click
        frmUserInfo.MdiParent = Me
        frmUserInfo.Show()
        frmUserInfo.Activate()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        frmTaxGroups.MdiParent = Me
        frmTaxGroups.Show()
        frmTaxGroups.Activate()
    End Sub

    Private Sub ItemTypesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemTypesToolStripMenuItem.Click
        frmItemTypes.MdiParent = Me
        frmItemTypes.Show()
        frmItemTypes.Activate()

    End Sub

    Private Sub ManufactureCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufactureCompanyToolStripMenuItem.Click, CloudStartMenuButton8.Click
        frmManufacture.MdiParent = Me
        frmManufacture.Show()
        frmManufacture.Activate()
    End Sub

    ''' <summary>
    ''' Each frmX here is the VB default form instance. A second click brings the open window
    ''' forward instead of creating another. After the window is closed, the next use gets a new
    ''' instance.
    ''' </summary>
    Private Sub ItemsInStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsInStockToolStripMenuItem.Click, CloudStartMenuButton6.Click
        frmItemsInStock.MdiParent = Me
        frmItemsInStock.Show()
        frmItemsInStock.Activate()

    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click, CloudStartMenuButton9.Click
        frmVendors.MdiParent = Me
        frmVendors.Show()
        frmVendors.Activate()

    End Sub

    Private Sub DamageSTockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageSTockToolStripMenuItem.Click, CloudStartMenuButton7.Click
        frmDamageStock.MdiParent = Me
        frmDamageStock.Show()
        frmDamageStock.Activate()
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        frmPurchaseOrder.MdiParent = Me
        frmPurchaseOrder.Show()
        frmPurchaseOrder.Activate()
    End Sub

    Private Sub InventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryToolStripMenuItem.Click

    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Counter = 0
    End Sub

    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Counter = 0
    End Sub

    Private Sub frmMain_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Counter = 0
    End Sub


    ''' <summary>
    ''' The timeout is counted in ticks, so the real delay depends on Timer2's interval.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        Counter += 1

        Label1.Text = Counter

        ' The test is equality, so it fires only once. Counter keeps rising past 1800 while
        ' hidden, and the login is not shown again until activity resets it.
        If Counter = 1800 Then
            ' The user name box is made editable before the login form is shown.
            frmLogin.txtUserName.ReadOnly = False
            frmLogin.Show()
            frmLogin.Activate()
            ' Hide keeps this form, its children and the open connection alive. After a login the
            ' same window can be shown again with its state intact.
            Me.Hide()
        End If


    End Sub
    Private Sub Expando1_StateChanged_1(ByVal sender As System.Object, ByVal e As XPExplorerBar.ExpandoEventArgs) Handles Expando1.StateChanged

    End Sub

    Private Sub PurchaseInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseInvoiceToolStripMenuItem.Click, CloudStartMenuButton2.Click
        frmPurchaseInvoice.MdiParent = Me
        frmPurchaseInvoice.Show()
        frmPurchaseInvoice.Activate()
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem.Click, CloudStartMenuButton3.Click
        frmPurchaseReturn.MdiParent = Me
        frmPurchaseReturn.Show()
        frmPurchaseReturn.Activate()
    End Sub

    Private Sub VendorPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorPaymentToolStripMenuItem.Click, CloudStartMenuButton11.Click
        frmVendorsPayment.MdiParent = Me
        frmVendorsPayment.Show()
        frmVendorsPayment.Activate()
    End Sub

    Private Sub AccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountsToolStripMenuItem.Click, CloudStartMenuButton10.Click
        frmAccountsMaster.MdiParent = Me
        frmAccountsMaster.Show()
        frmAccountsMaster.Activate()
    End Sub

    Private Sub AccountsRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountsRegisterToolStripMenuItem.Click
        frmAccountRegister.MdiParent = Me
        frmAccountRegister.Show()
        frmAccountRegister.Activate()
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem.Click, CloudStartMenuButton5.Click
        frmCustomer.MdiParent = Me
        frmCustomer.Show()
        frmCustomer.Activate()
    End Sub
    Private Sub SalesInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesInvoiceToolStripMenuItem.Click
        frmSalesInvoice.MdiParent = Me
        frmSalesInvoice.Show()
        frmSalesInvoice.Activate()
    End Sub

    Private Sub SalesReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnToolStripMenuItem.Click
        frmSalesReturn.MdiParent = Me
        frmSalesReturn.Show()
        frmSalesReturn.Activate()
    End Sub

    Private Sub StockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockToolStripMenuItem.Click
        frmReportsItemsInStock.MdiParent = Me
        frmReportsItemsInStock.Show()
        frmReportsItemsInStock.Activate()
    End Sub

    Private Sub SalesToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesToolStripMenuItem2.Click
        frmReportsSales.MdiParent = Me
        frmReportsSales.Show()
        frmReportsSales.Activate()
    End Sub

    Private Sub SalesReturnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesReturnToolStripMenuItem1.Click
        frmReportsSalesReturn.MdiParent = Me
        frmReportsSalesReturn.Show()
        frmReportsSalesReturn.Activate()
    End Sub

    Private Sub PurchaseToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem2.Click
        frmReportsPurchase.MdiParent = Me
        frmReportsPurchase.Show()
        frmReportsPurchase.Activate()
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem1.Click
        frmReportsPurchaseReturn.MdiParent = Me
        frmReportsPurchaseReturn.Show()
        frmReportsPurchaseReturn.Activate()
    End Sub

    Private Sub VendorsPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsPaymentToolStripMenuItem.Click
        frmReportsVendorPayment.MdiParent = Me
        frmReportsVendorPayment.Show()
        frmReportsVendorPayment.Activate()
    End Sub

    Private Sub DamageStockToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageStockToolStripMenuItem1.Click
        frmReportsDamageStock.MdiParent = Me
        frmReportsDamageStock.Show()
        frmReportsDamageStock.Activate()

    End Sub

    Private Sub ProfitAndLossAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitAndLossAccountToolStripMenuItem.Click
        frmReportsAccountsRegister.MdiParent = Me
        frmReportsAccountsRegister.Show()
        frmReportsAccountsRegister.Activate()
    End Sub

    Private Sub DoctorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorsToolStripMenuItem.Click
        frmDoctor.MdiParent = Me
        frmDoctor.Show()
        frmDoctor.Activate()
    End Sub

    Private Sub PatientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientToolStripMenuItem.Click
        frmPatient.MdiParent = Me
        frmPatient.Show()
        frmPatient.Activate()
    End Sub

    Private Sub PatientPrescriptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientPrescriptionToolStripMenuItem.Click, PatientPrescriptionToolStripMenuItem1.Click
        frmPrescription.MdiParent = Me
        frmPrescription.Show()
        frmPrescription.Activate()
    End Sub

    Private Sub DoctorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorToolStripMenuItem.Click
        frmReportsDoctor.MdiParent = Me
        frmReportsDoctor.Show()
        frmReportsDoctor.Activate()
    End Sub

    Private Sub PatientToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientToolStripMenuItem1.Click
        frmReportsPatient.MdiParent = Me
        frmReportsPatient.Show()
        frmReportsPatient.Activate()
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        frmBackup.ShowDialog()
    End Sub

    ''' <summary>
    ''' The chosen backup file replaces the whole database.
    ''' </summary>
    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Filter = "Backup Files (*.bak)|*.bak|All Files (*.*)|*.*"
        If OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If MsgBox("" & frmQuickLaunch.lblUserName.Text & ", The Database Will Be Replaced By The Backup. Are You Sure To Restore ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    If conn.State = ConnectionState.Closed Then conn.Open()
                    str = "RESTORE DATABASE BriraVex14 FROM DISK = @Path"
                    Dim cmd As New SqlCommand(str, conn)
                    cmd.Parameters.AddWithValue("@Path", OpenFileDialog.FileName)
                    cmd.ExecuteNonQuery()
                    MsgBox("Database Restored Successfully!", MsgBoxStyle.Information)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        AutomaticUpdater1.ForceCheckForUpdate()
    End Sub
End Class
