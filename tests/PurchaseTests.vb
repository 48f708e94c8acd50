Imports System.Reflection
Imports BrabeDex.My

''' <summary>
''' The purchase jobs through the program's own forms: purchase order, purchase invoice, purchase
''' return and vendor payment, each from its list form, with the vendor and item pickers.
''' </summary>
Public Class PurchaseTests
    ''' <summary>
    ''' One Enter key press is shared by every raise in this instance, and each box acts on it to
    ''' look up or add a line.
    ''' </summary>
    Private Enter As New KeyPressEventArgs(ChrW(13))

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts from these tables
        ' emptied and seeded: two vendors with balances 1000 and 10, and two items with one batch
        ' each.
        Db.Clear("Vendor", "Items", "SubItems", "Purchase", "PurchaseId", "PurchaseItem", "PurchaseOrder", "PurchaseOrderId",
                 "PurchaseOrderItem", "PurchaseReturn", "PurchaseReturnId", "PurchaseReturnItem", "VendorPayment")
        Db.Exec("Insert Into Vendor Values ('V1','Acme Drugs','1 Mill Road','Leeds','555',1000)")
        Db.Exec("Insert Into Vendor Values ('V2','Best Pharma','2 Dock Street','Hull','556',10)")
        Db.Exec("Insert Into Items Values ('I1','Tablet','Maker','Aspirin',NULL,'--')")
        Db.Exec("Insert Into Items Values ('I2','Syrup','Maker','Cough Syrup',NULL,'--')")
        ' Each batch row holds the item, name, batch, cost 2.5 or 1, selling price, quantity 40 or
        ' 20, expiry, and a stock value equal to quantity times cost: 40 x 2.5 = 100 and 20 x 1 =
        ' 20.
        Db.Exec("Insert Into SubItems Values ('I1','Aspirin','B1',2.5,3,40,'2099/12/31',100)")
        Db.Exec("Insert Into SubItems Values ('I2','Cough Syrup','B2',1,1.5,20,'2099/12/31',20)")
        ' The forms read the tax rates from the store that the main window shows.
        Db.Clear("StoreInfo")
        Db.Exec("Insert Into StoreInfo Values ('Test Pharmacy','1 Main Road','Springfield','ST','12345','Country','555','TIN','DL','--','5','--','2','shop@example.com')")
    End Sub

    ''' <summary>Logs in as administrator of the test store and opens a list form.</summary>
    Private Sub Open(list As Func(Of Form))
        ' The company label and designation are set before the list is built, so it opens for the
        ' seeded store as an administrator; any messages from opening are then discarded.
        Ui.Run(Sub()
                   MyProject.Forms.frmMain.lblCompanyName.Text = "Test Pharmacy"
                   MyProject.Forms.frmMain.txtdesig.Text = "Administrator"
                   list().Show()
               End Sub)
        Ui.TakeMessages()
    End Sub

    ''' <summary>Makes row i of a grid the current one, then clicks it (or double-clicks).</summary>
    Private Sub Pick(grid As DataGridView, i As Integer, Optional method As String = "OnClick")
        ' The first visible cell is used because DataGridView refuses an invisible current cell;
        ' the raise then sees row i as current.
        grid.CurrentCell = grid.Rows(i).Cells.Cast(Of DataGridViewCell)().First(Function(x) x.Visible)
        Raise(grid, method)
    End Sub

    ''' <summary>Clicks a control that opens a dialog of type T, and double-clicks row i in its grid.</summary>
    Private Sub PickIn(Of T As Form)(opener As Control, i As Integer)
        ' The opener is posted because the picker is modal; the first grid found anywhere in the
        ' picker gets the double-click on row i.
        Ui.Post(Sub() Raise(opener, "OnClick"))
        Dim picker = Ui.WaitFor(Of T)()
        Ui.Run(Sub() Pick(Ui.AllControls(picker).OfType(Of DataGridView)().First(), i, "OnDoubleClick"))
    End Sub

    ''' <summary>The rows of a query, values by spaces and rows by "|", amounts without trailing zeros.</summary>
    Private Function Rows(sql As String) As String
        ' Decimals lose trailing zeros through 0.##, so 130.00 reads 130 and 2.50 reads 2.5; other
        ' values use ToString.
        Return String.Join("|", Db.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##"), x.ToString())))))
    End Function

    Private Function Value(sql As String) As Object
        ' Reads the first column of the first row; an empty result throws, so callers query only
        ' rows that must exist.
        Return Db.Query(sql).Rows(0)(0)
    End Function

    ''' <summary>
    ''' vendor and items are row indexes in the pickers' grids, not numbers; each item is added with
    ''' quantity 10, and then the order is saved.
    ''' </summary>
    Private Sub AddOrder(vendor As Integer, ParamArray items As Integer())
        Ui.Post(Sub() MyProject.Forms.frmPurchaseOrder.btnAddNew.PerformClick())
        Dim f = Ui.WaitFor(Of frmPurchaseOrderAdd)()
        PickIn(Of frmPurchaseOrderAddSelectVendor)(f.btnSelectVendor, vendor)
        For Each i In items
            PickIn(Of frmPurchaseOrderAddSelectItem)(f.btnSelect, i)
            Ui.Run(Sub()
                       f.txtOrderQty.Text = "10"
                       Raise(f.btnAdd, "OnClick")
                   End Sub)
        Next
        Ui.Run(Sub() Raise(f.btnSave, "OnClick"))
    End Sub

    <Fact>
    Public Sub PurchaseOrderIsSavedViewedEditedAndDeleted()
        Open(Function() MyProject.Forms.frmPurchaseOrder)
        ' Order one is vendor row 0 with item rows 0 and 1, and order two is vendor row 1 with
        ' item row 1; the assertions read these back as V1 with I1 and I2, and V2 with I2.
        AddOrder(0, 0, 1)
        AddOrder(1, 1)
        Assert.Equal("V1 Acme Drugs|V2 Best Pharma", Rows("Select VendorNo, VendorName From PurchaseOrder Order By OrderNo"))
        Assert.Equal("10001 I1 Aspirin 10|10001 I2 Cough Syrup 10|10002 I2 Cough Syrup 10", Rows("Select * From PurchaseOrderItem Order By ItemOrderNo, ItemNo"))

        ' A user views the first order with its two items.
        Dim list = Ui.Run(Function() MyProject.Forms.frmPurchaseOrder)
        ' With User as the designation the double-click opens the plain view form, and with
        ' Administrator it opens frmPurchaseOrderEdit_Admin, so the designation is switched before
        ' each double-click.
        Ui.Run(Sub() MyProject.Forms.frmMain.txtdesig.Text = "User")
        ' Posted because the view opens modally; btnClose ends it.
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "OnDoubleClick"))
        Dim view = Ui.WaitFor(Of frmPurchaseOrderEdit)()
        Assert.Equal(2, Ui.Run(Function() view.dgrdItems.Rows.Count))
        Ui.Run(Sub() Raise(view.btnClose, "OnClick"))

        ' The administrator moves the second order to the first vendor, removes its item and deletes it.
        Ui.Run(Sub() MyProject.Forms.frmMain.txtdesig.Text = "Administrator")
        Ui.Post(Sub() Pick(list.dgrdItems, 1, "OnDoubleClick"))
        Dim edit = Ui.WaitFor(Of frmPurchaseOrderEdit_Admin)()
        ' The admin edit's vendor picker chooses row 0, V1, for the second order.
        PickIn(Of frmPurchaseOrderEdit_AdminSelectVendor)(edit.btnSelectVendor, 0)
        Ui.Run(Sub()
                   ' Row 0 is the order's only line, I2, so the order is empty when it is saved.
                   Pick(edit.dgrdItems, 0)
                   Raise(edit.btnRemove, "OnClick")
                   Raise(edit.btnSave, "OnClick")
               End Sub)
        Assert.Equal("V1", Value("Select VendorNo From PurchaseOrder Where OrderNo='10002'"))
        Assert.Equal(0, Db.Query("Select * From PurchaseOrderItem Where ItemOrderNo='10002'").Rows.Count)
        ' The list still shows two orders; row 1 is the edited one, and deleting it leaves 10001.
        Ui.Run(Sub()
                   Pick(list.dgrdItems, 1)
                   list.btnDelete.PerformClick()
               End Sub)
        Assert.Equal("10001", Value("Select OrderNo From PurchaseOrder"))
    End Sub

    ''' <summary>
    ''' vendor is a picker row, and qty1 and qty2 are the quantities of I1 and I2. Each line types
    ''' the item number, presses Enter to list its batches, double-clicks batch row 0, and presses
    ''' Enter in the quantity box to add the line.
    ''' </summary>
    Private Sub AddInvoice(vendor As Integer, qty1 As String, qty2 As String)
        Ui.Post(Sub() MyProject.Forms.frmPurchaseInvoice.btnAddNew.PerformClick())
        Dim f = Ui.WaitFor(Of frmPurchaseInvoiceAdd)()
        PickIn(Of frmPurchaseInvoiceAddSelectVendor)(f.btnSelectVendor, vendor)
        Ui.Run(Sub()
                   For Each line In {"I1 " & qty1, "I2 " & qty2}
                       f.txtItemNo.Text = line.Split(" "c)(0)
                       Raise(f.txtItemNo, "OnKeyPress", Enter)
                       Pick(f.dgrdSelectSubItem, 0, "OnDoubleClick")
                       f.txtPurchaseQty.Text = line.Split(" "c)(1)
                       Raise(f.txtPurchaseQty, "OnKeyPress", Enter)
                   Next
                   Raise(f.btnSave, "OnClick")
               End Sub)
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceRaisesStockAndVendorBalance()
        Open(Function() MyProject.Forms.frmPurchaseInvoice)
        AddInvoice(0, "10", "5")
        AddInvoice(0, "2", "3")
        ' Aspirin 40 + 10 + 2 at 2.50, cough syrup 20 + 5 + 3 at 1; invoices of 30 and 8 on a balance of 1000.
        Assert.Equal("52 130|28 28", Rows("Select Qty, StockValue From SubItems Order By ItemNo"))
        ' Each invoice total is quantity times cost: 10 x 2.50 + 5 x 1 = 30 and 2 x 2.50 + 3 x 1 =
        ' 8, which brings V1 to 1000 + 30 + 8 = 1038. The stock values above are 52 x 2.5 = 130
        ' and 28 x 1 = 28.
        Assert.Equal("10001 V1 30|10002 V1 8", Rows("Select PurchaseNo, Vendor, TotalAmount From Purchase Order By PurchaseNo"))
        Assert.Equal(1038D, CDec(Value("Select Amount From Vendor Where VendorNo='V1'")))
        ' Two lines per invoice give four rows.
        Assert.Equal(4, Db.Query("Select * From PurchaseItem").Rows.Count)

        ' A user views the first invoice's items.
        Dim list = Ui.Run(Function() MyProject.Forms.frmPurchaseInvoice)
        Ui.Run(Sub() MyProject.Forms.frmMain.txtdesig.Text = "User")
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "OnDoubleClick"))
        Dim view = Ui.WaitFor(Of frmPurchaseInvoiceEdit)()
        Assert.Equal(2, Ui.Run(Function() view.dgrdItems.Rows.Count))
        Ui.Run(Sub() Raise(view.btnClose, "OnClick"))

        ' The administrator removes both items of the second invoice (saved with Ctrl+S), then deletes it.
        Ui.Run(Sub() MyProject.Forms.frmMain.txtdesig.Text = "Administrator")
        Ui.Post(Sub() Pick(list.dgrdItems, 1, "OnDoubleClick"))
        Dim edit = Ui.WaitFor(Of frmPurchaseInvoiceEdit_Admin)()
        Ui.Run(Sub()
                   ' Row 1 is removed before row 0, so each index still names a line at the moment
                   ' it is used.
                   Pick(edit.dgrdItems, 1)
                   Raise(edit.btnRemove, "OnClick")
                   Pick(edit.dgrdItems, 0)
                   Raise(edit.btnRemove, "OnClick")
                   ' Ctrl+S is raised on the form's KeyDown instead of clicking Save.
                   Raise(edit, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.S))
               End Sub)
        ' With both lines removed the second invoice's amount is 0, and the stock drops back: 52 -
        ' 2 = 50 and 28 - 3 = 25.
        Assert.Equal(0D, CDec(Value("Select Amount From Purchase Where PurchaseNo='10002'")))
        Assert.Equal("50|25", Rows("Select Qty From SubItems Order By ItemNo"))
        Ui.Run(Sub()
                   ' Row 1 is still the second invoice, which the delete removes, leaving 10001.
                   Pick(list.dgrdItems, 1)
                   list.btnDelete.PerformClick()
               End Sub)
        Assert.Equal("10001", Value("Select PurchaseNo From Purchase"))
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceTotalKeepsTaxesAndDiscountAsItemsAreAddedAndRemoved()
        Open(Function() MyProject.Forms.frmPurchaseInvoice)
        Ui.Post(Sub() MyProject.Forms.frmPurchaseInvoice.btnAddNew.PerformClick())
        Dim f = Ui.WaitFor(Of frmPurchaseInvoiceAdd)()
        PickIn(Of frmPurchaseInvoiceAddSelectVendor)(f.btnSelectVendor, 0)
        Ui.Run(Sub()
                   ' The rates act as percentages of the amount and the discount as a fixed sum,
                   ' as the totals below show.
                   f.txtTaxRate.Text = "10"
                   f.txtAdditionalTaxRate.Text = "5"
                   f.txtDiscount.Text = "2"
                   For Each line In {"I1 10", "I2 5"}
                       f.txtItemNo.Text = line.Split(" "c)(0)
                       Raise(f.txtItemNo, "OnKeyPress", Enter)
                       Pick(f.dgrdSelectSubItem, 0, "OnDoubleClick")
                       f.txtPurchaseQty.Text = line.Split(" "c)(1)
                       Raise(f.txtPurchaseQty, "OnKeyPress", Enter)
                   Next
                   Pick(f.dgrdItems, 1)
                   Raise(f.btnRemove, "OnClick")
                   Raise(f.btnSave, "OnClick")
               End Sub)
        ' The rates and the discount are typed first; 10 aspirin at 2.50 stay, the syrup is removed.
        Assert.Equal("25 2.5 1.25 2 26.75", Rows("Select Amount, Tax, AdditionalTax, Discount, TotalAmount From Purchase"))
        ' Tax is 10% of 25 = 2.5 and additional tax 5% = 1.25, less the discount: 25 + 2.5 + 1.25
        ' - 2 = 26.75, added to V1's 1000.
        Assert.Equal(1026.75D, CDec(Value("Select Amount From Vendor Where VendorNo='V1'")))
    End Sub

    ''' <summary>
    ''' purchase is a row in the purchase picker opened from CloudStartMenuButton1. The item and
    ''' quantity are each confirmed with Enter, and ctrlS chooses Ctrl+S over the Save button.
    ''' </summary>
    Private Sub AddReturn(purchase As Integer, item As String, qty As String, Optional ctrlS As Boolean = False)
        Ui.Post(Sub() MyProject.Forms.frmPurchaseReturn.btnAddNew.PerformClick())
        Dim f = Ui.WaitFor(Of frmPurchaseReturnAdd)()
        PickIn(Of frmPurchaseReturnAddSelectPurchase)(f.CloudStartMenuButton1, purchase)
        Ui.Run(Sub()
                   f.txtItemNo.Text = item
                   Raise(f.txtItemNo, "OnKeyPress", Enter)
                   f.txtPurchaseQty.Text = qty
                   Raise(f.txtPurchaseQty, "OnKeyPress", Enter)
                   If ctrlS Then Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.S)) Else Raise(f.btnSave, "OnClick")
               End Sub)
    End Sub

    <Fact>
    Public Sub PurchaseReturnLowersTheBatchAndIsListed()
        ' The purchases and their lines are inserted directly, giving the return dialog two
        ' invoices to pick: 10001 from V1 with 10 aspirin, and 10002 from V2 with 10 syrup.
        Db.Exec("Insert Into Purchase Values ('10001','2024/01/05','2024/January','V1','Acme Drugs','1 Mill Road',25,0,0,0,25)")
        Db.Exec("Insert Into Purchase Values ('10002','2024/01/06','2024/January','V2','Best Pharma','2 Dock Street',10,0,0,0,10)")
        Db.Exec("Insert Into PurchaseItem Values ('10001','I1','Aspirin','B1','10','2.50',25)")
        Db.Exec("Insert Into PurchaseItem Values ('10002','I2','Cough Syrup','B2','10','1',10)")
        Open(Function() MyProject.Forms.frmPurchaseReturn)
        ' The first return saves with Ctrl+S and the second with the button, so both ways of
        ' saving are covered.
        AddReturn(0, "I1", "4", ctrlS:=True)
        AddReturn(1, "I2", "3")
        ' Aspirin 40 - 4 at 2.50, cough syrup 20 - 3 at 1; the vendors' balances fall by 10 and 3.
        Assert.Equal("36 90|17 17", Rows("Select Qty, StockValue From SubItems Order By ItemNo"))
        ' The join pairs each return with its lines through PurchaseReturnItemNo; each return has
        ' one line.
        Assert.Equal("10001 10001 I1 B1 4|10002 10002 I2 B2 3", Rows("Select r.PurchaseReturnNo, r.PurchaseNo, i.ItemNo, i.BatchNo, i.Qty From PurchaseReturn r, PurchaseReturnItem i Where i.PurchaseReturnItemNo = r.PurchaseReturnNo Order By 1"))
        ' Returns are valued at cost, 4 x 2.50 = 10 and 3 x 1 = 3, giving 990 and 7; the stock
        ' values come to 36 x 2.5 = 90 and 17 x 1 = 17.
        Assert.Equal("990|7", Rows("Select Amount From Vendor Order By VendorNo"))

        Dim list = Ui.Run(Function() MyProject.Forms.frmPurchaseReturn)
        Assert.Equal(2, Ui.Run(Function() list.dgrdItems.Rows.Count))
        ' Row 1 is the second return, and its view shows the invoice number, the vendor name and
        ' its single line.
        Ui.Post(Sub() Pick(list.dgrdItems, 1, "OnDoubleClick"))
        Dim view = Ui.WaitFor(Of frmPurchaseReturnEdit)()
        Assert.Equal("10002 Best Pharma 1", Ui.Run(Function() view.txtPurchaseInvoiceNo.Text & " " & view.txtVendorName.Text & " " & view.dgrdItems.Rows.Count))
        Ui.Run(Sub() Raise(view.btnClose, "OnClick"))
    End Sub

    ''' <summary>
    ''' Always pays vendor row 0, V1; payment mode index 1 is the one the expected rows show as
    ''' Cash.
    ''' </summary>
    Private Sub AddPayment(paid As String)
        Ui.Post(Sub() MyProject.Forms.frmVendorsPayment.btnAddNew.PerformClick())
        Dim f = Ui.WaitFor(Of frmVendorsPaymentAdd)()
        PickIn(Of frmVendorsPaymentAddSelectVendor)(f.btnSelectVendor, 0)
        Ui.Run(Sub()
                   f.txtAmountPaid.Text = paid
                   f.cmbPaymentMode.SelectedIndex = 1
                   Raise(f.btnSave, "OnClick")
               End Sub)
    End Sub

    <Fact>
    Public Sub VendorPaymentLowersTheBalanceAndCanBeEdited()
        Open(Function() MyProject.Forms.frmVendorsPayment)
        AddPayment("400")
        AddPayment("100")
        ' AmountToPay is the vendor's balance at that moment: 1000 - 400 = 600, then 600 - 100 =
        ' 500, which is also V1's new balance.
        Assert.Equal("10001 1000 400 600 Cash|10002 600 100 500 Cash", Rows("Select PaymentId, AmountToPay, AmountPaid, BalanceAmount, PaymentMode From VendorPayment Order By PaymentId"))
        Assert.Equal(500D, CDec(Value("Select Amount From Vendor Where VendorNo='V1'")))

        ' Paying 300 instead of 400 in the first payment leaves the vendor 100 more to pay.
        Dim list = Ui.Run(Function() MyProject.Forms.frmVendorsPayment)
        Assert.Equal(2, Ui.Run(Function() list.dgrdItems.Rows.Count))
        Ui.Post(Sub() Pick(list.dgrdItems, 0, "OnDoubleClick"))
        Dim edit = Ui.WaitFor(Of frmVendorsPaymentEdit)()
        ' Changing the first payment from 400 to 300 makes its balance 1000 - 300 = 700 and raises
        ' V1 from 500 to 600.
        Ui.Run(Sub()
                   edit.txtAmountPaid.Text = "300"
                   Raise(edit.btnSave, "OnClick")
               End Sub)
        Assert.Equal("300 700", Rows("Select AmountPaid, BalanceAmount From VendorPayment Where PaymentId='10001'"))
        Assert.Equal(600D, CDec(Value("Select Amount From Vendor Where VendorNo='V1'")))
    End Sub

    ''' <summary>Opens an add dialog from its list, does the mistake, and closes the dialog again.</summary>
    Private Function Refused(Of T As Form)(open As Action, mistake As Action(Of T), close As Func(Of T, Control)) As List(Of String)
        ' Posted because the dialog is modal. Messages are taken after the mistake and before the
        ' close, so only the mistake's messages are returned; close then shuts the dialog, since
        ' nothing was saved.
        Ui.Post(Sub() open())
        Dim f = Ui.WaitFor(Of T)()
        Ui.Run(Sub() mistake(f))
        Dim seen = Ui.TakeMessages()
        Ui.Run(Sub() Raise(close(f), "OnClick"))
        Return seen
    End Function

    ''' <summary>
    ''' Empties the vendor number box so that the save has no vendor.
    ''' </summary>
    Private Sub NoVendor(vendorNo As TextBox, save As Control)
        vendorNo.Text = ""
        Raise(save, "OnClick")
    End Sub

    <Fact>
    Public Sub PurchaseOrderWithoutVendorIsRefused()
        Open(Function() MyProject.Forms.frmPurchaseOrder)
        ' Exactly that one message is expected, and no order is written.
        Dim seen = Refused(Of frmPurchaseOrderAdd)(Sub() MyProject.Forms.frmPurchaseOrder.btnAddNew.PerformClick(), Sub(f) NoVendor(f.txtVendorNo, f.btnSave), Function(f) f.btnClose)
        Assert.Equal({"Please Select Vendor First!"}, seen)
        Assert.Equal(0, Db.Query("Select * From PurchaseOrder").Rows.Count)
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceWithoutVendorIsRefused()
        Open(Function() MyProject.Forms.frmPurchaseInvoice)
        Dim seen = Refused(Of frmPurchaseInvoiceAdd)(Sub() MyProject.Forms.frmPurchaseInvoice.btnAddNew.PerformClick(), Sub(f) NoVendor(f.txtVendorNo, f.btnSave), Function(f) f.btnClose)
        Assert.Equal({"Please Select Vendor First!"}, seen)
        Assert.Equal(0, Db.Query("Select * From Purchase").Rows.Count)
    End Sub

    <Fact>
    Public Sub PurchaseReturnWithoutQuantityIsRefused()
        Db.Exec("Insert Into Purchase Values ('10001','2024/01/05','2024/January','V1','Acme Drugs','1 Mill Road',25,0,0,0,25)")
        Db.Exec("Insert Into PurchaseItem Values ('10001','I1','Aspirin','B1','10','2.50',25)")
        Open(Function() MyProject.Forms.frmPurchaseReturn)
        Dim seen = Refused(Of frmPurchaseReturnAdd)(Sub() MyProject.Forms.frmPurchaseReturn.btnAddNew.PerformClick(),
                                                    Sub(f)
                                                        ' The invoice number is typed and confirmed with
                                                        ' Enter instead of going through the picker; the
                                                        ' empty quantity is then confirmed with Enter and
                                                        ' refused.
                                                        f.txtPurchaseInvoiceNo.Text = "10001"
                                                        Raise(f.txtPurchaseInvoiceNo, "OnKeyPress", Enter)
                                                        f.txtItemNo.Text = "I1"
                                                        Raise(f.txtItemNo, "OnKeyPress", Enter)
                                                        f.txtPurchaseQty.Text = ""
                                                        Raise(f.txtPurchaseQty, "OnKeyPress", Enter)
                                                    End Sub, Function(f) f.btnClose)
        Assert.Equal({"Please Enter Qty."}, seen)
        Assert.Equal(0, Db.Query("Select * From PurchaseReturnItem").Rows.Count)
        ' The batch keeps its seeded quantity of 40.
        Assert.Equal(40, CInt(Value("Select Qty From SubItems Where ItemNo='I1'")))
    End Sub

    <Fact>
    Public Sub VendorPaymentWithoutVendorIsRefused()
        Open(Function() MyProject.Forms.frmVendorsPayment)
        Dim seen = Refused(Of frmVendorsPaymentAdd)(Sub() MyProject.Forms.frmVendorsPayment.btnAddNew.PerformClick(),
                                                    Sub(f)
                                                        ' The amount is filled, so the vendor number is the
                                                        ' only compulsory box left empty.
                                                        f.txtAmountPaid.Text = "100"
                                                        NoVendor(f.txtVendorNo, f.btnSave)
                                                    End Sub, Function(f) f.btnClose)
        Assert.Equal({"Error! Please Fill-in The Highlighted Textfields! They Are Compulsory!"}, seen)
        Assert.Equal(0, Db.Query("Select * From VendorPayment").Rows.Count)
    End Sub
End Class
