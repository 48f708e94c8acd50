Imports BrabeDex.My

''' <summary>
''' Sales invoices, sales returns, damage stock and prescriptions, driven through their own forms.
''' </summary>
Public Class SalesTests
    Implements IDisposable
    ''' <summary>
    ''' Holds every dialog that Dialog returned during the test. xUnit makes a new instance for each
    ''' test, so the list only ever holds one test's forms.
    ''' </summary>
    Private ReadOnly opened As New List(Of Form)

    ''' <summary>Waits for a dialog; it is disposed on its thread after the test, as Mono's finalizers can't.</summary>
    Private Function Dialog(Of T As Form)() As T
        ' Blocks until a form of type T is open; callers post the click that opens it first.
        Dim f = Ui.WaitFor(Of T)()
        opened.Add(f)
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposal runs on the UI thread through Ui.Run, because the forms belong to that thread.
        Ui.Run(Sub() opened.ForEach(Sub(f) f.Dispose()))
    End Sub

    ''' <summary>Clicks a ToolStripButton, or raises Click on a control such as CloudStartMenuButton.</summary>
    Private Shared Sub Click(b As Object)
        ' ToolStripItem offers a public PerformClick. Other controls get their protected OnClick
        ' raised by name.
        If TypeOf b Is ToolStripItem Then
            DirectCast(b, ToolStripItem).PerformClick()
        Else
            Raise(b, "OnClick", EventArgs.Empty)
        End If
    End Sub

    Private Shared Sub Enter(t As TextBox)
        ' Character 13 is the Enter key. The tests rely on Enter in a text box to commit what was
        ' typed, such as an item number or a quantity.
        Raise(t, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Makes the first row whose cell in column col holds value current, and clicks (or double-clicks) it.</summary>
    Private Shared Sub Pick(g As DataGridView, col As Integer, value As String, Optional dbl As Boolean = False)
        ' Matching is exact on the text of the cell; First throws if no row matches.
        Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(col).Value) = value)
        ' The first visible cell is used because a DataGridView refuses to make a hidden cell
        ' current. The forms' click handlers then see this row as the current row.
        g.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        ' A single click selects the row; a double click is what the pickers and lists use to
        ' choose or open it.
        Raise(g, If(dbl, "OnDoubleClick", "OnClick"), EventArgs.Empty)
    End Sub

    ''' <summary>The named columns of a row as text; numbers without trailing zeros.</summary>
    Private Shared Function Cells(sql As String, ParamArray cols As String()) As String()
        ' Only the first row is read; a query with no rows throws here.
        Dim r = Db.Query(sql).Rows(0)
        ' Decimal columns go through Double with the invariant culture, so 45.00 becomes "45" and
        ' 11.50 becomes "11.5". All other values are turned into text with CStr.
        Return cols.Select(Function(c) If(TypeOf r(c) Is Decimal, CDbl(r(c)).ToString(Globalization.CultureInfo.InvariantCulture), CStr(r(c)))).ToArray()
    End Function

    Private Shared Function Stock(batch As String) As String()
        ' Returns the batch's Qty and StockValue. The batch text is placed straight into the SQL,
        ' and the callers only pass the fixed batch names seeded in Start.
        Return Cells("Select * From SubItems Where BatchNo='" & batch & "'", "Qty", "StockValue")
    End Function

    ''' <summary>Opens a list form inside the main window, as the quick launch does.</summary>
    Private Shared Sub ShowList(f As Form)
        ' MdiParent is set before Show so the list opens inside the main window.
        f.MdiParent = MyProject.Forms.frmMain
        f.Show()
    End Sub

    ''' <summary>With BRABEDEX_SHOTS set to a folder, saves a picture of the screen showing the form there.</summary>
    Private Shared Sub Shot(f As Form, name As String)
        Dim dir = Environment.GetEnvironmentVariable("BRABEDEX_SHOTS")
        ' When the variable is not set no picture is taken, and the test is otherwise unchanged.
        If dir Is Nothing Then Return
        ' Other visible MDI children are collected on the UI thread so the picture shows only this
        ' form. A form that is not an MDI child has nothing to hide.
        Dim others = Ui.Run(Function() If(f.IsMdiChild, f.MdiParent.MdiChildren.Where(Function(c) c IsNot f AndAlso c.Visible).ToList(), New List(Of Form)))
        Ui.Run(Sub() others.ForEach(Sub(c) c.Hide()))
        ' Gives the main window half a second to repaint after the hide, before the screen is
        ' captured.
        Ui.Pump(500)
        ' The external import command captures the whole screen into name.png in the folder.
        ' WaitForExit makes sure the file is written before the other windows come back.
        Process.Start("import", "-window root " & IO.Path.Combine(dir, name & ".png")).WaitForExit()
        Ui.Run(Sub() others.ForEach(Sub(c) c.Show()))
    End Sub

    ''' <summary>
    ''' The main window, a store with tax rates 10 and 5 and an administrator; items 1001 (batches B1
    ''' and the expired B0) and 1002 (batch S1).
    ''' </summary>
    Private Shared Sub Start(ParamArray tables As String())
        ' The caller's tables are cleared first, then the tables every test relies on are cleared
        ' and reseeded.
        Db.Clear(tables)
        Db.Clear("StoreInfo", "Items", "SubItems", "AccountRegister")
        Db.Exec("Insert Into StoreInfo Values ('Test Pharmacy','1 Main Road','Springfield','ST','12345','Country','555','TIN','DL','--','10','--','5','shop@example.com')")
        Db.Exec("Insert Into Items Values ('1001','Tablet','Acme','Paracetamol',NULL,'--')")
        Db.Exec("Insert Into Items Values ('1002','Syrup','Beta','Cough Syrup',NULL,'--')")
        ' By the later stock checks, the fourth value is the cost per unit that StockValue moves
        ' by (B1: 50 units worth 100; after 6 are sold, 44 and 88). The fifth is the sale price
        ' per unit (4 sold at 5 gives 20).
        Db.Exec("Insert Into SubItems Values ('1001','Paracetamol','B1',2,5,50,'2099/12/31',100)")
        ' B0 is already expired, and the item lookups are expected to leave it out; the first test
        ' asserts that typing 1001 lists one batch.
        Db.Exec("Insert Into SubItems Values ('1001','Paracetamol','B0',2,5,10,'2000/01/01',20)")
        Db.Exec("Insert Into SubItems Values ('1002','Cough Syrup','S1',6,10,20,'2099/12/31',120)")
        Ui.Run(Sub()
                   If Not MyProject.Forms.frmMain.Visible Then MyProject.Forms.frmMain.Show()
                   MyProject.Forms.frmMain.lblCompanyName.Text = "Test Pharmacy"
                   MyProject.Forms.frmMain.txtdesig.Text = "Administrator"
                   MyProject.Forms.frmQuickLaunch.lblUserName.Text = "Admin (Administrator)"
               End Sub)
        ' Lets the main window finish showing before anything is opened inside it.
        Ui.Pump()
        ' Drains any messages shown so far, so later assertions only see messages from their own
        ' steps.
        Ui.TakeMessages()
    End Sub

    ''' <summary>Two invoices: an item by its number, one through the picker, a customer through the picker.</summary>
    <Fact>
    Public Sub SalesInvoiceSellsFromUnexpiredBatchesWithStoreTaxesAndPostsTheRegister()
        Start("Customer", "Sales", "SalesId", "SalesItem")
        Db.Exec("Insert Into Customer Values ('20001','Ann Lee','1 High St','Leeds','555')")
        Dim list = Ui.Run(Function()
                              ShowList(MyProject.Forms.frmSalesInvoice)
                              Return MyProject.Forms.frmSalesInvoice
                          End Function)
        ' Posted because the button opens the add dialog, which would block a Ui.Run call.
        Ui.Post(Sub() Click(list.btnAddNew))
        Dim f = Dialog(Of frmSalesInvoiceAdd)()
        ' This button opens the customer picker; a double click on the customer row below fills in
        ' the customer and closes the picker.
        Ui.Post(Sub() Click(f.btnSelectVendor))
        Dim c = Dialog(Of frmSalesInvoiceAddSelectCustomer)()
        Ui.Run(Sub() Pick(c.dgrdItems, 0, "20001", True))
        Ui.Run(Sub()
                   f.txtItemNo.Text = "1001"
                   Enter(f.txtItemNo)
                   ' Only B1 is offered for item 1001, because B0 has expired.
                   Assert.Equal(1, f.dgrdSelectSubItem.Rows.Count)
                   Pick(f.dgrdSelectSubItem, 2, "B1", True)
                   f.txtPurchaseQty.Text = "4"
                   ' Enter in the quantity box adds the line of 4 from B1 to the invoice.
                   Enter(f.txtPurchaseQty)
               End Sub)
        Ui.Post(Sub() Click(f.btnSelect))
        Dim p = Dialog(Of frmSalesInvoiceAddSelectItem)()
        Ui.Run(Sub()
                   ' The item picker lists both items, one row each.
                   Assert.Equal(2, p.dgrdItems.Rows.Count)
                   Pick(p.dgrdItems, 0, "1002", True)
               End Sub)
        Ui.Run(Sub()
                   f.txtPurchaseQty.Text = "2"
                   ' The quantity goes to item 1002 picked above, whose only batch is S1.
                   Enter(f.txtPurchaseQty)
                   f.txtDiscount.Text = "1"
                   f.txtAmountReceived.Text = "50"
               End Sub)
        Shot(f, "sales-invoice-add")
        Ui.Run(Sub()
                   ' Save and Close run in one call, since neither opens a dialog in this flow.
                   Click(f.btnSave)
                   Click(f.btnClose)
               End Sub)
        Ui.Post(Sub() Click(list.btnAddNew))
        f = Dialog(Of frmSalesInvoiceAdd)()
        Ui.Run(Sub()
                   f.txtItemNo.Text = "1001"
                   Enter(f.txtItemNo)
                   Pick(f.dgrdSelectSubItem, 2, "B1", True)
                   f.txtPurchaseQty.Text = "2"
                   Enter(f.txtPurchaseQty)
                   f.txtAmountReceived.Text = "20"
                   ' The second invoice is never saved with btnSave. The assertions below expect
                   ' it stored once Enter is pressed in the amount received box, as cash with no
                   ' customer.
                   Enter(f.txtAmountReceived)
                   Click(f.btnClose)
               End Sub)
        ' Amount 40 = 4 × 5 + 2 × 10. Tax 4 and additional tax 2 are 10 % and 5 % of 40. Total 45
        ' = 40 + 4 + 2 − 1, and the change is 50 − 45 = 5.
        Assert.Equal({"20001", "Ann Lee", "40", "4", "2", "1", "45", "50", "5"},
                     Cells("Select * From Sales Where SalesNo='10001'", "Customer", "CustomerName", "Amount", "Tax", "AdditionalTax", "Discount", "TotalAmount", "AmountReceived", "AmountReturn"))
        ' 2 × 5 = 10 plus 1 and 0.5 in taxes gives 11.5, with no discount; 20 − 11.5 = 8.5 is
        ' returned.
        Assert.Equal({"Cash", "11.5", "8.5"}, Cells("Select * From Sales Where SalesNo='10002'", "CustomerName", "TotalAmount", "AmountReturn"))
        ' B1 lost 4 and then 2 units: 50 − 6 = 44, and 44 × 2 = 88.
        Assert.Equal({"44", "88"}, Stock("B1"))
        Assert.Equal({"10", "20"}, Stock("B0"))
        ' S1: 20 − 2 = 18, and 18 × 6 = 108.
        Assert.Equal({"18", "108"}, Stock("S1"))
        Assert.Equal({"B1", "4"}, Cells("Select * From SalesItem Where ItemNo='1001' And ItemSalesNo='10001'", "BatchNo", "Qty"))
        ' The first voucher opens at 0 and books the 45 as income.
        Assert.Equal({"Sales", "0", "45", "0", "45"}, Cells("Select * From AccountRegister Where VoucherNo='100001'", "AccountName", "OpeningBal", "Income", "Expenses", "ClosingBal"))
        ' The second voucher opens at the first one's closing balance: 45 + 11.5 = 56.5.
        Assert.Equal({"45", "56.5"}, Cells("Select * From AccountRegister Where VoucherNo='100002'", "OpeningBal", "ClosingBal"))
        ' Viewing the first invoice, then deleting the second.
        Ui.Run(Sub() Pick(list.dgrdItems, 0, "10001"))
        Assert.Equal(2, Ui.Run(Function() list.dgrdItems_Item.Rows.Count))
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim v = Dialog(Of frmSalesInvoiceEdit)()
        ' CDbl then ToString turns the stored total's text into "45" whatever its decimals.
        Assert.Equal({"Ann Lee", "45", "2"}, Ui.Run(Function() {v.txtVendorName.Text, CDbl(v.txtTotalAmount.Text).ToString(), v.dgrdItems.Rows.Count.ToString()}))
        Ui.Run(Sub() Click(v.btnClose))
        Ui.Run(Sub()
                   Pick(list.dgrdItems, 0, "10002")
                   ' Delete acts on the current row, so the second invoice is made current first.
                   Click(list.btnDelete)
                   list.Close()
               End Sub)
        Assert.Equal(0, Db.Query("Select * From Sales Where SalesNo='10002'").Rows.Count)
        Assert.Equal(0, Db.Query("Select * From SalesItem Where ItemSalesNo='10002'").Rows.Count)
    End Sub

    <Fact>
    Public Sub SalesInvoiceRefusesAQuantityAboveTheBatchStock()
        Start("Sales", "SalesId", "SalesItem")
        Db.Exec("Insert Into SalesId Values ('10005')")
        Dim f = OpenSalesInvoice()
        ' Clears messages from opening the form, so Contains below only checks this test's steps.
        Ui.TakeMessages()
        Ui.Run(Sub()
                   f.txtItemNo.Text = "1002"
                   Enter(f.txtItemNo)
                   Pick(f.dgrdSelectSubItem, 2, "S1", True)
                   ' 21 is one more than the 20 units in S1.
                   f.txtPurchaseQty.Text = "21"
                   Enter(f.txtPurchaseQty)
                   Click(f.btnClose)
                   MyProject.Forms.frmSalesInvoice.Close()
               End Sub)
        Assert.Contains("Sale Qty Cannot Be More Than Current Stock Level", Ui.TakeMessages())
        ' The refused line leaves the batch and SalesItem untouched.
        Assert.Equal({"20", "120"}, Stock("S1"))
        Assert.Equal(0, Db.Query("Select * From SalesItem").Rows.Count)
    End Sub

    Private Function OpenSalesInvoice() As frmSalesInvoiceAdd
        ' The whole open sequence is posted, because btnAddNew blocks until the add dialog closes.
        Ui.Post(Sub()
                    ShowList(MyProject.Forms.frmSalesInvoice)
                    Click(MyProject.Forms.frmSalesInvoice.btnAddNew)
                End Sub)
        Return Dialog(Of frmSalesInvoiceAdd)()
    End Function

    ''' <summary>
    ''' Remove Item puts the line back into its own batch and recomputes the totals, in a new sale and in
    ''' an administrator's purchase edit, where the removed amount also comes off the vendor's balance.
    ''' </summary>
    <Fact>
    Public Sub RemoveItemRecomputesTheTotalsOfASaleAndOfAPurchaseEdit()
        Start("Sales", "SalesId", "SalesItem", "Vendor", "Purchase", "PurchaseItem")
        ' A second unexpired batch for 1001: 30 units worth 60.
        Db.Exec("Insert Into SubItems Values ('1001','Paracetamol','B2',2,5,30,'2099/12/31',60)")
        Dim f = OpenSalesInvoice()
        Ui.Run(Sub()
                   ' Each entry holds an item number, a batch and a quantity, separated by spaces.
                   For Each line In {"1002 S1 5", "1001 B2 4"}
                       f.txtItemNo.Text = line.Split(" "c)(0)
                       Enter(f.txtItemNo)
                       Pick(f.dgrdSelectSubItem, 2, line.Split(" "c)(1), True)
                       f.txtPurchaseQty.Text = line.Split(" "c)(2)
                       Enter(f.txtPurchaseQty)
                   Next
                   f.txtAmountReceived.Text = "60"
                   f.txtDiscount.Text = "1"
                   ' Column 2 of the invoice grid holds the batch, so this selects the B2 line of
                   ' 4.
                   Pick(f.dgrdItems, 2, "B2")
                   Click(f.btnRemove)
                   Click(f.btnSave)
                   Click(f.btnClose)
                   MyProject.Forms.frmSalesInvoice.Close()
               End Sub)
        ' 50 of syrup, taxes of 10 % and 5 %, a discount of 1, 60 received.
        Assert.Equal({"50", "5", "2.5", "56.5", "3.5"}, Cells("Select * From Sales", "Amount", "Tax", "AdditionalTax", "TotalAmount", "AmountReturn"))
        ' Removing the line puts the 4 units back, so B2 is again at 30 and 60.
        Assert.Equal({"30", "60"}, Stock("B2"))
        ' A purchase of 30 with taxes 1.5 and 0.6 and a discount of 1; its line of 10 from B2 is removed.
        Db.Exec("Insert Into Vendor Values ('V1','Acme Drugs','1 Mill Road','Leeds','555',1000)")
        ' The vendor's balance starts at 1000, and the total 31.1 = 30 + 1.5 + 0.6 − 1.
        Db.Exec("Insert Into Purchase Values ('10001','2025/01/05','2025/January','V1','Acme Drugs','1 Mill Road',30,1.5,0.6,1,31.1)")
        Db.Exec("Insert Into PurchaseItem Values ('10001','1002','Cough Syrup','S1','5','2',10)")
        ' The B2 line has quantity 10 and amount 20; removing it takes 20 off the total and off
        ' the vendor's balance.
        Db.Exec("Insert Into PurchaseItem Values ('10001','1001','Paracetamol','B2','10','2',20)")
        Dim list = Ui.Run(Function()
                              ShowList(MyProject.Forms.frmPurchaseInvoice)
                              Return MyProject.Forms.frmPurchaseInvoice
                          End Function)
        ' Start made the user an administrator, so a double click opens the administrator's edit
        ' form.
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim a = Dialog(Of frmPurchaseInvoiceEdit_Admin)()
        Ui.Run(Sub()
                   Pick(a.dgrdItems, 3, "B2")
                   Click(a.btnRemove)
                   Click(a.btnSave)
                   list.Close()
               End Sub)
        ' The syrup line's 10 remains; 31.1 − 20 = 11.1, because the taxes and discount are kept
        ' as saved.
        Assert.Equal({"10", "11.1"}, Cells("Select * From Purchase", "Amount", "TotalAmount"))
        Assert.Equal({"980"}, Cells("Select * From Vendor", "Amount"))
        ' The purchase put 10 units into B2, so removing it takes them out: 30 − 10 = 20, worth
        ' 40.
        Assert.Equal({"20", "40"}, Stock("B2"))
    End Sub

    ''' <summary>Sales 10001 sold 4 of B1 and 2 of S1, sale 10002 sold 2 of B1 (batches as left by them).</summary>
    Private Shared Sub SeedSales()
        Start("Sales", "SalesItem", "SalesReturn", "SalesReturnId", "SalesReturnItem")
        ' These values are B1 and S1 as the first sales test left them.
        Db.Exec("Update SubItems Set Qty=44, StockValue=88 Where BatchNo='B1'")
        Db.Exec("Update SubItems Set Qty=18, StockValue=108 Where BatchNo='S1'")
        Db.Exec("Insert Into Sales Values ('10001','2025/01/02','2025/January','20001','Ann Lee','1 High St','--',40,4,2,1,45,50,5)")
        ' The second sale is to the cash customer, with total 11.5 and change 8.5.
        Db.Exec("Insert Into Sales Values ('10002','2025/01/03','2025/January','10001','Cash','--','--',10,1,0.5,0,11.5,20,8.5)")
        Db.Exec("Insert Into SalesItem Values ('10001','1001','Acme','Paracetamol','B1','4','5',20)")
        Db.Exec("Insert Into SalesItem Values ('10001','1002','Beta','Cough Syrup','S1','2','10',20)")
        Db.Exec("Insert Into SalesItem Values ('10002','1001','Acme','Paracetamol','B1','2','5',10)")
    End Sub

    ''' <summary>Opens a new return, picks the sale and its item; the return quantity starts at the sold quantity.</summary>
    Private Function ReturnItem(salesNo As String, itemNo As String) As frmSalesReturnAdd
        Ui.Post(Sub()
                    ShowList(MyProject.Forms.frmSalesReturn)
                    Click(MyProject.Forms.frmSalesReturn.btnAddNew)
                End Sub)
        Dim f = Dialog(Of frmSalesReturnAdd)()
        ' This button opens the sales picker; a double click on a sale chooses it.
        Ui.Post(Sub() Click(f.CloudStartMenuButton1))
        Dim s = Dialog(Of frmSalesReturnAddSelectSales)()
        Ui.Run(Sub() Pick(s.dgrdItems, 0, salesNo, True))
        ' This button opens the item picker, which lists the items of the chosen sale.
        Ui.Post(Sub() Click(f.btnSelect))
        Dim i = Dialog(Of frmSalesReturnAddSelectItem)()
        Ui.Run(Sub() Pick(i.dgrdItems, 0, itemNo, True))
        Return f
    End Function

    <Fact>
    Public Sub SalesReturnPutsTheItemBackIntoItsBatchAndPostsTheRegister()
        SeedSales()
        ' The last register voucher closes at 56.5, so each return posts from that balance.
        Db.Exec("Insert Into AccountRegister Values ('100002','2025/01/03','2025/January','2025','10002','Sales','x',45,0,11.5,56.5,'--')")
        Dim f = ReturnItem("10001", "1002")
        Ui.Run(Sub()
                   ' One of the two syrup units sold on the first sale is returned.
                   f.txtReturnQty.Text = "1"
                   Click(f.btnAdd)
               End Sub)
        Shot(f, "sales-return-add")
        Ui.Run(Sub() Click(f.btnSave))
        ' The second return keeps the starting quantity, so both units sold from B1 go back.
        f = ReturnItem("10002", "1001")
        Ui.Run(Sub()
                   Click(f.btnAdd)
                   Click(f.btnSave)
               End Sub)
        ' 18 + 1 = 19 units, and 19 × 6 = 114.
        Assert.Equal({"19", "114"}, Stock("S1"))
        ' 44 + 2 = 46 units, and 46 × 2 = 92.
        Assert.Equal({"46", "92"}, Stock("B1"))
        ' 1 × 10 = 10, plus taxes of 10 % and 5 %, gives 11.5.
        Assert.Equal({"10001", "Ann Lee", "10", "1", "0.5", "11.5"}, Cells("Select * From SalesReturn Where SalesReturnNo='10001'", "SalesNo", "CustomerName", "AmountReturn", "Tax", "AdditionalTax", "TotalAmountReturn"))
        Assert.Equal({"S1", "1", "10"}, Cells("Select * From SalesReturnItem Where ItemReturnNo='10001'", "BatchNo", "Qty", "Amount"))
        Assert.Equal({"10002", "B1", "2"}, Cells("Select * From SalesReturn, SalesReturnItem Where SalesReturnNo='10002' And ItemReturnNo='10002'", "SalesNo", "BatchNo", "Qty"))
        ' The return is booked as an expense: 56.5 − 11.5 = 45.
        Assert.Equal({"Sales Return", "56.5", "11.5", "45"}, Cells("Select * From AccountRegister Where VoucherNo='100003'", "AccountName", "OpeningBal", "Expenses", "ClosingBal"))
        ' The second return is 2 × 5 = 10 plus 1.5 in taxes: 45 − 11.5 = 33.5.
        Assert.Equal({"45", "33.5"}, Cells("Select * From AccountRegister Where VoucherNo='100004'", "OpeningBal", "ClosingBal"))
        Ui.Run(Sub() MyProject.Forms.frmSalesReturn.Close())
    End Sub

    <Fact>
    Public Sub SalesReturnRefusesMoreThanSoldAndASaleAlreadyReturned()
        SeedSales()
        ' The third value marks sale 10002 as already returned; the return's own number 10001 does
        ' not count.
        Db.Exec("Insert Into SalesReturn Values ('10001','2025/01/04','10002','2025/01/03','2025/January','10001','Cash','--','--',10,0,0,10,'--')")
        Dim f = ReturnItem("10001", "1001")
        Ui.TakeMessages()
        ' Only 4 units were sold on the first sale. Setting the text alone is enough to trigger
        ' the check.
        Ui.Run(Sub() f.txtReturnQty.Text = "5")
        Assert.Contains("Return Qty Cannot Be More Than Purchase Qty. 4", Ui.TakeMessages())
        ' The refused quantity is cleared from the box.
        Assert.Equal("", Ui.Run(Function() f.txtReturnQty.Text))
        Ui.Post(Sub() Click(f.CloudStartMenuButton1))
        Dim s = Dialog(Of frmSalesReturnAddSelectSales)()
        Ui.Run(Sub()
                   Pick(s.dgrdItems, 0, "10002", True)
                   ' Choosing the returned sale leaves the picker open.
                   Assert.True(s.Visible)
                   s.Close()
                   Click(f.btnClose)
                   MyProject.Forms.frmSalesReturn.Close()
               End Sub)
        Assert.Contains("This Sales Number Already Returned", Ui.TakeMessages())
        ' Nothing is written, so B1 keeps its seeded 44 and 88.
        Assert.Equal({"44", "88"}, Stock("B1"))
    End Sub

    ''' <summary>
    ''' A sale or a purchase counts as returned by the return's SalesNo or PurchaseNo, not by its own
    ''' number: return 10001 is of sale 10002 and of purchase 10002. A sale's item typed by number goes
    ''' back into its batch with the sold quantity.
    ''' </summary>
    <Fact>
    Public Sub ReturnsRefuseOnlyASaleOrAPurchaseAlreadyReturned()
        SeedSales()
        Db.Clear("Vendor", "Purchase", "PurchaseReturn")
        Db.Exec("Insert Into SalesReturn Values ('10001','2025/01/04','10002','2025/01/03','2025/January','10001','Cash','--','--',10,0,0,10,'--')")
        Db.Exec("Insert Into Vendor Values ('V1','Acme Drugs','1 Mill Road','Leeds','555',1000)")
        Db.Exec("Insert Into Purchase Values ('10001','2025/01/05','2025/January','V1','Acme Drugs','1 Mill Road',25,0,0,0,25)")
        Db.Exec("Insert Into Purchase Values ('10002','2025/01/06','2025/January','V1','Acme Drugs','1 Mill Road',10,0,0,0,10)")
        ' The purchase return's fourth value marks purchase 10002 as returned.
        Db.Exec("Insert Into PurchaseReturn Values ('10001','2025/01/07','2025/January','10002','2025/01/06','V1','Acme Drugs','--',10,0,0,10,'--')")
        Ui.Post(Sub()
                    ShowList(MyProject.Forms.frmSalesReturn)
                    Click(MyProject.Forms.frmSalesReturn.btnAddNew)
                End Sub)
        Dim s = Dialog(Of frmSalesReturnAdd)()
        Ui.TakeMessages()
        Ui.Run(Sub()
                   s.txtPurchaseInvoiceNo.Text = "10002"
                   Enter(s.txtPurchaseInvoiceNo)
                   ' A returned sale fills in no customer.
                   Assert.Equal("", s.txtVendorName.Text)
                   s.txtPurchaseInvoiceNo.Text = "10001"
                   Enter(s.txtPurchaseInvoiceNo)
                   ' Sale 10001 is accepted even though a return numbered 10001 exists.
                   Assert.Equal("Ann Lee", s.txtVendorName.Text)
                   s.txtItemNo.Text = "1001"
                   Enter(s.txtItemNo)
                   ' The stock check below expects Add alone to return the 4 sold units to B1,
                   ' since the form is closed without saving.
                   Click(s.btnAdd)
                   Click(s.btnClose)
                   MyProject.Forms.frmSalesReturn.Close()
               End Sub)
        ' 44 + 4 = 48 units, and 48 × 2 = 96.
        Assert.Equal({"48", "96"}, Stock("B1"))
        Ui.Post(Sub()
                    ShowList(MyProject.Forms.frmPurchaseReturn)
                    Click(MyProject.Forms.frmPurchaseReturn.btnAddNew)
                End Sub)
        Dim p = Dialog(Of frmPurchaseReturnAdd)()
        Ui.Run(Sub()
                   p.txtPurchaseInvoiceNo.Text = "10002"
                   Enter(p.txtPurchaseInvoiceNo)
                   Assert.Equal("", p.txtVendorName.Text)
                   p.txtPurchaseInvoiceNo.Text = "10001"
                   Enter(p.txtPurchaseInvoiceNo)
                   Assert.Equal("Acme Drugs", p.txtVendorName.Text)
               End Sub)
        Ui.Post(Sub() Click(p.CloudStartMenuButton1))
        Dim picker = Dialog(Of frmPurchaseReturnAddSelectPurchase)()
        Ui.Run(Sub()
                   Pick(picker.dgrdItems, 0, "10002", True)
                   Assert.True(picker.Visible)
                   Pick(picker.dgrdItems, 0, "10001", True)
                   ' The picker closes only for the purchase not yet returned.
                   Assert.False(picker.Visible)
               End Sub)
        ' Lets the picker finish closing before the forms are closed.
        Ui.Pump()
        Ui.Run(Sub()
                   Click(p.btnClose)
                   MyProject.Forms.frmPurchaseReturn.Close()
               End Sub)
        ' The refusals raised in this test, both by typing and by picking, are checked together.
        Dim m = Ui.TakeMessages()
        Assert.Contains("This Sales Number Already Returned", m)
        Assert.Contains("This Purchase Number Already Returned", m)
        Assert.Contains("This Purchase No Already Returned", m)
    End Sub

    ''' <summary>Damage of a batch picked in the list and of an item typed by number; viewing; an administrator's edit.</summary>
    <Fact>
    Public Sub DamageStockTakesTheBatchOutOfStockAndTheAdministratorCanEditIt()
        Start("DamageStock", "DamageStockId", "DamageStockItem")
        Dim list = Ui.Run(Function()
                              ShowList(MyProject.Forms.frmDamageStock)
                              Return MyProject.Forms.frmDamageStock
                          End Function)
        ' The third toolbar button opens the add dialog.
        Ui.Post(Sub() Click(list.ToolStripButton3))
        Dim f = Dialog(Of frmDamageStockAdd)()
        Ui.Post(Sub() Click(f.btnSelect))
        Dim p = Dialog(Of frmDamageStockAddSelectItem)()
        ' Column 2 of the picker holds the batch.
        Ui.Run(Sub() Pick(p.dgrdItems, 2, "B1", True))
        Ui.Run(Sub()
                   f.txtDamageQty.Text = "5"
                   f.txtReason.Text = "Broken"
                   Click(f.btnAdd)
                   ' Typing 1002 and pressing Enter picks its only unexpired batch, S1.
                   f.txtItemNo.Text = "1002"
                   Enter(f.txtItemNo)
                   f.txtDamageQty.Text = "2"
                   Click(f.btnAdd)
                   f.txtDescription.Text = "Shelf fell"
               End Sub)
        Shot(f, "damage-stock-add")
        Ui.Run(Sub() Click(f.btnSave))
        ' 50 − 5 = 45 units, and 45 × 2 = 90.
        Assert.Equal({"45", "90"}, Stock("B1"))
        Assert.Equal({"18", "108"}, Stock("S1"))
        ' The total is counted at cost: 5 × 2 + 2 × 6 = 22.
        Assert.Equal({"Shelf fell", "22"}, Cells("Select * From DamageStock Where AdjustmentId='10001'", "Description", "TotalAmount"))
        Assert.Equal({"B1", "5", "10", "Broken"}, Cells("Select * From DamageStockItem Where ItemNo='1001'", "BatchNo", "DamageQty", "Amount", "Reason"))
        ' A user views it; the administrator removes the syrup line and saves.
        Ui.Run(Sub() MyProject.Forms.frmMain.txtdesig.Text = "User")
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim v = Dialog(Of frmDamageStockEdit)()
        Assert.Equal(2, Ui.Run(Function() v.dgrdItems.Rows.Count))
        Ui.Run(Sub()
                   Click(v.btnClose)
                   MyProject.Forms.frmMain.txtdesig.Text = "Administrator"
               End Sub)
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim a = Dialog(Of frmDamageStockEdit_Admin)()
        Ui.Run(Sub()
                   ' Column 1 of the administrator's grid holds the item number.
                   Pick(a.dgrdItems, 1, "1002")
                   Click(a.btnRemove)
                   a.txtDescription.Text = "Shelf fell, syrup was fine"
                   Click(a.btnSave)
                   list.Close()
               End Sub)
        ' Removing the syrup line puts its 2 units back, and the total drops to the 10 of the B1
        ' line.
        Assert.Equal({"20", "120"}, Stock("S1"))
        Assert.Equal({"Shelf fell, syrup was fine", "10"}, Cells("Select * From DamageStock Where AdjustmentId='10001'", "Description", "TotalAmount"))
        Assert.Equal(1, Db.Query("Select * From DamageStockItem").Rows.Count)
    End Sub

    <Fact>
    Public Sub DamageStockRefusesMoreThanTheBatchHolds()
        Start("DamageStock", "DamageStockId", "DamageStockItem")
        Ui.Post(Sub()
                    ShowList(MyProject.Forms.frmDamageStock)
                    Click(MyProject.Forms.frmDamageStock.ToolStripButton3)
                End Sub)
        Dim f = Dialog(Of frmDamageStockAdd)()
        Ui.TakeMessages()
        Ui.Run(Sub()
                   f.txtItemNo.Text = "1002"
                   Enter(f.txtItemNo)
                   ' 21 is one more than the 20 units in S1.
                   f.txtDamageQty.Text = "21"
                   Click(f.btnAdd)
                   Click(f.btnClose)
                   MyProject.Forms.frmDamageStock.Close()
               End Sub)
        Dim m = Ui.TakeMessages()
        Assert.Contains("Damage Qty Cannot BE More Than Qty Available!", m)
        Assert.Contains("Please Enter Damage Qty.", m)
        ' Neither message lets anything through, so S1 keeps 20 and 120.
        Assert.Equal({"20", "120"}, Stock("S1"))
    End Sub

    ''' <summary>An item listed three times: Remove takes back one line, even one above what is left, here and in the administrator's edit.</summary>
    <Fact>
    Public Sub DamageStockRemovesOneLineOfAnItemListedThrice()
        Start("DamageStock", "DamageStockId", "DamageStockItem")
        Dim list = Ui.Run(Function()
                              ShowList(MyProject.Forms.frmDamageStock)
                              Return MyProject.Forms.frmDamageStock
                          End Function)
        Ui.Post(Sub() Click(list.ToolStripButton3))
        Dim f = Dialog(Of frmDamageStockAdd)()
        Ui.Run(Sub()
                   ' Three lines of S1 take out 16 units, leaving 4.
                   For Each qty In {"12", "3", "1"}
                       f.txtItemNo.Text = "1002"
                       Enter(f.txtItemNo)
                       f.txtDamageQty.Text = qty
                       Click(f.btnAdd)
                   Next
                   ' The line of 12 is removed while only 4 units remain in the batch.
                   Pick(f.dgrdItems, 3, "12")
                   Click(f.btnRemove)
                   Click(f.btnSave)
               End Sub)
        ' 20 − 3 − 1 = 16 units, and 16 × 6 = 96.
        Assert.Equal({"16", "96"}, Stock("S1"))
        Assert.Equal(2, Db.Query("Select * From DamageStockItem").Rows.Count)
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim a = Dialog(Of frmDamageStockEdit_Admin)()
        Ui.Run(Sub()
                   ' Column 4 of the administrator's grid holds the quantity, so the line of 1 is
                   ' chosen.
                   Pick(a.dgrdItems, 4, "1")
                   Click(a.btnRemove)
                   Click(a.btnSave)
                   list.Close()
               End Sub)
        ' The removed unit goes back: 16 + 1 = 17, and 17 × 6 = 102.
        Assert.Equal({"17", "102"}, Stock("S1"))
        ' Only the line of 3 remains: 3 × 6 = 18.
        Assert.Equal({"3", "18"}, Cells("Select * From DamageStockItem", "DamageQty", "Amount"))
        Assert.Equal({"18"}, Cells("Select * From DamageStock", "TotalAmount"))
        Assert.Equal(1, Db.Query("Select * From DamageStockItem").Rows.Count)
    End Sub

    <Fact>
    Public Sub PrescriptionForAPatientByADoctorIsSavedViewedEditedAndDeleted()
        Start("Doctor", "Patient", "Prescription", "PrescriptionId", "Prescription_Item")
        Db.Exec("Insert Into Doctor Values ('30001','Dr Who','Street','Town','ST','1','C','555','General','GP')")
        Db.Exec("Insert Into Patient Values ('40001','Adult','Bob Ray','Road','Town','ST','1','C','555','None')")
        Dim list = Ui.Run(Function()
                              ShowList(MyProject.Forms.frmPrescription)
                              Return MyProject.Forms.frmPrescription
                          End Function)
        Ui.Post(Sub() Click(list.btnAddNew))
        Dim f = Dialog(Of frmPrescriptionAdd)()
        Ui.TakeMessages()
        ' Saving before a doctor and a patient are chosen shows the compulsory-fields message.
        Ui.Run(Sub() Click(f.btnSave))
        Assert.Contains("Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!", Ui.TakeMessages())
        Ui.Post(Sub() Click(f.btnSelectDoctor))
        Dim d = Dialog(Of frmPrescriptionAddSelectDoctor)()
        Ui.Run(Sub() Pick(d.dgrdItems, 0, "30001", True))
        Ui.Post(Sub() Click(f.btnSelectPatient))
        Dim pt = Dialog(Of frmPrescriptionAddSelectPatient)()
        Ui.Run(Sub() Pick(pt.dgrdItems, 0, "40001", True))
        Ui.Run(Sub()
                   f.txtItemNo.Text = "1001"
                   ' Enter in the item box fills in the medicine name that the saved line holds.
                   Enter(f.txtItemNo)
                   f.txtDosage.Text = "1 tablet"
                   f.txtInstruction.Text = "After meals"
                   Click(f.btnAdd)
                   f.txtItemNo.Text = "1002"
                   Enter(f.txtItemNo)
                   f.txtDosage.Text = "5 ml"
                   Click(f.btnAdd)
                   f.txtAdditionalNotes.Text = "Review in a week"
               End Sub)
        Shot(f, "prescription-add")
        Ui.Run(Sub() Click(f.btnSave))
        ' The first prescription is numbered 10001, as the sales and returns are in the tests
        ' above.
        Assert.Equal({"30001", "Dr Who", "40001", "Bob Ray", "Review in a week"}, Cells("Select * From Prescription Where PrescriptionId='10001'", "DoctorNo", "DoctorName", "PatientNo", "PatientName", "AdditionalNotes"))
        Assert.Equal({"Paracetamol", "1 tablet", "After meals"}, Cells("Select * From Prescription_Item Where ItemId='10001' And MedicineNo='1001'", "MedicineName", "Dosage", "Instruction"))
        Assert.Equal({"Cough Syrup", "5 ml"}, Cells("Select * From Prescription_Item Where ItemId='10001' And MedicineNo='1002'", "MedicineName", "Dosage"))
        Ui.Run(Sub() Pick(list.dgrdItems, 0, "10001"))
        ' A single click loads the prescription's two lines into the lower grid.
        Assert.Equal(2, Ui.Run(Function() list.dgrdItems_Item.Rows.Count))
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "10001", True))
        Dim v = Dialog(Of frmPrescriptionEdit)()
        Ui.Run(Sub()
                   Assert.Equal(2, v.dgrdItems.Rows.Count)
                   Assert.Equal("Bob Ray", v.txtPatientName.Text)
                   v.txtAdditionalNotes.Text = "Review in two weeks"
                   ' Saving the edit changes only the notes checked below.
                   Click(v.btnSave)
               End Sub)
        Assert.Equal({"Review in two weeks"}, Cells("Select * From Prescription", "AdditionalNotes"))
        Ui.Run(Sub()
                   Pick(list.dgrdItems, 0, "10001")
                   ' Deleting removes the prescription and all of its lines, as the two counts
                   ' below check.
                   Click(list.btnDelete)
                   list.Close()
               End Sub)
        Assert.Equal(0, Db.Query("Select * From Prescription").Rows.Count)
        Assert.Equal(0, Db.Query("Select * From Prescription_Item").Rows.Count)
    End Sub
End Class
