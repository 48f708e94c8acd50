Imports System.Reflection
Imports BrabeDex.My

''' <summary>
''' Doctors, patients, user accounts, accounts master and accounts register: each list form adds two
''' records through its Add dialog, finds one by search, edits one and deletes one.
''' </summary>
Public Class PeopleAndAccountsTests
    ' Raises a protected On... event method (the CloudStartMenuButton stand-in has no PerformClick).
    ' Opens a modal dialog with the list's action, fills it, clicks Save answering Yes, and checks it closed.
    Private Shared Sub Dialog(Of T As Form)(open As Action, fill As Action(Of T))
        ' The action is posted because the dialog opens modally and would block. The Yes answer is
        ' prepared before Save, so a confirmation the save asks for gets Yes.
        Ui.Post(open)
        Dim d = Ui.WaitFor(Of T)()
        Ui.Answer(DialogResult.Yes)
        Ui.Run(Sub()
                   fill(d)
                   ' btnSave is found by name among the form's direct controls and raised, which
                   ' works whatever kind of button it is.
                   Raise(d.Controls("btnSave"))
               End Sub)
        ' A dialog that saved is no longer visible; a refused one stays up, and the messages it
        ' showed become the failure text.
        Assert.False(Ui.Run(Function() d.Visible), String.Join(" | ", Ui.TakeMessages()))
        Close(d)
    End Sub

    ' Closes a dialog and disposes it on the UI thread once its modal loop has ended (Mono's finalizers can't).
    Private Shared Sub Close(d As Form)
        Ui.Run(Sub() d.Close())
        Ui.Pump(100)
        Ui.Run(Sub() d.Dispose())
    End Sub

    Private Shared Function Show(Of T As Form)(f As Func(Of T)) As T
        Return Ui.Run(Function()
                          MyProject.Forms.frmMain.txtdesig.Text = "Administrator"
                          Dim x = f()
                          x.Show()
                          Return x
                      End Function)
    End Function

    ' Makes the row holding the value in column 0 current, then raises the grid's Click (it marks the selection).
    Private Shared Sub SelectRow(grid As DataGridView, key As String)
        Ui.Run(Sub()
                   ' First throws if no row has the key, so the key must be in the grid under the
                   ' current search; column 0 holds each list's number or user name.
                   Dim r = grid.Rows.Cast(Of DataGridViewRow)().First(Function(x) Convert.ToString(x.Cells(0).Value) = key)
                   grid.CurrentCell = r.Cells(0)
                   Raise(grid)
               End Sub)
    End Sub

    Private Shared Function Rows(grid As DataGridView) As Integer
        Return Ui.Run(Function() grid.Rows.Count)
    End Function

    ''' <summary>
    ''' The Yes answer is prepared before the click, which runs to its end inside Ui.Run and may ask
    ''' for confirmation on the way.
    ''' </summary>
    Private Shared Sub DeleteSelected(click As Action)
        Ui.Answer(DialogResult.Yes)
        Ui.Run(click)
    End Sub

    Private Shared Function Col(sql As String) As String()
        ' Each value is turned to text with Convert.ToString and a row is joined with '|';
        ' decimals keep their stored scale, as in 500.00.
        Return Db.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v)))).ToArray()
    End Function

    <Fact>
    Public Sub Doctors()
        Db.Clear("Doctor")
        Dim list = Show(Function() MyProject.Forms.frmDoctor)
        ' Only the names differ between the two doctors, who get 10001 and 10002.
        For Each n In {"Ann Smith", "Bob Jones"}
            Dialog(Of frmDoctorAdd)(Sub() list.btnAddNew.PerformClick(), Sub(d)
                                                                             d.txtName.Text = n : d.txtAddress.Text = "1 Road" : d.txtCity.Text = "Town" : d.txtPhoneNo.Text = "555"
                                                                         End Sub)
        Next
        ' The search filters with no button press; one row left means only Bob Jones matched.
        Ui.Run(Sub() list.txtDoctorName.Text = "Bob")
        Assert.Equal(1, Rows(list.dgrdItems))
        SelectRow(list.dgrdItems, "10002")
        Dialog(Of frmDoctorEdit)(Sub() Raise(list.dgrdItems, "OnDoubleClick"), Sub(d) d.txtCity.Text = "Newtown")
        ' The search is cleared so that 10001 is in the grid again, ready to be selected and
        ' deleted.
        Ui.Run(Sub() list.txtDoctorName.Text = "")
        SelectRow(list.dgrdItems, "10001")
        DeleteSelected(Sub() list.btnDelete.PerformClick())
        Ui.Run(Sub() list.Close())
        ' State is -- because no box sets it, and City shows the edit.
        Assert.Equal({"10002|Bob Jones|Newtown|--"}, Col("Select DoctorNo, FullName, City, State From Doctor"))
    End Sub

    <Fact>
    Public Sub Patients()
        Db.Clear("Patient")
        Dim list = Show(Function() MyProject.Forms.frmPatient)
        For Each n In {"Cara Lee", "Dan Moe"}
            Dialog(Of frmPatientAdd)(Sub() list.btnAddNew.PerformClick(), Sub(d)
                                                                              d.txtAffiliation.Text = "Regular" : d.txtName.Text = n : d.txtAddress.Text = "2 Lane" : d.txtCity.Text = "Town" : d.txtPhoneNo.Text = "777"
                                                                          End Sub)
        Next
        ' The patient list's search box is txtDoctorName; 'Dan' leaves only Dan Moe.
        Ui.Run(Sub() list.txtDoctorName.Text = "Dan")
        Assert.Equal(1, Rows(list.dgrdItems))
        SelectRow(list.dgrdItems, "10002")
        Dialog(Of frmPatientEdit)(Sub() Raise(list.dgrdItems, "OnDoubleClick"), Sub(d)
                                                                                                   d.txtAffiliation.Text = "Inpatient" : d.txtSpeciality.Text = "Penicillin"
                                                                                               End Sub)
        Ui.Run(Sub() list.txtDoctorName.Text = "")
        SelectRow(list.dgrdItems, "10001")
        DeleteSelected(Sub() list.btnDelete.PerformClick())
        Ui.Run(Sub() list.Close())
        ' The expected row shows the affiliation stored as Patient Type and the speciality box
        ' stored as Allergies.
        Assert.Equal({"10002|Inpatient|Dan Moe|Penicillin"}, Col("Select PatientNo, [Patient Type], FullName, Allergies From Patient"))
    End Sub

    <Fact>
    Public Sub UserAccounts()
        Db.Clear("UserAccount")
        Dim list = Show(Function() MyProject.Forms.frmUserInfo)
        ' Accounts are keyed by user name, so SelectRow looks for 'bert' and 'anna' rather than a
        ' number.
        For Each n In {"anna", "bert"}
            Dialog(Of frmUserInfoAdd)(Sub() list.ToolStripButton3.PerformClick(), Sub(d)
                                                                                      d.txtUserName.Text = n : d.txtFirstName.Text = n & " Full" : d.cboDesignation.Text = "User"
                                                                                      d.txtPassword.Text = "pw" : d.txtConfirmPassword.Text = "pw"
                                                                                  End Sub)
        Next
        Ui.Run(Sub() list.txtUSerName.Text = "ber")
        Assert.Equal(1, Rows(list.dgrdUserAccount))
        SelectRow(list.dgrdUserAccount, "bert")
        Dialog(Of frmUserInfoEdit)(Sub() Raise(list.dgrdUserAccount, "OnDoubleClick"), Sub(d)
                                                                                          d.cboDesignation.Text = "Administrator" : d.txtPassword.Text = "new" : d.txtConfirmPassword.Text = "new"
                                                                                      End Sub)
        Ui.Run(Sub() list.txtUSerName.Text = "")
        SelectRow(list.dgrdUserAccount, "anna")
        ' On this list the delete is ToolStripSplitButton2.
        DeleteSelected(Sub() list.ToolStripSplitButton2.PerformClick())
        Ui.Run(Sub() list.Close())
        ' Select * gives four columns: user name, full name, designation and the password typed
        ' last.
        Assert.Equal({"bert|bert Full|Administrator|new"}, Col("Select * From UserAccount"))
    End Sub

    <Fact>
    Public Sub AccountsMaster()
        Db.Clear("AccountMaster")
        Dim list = Show(Function() MyProject.Forms.frmAccountsMaster)
        For Each n In {"Sales", "Rent"}
            ' This list has no search step, so both accounts stay in the grid and are selected by
            ' number.
            Dialog(Of frmAccountsMasterAdd)(Sub() list.btnAddNew.PerformClick(), Sub(d) d.txtAccountName.Text = n)
        Next
        SelectRow(list.dgrdItems, "10002")
        Dialog(Of frmAccountsMasterEdit)(Sub() Raise(list.dgrdItems, "OnDoubleClick"), Sub(d) d.txtDescription.Text = "Shop rent")
        SelectRow(list.dgrdItems, "10001")
        DeleteSelected(Sub() list.btnDelete.PerformClick())
        Ui.Run(Sub() list.Close())
        Assert.Equal({"10002|Rent|Shop rent"}, Col("Select * From AccountMaster"))
    End Sub

    <Fact>
    Public Sub AccountsRegisterIncomeExpensesAndEdit()
        Db.Clear("AccountRegister", "AccountMaster")
        ' The account numbers 20001 and 20002 are seeded so that AccountNo in the register can be
        ' told apart from its own voucher numbers 10001 and 10002.
        Db.Exec("Insert Into AccountMaster Values ('20001','Sales','--')")
        Db.Exec("Insert Into AccountMaster Values ('20002','Rent','--')")
        Dim list = Show(Function() MyProject.Forms.frmAccountRegister)
        ' Income and expense use separate dialogs, and the account is chosen by typing its name
        ' into the combo.
        Dialog(Of frmAccountRegisterAddIncome)(Sub() list.btnIncome.PerformClick(), Sub(d)
                                                                                        d.cmbAccountName.Text = "Sales" : d.txtParticular.Text = "Cash sales" : d.txtAmount.Text = "500"
                                                                                    End Sub)
        Dialog(Of frmAccountRegisterAddExpenses)(Sub() list.btnExpenses.PerformClick(), Sub(d)
                                                                                            d.cmbAccountName.Text = "Rent" : d.txtParticular.Text = "May rent" : d.txtExpense.Text = "200"
                                                                                        End Sub)
        ' Each voucher opens at the closing balance of the one before it: Sales 0 + 500 = 500;
        ' Rent opens at 500 and closes at 500 - 200 = 300.
        Assert.Equal({"10001|20001|Sales|0.00|500.00|0.00|500.00", "10002|20002|Rent|500.00|0.00|200.00|300.00"},
                     Col("Select VoucherNo, AccountNo, AccountName, OpeningBal, Income, Expenses, ClosingBal From AccountRegister Order By VoucherNo"))
        Ui.Run(Sub() list.txtUSerName.Text = "Rent")
        Assert.Equal(1, Rows(list.dgrdItems))
        SelectRow(list.dgrdItems, "10002")
        ' Changing the expense to 150 recomputes the close, 500 - 150 = 350, and keeps the opening
        ' balance.
        Dialog(Of frmAccountRegisterEdit)(Sub() Raise(list.dgrdItems, "OnDoubleClick"), Sub(d) d.txtExpense.Text = "150")
        Ui.Run(Sub() list.txtUSerName.Text = "")
        SelectRow(list.dgrdItems, "10001")
        ' After voucher 10001 is deleted, 10002 still opens at 500, as the final row shows.
        DeleteSelected(Sub() list.btnDelete.PerformClick())
        Ui.Run(Sub() list.Close())
        Assert.Equal({"10002|500.00|0.00|150.00|350.00|May rent"}, Col("Select VoucherNo, OpeningBal, Income, Expenses, ClosingBal, Particular From AccountRegister"))
    End Sub

    ' The existing dialogs' rule: an empty mandatory box turns silver and the save is refused with a message.
    <Fact>
    Public Sub DoctorAddRefusesEmptyName()
        Db.Clear("Doctor")
        ' The dialog is created on the UI thread and shown modally through a posted call, with no
        ' list, so the doctor number is typed by hand.
        Dim d = Ui.Run(Function() MyProject.Forms.frmDoctorAdd)
        Ui.Post(Sub() d.ShowDialog())
        Ui.WaitFor(Of frmDoctorAdd)()
        Ui.TakeMessages()
        Ui.Run(Sub()
                   d.txtDoctorNo.Text = "10001" : d.txtAddress.Text = "1 Road" : d.txtCity.Text = "Town" : d.txtPhoneNo.Text = "555"
                   Raise(d.btnSave)
               End Sub)
        ' Only the name was left empty, so it alone is expected in silver, with one message and no
        ' row written.
        Assert.Equal(Color.Silver, Ui.Run(Function() d.txtName.BackColor))
        Assert.Contains("Please Fill-in The Highlighted Textfields", Ui.TakeMessages().Single())
        Close(d)
        Assert.Empty(Db.Query("Select * From Doctor").Rows)
    End Sub

    ' The new dialogs' rule: every empty mandatory box (the combo included) turns silver, and differing passwords are refused.
    <Fact>
    Public Sub UserAddRefusesEmptyFieldAndDifferentPasswords()
        Db.Clear("UserAccount")
        Dim d = Ui.Run(Function() MyProject.Forms.frmUserInfoAdd)
        Ui.Post(Sub() d.ShowDialog())
        Ui.WaitFor(Of frmUserInfoAdd)()
        Ui.TakeMessages()
        ' The designation is empty and the passwords differ, yet only the highlight message comes,
        ' so the empty-box check is reached first.
        Ui.Run(Sub()
                   d.txtUserName.Text = "carl" : d.txtFirstName.Text = "Carl" : d.txtPassword.Text = "a" : d.txtConfirmPassword.Text = "b"
                   Raise(d.btnSave)
               End Sub)
        Assert.Equal(Color.Silver, Ui.Run(Function() d.cboDesignation.BackColor))
        Assert.Contains("Please Fill-in The Highlighted Textfields", Ui.TakeMessages().Single())
        ' With the designation filled, the password check is reached and gives the only message;
        ' neither attempt writes a row.
        Ui.Run(Sub()
                   d.cboDesignation.Text = "User"
                   Raise(d.btnSave)
               End Sub)
        Assert.Contains("Do Not Match", Ui.TakeMessages().Single())
        Close(d)
        Assert.Empty(Db.Query("Select * From UserAccount").Rows)
    End Sub
End Class
