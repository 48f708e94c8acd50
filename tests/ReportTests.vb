Imports System.IO
Imports BrabeDex.My

''' <summary>
''' Each test clears and seeds its tables through Db, opens one report form as the main menu does,
''' and reads back the first column of the rows the report viewer shows. The assertions compare
''' exact arrays, so both the set of rows and their order matter.
''' </summary>
Public Class ReportTests
    ' Clicks a control as the user does (CloudStartMenuButton has no PerformClick).
    Private Shared Sub Click(c As Control)
        ' OnClick is protected, so it is found by reflection and invoked with an argument array
        ' holding EventArgs.Empty. This runs the control's Click handlers the same way a real
        ' click does.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Runs the click on the UI thread and returns the first column of the rows that the viewer's grid for table shows.
    Private Shared Function Shown(table As String, click As Action) As String()
        ' The lambda's result becomes Ui.Run's result, so the array built on the UI thread comes
        ' back to the test thread.
        Return Ui.Run(Function()
                          click()
                          ' Lets pending window messages run before the grid is read, so the
                          ' viewer has loaded what the click produced.
                          Application.DoEvents()
                          ' The viewer is the default instance from MyProject.Forms, so every
                          ' report shows into the same window and a read always sees the latest
                          ' click.
                          Dim viewer = MyProject.Forms.frmReportsViewer.CrystalReportViewer1
                          ' Single throws if no grid, or more than one grid, has a parent named
                          ' table. When a report shows several tables, as the doctor report does
                          ' with Doctor and StoreInfo, each table gets its own grid and the parent
                          ' name tells them apart.
                          Dim grid = Ui.AllControls(viewer).OfType(Of DataGridView)().Single(Function(g) g.Parent.Name = table)
                          ' Only cell 0 of each row is read; for these tables it is the key column
                          ' the tests seed, such as DoctorNo.
                          Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
                      End Function)
    End Function

    ' Opens the report window as frmMain's menu does, types text into box (if given) and clicks button.
    Private Shared Function Shown(form As Func(Of Form), table As String, button As String, Optional box As String = Nothing, Optional text As String = "") As String()
        Return Shown(table, Sub()
                                ' The form is created inside the posted click, so a default
                                ' instance created here is made on the UI thread.
                                Dim f = form()
                                ' MdiParent is set before Show so the report form opens as a child
                                ' of the main window.
                                f.MdiParent = MyProject.Forms.frmMain
                                f.Show()
                                ' Find searches all nested controls; index 0 throws if the name
                                ' does not exist. The text is set before the click so the button's
                                ' search reads it.
                                If box IsNot Nothing Then f.Controls.Find(box, True)(0).Text = text
                                ' Same lookup as the box, then the button's Click handlers run
                                ' through the reflection helper.
                                Click(f.Controls.Find(button, True)(0))
                            End Sub)
    End Function

    <Fact>
    Public Sub DoctorReportShowsAllOrTheDoctorsOfOneCity()
        Db.Clear("Doctor", "StoreInfo")
        Db.Exec("Insert Into Doctor (DoctorNo, FullName, City) Values ('D1','Ann','Leeds'),('D2','Bob','York')")
        Db.Exec("Insert Into StoreInfo (StoreName) Values ('Test Pharmacy'),('Other')")
        ' Only the StoreInfo row whose name matches this label is expected in the report (see the
        ' second assertion), so the other seeded store row must be left out.
        Ui.Run(Sub() MyProject.Forms.frmMain.lblCompanyName.Text = "Test Pharmacy")
        Assert.Equal({"D1", "D2"}, Shown(Function() MyProject.Forms.frmReportsDoctor, "Doctor", "CloudStartMenuButton4"))
        Assert.Equal({"Test Pharmacy"}, Shown(Function() MyProject.Forms.frmReportsDoctor, "StoreInfo", "CloudStartMenuButton4"))
        ' Typing "york" in lowercase finds only the 'York' doctor, so this city search is expected
        ' to ignore case.
        Assert.Equal({"D2"}, Shown(Function() MyProject.Forms.frmReportsDoctor, "Doctor", "CloudStartMenuButton2", "txtCity", "york"))
    End Sub

    <Fact>
    Public Sub PatientReportFindsAPatientByName()
        Db.Clear("Patient")
        Db.Exec("Insert Into Patient (PatientNo, FullName) Values ('P1','Ann Lee'),('P2','Bob Hart')")
        Assert.Equal({"P1", "P2"}, Shown(Function() MyProject.Forms.frmReportsPatient, "Patient", "CloudStartMenuButton4"))
        ' "Lee" is only part of a full name, so the name search must match on part of the text.
        Assert.Equal({"P1"}, Shown(Function() MyProject.Forms.frmReportsPatient, "Patient", "CloudStartMenuButton1", "txtPatientName", "Lee"))
    End Sub

    <Fact>
    Public Sub StockReportFindsItemsByManufacturer()
        Db.Clear("Items")
        Db.Exec("Insert Into Items (ItemNo, ItemTypes, ManufacturerName, MedicineName) Values ('I1','Tablet','Acme','Aspirin'),('I2','Syrup','Bolt','Cough')")
        Assert.Equal({"I1", "I2"}, Shown(Function() MyProject.Forms.frmReportsItemsInStock, "Items", "CloudStartMenuButton4"))
        ' "Bol" is a prefix of the second manufacturer only.
        Assert.Equal({"I2"}, Shown(Function() MyProject.Forms.frmReportsItemsInStock, "Items", "CloudStartMenuButton3", "txtManufacturerName", "Bol"))
    End Sub

    <Fact>
    Public Sub SalesReportFindsInvoicesByCustomer()
        Db.Clear("Sales")
        Db.Exec("Insert Into Sales (SalesNo, CustomerName, Address) Values ('S1','Ann','North'),('S2','Bob','South')")
        Assert.Equal({"S1", "S2"}, Shown(Function() MyProject.Forms.frmReportsSales, "Sales", "CloudStartMenuButton4"))
        Assert.Equal({"S2"}, Shown(Function() MyProject.Forms.frmReportsSales, "Sales", "CloudStartMenuButton2", "txtCustomerName", "Bob"))
    End Sub

    <Fact>
    Public Sub SalesReturnReportFindsReturnsAndTheirItemsBySalesNo()
        Db.Clear("SalesReturn", "SalesReturnItem")
        Db.Exec("Insert Into SalesReturn (SalesReturnNo, SalesNo, CustomerName) Values ('R1','S1','Ann'),('R2','S2','Bob')")
        Db.Exec("Insert Into SalesReturnItem (ItemReturnNo, ItemNo) Values ('R1','I1'),('R2','I2')")
        Assert.Equal({"R1", "R2"}, Shown(Function() MyProject.Forms.frmReportsSalesReturn, "SalesReturn", "CloudStartMenuButton4"))
        Assert.Equal({"R2"}, Shown(Function() MyProject.Forms.frmReportsSalesReturn, "SalesReturn", "CloudStartMenuButton1", "txtSalesNo", "S2"))
        ' The same sales-number search also filters the item table, leaving only the item row
        ' whose ItemReturnNo is R2.
        Assert.Equal({"R2"}, Shown(Function() MyProject.Forms.frmReportsSalesReturn, "SalesReturnItem", "CloudStartMenuButton1", "txtSalesNo", "S2"))
    End Sub

    <Fact>
    Public Sub PurchaseReportFindsInvoicesByAddress()
        Db.Clear("Purchase")
        Db.Exec("Insert Into Purchase (PurchaseNo, VendorName, Address) Values ('B1','Acme','North'),('B2','Bolt','South')")
        Assert.Equal({"B1", "B2"}, Shown(Function() MyProject.Forms.frmReportsPurchase, "Purchase", "CloudStartMenuButton4"))
        ' "nor" is lowercase and only part of 'North', and it still picks B1.
        Assert.Equal({"B1"}, Shown(Function() MyProject.Forms.frmReportsPurchase, "Purchase", "CloudStartMenuButton3", "txtAddress", "nor"))
    End Sub

    <Fact>
    Public Sub PurchaseReturnReportFindsReturnsAndTheirItemsByVendor()
        Db.Clear("PurchaseReturn", "PurchaseReturnItem")
        Db.Exec("Insert Into PurchaseReturn (PurchaseReturnNo, PurchaseNo, VendorName) Values ('Q1','B1','Acme'),('Q2','B2','Bolt')")
        Db.Exec("Insert Into PurchaseReturnItem (PurchaseReturnItemNo, ItemNo) Values ('Q1','I1'),('Q2','I2')")
        Assert.Equal({"Q1", "Q2"}, Shown(Function() MyProject.Forms.frmReportsPurchaseReturn, "PurchaseReturn", "CloudStartMenuButton4"))
        ' The vendor search is checked on the item table: only Q1's item row, which belongs to the
        ' first vendor's return, remains.
        Assert.Equal({"Q1"}, Shown(Function() MyProject.Forms.frmReportsPurchaseReturn, "PurchaseReturnItem", "CloudStartMenuButton2", "txtVendorName", "Acme"))
    End Sub

    <Fact>
    Public Sub VendorPaymentReportFindsPaymentsByVendor()
        Db.Clear("VendorPayment")
        Db.Exec("Insert Into VendorPayment (PaymentId, VendorName, Address) Values ('V1','Acme','North'),('V2','Bolt','South')")
        Assert.Equal({"V1", "V2"}, Shown(Function() MyProject.Forms.frmReportsVendorPayment, "VendorPayment", "CloudStartMenuButton4"))
        Assert.Equal({"V1"}, Shown(Function() MyProject.Forms.frmReportsVendorPayment, "VendorPayment", "CloudStartMenuButton1", "txtVendorName", "Acm"))
    End Sub

    <Fact>
    Public Sub DamageStockReportFindsEntriesByDate()
        Db.Clear("DamageStock")
        Db.Exec("Insert Into DamageStock (AdjustmentId, AdjustmentDate) Values ('A1','2024/01/05'),('A2','2024/02/07')")
        Assert.Equal({"A1", "A2"}, Shown(Function() MyProject.Forms.frmReportsDamageStock, "DamageStock", "CloudStartMenuButton4"))
        ' "2024/02" matches only the start of A2's date, so the date search works on part of the
        ' text.
        Assert.Equal({"A2"}, Shown(Function() MyProject.Forms.frmReportsDamageStock, "DamageStock", "CloudStartMenuButton1", "txtAdjustmentDate", "2024/02"))
    End Sub

    <Fact>
    Public Sub AccountsRegisterReportFindsEntriesByFiscalYear()
        Db.Clear("AccountRegister")
        Db.Exec("Insert Into AccountRegister (VoucherNo, AccountName, FiscalYear) Values ('10001','Sales','2023'),('10002','Rent','2024')")
        Assert.Equal({"10001", "10002"}, Shown(Function() MyProject.Forms.frmReportsAccountsRegister, "AccountRegister", "CloudStartMenuButton4"))
        Assert.Equal({"10002"}, Shown(Function() MyProject.Forms.frmReportsAccountsRegister, "AccountRegister", "CloudStartMenuButton3", "txtFiscalYear", "2024"))
    End Sub

    <Fact>
    Public Sub DoctorListPrintsAllDoctors()
        Db.Clear("Doctor", "StoreInfo")
        Db.Exec("Insert Into Doctor (DoctorNo, FullName) Values ('D1','Ann'),('D2','Bob')")
        Db.Exec("Insert Into StoreInfo (StoreName) Values ('Test Pharmacy')")
        Ui.Run(Sub()
                   MyProject.Forms.frmMain.Show()
                   MyProject.Forms.frmDoctor.MdiParent = MyProject.Forms.frmMain
                   MyProject.Forms.frmDoctor.Show()
               End Sub)
        ' Lets both forms finish loading before the search text changes.
        Ui.Pump()
        ' A search that finds nobody leaves the grid without a current row; Print All still prints everyone.
        Ui.Run(Sub() MyProject.Forms.frmDoctor.txtDoctorName.Text = "Nobody")
        ' A ToolStripMenuItem has a public PerformClick, so no reflection is needed here.
        Assert.Equal({"D1", "D2"}, Shown("Doctor", Sub() MyProject.Forms.frmDoctor.PrintAllToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub NewItemShowsAndStoresABarcodeThatReadsBack()
        Db.Clear("Items", "ItemTypes")
        ' One item type row gives the combo on the add form a single entry, which SelectedIndex =
        ' 0 needs.
        Db.Exec("Insert Into ItemTypes Values ('10001','Tablet','--')")
        Ui.Run(Sub()
                   MyProject.Forms.frmItemsInStock.MdiParent = MyProject.Forms.frmMain
                   MyProject.Forms.frmItemsInStock.Show()
               End Sub)
        ' Posted rather than run, because the button opens frmItemsInStockAdd and blocking on it
        ' would stop the test. WaitFor then returns the opened form.
        Ui.Post(Sub() MyProject.Forms.frmItemsInStock.ToolStripButton3.PerformClick())
        Dim add = Ui.WaitFor(Of frmItemsInStockAdd)()
        Dim shown = Ui.Run(Function()
                               add.cmbItemTypes.SelectedIndex = 0
                               add.txtMEdicineName.Text = "PARACETAMOL"
                               ' Lets the barcode control repaint with the typed name before it is
                               ' drawn into the bitmap.
                               Application.DoEvents()
                               Dim bmp As New Bitmap(add.BarCodeControl1.Width, add.BarCodeControl1.Height)
                               add.BarCodeControl1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
                               Return bmp
                           End Function)
        ' The barcode does not read back the typed name. It reads a shorter item number, and the
        ' same text is checked again in the stored image and used as ItemNo.
        Assert.Equal("PARACMOL", New ZXing.BarcodeReader().Decode(shown).Text)
        ' Set before the save is posted, so an answer is ready when the save asks.
        Ui.Answer(DialogResult.Yes)
        ' Posted so the save can wait on its question without blocking the test thread.
        Ui.Post(Sub() Click(add.btnSave))
        ' Gives the posted save up to a second to finish writing before the table is read.
        Ui.Pump(1000)
        ' Barcoding holds the image as bytes; it is wrapped in a MemoryStream so a Bitmap can be
        ' decoded from it.
        Dim stored = CType(Db.Query("Select Barcoding From Items Where ItemNo = 'PARACMOL'").Rows(0)(0), Byte())
        Assert.Equal("PARACMOL", New ZXing.BarcodeReader().Decode(New Bitmap(New MemoryStream(stored))).Text)
    End Sub
End Class
