Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RetailPOS_DBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RetailPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableActivation As ActivationDataTable
    
    Private tableBank As BankDataTable
    
    Private tableBankAccountLedger As BankAccountLedgerDataTable
    
    Private tableBankAccountRegistration As BankAccountRegistrationDataTable
    
    Private tableBankBranch As BankBranchDataTable
    
    Private tableCardProcessing As CardProcessingDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableClockIN As ClockINDataTable
    
    Private tableClockOUT As ClockOUTDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableCreditCustomer As CreditCustomerDataTable
    
    Private tableCreditCustomerLedger As CreditCustomerLedgerDataTable
    
    Private tableCreditCustomerPayment As CreditCustomerPaymentDataTable
    
    Private tableCurrency As CurrencyDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableCustomerMaster As CustomerMasterDataTable
    
    Private tableDeletedInvoices As DeletedInvoicesDataTable
    
    Private tableDiscountSetting As DiscountSettingDataTable
    
    Private tableEmailSetting As EmailSettingDataTable
    
    Private tableExpense As ExpenseDataTable
    
    Private tableExpenseType As ExpenseTypeDataTable
    
    Private tableFundDeposit As FundDepositDataTable
    
    Private tableFundTransfer As FundTransferDataTable
    
    Private tableInvoice_Payment As Invoice_PaymentDataTable
    
    Private tableInvoice_Product As Invoice_ProductDataTable
    
    Private tableInvoiceCode As InvoiceCodeDataTable
    
    Private tableInvoiceInfo As InvoiceInfoDataTable
    
    Private tableJournal As JournalDataTable
    
    Private tableLedgerBook As LedgerBookDataTable
    
    Private tableLogs As LogsDataTable
    
    Private tableLoyaltyMember As LoyaltyMemberDataTable
    
    Private tableLoyaltyMemberLedgerBook As LoyaltyMemberLedgerBookDataTable
    
    Private tableLoyaltySetting As LoyaltySettingDataTable
    
    Private tableParty As PartyDataTable
    
    Private tablePayment As PaymentDataTable
    
    Private tablePayment_Withdraw As Payment_WithdrawDataTable
    
    Private tablePayroll As PayrollDataTable
    
    Private tablePayroll_MB As Payroll_MBDataTable
    
    Private tablePOS_ClosingCash As POS_ClosingCashDataTable
    
    Private tablePOS_HoldBill As POS_HoldBillDataTable
    
    Private tablePOS_HoldBillItems As POS_HoldBillItemsDataTable
    
    Private tablePOS_OpeningCash As POS_OpeningCashDataTable
    
    Private tablePosPrinterSetting As PosPrinterSettingDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableProduct_OpeningStock As Product_OpeningStockDataTable
    
    Private tableProductLocation As ProductLocationDataTable
    
    Private tablePromotion As PromotionDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Join As Purchase_JoinDataTable
    
    Private tablePurchaseOrder As PurchaseOrderDataTable
    
    Private tablePurchaseOrder_Join As PurchaseOrder_JoinDataTable
    
    Private tablePurchaseReturn As PurchaseReturnDataTable
    
    Private tablePurchaseReturn_Join As PurchaseReturn_JoinDataTable
    
    Private tableQuotation As QuotationDataTable
    
    Private tableQuotation_Join As Quotation_JoinDataTable
    
    Private tableRacking As RackingDataTable
    
    Private tableRegistration As RegistrationDataTable
    
    Private tableSales As SalesDataTable
    
    Private tableSales_Product As Sales_ProductDataTable
    
    Private tableSalesMan As SalesManDataTable
    
    Private tableSalesman_Commission As Salesman_CommissionDataTable
    
    Private tableSalesReturn As SalesReturnDataTable
    
    Private tableSalesReturn_Join As SalesReturn_JoinDataTable
    
    Private tableSetting As SettingDataTable
    
    Private tableSMSSetting As SMSSettingDataTable
    
    Private tableStockAdjustment_Store As StockAdjustment_StoreDataTable
    
    Private tableStockAdjustment_Warehouse As StockAdjustment_WarehouseDataTable
    
    Private tableStockTransfer As StockTransferDataTable
    
    Private tableStockTransfer_Join As StockTransfer_JoinDataTable
    
    Private tableStockTransfer_Join_S2W As StockTransfer_Join_S2WDataTable
    
    Private tableStockTransfer_Join_W2W As StockTransfer_Join_W2WDataTable
    
    Private tableStockTransfer_S2W As StockTransfer_S2WDataTable
    
    Private tableStockTransfer_W2W As StockTransfer_W2WDataTable
    
    Private tableSupplier As SupplierDataTable
    
    Private tableSupplierLedgerBook As SupplierLedgerBookDataTable
    
    Private tableTaxMaster As TaxMasterDataTable
    
    Private tableTaxType As TaxTypeDataTable
    
    Private tableTemp_Stock As Temp_StockDataTable
    
    Private tableTemp_Stock_Company As Temp_Stock_CompanyDataTable
    
    Private tableUnitMaster As UnitMasterDataTable
    
    Private tableUserRights As UserRightsDataTable
    
    Private tableVoucher As VoucherDataTable
    
    Private tableVoucher_OtherDetails As Voucher_OtherDetailsDataTable
    
    Private tableWallet As WalletDataTable
    
    Private tableWarehouse As WarehouseDataTable
    
    Private tableWarehouseType As WarehouseTypeDataTable
    
    Private relationFK_BankAccountLedger_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_BankAccountRegistration_BankBranch As Global.System.Data.DataRelation
    
    Private relationFK_BankBranch_Bank As Global.System.Data.DataRelation
    
    Private relationFK_CardProcessing_InvoiceInfo As Global.System.Data.DataRelation
    
    Private relationFK_ClockOUT_ClockIN As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerLedger_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerPayment_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_DiscountSetting_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Expense_ExpenseType As Global.System.Data.DataRelation
    
    Private relationFK_FundDeposit_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_Invoice_Payment_InvoiceInfo As Global.System.Data.DataRelation
    
    Private relationFK_Invoice_Product_InvoiceInfo As Global.System.Data.DataRelation
    
    Private relationFK_Invoice_Product_Product As Global.System.Data.DataRelation
    
    Private relationFK_InvoiceInfo_POS_OpeningCash As Global.System.Data.DataRelation
    
    Private relationFK_Logs_Registration As Global.System.Data.DataRelation
    
    Private relationFK_LoyaltyMemberLedgerBook_LoyaltyMember As Global.System.Data.DataRelation
    
    Private relationFK_Payment_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_Payment_Withdraw_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_Payroll_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Payroll_MB_Registration As Global.System.Data.DataRelation
    
    Private relationFK_POS_ClosingCash_POS_OpeningCash As Global.System.Data.DataRelation
    
    Private relationFK_POS_HoldBill_POS_OpeningCash As Global.System.Data.DataRelation
    
    Private relationFK_POS_HoldBillItems_POS_HoldBill As Global.System.Data.DataRelation
    
    Private relationFK_POS_HoldBillItems_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_POS_OpeningCash_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Product_Category As Global.System.Data.DataRelation
    
    Private relationFK_Product_TaxMaster As Global.System.Data.DataRelation
    
    Private relationFK_Product_OpeningStock_Product As Global.System.Data.DataRelation
    
    Private relationFK_ProductLocation_Product As Global.System.Data.DataRelation
    
    Private relationFK_ProductLocation_Racking As Global.System.Data.DataRelation
    
    Private relationFK_Promotion_Product As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Purchase As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Join_PurchaseOrder As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseReturn_Purchase As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseReturn_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseReturn_Join_PurchaseReturn As Global.System.Data.DataRelation
    
    Private relationFK_Quotation_Customer As Global.System.Data.DataRelation
    
    Private relationFK_Quotation_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Quotation_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_Quotation_Join_Quotation As Global.System.Data.DataRelation
    
    Private relationFK_Sales_Party As Global.System.Data.DataRelation
    
    Private relationFK_Sales_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Sales_Product_Product As Global.System.Data.DataRelation
    
    Private relationFK_Sales_Product_Sales As Global.System.Data.DataRelation
    
    Private relationFK_Sales_Product_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Salesman_Commission_InvoiceInfo As Global.System.Data.DataRelation
    
    Private relationFK_SalesReturn_InvoiceInfo As Global.System.Data.DataRelation
    
    Private relationFK_SalesReturn_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_SalesReturn_Join_SalesReturn As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Store_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Warehouse_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Warehouse_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Company As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_StockTransfer As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_S2W_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_S2W_StockTransfer_S2W As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_W2W_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_W2W_StockTransfer_W2W As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_S2W_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_W2W_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_TaxMaster_TaxType As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Product As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Store_Product As Global.System.Data.DataRelation
    
    Private relationFK_UserRights_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Voucher_OtherDetails_Expense As Global.System.Data.DataRelation
    
    Private relationFK_Voucher_OtherDetails_Voucher As Global.System.Data.DataRelation
    
    Private relationFK_Warehouse_WarehouseType As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
