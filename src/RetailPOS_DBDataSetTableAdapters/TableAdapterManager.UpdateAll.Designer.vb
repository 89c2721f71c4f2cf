Namespace RetailPOS_DBDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As RetailPOS_DBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._activationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._activationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bankTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bankAccountLedgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankAccountLedgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bankAccountRegistrationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankAccountRegistrationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bankBranchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankBranchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cardProcessingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cardProcessingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._categoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._categoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._clockINTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clockINTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._clockOUTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clockOUTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._companyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._creditCustomerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._creditCustomerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._creditCustomerLedgerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._creditCustomerLedgerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._creditCustomerPaymentTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._creditCustomerPaymentTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._currencyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._currencyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customerMasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customerMasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._deletedInvoicesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deletedInvoicesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._discountSettingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._discountSettingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._emailSettingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emailSettingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._expenseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._expenseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._expenseTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._expenseTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._fundDepositTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fundDepositTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._fundTransferTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fundTransferTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._invoice_PaymentTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoice_PaymentTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._invoice_ProductTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoice_ProductTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._invoiceCodeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoiceCodeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._invoiceInfoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoiceInfoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._journalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._journalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ledgerBookTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ledgerBookTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._logsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._logsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._loyaltyMemberTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loyaltyMemberTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loyaltyMemberLedgerBookTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._loyaltySettingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loyaltySettingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._partyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._paymentTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._paymentTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._payment_WithdrawTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._payment_WithdrawTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._payrollTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._payrollTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._payroll_MBTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._payroll_MBTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pOS_ClosingCashTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pOS_ClosingCashTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pOS_HoldBillTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pOS_HoldBillTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pOS_HoldBillItemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pOS_OpeningCashTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pOS_OpeningCashTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._posPrinterSettingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._posPrinterSettingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._productTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._product_OpeningStockTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._product_OpeningStockTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._productLocationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._productLocationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._promotionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._promotionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchaseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchase_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchase_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchaseOrderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseOrderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseOrder_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchaseReturnTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseReturnTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseReturn_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._quotationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quotationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._quotation_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quotation_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._rackingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._rackingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._registrationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._registrationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sales_ProductTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sales_ProductTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesManTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesManTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesman_CommissionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesman_CommissionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesReturnTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesReturnTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesReturn_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesReturn_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._settingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._settingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sMSSettingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sMSSettingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockAdjustment_StoreTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockAdjustment_WarehouseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransferTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransferTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransfer_JoinTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransfer_JoinTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransfer_Join_S2WTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransfer_Join_W2WTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransfer_S2WTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransfer_S2WTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._stockTransfer_W2WTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockTransfer_W2WTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._supplierTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supplierTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._supplierLedgerBookTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._supplierLedgerBookTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxMasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxMasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._temp_StockTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._temp_StockTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._temp_Stock_CompanyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._unitMasterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._unitMasterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._userRightsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._userRightsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._voucherTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._voucherTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._voucher_OtherDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._walletTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._walletTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._warehouseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._warehouseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._warehouseTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._warehouseTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transact"& _ 
                        "ions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._activationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._activationTableAdapter, Me._activationTableAdapter.Connection)
                    Me._activationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._activationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._activationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._activationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._activationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankTableAdapter, Me._bankTableAdapter.Connection)
                    Me._bankTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bankTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bankTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankAccountLedgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankAccountLedgerTableAdapter, Me._bankAccountLedgerTableAdapter.Connection)
                    Me._bankAccountLedgerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bankAccountLedgerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bankAccountLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankAccountLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankAccountLedgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankAccountRegistrationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankAccountRegistrationTableAdapter, Me._bankAccountRegistrationTableAdapter.Connection)
                    Me._bankAccountRegistrationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bankAccountRegistrationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bankAccountRegistrationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankAccountRegistrationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankAccountRegistrationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankBranchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankBranchTableAdapter, Me._bankBranchTableAdapter.Connection)
                    Me._bankBranchTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bankBranchTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bankBranchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankBranchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankBranchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cardProcessingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cardProcessingTableAdapter, Me._cardProcessingTableAdapter.Connection)
                    Me._cardProcessingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cardProcessingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cardProcessingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cardProcessingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cardProcessingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categoryTableAdapter, Me._categoryTableAdapter.Connection)
                    Me._categoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._categoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._clockINTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clockINTableAdapter, Me._clockINTableAdapter.Connection)
                    Me._clockINTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._clockINTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._clockINTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clockINTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clockINTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._clockOUTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clockOUTTableAdapter, Me._clockOUTTableAdapter.Connection)
                    Me._clockOUTTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._clockOUTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._clockOUTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clockOUTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clockOUTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyTableAdapter, Me._companyTableAdapter.Connection)
                    Me._companyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._creditCustomerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._creditCustomerTableAdapter, Me._creditCustomerTableAdapter.Connection)
                    Me._creditCustomerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._creditCustomerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._creditCustomerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._creditCustomerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._creditCustomerLedgerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._creditCustomerLedgerTableAdapter, Me._creditCustomerLedgerTableAdapter.Connection)
                    Me._creditCustomerLedgerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerLedgerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._creditCustomerLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._creditCustomerLedgerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._creditCustomerLedgerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._creditCustomerPaymentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._creditCustomerPaymentTableAdapter, Me._creditCustomerPaymentTableAdapter.Connection)
                    Me._creditCustomerPaymentTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerPaymentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._creditCustomerPaymentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._creditCustomerPaymentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._creditCustomerPaymentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currencyTableAdapter, Me._currencyTableAdapter.Connection)
                    Me._currencyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currencyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currencyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currencyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customerTableAdapter, Me._customerTableAdapter.Connection)
                    Me._customerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customerMasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customerMasterTableAdapter, Me._customerMasterTableAdapter.Connection)
                    Me._customerMasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customerMasterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customerMasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customerMasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customerMasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deletedInvoicesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deletedInvoicesTableAdapter, Me._deletedInvoicesTableAdapter.Connection)
                    Me._deletedInvoicesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._deletedInvoicesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._deletedInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deletedInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deletedInvoicesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._discountSettingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._discountSettingTableAdapter, Me._discountSettingTableAdapter.Connection)
                    Me._discountSettingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._discountSettingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._discountSettingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._discountSettingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._discountSettingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emailSettingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emailSettingTableAdapter, Me._emailSettingTableAdapter.Connection)
                    Me._emailSettingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._emailSettingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._emailSettingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emailSettingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emailSettingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._expenseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._expenseTableAdapter, Me._expenseTableAdapter.Connection)
                    Me._expenseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._expenseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._expenseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._expenseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._expenseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._expenseTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._expenseTypeTableAdapter, Me._expenseTypeTableAdapter.Connection)
                    Me._expenseTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._expenseTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._expenseTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._expenseTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._expenseTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fundDepositTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fundDepositTableAdapter, Me._fundDepositTableAdapter.Connection)
                    Me._fundDepositTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fundDepositTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fundDepositTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fundDepositTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fundDepositTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fundTransferTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fundTransferTableAdapter, Me._fundTransferTableAdapter.Connection)
                    Me._fundTransferTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fundTransferTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fundTransferTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fundTransferTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fundTransferTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoice_PaymentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoice_PaymentTableAdapter, Me._invoice_PaymentTableAdapter.Connection)
                    Me._invoice_PaymentTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoice_PaymentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoice_PaymentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoice_PaymentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoice_PaymentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoice_ProductTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoice_ProductTableAdapter, Me._invoice_ProductTableAdapter.Connection)
                    Me._invoice_ProductTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoice_ProductTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoice_ProductTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoice_ProductTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoice_ProductTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoiceCodeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoiceCodeTableAdapter, Me._invoiceCodeTableAdapter.Connection)
                    Me._invoiceCodeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceCodeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoiceCodeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoiceCodeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoiceCodeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoiceInfoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoiceInfoTableAdapter, Me._invoiceInfoTableAdapter.Connection)
                    Me._invoiceInfoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceInfoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoiceInfoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoiceInfoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoiceInfoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._journalTableAdapter, Me._journalTableAdapter.Connection)
                    Me._journalTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._journalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._journalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ledgerBookTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ledgerBookTableAdapter, Me._ledgerBookTableAdapter.Connection)
                    Me._ledgerBookTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerBookTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ledgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ledgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ledgerBookTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._logsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._logsTableAdapter, Me._logsTableAdapter.Connection)
                    Me._logsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._logsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._logsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._logsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._logsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loyaltyMemberTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loyaltyMemberTableAdapter, Me._loyaltyMemberTableAdapter.Connection)
                    Me._loyaltyMemberTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltyMemberTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loyaltyMemberTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loyaltyMemberTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loyaltyMemberTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loyaltyMemberLedgerBookTableAdapter, Me._loyaltyMemberLedgerBookTableAdapter.Connection)
                    Me._loyaltyMemberLedgerBookTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltyMemberLedgerBookTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loyaltyMemberLedgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loyaltyMemberLedgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loyaltyMemberLedgerBookTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loyaltySettingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loyaltySettingTableAdapter, Me._loyaltySettingTableAdapter.Connection)
                    Me._loyaltySettingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltySettingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loyaltySettingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loyaltySettingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loyaltySettingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partyTableAdapter, Me._partyTableAdapter.Connection)
                    Me._partyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._partyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._partyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paymentTableAdapter, Me._paymentTableAdapter.Connection)
                    Me._paymentTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._paymentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paymentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paymentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._payment_WithdrawTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._payment_WithdrawTableAdapter, Me._payment_WithdrawTableAdapter.Connection)
                    Me._payment_WithdrawTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._payment_WithdrawTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._payment_WithdrawTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._payment_WithdrawTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._payment_WithdrawTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._payrollTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._payrollTableAdapter, Me._payrollTableAdapter.Connection)
                    Me._payrollTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._payrollTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._payrollTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._payrollTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._payrollTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._payroll_MBTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._payroll_MBTableAdapter, Me._payroll_MBTableAdapter.Connection)
                    Me._payroll_MBTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._payroll_MBTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._payroll_MBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._payroll_MBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._payroll_MBTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pOS_ClosingCashTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pOS_ClosingCashTableAdapter, Me._pOS_ClosingCashTableAdapter.Connection)
                    Me._pOS_ClosingCashTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_ClosingCashTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pOS_ClosingCashTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pOS_ClosingCashTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pOS_ClosingCashTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pOS_HoldBillTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pOS_HoldBillTableAdapter, Me._pOS_HoldBillTableAdapter.Connection)
                    Me._pOS_HoldBillTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_HoldBillTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pOS_HoldBillTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pOS_HoldBillTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pOS_HoldBillTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pOS_HoldBillItemsTableAdapter, Me._pOS_HoldBillItemsTableAdapter.Connection)
                    Me._pOS_HoldBillItemsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_HoldBillItemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pOS_HoldBillItemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pOS_HoldBillItemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pOS_HoldBillItemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pOS_OpeningCashTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pOS_OpeningCashTableAdapter, Me._pOS_OpeningCashTableAdapter.Connection)
                    Me._pOS_OpeningCashTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_OpeningCashTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pOS_OpeningCashTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pOS_OpeningCashTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pOS_OpeningCashTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._posPrinterSettingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._posPrinterSettingTableAdapter, Me._posPrinterSettingTableAdapter.Connection)
                    Me._posPrinterSettingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._posPrinterSettingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._posPrinterSettingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._posPrinterSettingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._posPrinterSettingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._productTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productTableAdapter, Me._productTableAdapter.Connection)
                    Me._productTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._product_OpeningStockTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._product_OpeningStockTableAdapter, Me._product_OpeningStockTableAdapter.Connection)
                    Me._product_OpeningStockTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._product_OpeningStockTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._product_OpeningStockTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._product_OpeningStockTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._product_OpeningStockTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._productLocationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._productLocationTableAdapter, Me._productLocationTableAdapter.Connection)
                    Me._productLocationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._productLocationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._productLocationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._productLocationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._productLocationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._promotionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._promotionTableAdapter, Me._promotionTableAdapter.Connection)
                    Me._promotionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._promotionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._promotionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._promotionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseTableAdapter, Me._purchaseTableAdapter.Connection)
                    Me._purchaseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchase_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchase_JoinTableAdapter, Me._purchase_JoinTableAdapter.Connection)
                    Me._purchase_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchase_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchase_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchase_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseOrderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseOrderTableAdapter, Me._purchaseOrderTableAdapter.Connection)
                    Me._purchaseOrderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseOrderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseOrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseOrderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseOrder_JoinTableAdapter, Me._purchaseOrder_JoinTableAdapter.Connection)
                    Me._purchaseOrder_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrder_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseOrder_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseOrder_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseOrder_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseReturnTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseReturnTableAdapter, Me._purchaseReturnTableAdapter.Connection)
                    Me._purchaseReturnTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseReturnTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseReturnTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseReturnTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseReturnTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseReturn_JoinTableAdapter, Me._purchaseReturn_JoinTableAdapter.Connection)
                    Me._purchaseReturn_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseReturn_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseReturn_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseReturn_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseReturn_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quotationTableAdapter, Me._quotationTableAdapter.Connection)
                    Me._quotationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quotationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quotationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quotationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quotationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quotation_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quotation_JoinTableAdapter, Me._quotation_JoinTableAdapter.Connection)
                    Me._quotation_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quotation_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quotation_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quotation_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quotation_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rackingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rackingTableAdapter, Me._rackingTableAdapter.Connection)
                    Me._rackingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._rackingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._rackingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rackingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rackingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._registrationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._registrationTableAdapter, Me._registrationTableAdapter.Connection)
                    Me._registrationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._registrationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._registrationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._registrationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._registrationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesTableAdapter, Me._salesTableAdapter.Connection)
                    Me._salesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sales_ProductTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sales_ProductTableAdapter, Me._sales_ProductTableAdapter.Connection)
                    Me._sales_ProductTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sales_ProductTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sales_ProductTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sales_ProductTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sales_ProductTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesManTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesManTableAdapter, Me._salesManTableAdapter.Connection)
                    Me._salesManTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesManTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesManTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesManTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesManTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesman_CommissionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesman_CommissionTableAdapter, Me._salesman_CommissionTableAdapter.Connection)
                    Me._salesman_CommissionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesman_CommissionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesman_CommissionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesman_CommissionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesman_CommissionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesReturnTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesReturnTableAdapter, Me._salesReturnTableAdapter.Connection)
                    Me._salesReturnTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesReturnTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesReturnTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesReturnTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesReturnTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesReturn_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesReturn_JoinTableAdapter, Me._salesReturn_JoinTableAdapter.Connection)
                    Me._salesReturn_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesReturn_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesReturn_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesReturn_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesReturn_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingTableAdapter, Me._settingTableAdapter.Connection)
                    Me._settingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._settingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._settingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._settingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._settingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sMSSettingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMSSettingTableAdapter, Me._sMSSettingTableAdapter.Connection)
                    Me._sMSSettingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSSettingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sMSSettingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sMSSettingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sMSSettingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockAdjustment_StoreTableAdapter, Me._stockAdjustment_StoreTableAdapter.Connection)
                    Me._stockAdjustment_StoreTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockAdjustment_StoreTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockAdjustment_StoreTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockAdjustment_StoreTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockAdjustment_StoreTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockAdjustment_WarehouseTableAdapter, Me._stockAdjustment_WarehouseTableAdapter.Connection)
                    Me._stockAdjustment_WarehouseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockAdjustment_WarehouseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockAdjustment_WarehouseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockAdjustment_WarehouseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockAdjustment_WarehouseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransferTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransferTableAdapter, Me._stockTransferTableAdapter.Connection)
                    Me._stockTransferTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransferTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransferTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransferTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransferTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransfer_JoinTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransfer_JoinTableAdapter, Me._stockTransfer_JoinTableAdapter.Connection)
                    Me._stockTransfer_JoinTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_JoinTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransfer_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransfer_JoinTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransfer_JoinTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransfer_Join_S2WTableAdapter, Me._stockTransfer_Join_S2WTableAdapter.Connection)
                    Me._stockTransfer_Join_S2WTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_Join_S2WTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransfer_Join_S2WTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransfer_Join_S2WTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransfer_Join_S2WTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransfer_Join_W2WTableAdapter, Me._stockTransfer_Join_W2WTableAdapter.Connection)
                    Me._stockTransfer_Join_W2WTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_Join_W2WTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransfer_Join_W2WTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransfer_Join_W2WTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransfer_Join_W2WTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransfer_S2WTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransfer_S2WTableAdapter, Me._stockTransfer_S2WTableAdapter.Connection)
                    Me._stockTransfer_S2WTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_S2WTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransfer_S2WTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransfer_S2WTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransfer_S2WTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockTransfer_W2WTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockTransfer_W2WTableAdapter, Me._stockTransfer_W2WTableAdapter.Connection)
                    Me._stockTransfer_W2WTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_W2WTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockTransfer_W2WTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockTransfer_W2WTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockTransfer_W2WTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supplierTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supplierTableAdapter, Me._supplierTableAdapter.Connection)
                    Me._supplierTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._supplierTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._supplierTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supplierTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supplierTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supplierLedgerBookTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supplierLedgerBookTableAdapter, Me._supplierLedgerBookTableAdapter.Connection)
                    Me._supplierLedgerBookTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._supplierLedgerBookTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._supplierLedgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._supplierLedgerBookTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supplierLedgerBookTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxMasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxMasterTableAdapter, Me._taxMasterTableAdapter.Connection)
                    Me._taxMasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxMasterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxMasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxMasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxMasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxTypeTableAdapter, Me._taxTypeTableAdapter.Connection)
                    Me._taxTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._temp_StockTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._temp_StockTableAdapter, Me._temp_StockTableAdapter.Connection)
                    Me._temp_StockTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_StockTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._temp_StockTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._temp_StockTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._temp_StockTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._temp_Stock_CompanyTableAdapter, Me._temp_Stock_CompanyTableAdapter.Connection)
                    Me._temp_Stock_CompanyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_Stock_CompanyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._temp_Stock_CompanyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._temp_Stock_CompanyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._temp_Stock_CompanyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._unitMasterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._unitMasterTableAdapter, Me._unitMasterTableAdapter.Connection)
                    Me._unitMasterTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._unitMasterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._unitMasterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._unitMasterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._unitMasterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userRightsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userRightsTableAdapter, Me._userRightsTableAdapter.Connection)
                    Me._userRightsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._userRightsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._userRightsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userRightsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userRightsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucherTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucherTableAdapter, Me._voucherTableAdapter.Connection)
                    Me._voucherTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._voucherTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucherTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucherTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucher_OtherDetailsTableAdapter, Me._voucher_OtherDetailsTableAdapter.Connection)
                    Me._voucher_OtherDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._voucher_OtherDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._voucher_OtherDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucher_OtherDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucher_OtherDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._walletTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._walletTableAdapter, Me._walletTableAdapter.Connection)
                    Me._walletTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._walletTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._walletTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._walletTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._walletTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._warehouseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._warehouseTableAdapter, Me._warehouseTableAdapter.Connection)
                    Me._warehouseTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._warehouseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._warehouseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._warehouseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._warehouseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._warehouseTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._warehouseTypeTableAdapter, Me._warehouseTypeTableAdapter.Connection)
                    Me._warehouseTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._warehouseTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._warehouseTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._warehouseTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._warehouseTypeTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._activationTableAdapter) Is Nothing) Then
                    Me._activationTableAdapter.Connection = CType(revertConnections(Me._activationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._activationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    Me._bankTableAdapter.Connection = CType(revertConnections(Me._bankTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bankTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankAccountLedgerTableAdapter) Is Nothing) Then
                    Me._bankAccountLedgerTableAdapter.Connection = CType(revertConnections(Me._bankAccountLedgerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bankAccountLedgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankAccountRegistrationTableAdapter) Is Nothing) Then
                    Me._bankAccountRegistrationTableAdapter.Connection = CType(revertConnections(Me._bankAccountRegistrationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bankAccountRegistrationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankBranchTableAdapter) Is Nothing) Then
                    Me._bankBranchTableAdapter.Connection = CType(revertConnections(Me._bankBranchTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bankBranchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cardProcessingTableAdapter) Is Nothing) Then
                    Me._cardProcessingTableAdapter.Connection = CType(revertConnections(Me._cardProcessingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cardProcessingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    Me._categoryTableAdapter.Connection = CType(revertConnections(Me._categoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._clockINTableAdapter) Is Nothing) Then
                    Me._clockINTableAdapter.Connection = CType(revertConnections(Me._clockINTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._clockINTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._clockOUTTableAdapter) Is Nothing) Then
                    Me._clockOUTTableAdapter.Connection = CType(revertConnections(Me._clockOUTTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._clockOUTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    Me._companyTableAdapter.Connection = CType(revertConnections(Me._companyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._companyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._creditCustomerTableAdapter) Is Nothing) Then
                    Me._creditCustomerTableAdapter.Connection = CType(revertConnections(Me._creditCustomerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._creditCustomerLedgerTableAdapter) Is Nothing) Then
                    Me._creditCustomerLedgerTableAdapter.Connection = CType(revertConnections(Me._creditCustomerLedgerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerLedgerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._creditCustomerPaymentTableAdapter) Is Nothing) Then
                    Me._creditCustomerPaymentTableAdapter.Connection = CType(revertConnections(Me._creditCustomerPaymentTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._creditCustomerPaymentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    Me._currencyTableAdapter.Connection = CType(revertConnections(Me._currencyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customerTableAdapter) Is Nothing) Then
                    Me._customerTableAdapter.Connection = CType(revertConnections(Me._customerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customerMasterTableAdapter) Is Nothing) Then
                    Me._customerMasterTableAdapter.Connection = CType(revertConnections(Me._customerMasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customerMasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deletedInvoicesTableAdapter) Is Nothing) Then
                    Me._deletedInvoicesTableAdapter.Connection = CType(revertConnections(Me._deletedInvoicesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._deletedInvoicesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._discountSettingTableAdapter) Is Nothing) Then
                    Me._discountSettingTableAdapter.Connection = CType(revertConnections(Me._discountSettingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._discountSettingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emailSettingTableAdapter) Is Nothing) Then
                    Me._emailSettingTableAdapter.Connection = CType(revertConnections(Me._emailSettingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._emailSettingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._expenseTableAdapter) Is Nothing) Then
                    Me._expenseTableAdapter.Connection = CType(revertConnections(Me._expenseTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._expenseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._expenseTypeTableAdapter) Is Nothing) Then
                    Me._expenseTypeTableAdapter.Connection = CType(revertConnections(Me._expenseTypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._expenseTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fundDepositTableAdapter) Is Nothing) Then
                    Me._fundDepositTableAdapter.Connection = CType(revertConnections(Me._fundDepositTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fundDepositTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fundTransferTableAdapter) Is Nothing) Then
                    Me._fundTransferTableAdapter.Connection = CType(revertConnections(Me._fundTransferTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fundTransferTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoice_PaymentTableAdapter) Is Nothing) Then
                    Me._invoice_PaymentTableAdapter.Connection = CType(revertConnections(Me._invoice_PaymentTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoice_PaymentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoice_ProductTableAdapter) Is Nothing) Then
                    Me._invoice_ProductTableAdapter.Connection = CType(revertConnections(Me._invoice_ProductTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoice_ProductTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoiceCodeTableAdapter) Is Nothing) Then
                    Me._invoiceCodeTableAdapter.Connection = CType(revertConnections(Me._invoiceCodeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceCodeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoiceInfoTableAdapter) Is Nothing) Then
                    Me._invoiceInfoTableAdapter.Connection = CType(revertConnections(Me._invoiceInfoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceInfoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    Me._journalTableAdapter.Connection = CType(revertConnections(Me._journalTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._journalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ledgerBookTableAdapter) Is Nothing) Then
                    Me._ledgerBookTableAdapter.Connection = CType(revertConnections(Me._ledgerBookTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ledgerBookTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._logsTableAdapter) Is Nothing) Then
                    Me._logsTableAdapter.Connection = CType(revertConnections(Me._logsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._logsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loyaltyMemberTableAdapter) Is Nothing) Then
                    Me._loyaltyMemberTableAdapter.Connection = CType(revertConnections(Me._loyaltyMemberTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltyMemberTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing) Then
                    Me._loyaltyMemberLedgerBookTableAdapter.Connection = CType(revertConnections(Me._loyaltyMemberLedgerBookTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltyMemberLedgerBookTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loyaltySettingTableAdapter) Is Nothing) Then
                    Me._loyaltySettingTableAdapter.Connection = CType(revertConnections(Me._loyaltySettingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loyaltySettingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partyTableAdapter) Is Nothing) Then
                    Me._partyTableAdapter.Connection = CType(revertConnections(Me._partyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._partyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    Me._paymentTableAdapter.Connection = CType(revertConnections(Me._paymentTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._paymentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._payment_WithdrawTableAdapter) Is Nothing) Then
                    Me._payment_WithdrawTableAdapter.Connection = CType(revertConnections(Me._payment_WithdrawTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._payment_WithdrawTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._payrollTableAdapter) Is Nothing) Then
                    Me._payrollTableAdapter.Connection = CType(revertConnections(Me._payrollTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._payrollTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._payroll_MBTableAdapter) Is Nothing) Then
                    Me._payroll_MBTableAdapter.Connection = CType(revertConnections(Me._payroll_MBTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._payroll_MBTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pOS_ClosingCashTableAdapter) Is Nothing) Then
                    Me._pOS_ClosingCashTableAdapter.Connection = CType(revertConnections(Me._pOS_ClosingCashTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_ClosingCashTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pOS_HoldBillTableAdapter) Is Nothing) Then
                    Me._pOS_HoldBillTableAdapter.Connection = CType(revertConnections(Me._pOS_HoldBillTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_HoldBillTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing) Then
                    Me._pOS_HoldBillItemsTableAdapter.Connection = CType(revertConnections(Me._pOS_HoldBillItemsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_HoldBillItemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pOS_OpeningCashTableAdapter) Is Nothing) Then
                    Me._pOS_OpeningCashTableAdapter.Connection = CType(revertConnections(Me._pOS_OpeningCashTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pOS_OpeningCashTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._posPrinterSettingTableAdapter) Is Nothing) Then
                    Me._posPrinterSettingTableAdapter.Connection = CType(revertConnections(Me._posPrinterSettingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._posPrinterSettingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._productTableAdapter) Is Nothing) Then
                    Me._productTableAdapter.Connection = CType(revertConnections(Me._productTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._product_OpeningStockTableAdapter) Is Nothing) Then
                    Me._product_OpeningStockTableAdapter.Connection = CType(revertConnections(Me._product_OpeningStockTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._product_OpeningStockTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._productLocationTableAdapter) Is Nothing) Then
                    Me._productLocationTableAdapter.Connection = CType(revertConnections(Me._productLocationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._productLocationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._promotionTableAdapter) Is Nothing) Then
                    Me._promotionTableAdapter.Connection = CType(revertConnections(Me._promotionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._promotionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseTableAdapter) Is Nothing) Then
                    Me._purchaseTableAdapter.Connection = CType(revertConnections(Me._purchaseTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchase_JoinTableAdapter) Is Nothing) Then
                    Me._purchase_JoinTableAdapter.Connection = CType(revertConnections(Me._purchase_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchase_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseOrderTableAdapter) Is Nothing) Then
                    Me._purchaseOrderTableAdapter.Connection = CType(revertConnections(Me._purchaseOrderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing) Then
                    Me._purchaseOrder_JoinTableAdapter.Connection = CType(revertConnections(Me._purchaseOrder_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrder_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseReturnTableAdapter) Is Nothing) Then
                    Me._purchaseReturnTableAdapter.Connection = CType(revertConnections(Me._purchaseReturnTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseReturnTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing) Then
                    Me._purchaseReturn_JoinTableAdapter.Connection = CType(revertConnections(Me._purchaseReturn_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseReturn_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    Me._quotationTableAdapter.Connection = CType(revertConnections(Me._quotationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quotationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quotation_JoinTableAdapter) Is Nothing) Then
                    Me._quotation_JoinTableAdapter.Connection = CType(revertConnections(Me._quotation_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quotation_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rackingTableAdapter) Is Nothing) Then
                    Me._rackingTableAdapter.Connection = CType(revertConnections(Me._rackingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._rackingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._registrationTableAdapter) Is Nothing) Then
                    Me._registrationTableAdapter.Connection = CType(revertConnections(Me._registrationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._registrationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesTableAdapter) Is Nothing) Then
                    Me._salesTableAdapter.Connection = CType(revertConnections(Me._salesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sales_ProductTableAdapter) Is Nothing) Then
                    Me._sales_ProductTableAdapter.Connection = CType(revertConnections(Me._sales_ProductTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sales_ProductTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesManTableAdapter) Is Nothing) Then
                    Me._salesManTableAdapter.Connection = CType(revertConnections(Me._salesManTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesManTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesman_CommissionTableAdapter) Is Nothing) Then
                    Me._salesman_CommissionTableAdapter.Connection = CType(revertConnections(Me._salesman_CommissionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesman_CommissionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesReturnTableAdapter) Is Nothing) Then
                    Me._salesReturnTableAdapter.Connection = CType(revertConnections(Me._salesReturnTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesReturnTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesReturn_JoinTableAdapter) Is Nothing) Then
                    Me._salesReturn_JoinTableAdapter.Connection = CType(revertConnections(Me._salesReturn_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesReturn_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    Me._settingTableAdapter.Connection = CType(revertConnections(Me._settingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._settingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sMSSettingTableAdapter) Is Nothing) Then
                    Me._sMSSettingTableAdapter.Connection = CType(revertConnections(Me._sMSSettingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sMSSettingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing) Then
                    Me._stockAdjustment_StoreTableAdapter.Connection = CType(revertConnections(Me._stockAdjustment_StoreTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockAdjustment_StoreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing) Then
                    Me._stockAdjustment_WarehouseTableAdapter.Connection = CType(revertConnections(Me._stockAdjustment_WarehouseTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockAdjustment_WarehouseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransferTableAdapter) Is Nothing) Then
                    Me._stockTransferTableAdapter.Connection = CType(revertConnections(Me._stockTransferTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransferTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransfer_JoinTableAdapter) Is Nothing) Then
                    Me._stockTransfer_JoinTableAdapter.Connection = CType(revertConnections(Me._stockTransfer_JoinTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_JoinTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing) Then
                    Me._stockTransfer_Join_S2WTableAdapter.Connection = CType(revertConnections(Me._stockTransfer_Join_S2WTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_Join_S2WTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing) Then
                    Me._stockTransfer_Join_W2WTableAdapter.Connection = CType(revertConnections(Me._stockTransfer_Join_W2WTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_Join_W2WTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransfer_S2WTableAdapter) Is Nothing) Then
                    Me._stockTransfer_S2WTableAdapter.Connection = CType(revertConnections(Me._stockTransfer_S2WTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_S2WTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockTransfer_W2WTableAdapter) Is Nothing) Then
                    Me._stockTransfer_W2WTableAdapter.Connection = CType(revertConnections(Me._stockTransfer_W2WTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockTransfer_W2WTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._supplierTableAdapter) Is Nothing) Then
                    Me._supplierTableAdapter.Connection = CType(revertConnections(Me._supplierTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._supplierTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._supplierLedgerBookTableAdapter) Is Nothing) Then
                    Me._supplierLedgerBookTableAdapter.Connection = CType(revertConnections(Me._supplierLedgerBookTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._supplierLedgerBookTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxMasterTableAdapter) Is Nothing) Then
                    Me._taxMasterTableAdapter.Connection = CType(revertConnections(Me._taxMasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxMasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxTypeTableAdapter) Is Nothing) Then
                    Me._taxTypeTableAdapter.Connection = CType(revertConnections(Me._taxTypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._temp_StockTableAdapter) Is Nothing) Then
                    Me._temp_StockTableAdapter.Connection = CType(revertConnections(Me._temp_StockTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_StockTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing) Then
                    Me._temp_Stock_CompanyTableAdapter.Connection = CType(revertConnections(Me._temp_Stock_CompanyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._temp_Stock_CompanyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._unitMasterTableAdapter) Is Nothing) Then
                    Me._unitMasterTableAdapter.Connection = CType(revertConnections(Me._unitMasterTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._unitMasterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userRightsTableAdapter) Is Nothing) Then
                    Me._userRightsTableAdapter.Connection = CType(revertConnections(Me._userRightsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._userRightsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucherTableAdapter) Is Nothing) Then
                    Me._voucherTableAdapter.Connection = CType(revertConnections(Me._voucherTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._voucherTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing) Then
                    Me._voucher_OtherDetailsTableAdapter.Connection = CType(revertConnections(Me._voucher_OtherDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._voucher_OtherDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._walletTableAdapter) Is Nothing) Then
                    Me._walletTableAdapter.Connection = CType(revertConnections(Me._walletTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._walletTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._warehouseTableAdapter) Is Nothing) Then
                    Me._warehouseTableAdapter.Connection = CType(revertConnections(Me._warehouseTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._warehouseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._warehouseTypeTableAdapter) Is Nothing) Then
                    Me._warehouseTypeTableAdapter.Connection = CType(revertConnections(Me._warehouseTypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._warehouseTypeTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
    End Class
    
End Namespace
