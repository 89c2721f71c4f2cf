Namespace RetailPOS_DBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As RetailPOS_DBDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._activationTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Activation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._activationTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._journalTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Journal.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._journalTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchase_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Purchase_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchase_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._promotionTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Promotion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._promotionTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._productLocationTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ProductLocation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._productLocationTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._product_OpeningStockTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Product_OpeningStock.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._product_OpeningStockTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.POS_HoldBillItems.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pOS_HoldBillItemsTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pOS_ClosingCashTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.POS_ClosingCash.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pOS_ClosingCashTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._payroll_MBTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Payroll_MB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._payroll_MBTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._payrollTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Payroll.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._payrollTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._payment_WithdrawTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Payment_Withdraw.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._payment_WithdrawTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._paymentTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Payment.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._paymentTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._loyaltySettingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LoyaltySetting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._loyaltySettingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LoyaltyMemberLedgerBook.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._loyaltyMemberLedgerBookTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._logsTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Logs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._logsTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._ledgerBookTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LedgerBook.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._ledgerBookTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._invoiceCodeTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.InvoiceCode.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._invoiceCodeTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PurchaseReturn_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchaseReturn_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._invoice_ProductTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Invoice_Product.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._invoice_ProductTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._invoice_PaymentTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Invoice_Payment.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._invoice_PaymentTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fundTransferTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FundTransfer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fundTransferTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fundDepositTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FundDeposit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fundDepositTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._emailSettingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.EmailSetting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._emailSettingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._discountSettingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DiscountSetting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._discountSettingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._deletedInvoicesTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DeletedInvoices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._deletedInvoicesTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._customerMasterTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CustomerMaster.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._customerMasterTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._currencyTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Currency.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._currencyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._creditCustomerPaymentTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CreditCustomerPayment.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._creditCustomerPaymentTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._creditCustomerLedgerTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CreditCustomerLedger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._creditCustomerLedgerTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._clockOUTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ClockOUT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._clockOUTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cardProcessingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CardProcessing.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cardProcessingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._bankAccountLedgerTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.BankAccountLedger.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._bankAccountLedgerTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PurchaseOrder_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchaseOrder_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._posPrinterSettingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PosPrinterSetting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._posPrinterSettingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer_Join_S2W.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransfer_Join_S2WTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Temp_Stock_Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._temp_Stock_CompanyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransfer_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransfer_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockAdjustment_Warehouse.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockAdjustment_WarehouseTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockAdjustment_Store.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockAdjustment_StoreTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sMSSettingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SMSSetting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sMSSettingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._supplierLedgerBookTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SupplierLedgerBook.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._supplierLedgerBookTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._settingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Setting.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._settingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesReturn_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SalesReturn_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesReturn_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._temp_StockTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Temp_Stock.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._temp_StockTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesman_CommissionTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Salesman_Commission.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesman_CommissionTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer_Join_W2W.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransfer_Join_W2WTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesManTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SalesMan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesManTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sales_ProductTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Sales_Product.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sales_ProductTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._unitMasterTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.UnitMaster.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._unitMasterTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._userRightsTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.UserRights.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._userRightsTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Voucher_OtherDetails.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._voucher_OtherDetailsTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._quotation_JoinTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Quotation_Join.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._quotation_JoinTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._walletTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Wallet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._walletTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._creditCustomerTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CreditCustomer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._creditCustomerTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._voucherTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Voucher.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._voucherTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._clockINTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ClockIN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._clockINTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._bankAccountRegistrationTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.BankAccountRegistration.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._bankAccountRegistrationTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._expenseTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Expense.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._expenseTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransfer_W2WTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer_W2W.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransfer_W2WTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransfer_S2WTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer_S2W.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransfer_S2WTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchaseReturnTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PurchaseReturn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchaseReturnTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._quotationTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Quotation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._quotationTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchaseOrderTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PurchaseOrder.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchaseOrderTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Sales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._productTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Product.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._productTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pOS_HoldBillTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.POS_HoldBill.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pOS_HoldBillTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesReturnTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SalesReturn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesReturnTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rackingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Racking.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rackingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._loyaltyMemberTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.LoyaltyMember.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._loyaltyMemberTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._stockTransferTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.StockTransfer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._stockTransferTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._taxMasterTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TaxMaster.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._taxMasterTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._partyTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Party.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._partyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._bankBranchTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.BankBranch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._bankBranchTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._expenseTypeTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ExpenseType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._expenseTypeTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._invoiceInfoTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.InvoiceInfo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._invoiceInfoTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._warehouseTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Warehouse.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._warehouseTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._companyTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Company.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._companyTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._purchaseTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Purchase.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._purchaseTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._categoryTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Category.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._categoryTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._customerTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Customer.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._customerTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._bankTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Bank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._bankTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pOS_OpeningCashTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.POS_OpeningCash.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pOS_OpeningCashTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._taxTypeTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TaxType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._taxTypeTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._supplierTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Supplier.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._supplierTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._warehouseTypeTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.WarehouseType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._warehouseTypeTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._registrationTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Registration.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._registrationTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
