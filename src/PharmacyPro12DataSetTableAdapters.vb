Option Strict Off
Option Explicit On

'The TableAdapters that the forms create: each fills its table of PharmacyPro12DataSet from the database.
Namespace PharmacyPro12DataSetTableAdapters
    
    '''<summary>
    '''What every TableAdapter below shares: ClearBeforeFill, and filling a table from its SELECT.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Read by FillTable before every fill. When it is False, rows are added to what the table
        ''' already holds. A repeat fill then duplicates rows, unless the table has a primary key,
        ''' in which case matching rows are refreshed instead. The debugger steps over these members
        ''' because of DebuggerNonUserCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean = true
        
        ''' <summary>
        ''' Every typed Fill below calls this with its own SELECT text and returns its result, which
        ''' is the number of rows added or refreshed. The adapter matches the query's result columns
        ''' to the table's columns by name, so a renamed database column must be renamed in the
        ''' typed table too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal selectText As String) As Integer
            If (Me.ClearBeforeFill = true) Then
                ' Removes every row first. With the default setting, a Fill therefore leaves
                ' exactly the rows the query returned, and an empty result leaves an empty table
                ' rather than stale data.
                dataTable.Clear
            End If
            ' Each call builds a new connection from the connection string in the application
            ' settings. SqlDataAdapter.Fill opens a closed connection for the fill and closes it
            ' again afterwards, so callers never open it themselves.
            Using adapter As New Global.System.Data.SqlClient.SqlDataAdapter(selectText, New Global.System.Data.SqlClient.SqlConnection(My.Settings.BriraVex14ConnectionString))
                ' Any SqlException from the connection or the query passes straight up to the form
                ' that called Fill. By then the table has already been cleared.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AccountMasterTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Loads the whole AccountMaster table, with no filter, as AccountNo, AccountName and
        ''' Description. frmAccountRegisterAddExpenses calls this on load to fill its account list
        ''' before it clears the selection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.AccountMasterDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT AccountNo, AccountName, Description FROM AccountMaster")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AccountRegisterTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Selects the same twelve columns, in the same order, that frmAccountRegisterAddExpenses
        ''' inserts without a column list. That form calls this on frmAccountRegister's table after
        ''' each save, so the new voucher appears there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.AccountRegisterDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT VoucherNo, VDate, Period, FiscalYear, AccountNo, AccountName, Particular, OpeningBal, Income, Expenses, ClosingBal, Remark FROM AccountRegister")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class CustomerTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Every customer row with number, name, address, city and phone. Sales names its customer
        ''' number column Customer, while SalesReturn uses CustomerNo, so code joining them must use
        ''' both names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.CustomerDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT CustomerNo, CustomerName, Address, City, PhoneNo FROM Customer")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class DamageStockItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Damaged-item lines with CostPrice, DamageQty and Amount. No filter by ItemAdjustmentId
        ''' is applied, so the caller receives every line of every adjustment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.DamageStockItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemAdjustmentId, ItemNo, MedicineName, BatchNo, CostPrice, DamageQty, Amount, Reason FROM DamageStockItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class DamageStockTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Header rows only: AdjustmentId, date, description, who entered it and TotalAmount. The
        ''' per-item detail is loaded by DamageStockItemTableAdapter, whose rows carry an
        ''' ItemAdjustmentId column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.DamageStockDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT AdjustmentId, AdjustmentDate, Description, EnteredBy, TotalAmount FROM DamageStock")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class DoctorTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' All ten Doctor columns, from DoctorNo through Speciality. Prescription stores DoctorNo
        ''' and DoctorName itself, so its rows hold their own copy of the doctor's name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.DoctorDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT DoctorNo, FullName, Address, City, State, Postal, Country, PhoneNo, HospitalAffiliation, Speciality FROM Doctor")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ItemTypesTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' ItemTypesId, Name and Notes for every type. Items keeps its type in a text column named
        ''' ItemTypes, which ItemsTableAdapter selects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.ItemTypesDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemTypesId, Name, Notes FROM ItemTypes")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ItemsTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' One row per item with type, manufacturer name, medicine name, barcode and notes. Batch,
        ''' prices, quantity and expiry are not in this table; they are in SubItems, which shares
        ''' the ItemNo column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.ItemsDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemNo, ItemTypes, ManufacturerName, MedicineName, Barcoding, AdditionalNotes FROM Items")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ManufacturerTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Id, name and city for each manufacturer. Items and SalesItem carry ManufacturerName as
        ''' text rather than ManufacturerId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.ManufacturerDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ManufacturerId, ManufacturerName, ManufacturerCity FROM Manufacturer")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PatientTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' [Patient Type] is bracketed because the column name contains a space. Without the
        ''' brackets the text would parse as a column Patient aliased as Type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PatientDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PatientNo, [Patient Type], FullName, Address, City, State, Postal, Country, PhoneNo, Allergies FROM Patient")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PrescriptionTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Prescription headers, with the date in a column named Dates plus a Period. Both doctor
        ''' and patient are stored as a number and a name. The prescribed medicines are loaded by
        ''' Prescription_ItemTableAdapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PrescriptionDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PrescriptionId, Dates, Period, DoctorNo, DoctorName, PatientNo, PatientName, AdditionalNotes FROM Prescription")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class Prescription_ItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Medicine lines with ItemId, MedicineNo, MedicineName, Dosage and Instruction. The SELECT
        ''' includes no PrescriptionId column and no filter, so every line of every prescription is
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.Prescription_ItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemId, MedicineNo, MedicineName, Dosage, Instruction FROM Prescription_Item")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Purchase lines with batch, quantity, price and ItemAmount. The column shape matches
        ''' PurchaseReturnItem except for the key, which is ItemPurchaseNo here and
        ''' PurchaseReturnItemNo there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemPurchaseNo, ItemNo, MedicineName, BatchNo, Qty, Price, ItemAmount FROM PurchaseItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseOrderItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Order lines carry only the order and item numbers, ItemName and Qty, with no price or
        ''' amount, unlike PurchaseItem. The name column is ItemName here, not MedicineName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseOrderItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemOrderNo, ItemNo, ItemName, Qty FROM PurchaseOrderItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseOrderTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' The date column is named just Date, unlike Purchase's PurchaseDate, and is written as a
        ''' bracketed identifier. The vendor is held as VendorNo, while Purchase names the same kind
        ''' of column Vendor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseOrderDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT OrderNo, [Date], Period, VendorNo, VendorName, Address, Description FROM PurchaseOrder")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseReturnItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Returned purchase lines with the same seven-column shape as PurchaseItem. The whole
        ''' table is read on every call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseReturnItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PurchaseReturnItemNo, ItemNo, MedicineName, BatchNo, Qty, Price, ItemAmount FROM PurchaseReturnItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseReturnTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Return headers carry ReturnDate as well as the original PurchaseNo and PurchaseDate.
        ''' TotalAmountReturn sits beside AmountReturn, Tax and AdditionalTax, and there is no
        ''' Discount column, unlike Purchase.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseReturnDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PurchaseReturnNo, ReturnDate, Period, PurchaseNo, PurchaseDate, VendorNo, VendorName, Address, AmountReturn, Tax, AdditionalTax, TotalAmountReturn, Notes FROM PurchaseReturn")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PurchaseTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Invoice headers with Amount, Tax, AdditionalTax, Discount and TotalAmount. The vendor
        ''' number column is named Vendor, not VendorNo as in PurchaseOrder, PurchaseReturn and
        ''' VendorPayment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.PurchaseDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PurchaseNo, PurchaseDate, Period, Vendor, VendorName, Address, Amount, Tax, AdditionalTax, Discount, TotalAmount FROM Purchase")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SalesItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Sale lines, including ManufacturerName, which PurchaseItem lacks. The line total is
        ''' ItemAmount here but Amount in SalesReturnItem, so code reading both tables needs
        ''' different column names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.SalesItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemSalesNo, ItemNo, ManufacturerName, MedicineName, BatchNo, Qty, Price, ItemAmount FROM SalesItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SalesReturnItemTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Returned sale lines keyed by ItemReturnNo, with the same fields as SalesItem except that
        ''' the line total column is named Amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.SalesReturnItemDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemReturnNo, ItemNo, ManufacturerName, MedicineName, BatchNo, Qty, Price, Amount FROM SalesReturnItem")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SalesReturnTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Fourteen columns: ReturnDate plus the original SalesNo and SalesDate, the customer as
        ''' CustomerNo, SoldBy, and the return amounts with Tax and AdditionalTax.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.SalesReturnDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT SalesReturnNo, ReturnDate, SalesNo, SalesDate, Period, CustomerNo, CustomerName, Address, SoldBy, AmountReturn, Tax, AdditionalTax, TotalAmountReturn, Notes FROM SalesReturn")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SalesTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Fourteen columns. Besides the invoice totals it keeps AmountReceived, AmountReturn and
        ''' SoldBy. The customer number column is named Customer, not CustomerNo as in SalesReturn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.SalesDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT SalesNo, SalesDate, Period, Customer, CustomerName, Address, SoldBy, Amount, Tax, AdditionalTax, Discount, TotalAmount, AmountReceived, AmountReturn FROM Sales")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SubItemsTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Rows of ItemNo with ItemName, BatchNo, CostPrice, SellingPrice, Qty, ExpiryDate and
        ''' StockValue. Every row for every item is read, with no filter by item or batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.SubItemsDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT ItemNo, ItemName, BatchNo, CostPrice, SellingPrice, Qty, ExpiryDate, StockValue FROM SubItems")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class UserAccountTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' UserName, FullName, Designation and Password for every account, all loaded into the
        ''' table. The adapter does no lookup by user name, so any matching happens in whatever
        ''' reads the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.UserAccountDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT UserName, FullName, Designation, Password FROM UserAccount")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class VendorPaymentTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' AmountToPay, AmountPaid and BalanceAmount are separate stored columns, so the balance is
        ''' whatever was written, not something this query computes. PaymentMode and ChequeNo are
        ''' loaded as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.VendorPaymentDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT PaymentId, Dates, Period, VendorNo, VendorName, Address, AmountToPay, AmountPaid, BalanceAmount, PaymentMode, ChequeNo, Description FROM VendorPayment")
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class VendorTableAdapter
        Inherits TableAdapterBase
        
        ''' <summary>
        ''' Vendor number, name, address, city, phone and an Amount column. There is no WHERE
        ''' clause, so every vendor is read on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As PharmacyPro12DataSet.VendorDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT VendorNo, VendorName, Address, City, PhoneNo, Amount FROM Vendor")
        End Function
    End Class
    
End Namespace
