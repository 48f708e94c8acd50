-- Schema of the BrabeDex database: one table per DataTable of PharmacyPro12DataSet, columns in the DataSet's order.

CREATE TABLE AccountMaster (
    AccountNo nvarchar(255) NOT NULL,
    AccountName nvarchar(255),
    Description nvarchar(255)
);
CREATE TABLE AccountRegister (
    VoucherNo nvarchar(255) NOT NULL,
    VDate nvarchar(255),
    Period nvarchar(255),
    FiscalYear nvarchar(255),
    AccountNo nvarchar(255),
    AccountName nvarchar(255),
    Particular nvarchar(255),
    OpeningBal decimal(18,2),
    Income decimal(18,2),
    Expenses decimal(18,2),
    ClosingBal decimal(18,2),
    Remark nvarchar(255)
);
CREATE TABLE Customer (
    CustomerNo nvarchar(255) NOT NULL,
    CustomerName nvarchar(255),
    Address nvarchar(255),
    City nvarchar(255),
    PhoneNo nvarchar(255)
);
CREATE TABLE CustomerTypes (
    CustomerTypes nvarchar(255),
    AdditionalNotes nvarchar(255)
);
CREATE TABLE DamageStock (
    AdjustmentId nvarchar(255) NOT NULL,
    AdjustmentDate nvarchar(255),
    Description nvarchar(255),
    EnteredBy nvarchar(255),
    TotalAmount decimal(18,2)
);
CREATE TABLE DamageStockId (
    DamageStockNo nvarchar(255) NOT NULL
);
CREATE TABLE DamageStockItem (
    ItemAdjustmentId nvarchar(255),
    ItemNo nvarchar(255),
    MedicineName nvarchar(255),
    BatchNo nvarchar(255),
    CostPrice decimal(18,2),
    DamageQty nvarchar(255),
    Amount decimal(18,2),
    Reason nvarchar(255)
);
CREATE TABLE Doctor (
    DoctorNo nvarchar(255) NOT NULL,
    FullName nvarchar(255),
    Address nvarchar(255),
    City nvarchar(255),
    State nvarchar(255),
    Postal nvarchar(255),
    Country nvarchar(255),
    PhoneNo nvarchar(255),
    HospitalAffiliation nvarchar(255),
    Speciality nvarchar(255)
);
CREATE TABLE Items (
    ItemNo nvarchar(255) NOT NULL,
    ItemTypes nvarchar(255),
    ManufacturerName nvarchar(255),
    MedicineName nvarchar(255),
    Barcoding image,
    AdditionalNotes nvarchar(255)
);
CREATE TABLE ItemTypes (
    ItemTypesId nvarchar(255) NOT NULL,
    Name nvarchar(255),
    Notes nvarchar(255)
);
CREATE TABLE Manufacturer (
    ManufacturerId nvarchar(255) NOT NULL,
    ManufacturerName nvarchar(255),
    ManufacturerCity nvarchar(255)
);
CREATE TABLE Patient (
    PatientNo nvarchar(255) NOT NULL,
    [Patient Type] nvarchar(255),
    FullName nvarchar(255),
    Address nvarchar(255),
    City nvarchar(255),
    State nvarchar(255),
    Postal nvarchar(255),
    Country nvarchar(255),
    PhoneNo nvarchar(255),
    Allergies nvarchar(255)
);
CREATE TABLE Prescription (
    PrescriptionId nvarchar(255) NOT NULL,
    Dates nvarchar(255),
    Period nvarchar(255),
    DoctorNo nvarchar(255),
    DoctorName nvarchar(255),
    PatientNo nvarchar(255),
    PatientName nvarchar(255),
    AdditionalNotes nvarchar(255)
);
CREATE TABLE Prescription_Item (
    ItemId nvarchar(255),
    MedicineNo nvarchar(255),
    MedicineName nvarchar(255),
    Dosage nvarchar(255),
    Instruction nvarchar(255)
);
CREATE TABLE PrescriptionId (
    PrescriptionNo nvarchar(255) NOT NULL
);
CREATE TABLE Purchase (
    PurchaseNo nvarchar(255) NOT NULL,
    PurchaseDate nvarchar(255),
    Period nvarchar(255),
    Vendor nvarchar(255),
    VendorName nvarchar(255),
    Address nvarchar(255),
    Amount decimal(18,2),
    Tax decimal(18,2),
    AdditionalTax decimal(18,2),
    Discount decimal(18,2),
    TotalAmount decimal(18,2)
);
CREATE TABLE PurchaseId (
    PurchaseNo nvarchar(255) NOT NULL
);
CREATE TABLE PurchaseItem (
    ItemPurchaseNo nvarchar(255),
    ItemNo nvarchar(255),
    MedicineName nvarchar(255),
    BatchNo nvarchar(255),
    Qty nvarchar(255),
    Price nvarchar(255),
    ItemAmount decimal(18,2)
);
CREATE TABLE PurchaseOrder (
    OrderNo nvarchar(255) NOT NULL,
    [Date] nvarchar(255),
    Period nvarchar(255),
    VendorNo nvarchar(255),
    VendorName nvarchar(255),
    Address nvarchar(255),
    Description nvarchar(255)
);
CREATE TABLE PurchaseOrderId (
    PurchaseOrderNo nvarchar(255) NOT NULL
);
CREATE TABLE PurchaseOrderItem (
    ItemOrderNo nvarchar(255),
    ItemNo nvarchar(255),
    ItemName nvarchar(255),
    Qty nvarchar(255)
);
CREATE TABLE PurchaseReturn (
    PurchaseReturnNo nvarchar(255) NOT NULL,
    ReturnDate nvarchar(255),
    Period nvarchar(255),
    PurchaseNo nvarchar(255),
    PurchaseDate nvarchar(255),
    VendorNo nvarchar(255),
    VendorName nvarchar(255),
    Address nvarchar(255),
    AmountReturn nvarchar(255),
    Tax nvarchar(255),
    AdditionalTax nvarchar(255),
    TotalAmountReturn int,
    Notes nvarchar(255)
);
CREATE TABLE PurchaseReturnId (
    PurchaseReturnNo nvarchar(255) NOT NULL
);
CREATE TABLE PurchaseReturnItem (
    PurchaseReturnItemNo nvarchar(255),
    ItemNo nvarchar(255),
    MedicineName nvarchar(255),
    BatchNo nvarchar(255),
    Qty nvarchar(255),
    Price nvarchar(255),
    ItemAmount decimal(18,2)
);
CREATE TABLE Sales (
    SalesNo nvarchar(255) NOT NULL,
    SalesDate nvarchar(255),
    Period nvarchar(255),
    Customer nvarchar(255),
    CustomerName nvarchar(255),
    Address nvarchar(255),
    SoldBy nvarchar(255),
    Amount decimal(18,2),
    Tax decimal(18,2),
    AdditionalTax decimal(18,2),
    Discount decimal(18,2),
    TotalAmount decimal(18,2),
    AmountReceived decimal(18,2),
    AmountReturn decimal(18,2)
);
CREATE TABLE SalesId (
    SalesNo nvarchar(255) NOT NULL
);
CREATE TABLE SalesItem (
    ItemSalesNo nvarchar(255),
    ItemNo nvarchar(255),
    ManufacturerName nvarchar(255),
    MedicineName nvarchar(255),
    BatchNo nvarchar(255),
    Qty nvarchar(255),
    Price nvarchar(255),
    ItemAmount decimal(18,2)
);
CREATE TABLE SalesReturn (
    SalesReturnNo nvarchar(255) NOT NULL,
    ReturnDate nvarchar(255),
    SalesNo nvarchar(255),
    SalesDate nvarchar(255),
    Period nvarchar(255),
    CustomerNo nvarchar(255),
    CustomerName nvarchar(255),
    Address nvarchar(255),
    SoldBy nvarchar(255),
    AmountReturn decimal(18,2),
    Tax decimal(18,2),
    AdditionalTax decimal(18,2),
    TotalAmountReturn decimal(18,2),
    Notes nvarchar(255)
);
CREATE TABLE SalesReturnId (
    SalesReturnNo nvarchar(255) NOT NULL
);
CREATE TABLE SalesReturnItem (
    ItemReturnNo nvarchar(255),
    ItemNo nvarchar(255),
    ManufacturerName nvarchar(255),
    MedicineName nvarchar(255),
    BatchNo nvarchar(255),
    Qty nvarchar(255),
    Price nvarchar(255),
    Amount nvarchar(255)
);
CREATE TABLE StoreInfo (
    StoreName nvarchar(255),
    Address nvarchar(255),
    City nvarchar(255),
    State nvarchar(255),
    Zip nvarchar(255),
    Country nvarchar(255),
    PhoneNo nvarchar(255),
    TinNo nvarchar(255),
    DrugLicense nvarchar(255),
    Tax nvarchar(255),
    TaxRate nvarchar(255),
    AdditionalTax nvarchar(255),
    AdditionalTaxRate nvarchar(255),
    Email nvarchar(255)
);
CREATE TABLE SubItems (
    ItemNo nvarchar(255),
    ItemName nvarchar(255),
    BatchNo nvarchar(255),
    CostPrice decimal(18,2),
    SellingPrice decimal(18,2),
    Qty int,
    ExpiryDate nvarchar(255),
    StockValue decimal(18,2)
);
CREATE TABLE TaxGroup (
    TaxId nvarchar(255) NOT NULL,
    TaxName nvarchar(255),
    TaxRate nvarchar(255),
    Description nvarchar(255)
);
CREATE TABLE UserAccount (
    UserName nvarchar(255) NOT NULL,
    FullName nvarchar(255),
    Designation nvarchar(255),
    Password nvarchar(255)
);
CREATE TABLE Vendor (
    VendorNo nvarchar(255) NOT NULL,
    VendorName nvarchar(255),
    Address nvarchar(255),
    City nvarchar(255),
    PhoneNo nvarchar(255),
    Amount decimal(18,2)
);
CREATE TABLE VendorPayment (
    PaymentId nvarchar(255) NOT NULL,
    Dates nvarchar(255),
    Period nvarchar(255),
    VendorNo nvarchar(255),
    VendorName nvarchar(255),
    Address nvarchar(255),
    AmountToPay decimal(18,2),
    AmountPaid decimal(18,2),
    BalanceAmount decimal(18,2),
    PaymentMode nvarchar(255),
    ChequeNo nvarchar(255),
    Description nvarchar(255)
);
CREATE TABLE VendorTypes (
    VendorTypes nvarchar(255),
    Description nvarchar(255)
);
