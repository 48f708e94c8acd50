Imports System.IO
Imports System.Threading
Imports BrabeDex.My

''' <summary>
''' The start and the main window: first run, log in, log off and idle lock, exit, backup and restore,
''' licence and trial, updates, company information.
''' </summary>
Public Class ShellTests
    ''' <summary>Clicks a control the way a mouse click does (the stand-in buttons have no PerformClick).</summary>
    Private Shared Sub Click(c As Control)
        ' OnClick is protected, so it is found only with the NonPublic and Instance flags.
        ' Invoking it raises the control's Click handlers directly, with no mouse-down or mouse-up
        ' before it. Every call in this class makes it inside a lambda passed to Ui.Run or
        ' Ui.Post.
        c.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The program's start (its forms are new in each test) with the given users and, with users, the store.</summary>
    Private Shared Sub Restart(ParamArray users As String())
        ' Both tables are emptied first, so each test starts from a known state. With no users
        ' given, nothing is inserted, and the start shows frmUserSetup instead of the login, as
        ' FirstRunSetsUpTheAdministratorAndTheStore expects.
        Db.Clear("UserAccount", "StoreInfo")
        For Each u In users
            ' Each user string has the form "name/first name/role/password". Admin splits into
            ' p(0)="admin", p(1)="Ann Admin", p(2)="Administrator", p(3)="secret". A string with
            ' fewer than three slashes makes p(3) throw.
            Dim p = u.Split("/"c)
            Db.Exec("Insert Into UserAccount Values (@p0,@p1,@p2,@p3)", p(0), p(1), p(2), p(3))
        Next
        ' The store row is written only together with users. Its StoreName "Test Pharmacy" and
        ' address "1 Main Road" are the values the log-in and company-information tests later read
        ' back.
        If users.Length > 0 Then Db.Exec("Insert Into StoreInfo Values ('Test Pharmacy','1 Main Road','Springfield','ST','12345','Country','555','TIN','DL','--','5','--','2','shop@example.com')")
        Ui.Run(Sub()
                   ' frmMain_Idle reads Cursor.Position at every idle; Mono finds it by walking down the windows under the
                   ' pointer and loops for ever when one of them goes away meanwhile: keep the pointer off the windows.
                   Cursor.Position = New Point(0, Screen.PrimaryScreen.Bounds.Height - 1)
                   ' The default instance behind MyProject.Forms is created on first access, so
                   ' showing it here is the program's start for this test.
                   MyProject.Forms.frmLogin.Show()
               End Sub)
        ' Pumping and then throwing away what TakeMessages returns keeps anything raised during
        ' start-up out of the message lists the tests assert on.
        Ui.Pump()
        Ui.TakeMessages()
    End Sub

    ''' <summary>
    ''' Fills both boxes and clicks in one step but neither waits nor checks the result; callers
    ''' find the outcome through Visible, TakeMessages or an extra Ui.Pump.
    ''' </summary>
    Private Shared Sub LogIn(user As String, password As String)
        Ui.Run(Sub()
                   MyProject.Forms.frmLogin.txtUserName.Text = user
                   MyProject.Forms.frmLogin.txtPassword.Text = password
                   Click(MyProject.Forms.frmLogin.btnLogin)
               End Sub)
    End Sub

    ''' <summary>How often the main window's idle handler is attached (Mono keeps Application.Idle on its X11 driver).</summary>
    Private Shared Function IdleHandlersOfMain() As Integer
        ' Reads the private static "driver" field of the WinForms assembly's internal XplatUI
        ' type, then that driver's private "Idle" field as a Delegate. If either field name
        ' differs, GetField returns Nothing and the chained call throws.
        Dim driver = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetField("driver", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Dim idle = CType(driver.GetType().GetField("Idle", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(driver), [Delegate])
        ' Only entries whose target is the current frmMain default instance are counted, so
        ' handlers of other objects on the same event do not change the result.
        Return idle.GetInvocationList().Count(Function(h) h.Target Is MyProject.Forms.frmMain)
    End Function

    ''' <summary>
    ''' Taking a function instead of a Form means the form is looked up inside Ui.Run at the moment
    ''' of the check, not when the caller builds the argument.
    ''' </summary>
    Private Shared Function Visible(f As Func(Of Form)) As Boolean
        Return Ui.Run(Function() f().Visible)
    End Function

    ''' <summary>
    ''' Uses the "name/first name/role/password" form that Restart splits; the tests log in with
    ''' "admin" and "secret" from it.
    ''' </summary>
    Private Const Admin As String = "admin/Ann Admin/Administrator/secret"

    <Fact>
    Public Sub FirstRunSetsUpTheAdministratorAndTheStore()
        Restart()
        ' Restart was called with no users, so the first-run path opens frmUserSetup rather than
        ' the login.
        Dim setup = Ui.WaitFor(Of frmUserSetup)()
        Ui.Run(Sub()
                   setup.txtUserName.Text = "admin"
                   setup.txtFirstName.Text = "Ann Admin"
                   setup.txtPassword.Text = "secret"
                   setup.txtConfirmPassword.Text = "secret"
                   Click(setup.btnNext)
               End Sub)
        Dim company = Ui.WaitFor(Of frmSetupCompany)()
        Ui.Run(Sub()
                   company.txtCompanyName.Text = "Green Cross Store"
                   company.txtAddress.Text = "4 High Street"
                   company.txtCity.Text = "Springfield"
                   company.txtPhone.Text = "555-0100"
                   company.txtTaxRate.Text = "5"
                   company.txtAdditionalTaxRate.Text = "2"
                   company.txtEmail.Text = "store@example.com"
                   Click(company.btnNext)
               End Sub)
        Dim complete = Ui.WaitFor(Of frmSetupComplete)()
        Ui.Run(Sub() Click(complete.btnNext))
        Assert.True(Visible(Function() MyProject.Forms.frmLogin))
        Dim user = Db.Query("Select * From UserAccount")
        ' ItemArray gives the row's columns in order: user name, first name, role and password.
        ' The role "Administrator" is stored although no field for it was filled in, and the
        ' password is stored as typed.
        Assert.Equal({"admin", "Ann Admin", "Administrator", "secret"}, user.Rows.Cast(Of DataRow).Single().ItemArray)
        Assert.Equal("Green Cross Store", Db.Query("Select StoreName From StoreInfo").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UserSetupRefusesPasswordsThatDoNotMatch()
        Restart()
        Dim setup = Ui.WaitFor(Of frmUserSetup)()
        Ui.Run(Sub()
                   setup.txtUserName.Text = "admin"
                   setup.txtFirstName.Text = "Ann Admin"
                   setup.txtPassword.Text = "secret"
                   ' The confirmation differs from the password only in the case of its last
                   ' letter, so this also checks that the comparison is case-sensitive.
                   setup.txtConfirmPassword.Text = "secreT"
                   Click(setup.btnNext)
               End Sub)
        Assert.Equal("Error! The Passwords Do Not Match!", Ui.Run(Function() setup.lblError.Text))
        Assert.True(Visible(Function() setup))
        ' The test checks for a visible frmSetupCompany rather than for any instance, because a
        ' hidden one could exist without the setup having moved on.
        Assert.False(Ui.Run(Function() Application.OpenForms.OfType(Of frmSetupCompany)().Any(Function(f) f.Visible)))
    End Sub

    <Fact>
    Public Sub LogInRefusesAWrongPasswordAndOpensTheMainWindowWithTheRightOne()
        Restart(Admin)
        LogIn("admin", "wrong")
        ' A wrong password gives this single message, and the login stays open for another try.
        Assert.Equal({"Invalid User Name Or Password!"}, Ui.TakeMessages())
        Assert.True(Visible(Function() MyProject.Forms.frmLogin))
        LogIn("admin", "secret")
        ' The extra pump lets the switch from the login to the main window finish before the
        ' visibility checks.
        Ui.Pump()
        Assert.False(Visible(Function() MyProject.Forms.frmLogin))
        Assert.True(Visible(Function() MyProject.Forms.frmMain))
        Assert.Equal("Test Pharmacy", Ui.Run(Function() MyProject.Forms.frmMain.lblCompanyName.Text))
        ' The quick-launch label joins the account's first name and its role in brackets: "Ann
        ' Admin (Administrator)".
        Assert.Equal("Ann Admin (Administrator)", Ui.Run(Function() MyProject.Forms.frmQuickLaunch.lblUserName.Text))
        Assert.True(Visible(Function() MyProject.Forms.frmQuickLaunch))
        Assert.Empty(Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub LogInRefusesAnEmptyPassword()
        Restart(Admin)
        LogIn("admin", "")
        ' An empty password gives a different message from a wrong one.
        Assert.Equal({"Please Enter User Name And Password!"}, Ui.TakeMessages())
        Assert.True(Visible(Function() MyProject.Forms.frmLogin))
    End Sub

    <Fact>
    Public Sub LogOffAndIdleTimeReturnToTheLogIn()
        ' A second account with the role "User" lets the second log-in check that the labels
        ' follow the new account and not the first one.
        Restart(Admin, "bob/Bob Baker/User/pw")
        LogIn("admin", "secret")
        Ui.Run(Sub() MyProject.Forms.frmMain.LogOffToolStripMenuItem.PerformClick())
        ' Log off does not show the login at once, so visibility is polled up to 30 times with 500
        ' ms of pumping between checks, about 15 seconds in all.
        For i = 1 To 30
            If Visible(Function() MyProject.Forms.frmLogin) Then Exit For
            Ui.Pump(500)
        Next
        Assert.True(Visible(Function() MyProject.Forms.frmLogin), "log off")
        Assert.False(Visible(Function() MyProject.Forms.frmMain))

        LogIn("bob", "pw")
        Assert.True(Visible(Function() MyProject.Forms.frmMain), "log in again")
        Assert.Equal("Bob Baker (User)", Ui.Run(Function() MyProject.Forms.frmQuickLaunch.lblUserName.Text))
        ' txtdesig holds the role of whoever is logged in; after the second log-in it must read
        ' "User", not "Administrator".
        Assert.Equal("User", Ui.Run(Function() MyProject.Forms.frmMain.txtdesig.Text))
        ' Moves the pointer between x=1 and x=0 on the bottom edge of the screen, still off the
        ' windows, with 1.2 s of pumping after each move, so the idle handler runs over several
        ' passes.
        For Each x In {1, 0, 1, 0}
            Ui.Run(Sub() Cursor.Position = New Point(x, Screen.PrimaryScreen.Bounds.Height - 1))
            Ui.Pump(1200)
        Next
        ' After log off and a second log-in, frmMain's idle handler must be attached exactly once.
        ' A second attachment would make the count 2.
        Assert.Equal(1, Ui.Run(Function() IdleHandlersOfMain()))

        ' 30 minutes without a key or a mouse movement: one tick short of it, then the timer's own tick.
        Ui.Run(Sub() GetType(frmMain).GetField("Counter", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(MyProject.Forms.frmMain, 1799))
        ' 2.5 s of pumping leaves room for that tick, after which the login must be showing and
        ' the main window hidden.
        Ui.Pump(2500)
        Assert.True(Visible(Function() MyProject.Forms.frmLogin), "idle")
        Assert.False(Visible(Function() MyProject.Forms.frmMain))
    End Sub

    ''' <summary>
    ''' Exit ends the process with End, so the test runs itself again in a child process (its own SQL
    ''' Server stand-in, one port up) that logs in, exits with a backup, and must end there.
    ''' </summary>
    <Fact>
    Public Sub ExitOffersABackupAndEndsTheProgram()
        Dim backup = Environment.GetEnvironmentVariable("BRABEDEX_EXIT_BACKUP")
        ' The variable is set only in the child process started further down, so this branch runs
        ' there and the code after it runs in the parent.
        If backup IsNot Nothing Then
            Try
                Restart(Admin)
                LogIn("admin", "secret")
                Ui.Answer(DialogResult.Yes, DialogResult.Yes)
                ' Clicks whose result is a new window are sent with Ui.Post and followed by
                ' Ui.WaitFor; clicks whose outcome is checked right away use Ui.Run.
                Ui.Post(Sub() Click(MyProject.Forms.frmMain.btnExit))
                Dim f = Ui.WaitFor(Of frmBackup)()
                Ui.Run(Sub() f.txtPath.Text = backup)
                Ui.Post(Sub() Click(f.btnSave))
                ' If saving the backup ends the process, nothing after the click runs. Otherwise
                ' the child reports this after 20 s and falls through to exit with code 1.
                Thread.Sleep(20000)
                Console.WriteLine("The program did not end.")
            Catch ex As Exception
                Console.WriteLine(ex)
            End Try
            ' The child always leaves here, even after an exception, so it never reaches the
            ' parent branch below and never starts a child of its own.
            Environment.Exit(1)
        End If
        ' A fresh GUID in the name keeps runs from finding a file left by an earlier run; the
        ' parent checks for this path after the child has ended.
        backup = Path.Combine(Path.GetTempPath(), "brabedex-exit-" & Guid.NewGuid().ToString("N") & ".bak")
        ' With BRABEDEX_TEST_PORT unset, the parent assumes 14330 and hands the child 14331.
        Dim port = CInt(If(Environment.GetEnvironmentVariable("BRABEDEX_TEST_PORT"), "14330")) + 1
        ' Starts the same test runner (argument 0 of this process) under mono with this assembly,
        ' limited to this one test by -method. Both paths are quoted in case they contain spaces.
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -method BrabeDex.Tests.ShellTests.ExitOffersABackupAndEndsTheProgram",
                                                              Environment.GetCommandLineArgs()(0), GetType(ShellTests).Assembly.Location)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        psi.EnvironmentVariables("BRABEDEX_EXIT_BACKUP") = backup
        psi.EnvironmentVariables("BRABEDEX_TEST_PORT") = port.ToString()
        Using p = Process.Start(psi)
            ' Output is read asynchronously before the wait, so a full output pipe cannot stall
            ' the child while the parent waits up to 120 s.
            Dim output = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(120000) Then p.Kill()
            output.Wait(5000)
            ' The child's own code only ever exits with 1, so exit code 0 has to come from the
            ' program ending the process during the exit. The child's output is added to the
            ' failure text when it has been read.
            Assert.True(p.HasExited AndAlso p.ExitCode = 0, "child: " & If(output.IsCompleted, output.Result, ""))
        End Using
        Assert.True(File.Exists(backup))
        File.Delete(backup)
    End Sub

    <Fact>
    Public Sub BackupWritesAFileAndRestoreBringsItsRowsBack()
        Restart(Admin)
        LogIn("admin", "secret")
        Db.Clear("TaxGroup")
        ' A known row is put in TaxGroup so the restore can be checked by that row coming back.
        Db.Exec("Insert Into TaxGroup Values ('T1','VAT',5,'standard')")
        Dim file = Path.Combine(Path.GetTempPath(), "brabedex-" & Guid.NewGuid().ToString("N") & ".bak")

        Ui.Post(Sub() MyProject.Forms.frmMain.BackupToolStripMenuItem.PerformClick())
        Dim f = Ui.WaitFor(Of frmBackup)()
        Ui.Run(Sub()
                   f.txtPath.Text = file
                   Click(f.btnSave)
               End Sub)
        Assert.Equal({"Backup Created Successfully!"}, Ui.TakeMessages())
        Assert.True(IO.File.Exists(file))

        ' The row is removed after the backup, so seeing it again at the end proves the restore
        ' read the file.
        Db.Clear("TaxGroup")
        Ui.Post(Sub() MyProject.Forms.frmMain.RestoreToolStripMenuItem.PerformClick())
        Dim dialog As Form = Nothing
        ' The open-file dialog appears with a delay, so the test polls up to 50 times, 100 ms
        ' apart, for a visible form with an "Open" button.
        For i = 1 To 50
            dialog = Ui.Run(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso Ui.AllControls(x).OfType(Of Button)().Any(Function(b) b.Text = "Open")))
            If dialog IsNot Nothing Then Exit For
            Ui.Pump(100)
        Next
        Ui.Run(Sub()
                   ' The exact-type test skips controls derived from ComboBox. The "*" test skips
                   ' the box showing filter patterns, which leaves the file-name box for the
                   ' backup path.
                   Ui.AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*")).Text = file
                   Ui.AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub)
        Ui.Pump(1000)
        ' Last is used because other messages may come before the restore's success message.
        Assert.Equal("Database Restored Successfully!", Ui.TakeMessages().Last())
        Assert.Equal("VAT", Db.Query("Select TaxName From TaxGroup").Rows(0)(0))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub BackupRefusesAnEmptyFileName()
        Restart(Admin)
        LogIn("admin", "secret")
        Ui.Post(Sub() MyProject.Forms.frmMain.BackupToolStripMenuItem.PerformClick())
        Dim f = Ui.WaitFor(Of frmBackup)()
        Ui.Run(Sub()
                   f.txtPath.Text = ""
                   Click(f.btnSave)
               End Sub)
        ' An empty path gives this message, and frmBackup stays open.
        Assert.Equal({"Please Choose The Backup File!"}, Ui.TakeMessages())
        Assert.True(Visible(Function() f))
        ' The window is closed so that no open frmBackup is left behind.
        Ui.Run(Sub() Click(f.btnClose))
    End Sub

    <Fact>
    Public Sub TheUnregisteredCopyRefusesActivationAndCapsTheTrialAtFiveRecords()
        Restart(Admin)
        LogIn("admin", "secret")
        Dim main = Ui.Run(Function() MyProject.Forms.frmMain)
        ' Label4 on the main window shows the activation state of an unregistered copy.
        Assert.Equal("Software Not Activated.", Ui.Run(Function() main.Label4.Text))
        Ui.Post(Sub() main.Button1.PerformClick())
        Dim activate = Ui.WaitFor(Of frmActivate)()
        Ui.Run(Sub()
                   activate.txtSerialKey.Text = "ABCD-1234-EFGH"
                   Click(activate.btnActivate)
               End Sub)
        ' A made-up key is refused with this single message.
        Assert.Equal({"Invalid Serial Key! The Software Is Not Activated."}, Ui.TakeMessages())
        Ui.Run(Sub() Click(activate.btnClose))
        ' The registration flag must still be False after the refusal.
        Assert.False(SL.isRegistered)

        Db.Clear("Items")
        Dim png As New MemoryStream
        ' A 1×1 PNG gives valid image bytes for the second parameter of each item row.
        Dim bmp As New Bitmap(1, 1)
        bmp.Save(png, Imaging.ImageFormat.Png)
        ' Inserts five items with the codes "10001" to "10005", which brings the copy to the trial
        ' limit the messages name.
        For i = 1 To 5
            Db.Exec("Insert Into Items Values (@p0,'Tablet','Maker','Medicine',@p1,'--')", "1000" & i, png.ToArray())
        Next
        Ui.Run(Sub() main.ItemsInStockToolStripMenuItem.PerformClick())
        ' ToolStripButton3 starts adding a sixth item; at the limit, the trial window and then the
        ' activation window open in that order.
        Ui.Post(Sub() MyProject.Forms.frmItemsInStock.ToolStripButton3.PerformClick())
        Dim trial = Ui.WaitFor(Of frmTrial)()
        Ui.Run(Sub() Click(trial.btnClose))
        activate = Ui.WaitFor(Of frmActivate)()
        Ui.Run(Sub() Click(activate.btnClose))
        Assert.Equal({"You Cannot Add More Than 5 Items in Trial. Please Activate.."}, Ui.TakeMessages())
        ' The row count is still 5 and no add form is visible, so the sixth item was refused
        ' before any input was taken.
        Assert.Equal(5, Db.Query("Select * From Items").Rows.Count)
        Assert.False(Ui.Run(Function() Application.OpenForms.OfType(Of frmItemsInStockAdd)().Any(Function(x) x.Visible)))
    End Sub

    <Fact>
    Public Sub CheckForUpdatesReportsThatNoneIsAvailable()
        Restart(Admin)
        LogIn("admin", "secret")
        Ui.Run(Sub() MyProject.Forms.frmMain.CheckForUpdatesToolStripMenuItem.PerformClick())
        Assert.Equal({"No update is available."}, Ui.TakeMessages())
    End Sub

    <Fact>
    Public Sub CompanyInformationChangesTheStore()
        Restart(Admin)
        LogIn("admin", "secret")
        Ui.Post(Sub() MyProject.Forms.frmMain.CompanyInformationToolStripMenuItem.PerformClick())
        Dim f = Ui.WaitFor(Of frmStoreInfo)()
        Assert.Equal("Test Pharmacy", Ui.Run(Function() f.txtCompanyName.Text))
        Ui.Run(Sub()
                   f.txtCompanyName.Text = "Better Pharmacy"
                   f.txtCity.Text = "Shelbyville"
                   Click(f.btnSave)
               End Sub)
        ' Saving asks for confirmation first and then reports success, and both messages are
        ' captured in that order.
        Assert.Equal({"Are You Sure To Save Record?", "Records Saved Successfully!"}, Ui.TakeMessages())
        Dim row = Db.Query("Select * From StoreInfo").Rows.Cast(Of DataRow).Single()
        Assert.Equal("Better Pharmacy", row("StoreName"))
        Assert.Equal("Shelbyville", row("City"))
        Assert.Equal("Better Pharmacy", Ui.Run(Function() MyProject.Forms.frmMain.lblCompanyName.Text))
        ' The main window's labels are refreshed at once; the address label joins address and
        ' city: "1 Main Road, Shelbyville".
        Assert.Equal("1 Main Road, Shelbyville", Ui.Run(Function() MyProject.Forms.frmMain.lblAddress.Text))
    End Sub

    <Fact>
    Public Sub CompanyInformationRefusesAnEmptyStoreName()
        Restart(Admin)
        LogIn("admin", "secret")
        Ui.Post(Sub() MyProject.Forms.frmMain.CompanyInformationToolStripMenuItem.PerformClick())
        Dim f = Ui.WaitFor(Of frmStoreInfo)()
        Ui.Run(Sub()
                   f.txtCompanyName.Text = ""
                   Click(f.btnSave)
               End Sub)
        ' An empty store name gives this message, and the box is highlighted in Silver.
        Assert.Equal({"Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!"}, Ui.TakeMessages())
        Assert.Equal(Color.Silver, Ui.Run(Function() f.txtCompanyName.BackColor))
        ' The stored name is still the one Restart wrote, so nothing was saved.
        Assert.Equal("Test Pharmacy", Db.Query("Select StoreName From StoreInfo").Rows(0)(0))
        Ui.Run(Sub() Click(f.btnClose))
    End Sub

    <Fact>
    Public Sub EveryMenuItemAndQuickLaunchButtonOpensItsWindow()
        Db.Clear("Items")
        Restart(Admin)
        LogIn("admin", "secret")
        Dim m = Ui.Run(Function() MyProject.Forms.frmMain)
        ' Pairs each menu item or quick-launch button with the form type it must open. Object
        ' holds both ToolStripMenuItems and Controls. Both prescription entries expect
        ' frmPrescription.
        Dim items As New List(Of Tuple(Of Object, Type)) From {
            Tuple.Create(Of Object, Type)(m.SalesInvoiceToolStripMenuItem, GetType(frmSalesInvoice)),
            Tuple.Create(Of Object, Type)(m.SalesReturnToolStripMenuItem, GetType(frmSalesReturn)),
            Tuple.Create(Of Object, Type)(m.CustomersToolStripMenuItem, GetType(frmCustomer)),
            Tuple.Create(Of Object, Type)(m.DoctorsToolStripMenuItem, GetType(frmDoctor)),
            Tuple.Create(Of Object, Type)(m.PatientToolStripMenuItem, GetType(frmPatient)),
            Tuple.Create(Of Object, Type)(m.PatientPrescriptionToolStripMenuItem, GetType(frmPrescription)),
            Tuple.Create(Of Object, Type)(m.PurchaseOrderToolStripMenuItem, GetType(frmPurchaseOrder)),
            Tuple.Create(Of Object, Type)(m.PurchaseInvoiceToolStripMenuItem, GetType(frmPurchaseInvoice)),
            Tuple.Create(Of Object, Type)(m.PurchaseReturnToolStripMenuItem, GetType(frmPurchaseReturn)),
            Tuple.Create(Of Object, Type)(m.VendorsToolStripMenuItem, GetType(frmVendors)),
            Tuple.Create(Of Object, Type)(m.VendorPaymentToolStripMenuItem, GetType(frmVendorsPayment)),
            Tuple.Create(Of Object, Type)(m.ItemsInStockToolStripMenuItem, GetType(frmItemsInStock)),
            Tuple.Create(Of Object, Type)(m.ItemTypesToolStripMenuItem, GetType(frmItemTypes)),
            Tuple.Create(Of Object, Type)(m.DamageSTockToolStripMenuItem, GetType(frmDamageStock)),
            Tuple.Create(Of Object, Type)(m.ManufactureCompanyToolStripMenuItem, GetType(frmManufacture)),
            Tuple.Create(Of Object, Type)(m.AccountsToolStripMenuItem, GetType(frmAccountsMaster)),
            Tuple.Create(Of Object, Type)(m.AccountsRegisterToolStripMenuItem, GetType(frmAccountRegister)),
            Tuple.Create(Of Object, Type)(m.UserAccountToolStripMenuItem, GetType(frmUserInfo)),
            Tuple.Create(Of Object, Type)(m.ToolStripMenuItem3, GetType(frmTaxGroups)),
            Tuple.Create(Of Object, Type)(m.SalesToolStripMenuItem2, GetType(frmReportsSales)),
            Tuple.Create(Of Object, Type)(m.SalesReturnToolStripMenuItem1, GetType(frmReportsSalesReturn)),
            Tuple.Create(Of Object, Type)(m.PurchaseToolStripMenuItem2, GetType(frmReportsPurchase)),
            Tuple.Create(Of Object, Type)(m.PurchaseReturnToolStripMenuItem1, GetType(frmReportsPurchaseReturn)),
            Tuple.Create(Of Object, Type)(m.VendorsPaymentToolStripMenuItem, GetType(frmReportsVendorPayment)),
            Tuple.Create(Of Object, Type)(m.StockToolStripMenuItem, GetType(frmReportsItemsInStock)),
            Tuple.Create(Of Object, Type)(m.DamageStockToolStripMenuItem1, GetType(frmReportsDamageStock)),
            Tuple.Create(Of Object, Type)(m.DoctorToolStripMenuItem, GetType(frmReportsDoctor)),
            Tuple.Create(Of Object, Type)(m.PatientToolStripMenuItem1, GetType(frmReportsPatient)),
            Tuple.Create(Of Object, Type)(m.PatientPrescriptionToolStripMenuItem1, GetType(frmPrescription)),
            Tuple.Create(Of Object, Type)(m.ProfitAndLossAccountToolStripMenuItem, GetType(frmReportsAccountsRegister)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton1, GetType(frmSalesInvoice)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton4, GetType(frmSalesReturn)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton5, GetType(frmCustomer)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton6, GetType(frmItemsInStock)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton7, GetType(frmDamageStock)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton8, GetType(frmManufacture)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton2, GetType(frmPurchaseInvoice)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton3, GetType(frmPurchaseReturn)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton9, GetType(frmVendors)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton11, GetType(frmVendorsPayment)),
            Tuple.Create(Of Object, Type)(m.CloudStartMenuButton10, GetType(frmAccountsMaster))}
        Dim missing As New List(Of String)
        For Each item In items
            Ui.Run(Sub()
                       ' All MDI children except the quick-launch form are disposed before each
                       ' click, so the check below cannot be met by a window left over from an
                       ' earlier entry.
                       For Each c In m.MdiChildren.Where(Function(x) Not TypeOf x Is frmQuickLaunch)
                           c.Dispose()
                       Next
                       ' Menu items have PerformClick; the buttons go through the reflective Click
                       ' helper instead.
                       If TypeOf item.Item1 Is ToolStripMenuItem Then CType(item.Item1, ToolStripMenuItem).PerformClick() Else Click(CType(item.Item1, Control))
                   End Sub)
            Ui.Pump(100)
            ' Failures are collected instead of asserted one by one, so a single run reports every
            ' entry that opened no visible form of its type.
            If Not Ui.Run(Function() m.MdiChildren.Any(Function(x) x.GetType() Is item.Item2 AndAlso x.Visible)) Then missing.Add(item.Item2.Name)
        Next
        ' The last entry's window is disposed too, so no child windows are left open after the
        ' test.
        Ui.Run(Sub()
                   For Each c In m.MdiChildren.Where(Function(x) Not TypeOf x Is frmQuickLaunch)
                       c.Dispose()
                   Next
               End Sub)
        ' Messages raised by any of the opened windows are dropped so that they do not affect what
        ' the test checks.
        Ui.TakeMessages()
        Assert.Empty(missing)
    End Sub
End Class
