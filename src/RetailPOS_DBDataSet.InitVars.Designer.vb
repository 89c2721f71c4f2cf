Option Strict Off
Option Explicit On

Partial Public Class RetailPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableActivation = CType(MyBase.Tables("Activation"),ActivationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivation) Is Nothing) Then
                Me.tableActivation.InitVars
            End If
        End If
        Me.tableBank = CType(MyBase.Tables("Bank"),BankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank) Is Nothing) Then
                Me.tableBank.InitVars
            End If
        End If
        Me.tableBankAccountLedger = CType(MyBase.Tables("BankAccountLedger"),BankAccountLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankAccountLedger) Is Nothing) Then
                Me.tableBankAccountLedger.InitVars
            End If
        End If
        Me.tableBankAccountRegistration = CType(MyBase.Tables("BankAccountRegistration"),BankAccountRegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankAccountRegistration) Is Nothing) Then
                Me.tableBankAccountRegistration.InitVars
            End If
        End If
        Me.tableBankBranch = CType(MyBase.Tables("BankBranch"),BankBranchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankBranch) Is Nothing) Then
                Me.tableBankBranch.InitVars
            End If
        End If
        Me.tableCardProcessing = CType(MyBase.Tables("CardProcessing"),CardProcessingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCardProcessing) Is Nothing) Then
                Me.tableCardProcessing.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableClockIN = CType(MyBase.Tables("ClockIN"),ClockINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClockIN) Is Nothing) Then
                Me.tableClockIN.InitVars
            End If
        End If
        Me.tableClockOUT = CType(MyBase.Tables("ClockOUT"),ClockOUTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClockOUT) Is Nothing) Then
                Me.tableClockOUT.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableCreditCustomer = CType(MyBase.Tables("CreditCustomer"),CreditCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditCustomer) Is Nothing) Then
                Me.tableCreditCustomer.InitVars
            End If
        End If
        Me.tableCreditCustomerLedger = CType(MyBase.Tables("CreditCustomerLedger"),CreditCustomerLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditCustomerLedger) Is Nothing) Then
                Me.tableCreditCustomerLedger.InitVars
            End If
        End If
        Me.tableCreditCustomerPayment = CType(MyBase.Tables("CreditCustomerPayment"),CreditCustomerPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditCustomerPayment) Is Nothing) Then
                Me.tableCreditCustomerPayment.InitVars
            End If
        End If
        Me.tableCurrency = CType(MyBase.Tables("Currency"),CurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrency) Is Nothing) Then
                Me.tableCurrency.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableCustomerMaster = CType(MyBase.Tables("CustomerMaster"),CustomerMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerMaster) Is Nothing) Then
                Me.tableCustomerMaster.InitVars
            End If
        End If
        Me.tableDeletedInvoices = CType(MyBase.Tables("DeletedInvoices"),DeletedInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedInvoices) Is Nothing) Then
                Me.tableDeletedInvoices.InitVars
            End If
        End If
        Me.tableDiscountSetting = CType(MyBase.Tables("DiscountSetting"),DiscountSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiscountSetting) Is Nothing) Then
                Me.tableDiscountSetting.InitVars
            End If
        End If
        Me.tableEmailSetting = CType(MyBase.Tables("EmailSetting"),EmailSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmailSetting) Is Nothing) Then
                Me.tableEmailSetting.InitVars
            End If
        End If
        Me.tableExpense = CType(MyBase.Tables("Expense"),ExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpense) Is Nothing) Then
                Me.tableExpense.InitVars
            End If
        End If
        Me.tableExpenseType = CType(MyBase.Tables("ExpenseType"),ExpenseTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExpenseType) Is Nothing) Then
                Me.tableExpenseType.InitVars
            End If
        End If
        Me.tableFundDeposit = CType(MyBase.Tables("FundDeposit"),FundDepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundDeposit) Is Nothing) Then
                Me.tableFundDeposit.InitVars
            End If
        End If
        Me.tableFundTransfer = CType(MyBase.Tables("FundTransfer"),FundTransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundTransfer) Is Nothing) Then
                Me.tableFundTransfer.InitVars
            End If
        End If
        Me.tableInvoice_Payment = CType(MyBase.Tables("Invoice_Payment"),Invoice_PaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_Payment) Is Nothing) Then
                Me.tableInvoice_Payment.InitVars
            End If
        End If
        Me.tableInvoice_Product = CType(MyBase.Tables("Invoice_Product"),Invoice_ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice_Product) Is Nothing) Then
                Me.tableInvoice_Product.InitVars
            End If
        End If
        Me.tableInvoiceCode = CType(MyBase.Tables("InvoiceCode"),InvoiceCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceCode) Is Nothing) Then
                Me.tableInvoiceCode.InitVars
            End If
        End If
        Me.tableInvoiceInfo = CType(MyBase.Tables("InvoiceInfo"),InvoiceInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceInfo) Is Nothing) Then
                Me.tableInvoiceInfo.InitVars
            End If
        End If
        Me.tableJournal = CType(MyBase.Tables("Journal"),JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournal) Is Nothing) Then
                Me.tableJournal.InitVars
            End If
        End If
        Me.tableLedgerBook = CType(MyBase.Tables("LedgerBook"),LedgerBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLedgerBook) Is Nothing) Then
                Me.tableLedgerBook.InitVars
            End If
        End If
        Me.tableLogs = CType(MyBase.Tables("Logs"),LogsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogs) Is Nothing) Then
                Me.tableLogs.InitVars
            End If
        End If
        Me.tableLoyaltyMember = CType(MyBase.Tables("LoyaltyMember"),LoyaltyMemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoyaltyMember) Is Nothing) Then
                Me.tableLoyaltyMember.InitVars
            End If
        End If
        Me.tableLoyaltyMemberLedgerBook = CType(MyBase.Tables("LoyaltyMemberLedgerBook"),LoyaltyMemberLedgerBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoyaltyMemberLedgerBook) Is Nothing) Then
                Me.tableLoyaltyMemberLedgerBook.InitVars
            End If
        End If
        Me.tableLoyaltySetting = CType(MyBase.Tables("LoyaltySetting"),LoyaltySettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoyaltySetting) Is Nothing) Then
                Me.tableLoyaltySetting.InitVars
            End If
        End If
        Me.tableParty = CType(MyBase.Tables("Party"),PartyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParty) Is Nothing) Then
                Me.tableParty.InitVars
            End If
        End If
        Me.tablePayment = CType(MyBase.Tables("Payment"),PaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment) Is Nothing) Then
                Me.tablePayment.InitVars
            End If
        End If
        Me.tablePayment_Withdraw = CType(MyBase.Tables("Payment_Withdraw"),Payment_WithdrawDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment_Withdraw) Is Nothing) Then
                Me.tablePayment_Withdraw.InitVars
            End If
        End If
        Me.tablePayroll = CType(MyBase.Tables("Payroll"),PayrollDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayroll) Is Nothing) Then
                Me.tablePayroll.InitVars
            End If
        End If
        Me.tablePayroll_MB = CType(MyBase.Tables("Payroll_MB"),Payroll_MBDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayroll_MB) Is Nothing) Then
                Me.tablePayroll_MB.InitVars
            End If
        End If
        Me.tablePOS_ClosingCash = CType(MyBase.Tables("POS_ClosingCash"),POS_ClosingCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOS_ClosingCash) Is Nothing) Then
                Me.tablePOS_ClosingCash.InitVars
            End If
        End If
        Me.tablePOS_HoldBill = CType(MyBase.Tables("POS_HoldBill"),POS_HoldBillDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOS_HoldBill) Is Nothing) Then
                Me.tablePOS_HoldBill.InitVars
            End If
        End If
        Me.tablePOS_HoldBillItems = CType(MyBase.Tables("POS_HoldBillItems"),POS_HoldBillItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOS_HoldBillItems) Is Nothing) Then
                Me.tablePOS_HoldBillItems.InitVars
            End If
        End If
        Me.tablePOS_OpeningCash = CType(MyBase.Tables("POS_OpeningCash"),POS_OpeningCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOS_OpeningCash) Is Nothing) Then
                Me.tablePOS_OpeningCash.InitVars
            End If
        End If
        Me.tablePosPrinterSetting = CType(MyBase.Tables("PosPrinterSetting"),PosPrinterSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosPrinterSetting) Is Nothing) Then
                Me.tablePosPrinterSetting.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableProduct_OpeningStock = CType(MyBase.Tables("Product_OpeningStock"),Product_OpeningStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_OpeningStock) Is Nothing) Then
                Me.tableProduct_OpeningStock.InitVars
            End If
        End If
        Me.tableProductLocation = CType(MyBase.Tables("ProductLocation"),ProductLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductLocation) Is Nothing) Then
                Me.tableProductLocation.InitVars
            End If
        End If
        Me.tablePromotion = CType(MyBase.Tables("Promotion"),PromotionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePromotion) Is Nothing) Then
                Me.tablePromotion.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tablePurchase_Join = CType(MyBase.Tables("Purchase_Join"),Purchase_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Join) Is Nothing) Then
                Me.tablePurchase_Join.InitVars
            End If
        End If
        Me.tablePurchaseOrder = CType(MyBase.Tables("PurchaseOrder"),PurchaseOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseOrder) Is Nothing) Then
                Me.tablePurchaseOrder.InitVars
            End If
        End If
        Me.tablePurchaseOrder_Join = CType(MyBase.Tables("PurchaseOrder_Join"),PurchaseOrder_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseOrder_Join) Is Nothing) Then
                Me.tablePurchaseOrder_Join.InitVars
            End If
        End If
        Me.tablePurchaseReturn = CType(MyBase.Tables("PurchaseReturn"),PurchaseReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturn) Is Nothing) Then
                Me.tablePurchaseReturn.InitVars
            End If
        End If
        Me.tablePurchaseReturn_Join = CType(MyBase.Tables("PurchaseReturn_Join"),PurchaseReturn_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchaseReturn_Join) Is Nothing) Then
                Me.tablePurchaseReturn_Join.InitVars
            End If
        End If
        Me.tableQuotation = CType(MyBase.Tables("Quotation"),QuotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation) Is Nothing) Then
                Me.tableQuotation.InitVars
            End If
        End If
        Me.tableQuotation_Join = CType(MyBase.Tables("Quotation_Join"),Quotation_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation_Join) Is Nothing) Then
                Me.tableQuotation_Join.InitVars
            End If
        End If
        Me.tableRacking = CType(MyBase.Tables("Racking"),RackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRacking) Is Nothing) Then
                Me.tableRacking.InitVars
            End If
        End If
        Me.tableRegistration = CType(MyBase.Tables("Registration"),RegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistration) Is Nothing) Then
                Me.tableRegistration.InitVars
            End If
        End If
        Me.tableSales = CType(MyBase.Tables("Sales"),SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales) Is Nothing) Then
                Me.tableSales.InitVars
            End If
        End If
        Me.tableSales_Product = CType(MyBase.Tables("Sales_Product"),Sales_ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales_Product) Is Nothing) Then
                Me.tableSales_Product.InitVars
            End If
        End If
        Me.tableSalesMan = CType(MyBase.Tables("SalesMan"),SalesManDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesMan) Is Nothing) Then
                Me.tableSalesMan.InitVars
            End If
        End If
        Me.tableSalesman_Commission = CType(MyBase.Tables("Salesman_Commission"),Salesman_CommissionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesman_Commission) Is Nothing) Then
                Me.tableSalesman_Commission.InitVars
            End If
        End If
        Me.tableSalesReturn = CType(MyBase.Tables("SalesReturn"),SalesReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesReturn) Is Nothing) Then
                Me.tableSalesReturn.InitVars
            End If
        End If
        Me.tableSalesReturn_Join = CType(MyBase.Tables("SalesReturn_Join"),SalesReturn_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesReturn_Join) Is Nothing) Then
                Me.tableSalesReturn_Join.InitVars
            End If
        End If
        Me.tableSetting = CType(MyBase.Tables("Setting"),SettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetting) Is Nothing) Then
                Me.tableSetting.InitVars
            End If
        End If
        Me.tableSMSSetting = CType(MyBase.Tables("SMSSetting"),SMSSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSSetting) Is Nothing) Then
                Me.tableSMSSetting.InitVars
            End If
        End If
        Me.tableStockAdjustment_Store = CType(MyBase.Tables("StockAdjustment_Store"),StockAdjustment_StoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockAdjustment_Store) Is Nothing) Then
                Me.tableStockAdjustment_Store.InitVars
            End If
        End If
        Me.tableStockAdjustment_Warehouse = CType(MyBase.Tables("StockAdjustment_Warehouse"),StockAdjustment_WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockAdjustment_Warehouse) Is Nothing) Then
                Me.tableStockAdjustment_Warehouse.InitVars
            End If
        End If
        Me.tableStockTransfer = CType(MyBase.Tables("StockTransfer"),StockTransferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer) Is Nothing) Then
                Me.tableStockTransfer.InitVars
            End If
        End If
        Me.tableStockTransfer_Join = CType(MyBase.Tables("StockTransfer_Join"),StockTransfer_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer_Join) Is Nothing) Then
                Me.tableStockTransfer_Join.InitVars
            End If
        End If
        Me.tableStockTransfer_Join_S2W = CType(MyBase.Tables("StockTransfer_Join_S2W"),StockTransfer_Join_S2WDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer_Join_S2W) Is Nothing) Then
                Me.tableStockTransfer_Join_S2W.InitVars
            End If
        End If
        Me.tableStockTransfer_Join_W2W = CType(MyBase.Tables("StockTransfer_Join_W2W"),StockTransfer_Join_W2WDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer_Join_W2W) Is Nothing) Then
                Me.tableStockTransfer_Join_W2W.InitVars
            End If
        End If
        Me.tableStockTransfer_S2W = CType(MyBase.Tables("StockTransfer_S2W"),StockTransfer_S2WDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer_S2W) Is Nothing) Then
                Me.tableStockTransfer_S2W.InitVars
            End If
        End If
        Me.tableStockTransfer_W2W = CType(MyBase.Tables("StockTransfer_W2W"),StockTransfer_W2WDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockTransfer_W2W) Is Nothing) Then
                Me.tableStockTransfer_W2W.InitVars
            End If
        End If
        Me.tableSupplier = CType(MyBase.Tables("Supplier"),SupplierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplier) Is Nothing) Then
                Me.tableSupplier.InitVars
            End If
        End If
        Me.tableSupplierLedgerBook = CType(MyBase.Tables("SupplierLedgerBook"),SupplierLedgerBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplierLedgerBook) Is Nothing) Then
                Me.tableSupplierLedgerBook.InitVars
            End If
        End If
        Me.tableTaxMaster = CType(MyBase.Tables("TaxMaster"),TaxMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxMaster) Is Nothing) Then
                Me.tableTaxMaster.InitVars
            End If
        End If
        Me.tableTaxType = CType(MyBase.Tables("TaxType"),TaxTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxType) Is Nothing) Then
                Me.tableTaxType.InitVars
            End If
        End If
        Me.tableTemp_Stock = CType(MyBase.Tables("Temp_Stock"),Temp_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock) Is Nothing) Then
                Me.tableTemp_Stock.InitVars
            End If
        End If
        Me.tableTemp_Stock_Company = CType(MyBase.Tables("Temp_Stock_Company"),Temp_Stock_CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock_Company) Is Nothing) Then
                Me.tableTemp_Stock_Company.InitVars
            End If
        End If
        Me.tableUnitMaster = CType(MyBase.Tables("UnitMaster"),UnitMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitMaster) Is Nothing) Then
                Me.tableUnitMaster.InitVars
            End If
        End If
        Me.tableUserRights = CType(MyBase.Tables("UserRights"),UserRightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserRights) Is Nothing) Then
                Me.tableUserRights.InitVars
            End If
        End If
        Me.tableVoucher = CType(MyBase.Tables("Voucher"),VoucherDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucher) Is Nothing) Then
                Me.tableVoucher.InitVars
            End If
        End If
        Me.tableVoucher_OtherDetails = CType(MyBase.Tables("Voucher_OtherDetails"),Voucher_OtherDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucher_OtherDetails) Is Nothing) Then
                Me.tableVoucher_OtherDetails.InitVars
            End If
        End If
        Me.tableWallet = CType(MyBase.Tables("Wallet"),WalletDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWallet) Is Nothing) Then
                Me.tableWallet.InitVars
            End If
        End If
        Me.tableWarehouse = CType(MyBase.Tables("Warehouse"),WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWarehouse) Is Nothing) Then
                Me.tableWarehouse.InitVars
            End If
        End If
        Me.tableWarehouseType = CType(MyBase.Tables("WarehouseType"),WarehouseTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWarehouseType) Is Nothing) Then
                Me.tableWarehouseType.InitVars
            End If
        End If
        Me.relationFK_BankAccountLedger_BankAccountRegistration = Me.Relations("FK_BankAccountLedger_BankAccountRegistration")
        Me.relationFK_BankAccountRegistration_BankBranch = Me.Relations("FK_BankAccountRegistration_BankBranch")
        Me.relationFK_BankBranch_Bank = Me.Relations("FK_BankBranch_Bank")
        Me.relationFK_CardProcessing_InvoiceInfo = Me.Relations("FK_CardProcessing_InvoiceInfo")
        Me.relationFK_ClockOUT_ClockIN = Me.Relations("FK_ClockOUT_ClockIN")
        Me.relationFK_CreditCustomerLedger_CreditCustomer = Me.Relations("FK_CreditCustomerLedger_CreditCustomer")
        Me.relationFK_CreditCustomerPayment_CreditCustomer = Me.Relations("FK_CreditCustomerPayment_CreditCustomer")
        Me.relationFK_DiscountSetting_Registration = Me.Relations("FK_DiscountSetting_Registration")
        Me.relationFK_Expense_ExpenseType = Me.Relations("FK_Expense_ExpenseType")
        Me.relationFK_FundDeposit_BankAccountRegistration = Me.Relations("FK_FundDeposit_BankAccountRegistration")
        Me.relationFK_Invoice_Payment_InvoiceInfo = Me.Relations("FK_Invoice_Payment_InvoiceInfo")
        Me.relationFK_Invoice_Product_InvoiceInfo = Me.Relations("FK_Invoice_Product_InvoiceInfo")
        Me.relationFK_Invoice_Product_Product = Me.Relations("FK_Invoice_Product_Product")
        Me.relationFK_InvoiceInfo_POS_OpeningCash = Me.Relations("FK_InvoiceInfo_POS_OpeningCash")
        Me.relationFK_Logs_Registration = Me.Relations("FK_Logs_Registration")
        Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember = Me.Relations("FK_LoyaltyMemberLedgerBook_LoyaltyMember")
        Me.relationFK_Payment_Supplier = Me.Relations("FK_Payment_Supplier")
        Me.relationFK_Payment_Withdraw_BankAccountRegistration = Me.Relations("FK_Payment_Withdraw_BankAccountRegistration")
        Me.relationFK_Payroll_Registration = Me.Relations("FK_Payroll_Registration")
        Me.relationFK_Payroll_MB_Registration = Me.Relations("FK_Payroll_MB_Registration")
        Me.relationFK_POS_ClosingCash_POS_OpeningCash = Me.Relations("FK_POS_ClosingCash_POS_OpeningCash")
        Me.relationFK_POS_HoldBill_POS_OpeningCash = Me.Relations("FK_POS_HoldBill_POS_OpeningCash")
        Me.relationFK_POS_HoldBillItems_POS_HoldBill = Me.Relations("FK_POS_HoldBillItems_POS_HoldBill")
        Me.relationFK_POS_HoldBillItems_Product1 = Me.Relations("FK_POS_HoldBillItems_Product1")
        Me.relationFK_POS_OpeningCash_Registration = Me.Relations("FK_POS_OpeningCash_Registration")
        Me.relationFK_Product_Category = Me.Relations("FK_Product_Category")
        Me.relationFK_Product_TaxMaster = Me.Relations("FK_Product_TaxMaster")
        Me.relationFK_Product_OpeningStock_Product = Me.Relations("FK_Product_OpeningStock_Product")
        Me.relationFK_ProductLocation_Product = Me.Relations("FK_ProductLocation_Product")
        Me.relationFK_ProductLocation_Racking = Me.Relations("FK_ProductLocation_Racking")
        Me.relationFK_Promotion_Product = Me.Relations("FK_Promotion_Product")
        Me.relationFK_Purchase_Supplier = Me.Relations("FK_Purchase_Supplier")
        Me.relationFK_Purchase_Join_Product = Me.Relations("FK_Purchase_Join_Product")
        Me.relationFK_Purchase_Join_Purchase = Me.Relations("FK_Purchase_Join_Purchase")
        Me.relationFK_PurchaseOrder_Supplier = Me.Relations("FK_PurchaseOrder_Supplier")
        Me.relationFK_PurchaseOrder_Join_Product = Me.Relations("FK_PurchaseOrder_Join_Product")
        Me.relationFK_PurchaseOrder_Join_PurchaseOrder = Me.Relations("FK_PurchaseOrder_Join_PurchaseOrder")
        Me.relationFK_PurchaseReturn_Purchase = Me.Relations("FK_PurchaseReturn_Purchase")
        Me.relationFK_PurchaseReturn_Join_Product = Me.Relations("FK_PurchaseReturn_Join_Product")
        Me.relationFK_PurchaseReturn_Join_PurchaseReturn = Me.Relations("FK_PurchaseReturn_Join_PurchaseReturn")
        Me.relationFK_Quotation_Customer = Me.Relations("FK_Quotation_Customer")
        Me.relationFK_Quotation_Registration = Me.Relations("FK_Quotation_Registration")
        Me.relationFK_Quotation_Join_Product = Me.Relations("FK_Quotation_Join_Product")
        Me.relationFK_Quotation_Join_Quotation = Me.Relations("FK_Quotation_Join_Quotation")
        Me.relationFK_Sales_Party = Me.Relations("FK_Sales_Party")
        Me.relationFK_Sales_Registration = Me.Relations("FK_Sales_Registration")
        Me.relationFK_Sales_Product_Product = Me.Relations("FK_Sales_Product_Product")
        Me.relationFK_Sales_Product_Sales = Me.Relations("FK_Sales_Product_Sales")
        Me.relationFK_Sales_Product_Warehouse = Me.Relations("FK_Sales_Product_Warehouse")
        Me.relationFK_Salesman_Commission_InvoiceInfo = Me.Relations("FK_Salesman_Commission_InvoiceInfo")
        Me.relationFK_SalesReturn_InvoiceInfo = Me.Relations("FK_SalesReturn_InvoiceInfo")
        Me.relationFK_SalesReturn_Join_Product = Me.Relations("FK_SalesReturn_Join_Product")
        Me.relationFK_SalesReturn_Join_SalesReturn = Me.Relations("FK_SalesReturn_Join_SalesReturn")
        Me.relationFK_StockAdjustment_Store_Product = Me.Relations("FK_StockAdjustment_Store_Product")
        Me.relationFK_StockAdjustment_Warehouse_Product = Me.Relations("FK_StockAdjustment_Warehouse_Product")
        Me.relationFK_StockAdjustment_Warehouse_Warehouse = Me.Relations("FK_StockAdjustment_Warehouse_Warehouse")
        Me.relationFK_StockTransfer_Company = Me.Relations("FK_StockTransfer_Company")
        Me.relationFK_StockTransfer_Join_StockTransfer = Me.Relations("FK_StockTransfer_Join_StockTransfer")
        Me.relationFK_StockTransfer_Product = Me.Relations("FK_StockTransfer_Product")
        Me.relationFK_StockTransfer_Warehouse = Me.Relations("FK_StockTransfer_Warehouse")
        Me.relationFK_StockTransfer_Join_S2W_Product = Me.Relations("FK_StockTransfer_Join_S2W_Product")
        Me.relationFK_StockTransfer_Join_S2W_StockTransfer_S2W = Me.Relations("FK_StockTransfer_Join_S2W_StockTransfer_S2W")
        Me.relationFK_StockTransfer_Join_W2W_Product = Me.Relations("FK_StockTransfer_Join_W2W_Product")
        Me.relationFK_StockTransfer_Join_W2W_StockTransfer_W2W = Me.Relations("FK_StockTransfer_Join_W2W_StockTransfer_W2W")
        Me.relationFK_StockTransfer_S2W_Warehouse = Me.Relations("FK_StockTransfer_S2W_Warehouse")
        Me.relationFK_StockTransfer_W2W_Warehouse = Me.Relations("FK_StockTransfer_W2W_Warehouse")
        Me.relationFK_TaxMaster_TaxType = Me.Relations("FK_TaxMaster_TaxType")
        Me.relationFK_Temp_Stock_Product = Me.Relations("FK_Temp_Stock_Product")
        Me.relationFK_Temp_Stock_Warehouse = Me.Relations("FK_Temp_Stock_Warehouse")
        Me.relationFK_Temp_Stock_Store_Product = Me.Relations("FK_Temp_Stock_Store_Product")
        Me.relationFK_UserRights_Registration = Me.Relations("FK_UserRights_Registration")
        Me.relationFK_Voucher_OtherDetails_Expense = Me.Relations("FK_Voucher_OtherDetails_Expense")
        Me.relationFK_Voucher_OtherDetails_Voucher = Me.Relations("FK_Voucher_OtherDetails_Voucher")
        Me.relationFK_Warehouse_WarehouseType = Me.Relations("FK_Warehouse_WarehouseType")
    End Sub
    
End Class
