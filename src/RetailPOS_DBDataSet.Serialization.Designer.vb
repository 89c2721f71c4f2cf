Partial Public Class RetailPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Warehouse() As WarehouseDataTable
        Get
            Return Me.tableWarehouse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WarehouseType() As WarehouseTypeDataTable
        Get
            Return Me.tableWarehouseType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RetailPOS_DBDataSet = CType(MyBase.Clone,RetailPOS_DBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Activation")) Is Nothing) Then
                MyBase.Tables.Add(New ActivationDataTable(ds.Tables("Activation")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("BankAccountLedger")) Is Nothing) Then
                MyBase.Tables.Add(New BankAccountLedgerDataTable(ds.Tables("BankAccountLedger")))
            End If
            If (Not (ds.Tables("BankAccountRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New BankAccountRegistrationDataTable(ds.Tables("BankAccountRegistration")))
            End If
            If (Not (ds.Tables("BankBranch")) Is Nothing) Then
                MyBase.Tables.Add(New BankBranchDataTable(ds.Tables("BankBranch")))
            End If
            If (Not (ds.Tables("CardProcessing")) Is Nothing) Then
                MyBase.Tables.Add(New CardProcessingDataTable(ds.Tables("CardProcessing")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("ClockIN")) Is Nothing) Then
                MyBase.Tables.Add(New ClockINDataTable(ds.Tables("ClockIN")))
            End If
            If (Not (ds.Tables("ClockOUT")) Is Nothing) Then
                MyBase.Tables.Add(New ClockOUTDataTable(ds.Tables("ClockOUT")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("CreditCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerDataTable(ds.Tables("CreditCustomer")))
            End If
            If (Not (ds.Tables("CreditCustomerLedger")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerLedgerDataTable(ds.Tables("CreditCustomerLedger")))
            End If
            If (Not (ds.Tables("CreditCustomerPayment")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerPaymentDataTable(ds.Tables("CreditCustomerPayment")))
            End If
            If (Not (ds.Tables("Currency")) Is Nothing) Then
                MyBase.Tables.Add(New CurrencyDataTable(ds.Tables("Currency")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("CustomerMaster")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerMasterDataTable(ds.Tables("CustomerMaster")))
            End If
            If (Not (ds.Tables("DeletedInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedInvoicesDataTable(ds.Tables("DeletedInvoices")))
            End If
            If (Not (ds.Tables("DiscountSetting")) Is Nothing) Then
                MyBase.Tables.Add(New DiscountSettingDataTable(ds.Tables("DiscountSetting")))
            End If
            If (Not (ds.Tables("EmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New EmailSettingDataTable(ds.Tables("EmailSetting")))
            End If
            If (Not (ds.Tables("Expense")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseDataTable(ds.Tables("Expense")))
            End If
            If (Not (ds.Tables("ExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseTypeDataTable(ds.Tables("ExpenseType")))
            End If
            If (Not (ds.Tables("FundDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New FundDepositDataTable(ds.Tables("FundDeposit")))
            End If
            If (Not (ds.Tables("FundTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New FundTransferDataTable(ds.Tables("FundTransfer")))
            End If
            If (Not (ds.Tables("Invoice_Payment")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_PaymentDataTable(ds.Tables("Invoice_Payment")))
            End If
            If (Not (ds.Tables("Invoice_Product")) Is Nothing) Then
                MyBase.Tables.Add(New Invoice_ProductDataTable(ds.Tables("Invoice_Product")))
            End If
            If (Not (ds.Tables("InvoiceCode")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceCodeDataTable(ds.Tables("InvoiceCode")))
            End If
            If (Not (ds.Tables("InvoiceInfo")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceInfoDataTable(ds.Tables("InvoiceInfo")))
            End If
            If (Not (ds.Tables("Journal")) Is Nothing) Then
                MyBase.Tables.Add(New JournalDataTable(ds.Tables("Journal")))
            End If
            If (Not (ds.Tables("LedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerBookDataTable(ds.Tables("LedgerBook")))
            End If
            If (Not (ds.Tables("Logs")) Is Nothing) Then
                MyBase.Tables.Add(New LogsDataTable(ds.Tables("Logs")))
            End If
            If (Not (ds.Tables("LoyaltyMember")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltyMemberDataTable(ds.Tables("LoyaltyMember")))
            End If
            If (Not (ds.Tables("LoyaltyMemberLedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltyMemberLedgerBookDataTable(ds.Tables("LoyaltyMemberLedgerBook")))
            End If
            If (Not (ds.Tables("LoyaltySetting")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltySettingDataTable(ds.Tables("LoyaltySetting")))
            End If
            If (Not (ds.Tables("Party")) Is Nothing) Then
                MyBase.Tables.Add(New PartyDataTable(ds.Tables("Party")))
            End If
            If (Not (ds.Tables("Payment")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentDataTable(ds.Tables("Payment")))
            End If
            If (Not (ds.Tables("Payment_Withdraw")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_WithdrawDataTable(ds.Tables("Payment_Withdraw")))
            End If
            If (Not (ds.Tables("Payroll")) Is Nothing) Then
                MyBase.Tables.Add(New PayrollDataTable(ds.Tables("Payroll")))
            End If
            If (Not (ds.Tables("Payroll_MB")) Is Nothing) Then
                MyBase.Tables.Add(New Payroll_MBDataTable(ds.Tables("Payroll_MB")))
            End If
            If (Not (ds.Tables("POS_ClosingCash")) Is Nothing) Then
                MyBase.Tables.Add(New POS_ClosingCashDataTable(ds.Tables("POS_ClosingCash")))
            End If
            If (Not (ds.Tables("POS_HoldBill")) Is Nothing) Then
                MyBase.Tables.Add(New POS_HoldBillDataTable(ds.Tables("POS_HoldBill")))
            End If
            If (Not (ds.Tables("POS_HoldBillItems")) Is Nothing) Then
                MyBase.Tables.Add(New POS_HoldBillItemsDataTable(ds.Tables("POS_HoldBillItems")))
            End If
            If (Not (ds.Tables("POS_OpeningCash")) Is Nothing) Then
                MyBase.Tables.Add(New POS_OpeningCashDataTable(ds.Tables("POS_OpeningCash")))
            End If
            If (Not (ds.Tables("PosPrinterSetting")) Is Nothing) Then
                MyBase.Tables.Add(New PosPrinterSettingDataTable(ds.Tables("PosPrinterSetting")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("Product_OpeningStock")) Is Nothing) Then
                MyBase.Tables.Add(New Product_OpeningStockDataTable(ds.Tables("Product_OpeningStock")))
            End If
            If (Not (ds.Tables("ProductLocation")) Is Nothing) Then
                MyBase.Tables.Add(New ProductLocationDataTable(ds.Tables("ProductLocation")))
            End If
            If (Not (ds.Tables("Promotion")) Is Nothing) Then
                MyBase.Tables.Add(New PromotionDataTable(ds.Tables("Promotion")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Purchase_Join")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_JoinDataTable(ds.Tables("Purchase_Join")))
            End If
            If (Not (ds.Tables("PurchaseOrder")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrderDataTable(ds.Tables("PurchaseOrder")))
            End If
            If (Not (ds.Tables("PurchaseOrder_Join")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrder_JoinDataTable(ds.Tables("PurchaseOrder_Join")))
            End If
            If (Not (ds.Tables("PurchaseReturn")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturnDataTable(ds.Tables("PurchaseReturn")))
            End If
            If (Not (ds.Tables("PurchaseReturn_Join")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseReturn_JoinDataTable(ds.Tables("PurchaseReturn_Join")))
            End If
            If (Not (ds.Tables("Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New QuotationDataTable(ds.Tables("Quotation")))
            End If
            If (Not (ds.Tables("Quotation_Join")) Is Nothing) Then
                MyBase.Tables.Add(New Quotation_JoinDataTable(ds.Tables("Quotation_Join")))
            End If
            If (Not (ds.Tables("Racking")) Is Nothing) Then
                MyBase.Tables.Add(New RackingDataTable(ds.Tables("Racking")))
            End If
            If (Not (ds.Tables("Registration")) Is Nothing) Then
                MyBase.Tables.Add(New RegistrationDataTable(ds.Tables("Registration")))
            End If
            If (Not (ds.Tables("Sales")) Is Nothing) Then
                MyBase.Tables.Add(New SalesDataTable(ds.Tables("Sales")))
            End If
            If (Not (ds.Tables("Sales_Product")) Is Nothing) Then
                MyBase.Tables.Add(New Sales_ProductDataTable(ds.Tables("Sales_Product")))
            End If
            If (Not (ds.Tables("SalesMan")) Is Nothing) Then
                MyBase.Tables.Add(New SalesManDataTable(ds.Tables("SalesMan")))
            End If
            If (Not (ds.Tables("Salesman_Commission")) Is Nothing) Then
                MyBase.Tables.Add(New Salesman_CommissionDataTable(ds.Tables("Salesman_Commission")))
            End If
            If (Not (ds.Tables("SalesReturn")) Is Nothing) Then
                MyBase.Tables.Add(New SalesReturnDataTable(ds.Tables("SalesReturn")))
            End If
            If (Not (ds.Tables("SalesReturn_Join")) Is Nothing) Then
                MyBase.Tables.Add(New SalesReturn_JoinDataTable(ds.Tables("SalesReturn_Join")))
            End If
            If (Not (ds.Tables("Setting")) Is Nothing) Then
                MyBase.Tables.Add(New SettingDataTable(ds.Tables("Setting")))
            End If
            If (Not (ds.Tables("SMSSetting")) Is Nothing) Then
                MyBase.Tables.Add(New SMSSettingDataTable(ds.Tables("SMSSetting")))
            End If
            If (Not (ds.Tables("StockAdjustment_Store")) Is Nothing) Then
                MyBase.Tables.Add(New StockAdjustment_StoreDataTable(ds.Tables("StockAdjustment_Store")))
            End If
            If (Not (ds.Tables("StockAdjustment_Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New StockAdjustment_WarehouseDataTable(ds.Tables("StockAdjustment_Warehouse")))
            End If
            If (Not (ds.Tables("StockTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransferDataTable(ds.Tables("StockTransfer")))
            End If
            If (Not (ds.Tables("StockTransfer_Join")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_JoinDataTable(ds.Tables("StockTransfer_Join")))
            End If
            If (Not (ds.Tables("StockTransfer_Join_S2W")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_Join_S2WDataTable(ds.Tables("StockTransfer_Join_S2W")))
            End If
            If (Not (ds.Tables("StockTransfer_Join_W2W")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_Join_W2WDataTable(ds.Tables("StockTransfer_Join_W2W")))
            End If
            If (Not (ds.Tables("StockTransfer_S2W")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_S2WDataTable(ds.Tables("StockTransfer_S2W")))
            End If
            If (Not (ds.Tables("StockTransfer_W2W")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_W2WDataTable(ds.Tables("StockTransfer_W2W")))
            End If
            If (Not (ds.Tables("Supplier")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierDataTable(ds.Tables("Supplier")))
            End If
            If (Not (ds.Tables("SupplierLedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierLedgerBookDataTable(ds.Tables("SupplierLedgerBook")))
            End If
            If (Not (ds.Tables("TaxMaster")) Is Nothing) Then
                MyBase.Tables.Add(New TaxMasterDataTable(ds.Tables("TaxMaster")))
            End If
            If (Not (ds.Tables("TaxType")) Is Nothing) Then
                MyBase.Tables.Add(New TaxTypeDataTable(ds.Tables("TaxType")))
            End If
            If (Not (ds.Tables("Temp_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_StockDataTable(ds.Tables("Temp_Stock")))
            End If
            If (Not (ds.Tables("Temp_Stock_Company")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_Stock_CompanyDataTable(ds.Tables("Temp_Stock_Company")))
            End If
            If (Not (ds.Tables("UnitMaster")) Is Nothing) Then
                MyBase.Tables.Add(New UnitMasterDataTable(ds.Tables("UnitMaster")))
            End If
            If (Not (ds.Tables("UserRights")) Is Nothing) Then
                MyBase.Tables.Add(New UserRightsDataTable(ds.Tables("UserRights")))
            End If
            If (Not (ds.Tables("Voucher")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherDataTable(ds.Tables("Voucher")))
            End If
            If (Not (ds.Tables("Voucher_OtherDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Voucher_OtherDetailsDataTable(ds.Tables("Voucher_OtherDetails")))
            End If
            If (Not (ds.Tables("Wallet")) Is Nothing) Then
                MyBase.Tables.Add(New WalletDataTable(ds.Tables("Wallet")))
            End If
            If (Not (ds.Tables("Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New WarehouseDataTable(ds.Tables("Warehouse")))
            End If
            If (Not (ds.Tables("WarehouseType")) Is Nothing) Then
                MyBase.Tables.Add(New WarehouseTypeDataTable(ds.Tables("WarehouseType")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
