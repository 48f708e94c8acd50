Imports System.Reflection
Imports BrabeDex
Imports BrabeDex.My

''' <summary>
''' Customers, vendors, items in stock, item types, manufacturers and tax groups: each list adds two
''' records through its own dialog or boxes, finds one by search, edits one and deletes one.
''' </summary>
Public Class MasterDataTests
    ''' <summary>Makes row i of the grid current and clicks it.</summary>
    Private Shared Sub ClickRow(g As DataGridView, i As Integer)
        ' CurrentCell is set before the click so that the click sees row i as current. This relies
        ' on column 0 being visible, because DataGridView refuses an invisible current cell, and i
        ' must be a row that is already in the grid.
        g.CurrentCell = g(0, i)
        Raise(g, "OnClick")
    End Sub

    ''' <summary>
    ''' Sends a carriage return as a key press, the way a user ends typing in a box; in the item
    ''' dialog, for example, Enter in an empty quantity box is what marks it silver.
    ''' </summary>
    Private Shared Sub PressEnter(c As Control)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Clicks the button that opens a modal dialog, fills the dialog and clicks its Save.</summary>
    Private Shared Sub InDialog(Of T As Form)(open As Action, fill As Action(Of T))
        ' The opener is posted rather than run because it shows a modal dialog that blocks until
        ' the dialog closes. WaitFor hands back the dialog once it is up, and fill then runs on
        ' the UI thread. Fill must save or close the dialog itself, as the refusal cases do.
        Ui.Post(open)
        Dim d = Ui.WaitFor(Of T)()
        Ui.Run(Sub() fill(d))
    End Sub

    ''' <summary>
    ''' Reads column col of every row on the UI thread, which owns the grid, in grid order, so the
    ''' result compares directly with an expected array.
    ''' </summary>
    Private Shared Function Cells(g As DataGridView, col As Integer) As List(Of String)
        Return Ui.Run(Function() g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(col).Value)).ToList())
    End Function

    ''' <summary>
    ''' Joins each row's values with '|' in column order, so an expected string lists every column,
    ''' as in 10002|Bob Jones|--|Shelbyville|555-0101; decimal columns keep their stored scale, as
    ''' the expected 300.00 shows.
    ''' </summary>
    Private Shared Function Rows(sql As String) As List(Of String)
        Return Db.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToList()
    End Function

    ''' <summary>
    ''' The designation is set to Administrator before f creates the form, so every list opens as an
    ''' administrator, and the My.Forms default instance is created on the UI thread.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(f As Func(Of T)) As T
        Return Ui.Run(Function()
                          MyProject.Forms.frmMain.txtdesig.Text = "Administrator"
                          Dim x = f()
                          x.Show()
                          Return x
                      End Function)
    End Function

    <Fact>
    Public Sub Customers()
        ' The table is emptied first so that the two adds can be expected to receive 10001 and
        ' 10002.
        Db.Clear("Customer")
        Dim f = Open(Function() MyProject.Forms.frmCustomer)
        ' Each entry is name|city; Split runs inside the dialog's fill, and the two customers are
        ' added one after the other through the Add dialog.
        For Each c In {"Alice Smith|Springfield", "Bob Jones|Shelbyville"}
            InDialog(Of frmCustomersAdd)(Sub() f.btnAddNew.PerformClick(), Sub(d)
                                                                             d.txtCustomerName.Text = c.Split("|"c)(0)
                                                                             d.txtCity.Text = c.Split("|"c)(1)
                                                                             Raise(d.btnSave, "OnClick")
                                                                         End Sub)
        Next
        ' Typing in the search box filters the grid with no button press, so only Bob Jones is
        ' left in column 1.
        Ui.Run(Sub() f.txtCustomerName.Text = "Bob")
        Assert.Equal({"Bob Jones"}, Cells(f.dgrdItems, 1))
        ' The double-click edits the current row, which after the search is Bob Jones, the only
        ' row.
        InDialog(Of frmCustomersEdit)(Sub() Raise(f.dgrdItems, "OnDoubleClick"), Sub(d)
                                                                                     d.txtPhoneNo.Text = "555-0101"
                                                                                     Raise(d.btnSave, "OnClick")
                                                                                 End Sub)
        ' ToolStripButton1 is clicked before row 0 is picked, and the expected table shows that
        ' row 0 was then Alice Smith; so the full list is back when the delete runs.
        Ui.Run(Sub()
                   f.ToolStripButton1.PerformClick()
                   ClickRow(f.dgrdItems, 0)
                   f.btnDelete.PerformClick()
                   f.Close()
               End Sub)
        ' The -- columns are the ones no dialog box filled; Bob keeps 10002 after Alice is
        ' removed, and he keeps the phone number from the edit.
        Assert.Equal({"10002|Bob Jones|--|Shelbyville|555-0101"}, Rows("Select * from Customer"))
        ' A customer deleted while a search shows the list leaves the grid too.
        f = Open(Function() MyProject.Forms.frmCustomer)
        ' All three steps run as one UI step. With the search typed, Bob is row 0 and also the
        ' last customer, so the grid must end up empty.
        Ui.Run(Sub()
                   f.txtCustomerName.Text = "Bob"
                   ClickRow(f.dgrdItems, 0)
                   f.btnDelete.PerformClick()
               End Sub)
        Assert.Empty(Cells(f.dgrdItems, 1))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Vendors()
        Db.Clear("Vendor")
        Dim f = Open(Function() MyProject.Forms.frmVendors)
        ' Entries are name|city|balance. The second has an empty balance, so Split still gives
        ' three parts, the last one empty, and that dialog is saved with a blank amount.
        For Each v In {"Acme Pharma|Springfield|250", "Best Drugs|Shelbyville|"}
            InDialog(Of frmVendorsAdd)(Sub() f.btnAddNew.PerformClick(), Sub(d)
                                                                           d.txtVendorName.Text = v.Split("|"c)(0)
                                                                           d.txtCity.Text = v.Split("|"c)(1)
                                                                           d.txtBalAmount.Text = v.Split("|"c)(2)
                                                                           Raise(d.btnSave, "OnClick")
                                                                       End Sub)
        Next
        ' This search is by city: 'Spring' matches only Springfield, so Acme Pharma is the row the
        ' double-click edits.
        Ui.Run(Sub() f.txtCity.Text = "Spring")
        Assert.Equal({"Acme Pharma"}, Cells(f.dgrdItems, 1))
        InDialog(Of frmVendorsEdit)(Sub() Raise(f.dgrdItems, "OnDoubleClick"), Sub(d)
                                                                                   d.txtBalAmount.Text = "300"
                                                                                   Raise(d.btnSave, "OnClick")
                                                                               End Sub)
        ' After ToolStripButton1, row 1 is Best Drugs, the vendor that is missing from the
        ' expected table.
        Ui.Run(Sub()
                   f.ToolStripButton1.PerformClick()
                   ClickRow(f.dgrdItems, 1)
                   f.btnDelete.PerformClick()
                   f.Close()
               End Sub)
        ' The balance typed as 300 is stored with two decimals, and -- fills the columns left
        ' blank.
        Assert.Equal({"10001|Acme Pharma|--|Springfield|--|300.00"}, Rows("Select * from Vendor"))
    End Sub

    <Fact>
    Public Sub ItemsInStockWithBatchTypeAndManufacturer()
        ' The lookup tables are cleared along with the item tables and then seeded by hand, so the
        ' add dialog's type and manufacturer combos have entries to pick.
        Db.Clear("Items", "SubItems", "ItemTypes", "Manufacturer")
        Db.Exec("Insert Into ItemTypes Values ('10001','Tablet','--'),('10002','Syrup','--')")
        Db.Exec("Insert Into Manufacturer Values ('10001','Acme','Springfield')")
        Dim f = Open(Function() MyProject.Forms.frmItemsInStock)
        ' Each entry is type|name|batch|cost|selling|quantity. The type is chosen by exact text,
        ' and the manufacturer by index 0, the only one seeded.
        For Each it In {"Tablet|PARACETAMOL|B1|2|3|10", "Syrup|COUGHSYRUP|S1|4|6|5"}
            Dim p = it.Split("|"c)
            InDialog(Of frmItemsInStockAdd)(Sub() f.ToolStripButton3.PerformClick(), Sub(d)
                                                                                         d.cmbItemTypes.SelectedIndex = d.cmbItemTypes.FindStringExact(p(0))
                                                                                         d.cmbManufacturer.SelectedIndex = 0
                                                                                         d.txtMEdicineName.Text = p(1)
                                                                                         d.txtBatchNo.Text = p(2)
                                                                                         d.txtCostPrice.Text = p(3)
                                                                                         d.txtSellingPrice.Text = p(4)
                                                                                         d.txtQtyAvailable.Text = p(5)
                                                                                         ' Enter in the quantity box comes before Save, since
                                                                                         ' that key press is where the dialog checks the
                                                                                         ' quantity.
                                                                                         PressEnter(d.txtQtyAvailable)
                                                                                         Raise(d.btnSave, "OnClick")
                                                                                     End Sub)
        Next
        ' The expected item numbers are the first five and last three letters of the name,
        ' PARAC+MOL and COUGH+RUP. StockValue is cost times quantity: 2 x 10 = 20 and 4 x 5 = 20.
        Assert.Equal({"PARACMOL|PARACETAMOL|B1|2.00|3.00|10|20.00", "COUGHRUP|COUGHSYRUP|S1|4.00|6.00|5|20.00"},
                     Rows("Select ItemNo, ItemName, BatchNo, CostPrice, SellingPrice, Qty, StockValue from SubItems"))
        ' A search by name leaves only the syrup, and this grid holds the item number in column 0.
        Ui.Run(Sub() f.txtFullName.Text = "COUGH")
        Assert.Equal({"COUGHRUP"}, Cells(f.dgrdItems, 0))
        ' Drains earlier messages, so the check after the edit sees only what the edit dialog
        ' showed.
        Ui.TakeMessages()
        ' An unknown number is entered first, which should bring up the DataTable message about
        ' row 0. The real number then loads the item's batches into the dialog's grid, and row 0
        ' is clicked before the name is changed and saved.
        InDialog(Of frmItemsInStockEdit)(Sub() Raise(f.dgrdItems, "OnDoubleClick"), Sub(d)
                                                                                        d.txtItemNo.Text = "NOSUCH"
                                                                                        PressEnter(d.txtItemNo)
                                                                                        d.txtItemNo.Text = "COUGHRUP"
                                                                                        PressEnter(d.txtItemNo)
                                                                                        ClickRow(d.dgrdItems, 0)
                                                                                        d.txtMEdicineName.Text = "COUGH SYRUP"
                                                                                        Raise(d.btnSave, "OnClick")
                                                                                    End Sub)
        ' The message is looked for among everything the dialog showed, so other messages do not
        ' fail the check.
        Assert.Contains("There is no row at position 0.", Ui.TakeMessages())
        ' ToolStripButton1 brings back both items, so row 0 is PARACMOL, which
        ' ToolStripSplitButton2 deletes; the expected Items table keeps only the syrup.
        Ui.Run(Sub()
                   f.ToolStripButton1.PerformClick()
                   ClickRow(f.dgrdItems, 0)
                   f.ToolStripSplitButton2.PerformClick()
                   f.Close()
               End Sub)
        ' Barcoding Is Not Null gives 1 when a barcode was stored, so the check does not depend on
        ' the barcode's value.
        Assert.Equal({"COUGHRUP|Syrup|Acme|COUGH SYRUP|1"}, Rows("Select ItemNo, ItemTypes, ManufacturerName, MedicineName, Barcoding Is Not Null from Items"))
        ' F4 saves an item as well.
        f = Open(Function() MyProject.Forms.frmItemsInStock)
        ' This add sets no manufacturer, uses item type index 0, and saves through F4 raised on
        ' the form rather than on a box.
        InDialog(Of frmItemsInStockAdd)(Sub() f.ToolStripButton3.PerformClick(), Sub(d)
                                                                                     d.cmbItemTypes.SelectedIndex = 0
                                                                                     d.txtMEdicineName.Text = "ASPIRIN"
                                                                                     d.txtBatchNo.Text = "A1"
                                                                                     d.txtCostPrice.Text = "1"
                                                                                     d.txtSellingPrice.Text = "2"
                                                                                     d.txtQtyAvailable.Text = "3"
                                                                                     Raise(d, "OnKeyDown", New KeyEventArgs(Keys.F4))
                                                                                 End Sub)
        ' Items keeps the renamed syrup and the new aspirin, while the deleted paracetamol is
        ' gone.
        Assert.Equal({"COUGH SYRUP", "ASPIRIN"}, Rows("Select MedicineName from Items"))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub ItemTypes()
        Db.Clear("ItemTypes")
        Dim f = Open(Function() MyProject.Forms.frmItemTypes)
        ' Everything runs in one UI step. Save with no row clicked adds a type, and Save after a
        ' row is clicked updates that row, as the Liquid note on Syrup shows.
        Ui.Run(Sub()
                   For Each n In {"Tablet", "Syrup"}
                       f.txtName.Text = n
                       f.btnSave.PerformClick()
                   Next
                   f.txtSearch.Text = "Syr"
                   ' 'Syr' leaves Syrup as row 0; later, 'Tab' leaves Tablet as row 0 for the
                   ' delete.
                   ClickRow(f.dgrdItems, 0)
                   f.txtNotes.Text = "Liquid"
                   f.btnSave.PerformClick()
                   f.txtSearch.Text = "Tab"
                   ClickRow(f.dgrdItems, 0)
                   f.btnDelete.PerformClick()
                   f.Close()
               End Sub)
        ' Syrup keeps 10002 and its note, and Tablet, 10001, is gone.
        Assert.Equal({"10002|Syrup|Liquid"}, Rows("Select * from ItemTypes"))
    End Sub

    <Fact>
    Public Sub Manufacturers()
        Db.Clear("Manufacturer")
        Dim f = Open(Function() MyProject.Forms.frmManufacture)
        ' Each entry is name|city; the add dialog opens from ToolStripButton3.
        For Each m In {"Acme|Springfield", "Zenith|Capital City"}
            InDialog(Of frmManufactureAdd)(Sub() f.ToolStripButton3.PerformClick(), Sub(d)
                                                                                        d.txtName.Text = m.Split("|"c)(0)
                                                                                        d.txtCity.Text = m.Split("|"c)(1)
                                                                                        Raise(d.btnSave, "OnClick")
                                                                                    End Sub)
        Next
        ' Searching by name leaves Zenith alone, and column 1 of dgrdManufacture holds the name.
        Ui.Run(Sub() f.txtName.Text = "Zen")
        Assert.Equal({"Zenith"}, Cells(f.dgrdManufacture, 1))
        InDialog(Of frmManufactureEdit)(Sub() Raise(f.dgrdManufacture, "OnDoubleClick"), Sub(d)
                                                                                             d.txtCity.Text = "Ogdenville"
                                                                                             Raise(d.btnSave, "OnClick")
                                                                                         End Sub)
        ' After ToolStripButton1, row 0 is Acme, which ToolStripSplitButton2 deletes.
        Ui.Run(Sub()
                   f.ToolStripButton1.PerformClick()
                   ClickRow(f.dgrdManufacture, 0)
                   f.ToolStripSplitButton2.PerformClick()
                   f.Close()
               End Sub)
        Assert.Equal({"10002|Zenith|Ogdenville"}, Rows("Select * from Manufacturer"))
    End Sub

    <Fact>
    Public Sub TaxGroups()
        Db.Clear("TaxGroup")
        Dim f = Open(Function() MyProject.Forms.frmTaxGroups)
        Ui.Run(Sub()
                   ' Entries are name|rate; each Save with no row clicked adds a group.
                   For Each t In {"VAT|5", "GST|12"}
                       f.txtTaxName.Text = t.Split("|"c)(0)
                       f.txtTaxRate.Text = t.Split("|"c)(1)
                       f.btnSave.PerformClick()
                   Next
                   ' After 'GS' the clicked row is GST, so the next Save changes its rate from 12
                   ' to 18; 'VA' then picks VAT for the delete.
                   f.txtSearch.Text = "GS"
                   ClickRow(f.dgrdItems, 0)
                   f.txtTaxRate.Text = "18"
                   f.btnSave.PerformClick()
                   f.txtSearch.Text = "VA"
                   ClickRow(f.dgrdItems, 0)
                   f.btnDelete.PerformClick()
                   f.Close()
               End Sub)
        ' The last column is -- because no box on this form fills it.
        Assert.Equal({"10002|GST|18|--"}, Rows("Select * from TaxGroup"))
    End Sub

    <Fact>
    Public Sub AddDialogRefusesAnEmptyName()
        Db.Clear("Customer")
        Dim f = Open(Function() MyProject.Forms.frmCustomer)
        ' Drains the messages from opening, so that Single can insist on exactly one.
        Ui.TakeMessages()
        ' The colour is checked inside the UI step, and both forms are closed there by hand,
        ' because a refused Save leaves the dialog open.
        InDialog(Of frmCustomersAdd)(Sub() f.btnAddNew.PerformClick(), Sub(d)
                                                                         d.txtCity.Text = "Springfield"
                                                                         Raise(d.btnSave, "OnClick")
                                                                         Assert.Equal(Color.Silver, d.txtCustomerName.BackColor)
                                                                         d.Close()
                                                                         f.Close()
                                                                     End Sub)
        ' Exactly one message came, the highlighted-boxes warning.
        Assert.Contains("Highlighted", Ui.TakeMessages().Single())
        Assert.Equal(0, Db.Query("Select * from Customer").Rows.Count)
    End Sub

    <Fact>
    Public Sub ItemBatchRefusesAnEmptyQuantityAndItemAnEmptyType()
        Db.Clear("Items", "SubItems")
        Dim f = Open(Function() MyProject.Forms.frmItemsInStock)
        Ui.TakeMessages()
        InDialog(Of frmItemsInStockAdd)(Sub() f.ToolStripButton3.PerformClick(), Sub(d)
                                                                                     d.txtMEdicineName.Text = "ASPIRIN"
                                                                                     d.txtBatchNo.Text = "A1"
                                                                                     ' Enter on the empty quantity box is enough to mark
                                                                                     ' it silver and show the first message.
                                                                                     PressEnter(d.txtQtyAvailable)
                                                                                     Assert.Equal(Color.Silver, d.txtQtyAvailable.BackColor)
                                                                                     ' Save with no item type chosen is refused with its
                                                                                     ' own message, which is the last one taken.
                                                                                     Raise(d.btnSave, "OnClick")
                                                                                     d.Close()
                                                                                     f.Close()
                                                                                 End Sub)
        Dim m = Ui.TakeMessages()
        Assert.Contains("Highlighted", m(0))
        Assert.Equal("Please Enter Item Type And Medicine Name.", m.Last())
        ' Neither the batch table nor the item table gets a row from the refused save.
        Assert.Equal(0, Db.Query("Select * from SubItems").Rows.Count)
        Assert.Equal(0, Db.Query("Select * from Items").Rows.Count)
    End Sub

    <Fact>
    Public Sub ListBoxesRefuseAnEmptyRate()
        Db.Clear("TaxGroup")
        Dim f = Open(Function() MyProject.Forms.frmTaxGroups)
        Ui.TakeMessages()
        ' The colour is read in the same UI step, before Close, and returned to the test thread
        ' for the assertion.
        Dim colour = Ui.Run(Function()
                                f.txtTaxName.Text = "VAT"
                                f.btnSave.PerformClick()
                                Dim c = f.txtTaxRate.BackColor
                                f.Close()
                                Return c
                            End Function)
        ' Only the rate was left empty, so it is the box that turns silver, and nothing is
        ' written.
        Assert.Equal(Color.Silver, colour)
        Assert.Contains("Highlighted", Ui.TakeMessages().Single())
        Assert.Equal(0, Db.Query("Select * from TaxGroup").Rows.Count)
    End Sub
End Class
