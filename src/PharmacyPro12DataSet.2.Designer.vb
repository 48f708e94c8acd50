Partial Public Class PharmacyPro12DataSet
	Inherits Global.System.Data.DataSet
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
			ds.ReadXml(reader)
			If (Not (ds.Tables("AccountMaster")) Is Nothing) Then
				MyBase.Tables.Add(New AccountMasterDataTable(ds.Tables("AccountMaster")))
			End If
			If (Not (ds.Tables("AccountRegister")) Is Nothing) Then
				MyBase.Tables.Add(New AccountRegisterDataTable(ds.Tables("AccountRegister")))
			End If
			If (Not (ds.Tables("Customer")) Is Nothing) Then
				MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
			End If
			If (Not (ds.Tables("CustomerTypes")) Is Nothing) Then
				MyBase.Tables.Add(New CustomerTypesDataTable(ds.Tables("CustomerTypes")))
			End If
			If (Not (ds.Tables("DamageStock")) Is Nothing) Then
				MyBase.Tables.Add(New DamageStockDataTable(ds.Tables("DamageStock")))
			End If
			If (Not (ds.Tables("DamageStockId")) Is Nothing) Then
				MyBase.Tables.Add(New DamageStockIdDataTable(ds.Tables("DamageStockId")))
			End If
			If (Not (ds.Tables("DamageStockItem")) Is Nothing) Then
				MyBase.Tables.Add(New DamageStockItemDataTable(ds.Tables("DamageStockItem")))
			End If
			If (Not (ds.Tables("Doctor")) Is Nothing) Then
				MyBase.Tables.Add(New DoctorDataTable(ds.Tables("Doctor")))
			End If
			If (Not (ds.Tables("Items")) Is Nothing) Then
				MyBase.Tables.Add(New ItemsDataTable(ds.Tables("Items")))
			End If
			If (Not (ds.Tables("ItemTypes")) Is Nothing) Then
				MyBase.Tables.Add(New ItemTypesDataTable(ds.Tables("ItemTypes")))
			End If
			If (Not (ds.Tables("Manufacturer")) Is Nothing) Then
				MyBase.Tables.Add(New ManufacturerDataTable(ds.Tables("Manufacturer")))
			End If
			If (Not (ds.Tables("Patient")) Is Nothing) Then
				MyBase.Tables.Add(New PatientDataTable(ds.Tables("Patient")))
			End If
			If (Not (ds.Tables("Prescription")) Is Nothing) Then
				MyBase.Tables.Add(New PrescriptionDataTable(ds.Tables("Prescription")))
			End If
			If (Not (ds.Tables("Prescription_Item")) Is Nothing) Then
				MyBase.Tables.Add(New Prescription_ItemDataTable(ds.Tables("Prescription_Item")))
			End If
			If (Not (ds.Tables("PrescriptionId")) Is Nothing) Then
				MyBase.Tables.Add(New PrescriptionIdDataTable(ds.Tables("PrescriptionId")))
			End If
			If (Not (ds.Tables("Purchase")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
			End If
			If (Not (ds.Tables("PurchaseId")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseIdDataTable(ds.Tables("PurchaseId")))
			End If
			If (Not (ds.Tables("PurchaseItem")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseItemDataTable(ds.Tables("PurchaseItem")))
			End If
			If (Not (ds.Tables("PurchaseOrder")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseOrderDataTable(ds.Tables("PurchaseOrder")))
			End If
			If (Not (ds.Tables("PurchaseOrderId")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseOrderIdDataTable(ds.Tables("PurchaseOrderId")))
			End If
			If (Not (ds.Tables("PurchaseOrderItem")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseOrderItemDataTable(ds.Tables("PurchaseOrderItem")))
			End If
			If (Not (ds.Tables("PurchaseReturn")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseReturnDataTable(ds.Tables("PurchaseReturn")))
			End If
			If (Not (ds.Tables("PurchaseReturnId")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseReturnIdDataTable(ds.Tables("PurchaseReturnId")))
			End If
			If (Not (ds.Tables("PurchaseReturnItem")) Is Nothing) Then
				MyBase.Tables.Add(New PurchaseReturnItemDataTable(ds.Tables("PurchaseReturnItem")))
			End If
			If (Not (ds.Tables("Sales")) Is Nothing) Then
				MyBase.Tables.Add(New SalesDataTable(ds.Tables("Sales")))
			End If
			If (Not (ds.Tables("SalesId")) Is Nothing) Then
				MyBase.Tables.Add(New SalesIdDataTable(ds.Tables("SalesId")))
			End If
			If (Not (ds.Tables("SalesItem")) Is Nothing) Then
				MyBase.Tables.Add(New SalesItemDataTable(ds.Tables("SalesItem")))
			End If
			If (Not (ds.Tables("SalesReturn")) Is Nothing) Then
				MyBase.Tables.Add(New SalesReturnDataTable(ds.Tables("SalesReturn")))
			End If
			If (Not (ds.Tables("SalesReturnId")) Is Nothing) Then
				MyBase.Tables.Add(New SalesReturnIdDataTable(ds.Tables("SalesReturnId")))
			End If
			If (Not (ds.Tables("SalesReturnItem")) Is Nothing) Then
				MyBase.Tables.Add(New SalesReturnItemDataTable(ds.Tables("SalesReturnItem")))
			End If
			If (Not (ds.Tables("StoreInfo")) Is Nothing) Then
				MyBase.Tables.Add(New StoreInfoDataTable(ds.Tables("StoreInfo")))
			End If
			If (Not (ds.Tables("SubItems")) Is Nothing) Then
				MyBase.Tables.Add(New SubItemsDataTable(ds.Tables("SubItems")))
			End If
			If (Not (ds.Tables("TaxGroup")) Is Nothing) Then
				MyBase.Tables.Add(New TaxGroupDataTable(ds.Tables("TaxGroup")))
			End If
			If (Not (ds.Tables("UserAccount")) Is Nothing) Then
				MyBase.Tables.Add(New UserAccountDataTable(ds.Tables("UserAccount")))
			End If
			If (Not (ds.Tables("Vendor")) Is Nothing) Then
				MyBase.Tables.Add(New VendorDataTable(ds.Tables("Vendor")))
			End If
			If (Not (ds.Tables("VendorPayment")) Is Nothing) Then
				MyBase.Tables.Add(New VendorPaymentDataTable(ds.Tables("VendorPayment")))
			End If
			If (Not (ds.Tables("VendorTypes")) Is Nothing) Then
				MyBase.Tables.Add(New VendorTypesDataTable(ds.Tables("VendorTypes")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Friend Overloads Sub InitVars()
		Me.InitVars(true)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableAccountMaster = CType(MyBase.Tables("AccountMaster"),AccountMasterDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAccountMaster) Is Nothing) Then
				Me.tableAccountMaster.InitVars
			End If
		End If
		Me.tableAccountRegister = CType(MyBase.Tables("AccountRegister"),AccountRegisterDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAccountRegister) Is Nothing) Then
				Me.tableAccountRegister.InitVars
			End If
		End If
		Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
		If (initTable = true) Then
			If (Not (Me.tableCustomer) Is Nothing) Then
				Me.tableCustomer.InitVars
			End If
		End If
		Me.tableCustomerTypes = CType(MyBase.Tables("CustomerTypes"),CustomerTypesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableCustomerTypes) Is Nothing) Then
				Me.tableCustomerTypes.InitVars
			End If
		End If
		Me.tableDamageStock = CType(MyBase.Tables("DamageStock"),DamageStockDataTable)
		If (initTable = true) Then
			If (Not (Me.tableDamageStock) Is Nothing) Then
				Me.tableDamageStock.InitVars
			End If
		End If
		Me.tableDamageStockId = CType(MyBase.Tables("DamageStockId"),DamageStockIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tableDamageStockId) Is Nothing) Then
				Me.tableDamageStockId.InitVars
			End If
		End If
		Me.tableDamageStockItem = CType(MyBase.Tables("DamageStockItem"),DamageStockItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tableDamageStockItem) Is Nothing) Then
				Me.tableDamageStockItem.InitVars
			End If
		End If
		Me.tableDoctor = CType(MyBase.Tables("Doctor"),DoctorDataTable)
		If (initTable = true) Then
			If (Not (Me.tableDoctor) Is Nothing) Then
				Me.tableDoctor.InitVars
			End If
		End If
		Me.tableItems = CType(MyBase.Tables("Items"),ItemsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableItems) Is Nothing) Then
				Me.tableItems.InitVars
			End If
		End If
		Me.tableItemTypes = CType(MyBase.Tables("ItemTypes"),ItemTypesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableItemTypes) Is Nothing) Then
				Me.tableItemTypes.InitVars
			End If
		End If
		Me.tableManufacturer = CType(MyBase.Tables("Manufacturer"),ManufacturerDataTable)
		If (initTable = true) Then
			If (Not (Me.tableManufacturer) Is Nothing) Then
				Me.tableManufacturer.InitVars
			End If
		End If
		Me.tablePatient = CType(MyBase.Tables("Patient"),PatientDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePatient) Is Nothing) Then
				Me.tablePatient.InitVars
			End If
		End If
		Me.tablePrescription = CType(MyBase.Tables("Prescription"),PrescriptionDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePrescription) Is Nothing) Then
				Me.tablePrescription.InitVars
			End If
		End If
		Me.tablePrescription_Item = CType(MyBase.Tables("Prescription_Item"),Prescription_ItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePrescription_Item) Is Nothing) Then
				Me.tablePrescription_Item.InitVars
			End If
		End If
		Me.tablePrescriptionId = CType(MyBase.Tables("PrescriptionId"),PrescriptionIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePrescriptionId) Is Nothing) Then
				Me.tablePrescriptionId.InitVars
			End If
		End If
		Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchase) Is Nothing) Then
				Me.tablePurchase.InitVars
			End If
		End If
		Me.tablePurchaseId = CType(MyBase.Tables("PurchaseId"),PurchaseIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseId) Is Nothing) Then
				Me.tablePurchaseId.InitVars
			End If
		End If
		Me.tablePurchaseItem = CType(MyBase.Tables("PurchaseItem"),PurchaseItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseItem) Is Nothing) Then
				Me.tablePurchaseItem.InitVars
			End If
		End If
		Me.tablePurchaseOrder = CType(MyBase.Tables("PurchaseOrder"),PurchaseOrderDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseOrder) Is Nothing) Then
				Me.tablePurchaseOrder.InitVars
			End If
		End If
		Me.tablePurchaseOrderId = CType(MyBase.Tables("PurchaseOrderId"),PurchaseOrderIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseOrderId) Is Nothing) Then
				Me.tablePurchaseOrderId.InitVars
			End If
		End If
		Me.tablePurchaseOrderItem = CType(MyBase.Tables("PurchaseOrderItem"),PurchaseOrderItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseOrderItem) Is Nothing) Then
				Me.tablePurchaseOrderItem.InitVars
			End If
		End If
		Me.tablePurchaseReturn = CType(MyBase.Tables("PurchaseReturn"),PurchaseReturnDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseReturn) Is Nothing) Then
				Me.tablePurchaseReturn.InitVars
			End If
		End If
		Me.tablePurchaseReturnId = CType(MyBase.Tables("PurchaseReturnId"),PurchaseReturnIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseReturnId) Is Nothing) Then
				Me.tablePurchaseReturnId.InitVars
			End If
		End If
		Me.tablePurchaseReturnItem = CType(MyBase.Tables("PurchaseReturnItem"),PurchaseReturnItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tablePurchaseReturnItem) Is Nothing) Then
				Me.tablePurchaseReturnItem.InitVars
			End If
		End If
		Me.tableSales = CType(MyBase.Tables("Sales"),SalesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSales) Is Nothing) Then
				Me.tableSales.InitVars
			End If
		End If
		Me.tableSalesId = CType(MyBase.Tables("SalesId"),SalesIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSalesId) Is Nothing) Then
				Me.tableSalesId.InitVars
			End If
		End If
		Me.tableSalesItem = CType(MyBase.Tables("SalesItem"),SalesItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSalesItem) Is Nothing) Then
				Me.tableSalesItem.InitVars
			End If
		End If
		Me.tableSalesReturn = CType(MyBase.Tables("SalesReturn"),SalesReturnDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSalesReturn) Is Nothing) Then
				Me.tableSalesReturn.InitVars
			End If
		End If
		Me.tableSalesReturnId = CType(MyBase.Tables("SalesReturnId"),SalesReturnIdDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSalesReturnId) Is Nothing) Then
				Me.tableSalesReturnId.InitVars
			End If
		End If
		Me.tableSalesReturnItem = CType(MyBase.Tables("SalesReturnItem"),SalesReturnItemDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSalesReturnItem) Is Nothing) Then
				Me.tableSalesReturnItem.InitVars
			End If
		End If
		Me.tableStoreInfo = CType(MyBase.Tables("StoreInfo"),StoreInfoDataTable)
		If (initTable = true) Then
			If (Not (Me.tableStoreInfo) Is Nothing) Then
				Me.tableStoreInfo.InitVars
			End If
		End If
		Me.tableSubItems = CType(MyBase.Tables("SubItems"),SubItemsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableSubItems) Is Nothing) Then
				Me.tableSubItems.InitVars
			End If
		End If
		Me.tableTaxGroup = CType(MyBase.Tables("TaxGroup"),TaxGroupDataTable)
		If (initTable = true) Then
			If (Not (Me.tableTaxGroup) Is Nothing) Then
				Me.tableTaxGroup.InitVars
			End If
		End If
		Me.tableUserAccount = CType(MyBase.Tables("UserAccount"),UserAccountDataTable)
		If (initTable = true) Then
			If (Not (Me.tableUserAccount) Is Nothing) Then
				Me.tableUserAccount.InitVars
			End If
		End If
		Me.tableVendor = CType(MyBase.Tables("Vendor"),VendorDataTable)
		If (initTable = true) Then
			If (Not (Me.tableVendor) Is Nothing) Then
				Me.tableVendor.InitVars
			End If
		End If
		Me.tableVendorPayment = CType(MyBase.Tables("VendorPayment"),VendorPaymentDataTable)
		If (initTable = true) Then
			If (Not (Me.tableVendorPayment) Is Nothing) Then
				Me.tableVendorPayment.InitVars
			End If
		End If
		Me.tableVendorTypes = CType(MyBase.Tables("VendorTypes"),VendorTypesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableVendorTypes) Is Nothing) Then
				Me.tableVendorTypes.InitVars
			End If
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Sub InitClass()
		Me.DataSetName = "PharmacyPro12DataSet"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/PharmacyPro12DataSet.xsd"
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableAccountMaster = New AccountMasterDataTable
		MyBase.Tables.Add(Me.tableAccountMaster)
		Me.tableAccountRegister = New AccountRegisterDataTable
		MyBase.Tables.Add(Me.tableAccountRegister)
		Me.tableCustomer = New CustomerDataTable
		MyBase.Tables.Add(Me.tableCustomer)
		Me.tableCustomerTypes = New CustomerTypesDataTable
		MyBase.Tables.Add(Me.tableCustomerTypes)
		Me.tableDamageStock = New DamageStockDataTable
		MyBase.Tables.Add(Me.tableDamageStock)
		Me.tableDamageStockId = New DamageStockIdDataTable
		MyBase.Tables.Add(Me.tableDamageStockId)
		Me.tableDamageStockItem = New DamageStockItemDataTable
		MyBase.Tables.Add(Me.tableDamageStockItem)
		Me.tableDoctor = New DoctorDataTable
		MyBase.Tables.Add(Me.tableDoctor)
		Me.tableItems = New ItemsDataTable
		MyBase.Tables.Add(Me.tableItems)
		Me.tableItemTypes = New ItemTypesDataTable
		MyBase.Tables.Add(Me.tableItemTypes)
		Me.tableManufacturer = New ManufacturerDataTable
		MyBase.Tables.Add(Me.tableManufacturer)
		Me.tablePatient = New PatientDataTable
		MyBase.Tables.Add(Me.tablePatient)
		Me.tablePrescription = New PrescriptionDataTable
		MyBase.Tables.Add(Me.tablePrescription)
		Me.tablePrescription_Item = New Prescription_ItemDataTable
		MyBase.Tables.Add(Me.tablePrescription_Item)
		Me.tablePrescriptionId = New PrescriptionIdDataTable
		MyBase.Tables.Add(Me.tablePrescriptionId)
		Me.tablePurchase = New PurchaseDataTable
		MyBase.Tables.Add(Me.tablePurchase)
		Me.tablePurchaseId = New PurchaseIdDataTable
		MyBase.Tables.Add(Me.tablePurchaseId)
		Me.tablePurchaseItem = New PurchaseItemDataTable
		MyBase.Tables.Add(Me.tablePurchaseItem)
		Me.tablePurchaseOrder = New PurchaseOrderDataTable
		MyBase.Tables.Add(Me.tablePurchaseOrder)
		Me.tablePurchaseOrderId = New PurchaseOrderIdDataTable
		MyBase.Tables.Add(Me.tablePurchaseOrderId)
		Me.tablePurchaseOrderItem = New PurchaseOrderItemDataTable
		MyBase.Tables.Add(Me.tablePurchaseOrderItem)
		Me.tablePurchaseReturn = New PurchaseReturnDataTable
		MyBase.Tables.Add(Me.tablePurchaseReturn)
		Me.tablePurchaseReturnId = New PurchaseReturnIdDataTable
		MyBase.Tables.Add(Me.tablePurchaseReturnId)
		Me.tablePurchaseReturnItem = New PurchaseReturnItemDataTable
		MyBase.Tables.Add(Me.tablePurchaseReturnItem)
		Me.tableSales = New SalesDataTable
		MyBase.Tables.Add(Me.tableSales)
		Me.tableSalesId = New SalesIdDataTable
		MyBase.Tables.Add(Me.tableSalesId)
		Me.tableSalesItem = New SalesItemDataTable
		MyBase.Tables.Add(Me.tableSalesItem)
		Me.tableSalesReturn = New SalesReturnDataTable
		MyBase.Tables.Add(Me.tableSalesReturn)
		Me.tableSalesReturnId = New SalesReturnIdDataTable
		MyBase.Tables.Add(Me.tableSalesReturnId)
		Me.tableSalesReturnItem = New SalesReturnItemDataTable
		MyBase.Tables.Add(Me.tableSalesReturnItem)
		Me.tableStoreInfo = New StoreInfoDataTable
		MyBase.Tables.Add(Me.tableStoreInfo)
		Me.tableSubItems = New SubItemsDataTable
		MyBase.Tables.Add(Me.tableSubItems)
		Me.tableTaxGroup = New TaxGroupDataTable
		MyBase.Tables.Add(Me.tableTaxGroup)
		Me.tableUserAccount = New UserAccountDataTable
		MyBase.Tables.Add(Me.tableUserAccount)
		Me.tableVendor = New VendorDataTable
		MyBase.Tables.Add(Me.tableVendor)
		Me.tableVendorPayment = New VendorPaymentDataTable
		MyBase.Tables.Add(Me.tableVendorPayment)
		Me.tableVendorTypes = New VendorTypesDataTable
		MyBase.Tables.Add(Me.tableVendorTypes)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeAccountMaster() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeAccountRegister() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeCustomer() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeCustomerTypes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeDamageStock() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeDamageStockId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeDamageStockItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeDoctor() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeItems() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeItemTypes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeManufacturer() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePatient() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePrescription() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePrescription_Item() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePrescriptionId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchase() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseOrder() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseOrderId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseOrderItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseReturn() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseReturnId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializePurchaseReturnItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSales() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSalesId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSalesItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSalesReturn() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSalesReturnId() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSalesReturnItem() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeStoreInfo() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeSubItems() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeTaxGroup() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeUserAccount() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeVendor() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeVendorPayment() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Function ShouldSerializeVendorTypes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
End Class
