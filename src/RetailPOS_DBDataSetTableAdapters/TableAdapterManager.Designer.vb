Namespace RetailPOS_DBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UnitMasterTableAdapter() As UnitMasterTableAdapter
            Get
                Return Me._unitMasterTableAdapter
            End Get
            Set
                Me._unitMasterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UserRightsTableAdapter() As UserRightsTableAdapter
            Get
                Return Me._userRightsTableAdapter
            End Get
            Set
                Me._userRightsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VoucherTableAdapter() As VoucherTableAdapter
            Get
                Return Me._voucherTableAdapter
            End Get
            Set
                Me._voucherTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Voucher_OtherDetailsTableAdapter() As Voucher_OtherDetailsTableAdapter
            Get
                Return Me._voucher_OtherDetailsTableAdapter
            End Get
            Set
                Me._voucher_OtherDetailsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WalletTableAdapter() As WalletTableAdapter
            Get
                Return Me._walletTableAdapter
            End Get
            Set
                Me._walletTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WarehouseTableAdapter() As WarehouseTableAdapter
            Get
                Return Me._warehouseTableAdapter
            End Get
            Set
                Me._warehouseTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WarehouseTypeTableAdapter() As WarehouseTypeTableAdapter
            Get
                Return Me._warehouseTypeTableAdapter
            End Get
            Set
                Me._warehouseTypeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._activationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._activationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._activationTableAdapter.Connection
                End If
                If ((Not (Me._bankTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bankTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankTableAdapter.Connection
                End If
                If ((Not (Me._bankAccountLedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bankAccountLedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankAccountLedgerTableAdapter.Connection
                End If
                If ((Not (Me._bankAccountRegistrationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bankAccountRegistrationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankAccountRegistrationTableAdapter.Connection
                End If
                If ((Not (Me._bankBranchTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bankBranchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankBranchTableAdapter.Connection
                End If
                If ((Not (Me._cardProcessingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cardProcessingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cardProcessingTableAdapter.Connection
                End If
                If ((Not (Me._categoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categoryTableAdapter.Connection
                End If
                If ((Not (Me._clockINTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._clockINTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clockINTableAdapter.Connection
                End If
                If ((Not (Me._clockOUTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._clockOUTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clockOUTTableAdapter.Connection
                End If
                If ((Not (Me._companyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._companyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._companyTableAdapter.Connection
                End If
                If ((Not (Me._creditCustomerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._creditCustomerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._creditCustomerTableAdapter.Connection
                End If
                If ((Not (Me._creditCustomerLedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._creditCustomerLedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._creditCustomerLedgerTableAdapter.Connection
                End If
                If ((Not (Me._creditCustomerPaymentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._creditCustomerPaymentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._creditCustomerPaymentTableAdapter.Connection
                End If
                If ((Not (Me._currencyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currencyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currencyTableAdapter.Connection
                End If
                If ((Not (Me._customerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customerTableAdapter.Connection
                End If
                If ((Not (Me._customerMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customerMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customerMasterTableAdapter.Connection
                End If
                If ((Not (Me._deletedInvoicesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deletedInvoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedInvoicesTableAdapter.Connection
                End If
                If ((Not (Me._discountSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._discountSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._discountSettingTableAdapter.Connection
                End If
                If ((Not (Me._emailSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emailSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._emailSettingTableAdapter.Connection
                End If
                If ((Not (Me._expenseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._expenseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._expenseTableAdapter.Connection
                End If
                If ((Not (Me._expenseTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._expenseTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._expenseTypeTableAdapter.Connection
                End If
                If ((Not (Me._fundDepositTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fundDepositTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fundDepositTableAdapter.Connection
                End If
                If ((Not (Me._fundTransferTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fundTransferTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fundTransferTableAdapter.Connection
                End If
                If ((Not (Me._invoice_PaymentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoice_PaymentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoice_PaymentTableAdapter.Connection
                End If
                If ((Not (Me._invoice_ProductTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoice_ProductTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoice_ProductTableAdapter.Connection
                End If
                If ((Not (Me._invoiceCodeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoiceCodeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoiceCodeTableAdapter.Connection
                End If
                If ((Not (Me._invoiceInfoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._invoiceInfoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoiceInfoTableAdapter.Connection
                End If
                If ((Not (Me._journalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalTableAdapter.Connection
                End If
                If ((Not (Me._ledgerBookTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ledgerBookTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ledgerBookTableAdapter.Connection
                End If
                If ((Not (Me._logsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._logsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._logsTableAdapter.Connection
                End If
                If ((Not (Me._loyaltyMemberTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loyaltyMemberTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loyaltyMemberTableAdapter.Connection
                End If
                If ((Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loyaltyMemberLedgerBookTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loyaltyMemberLedgerBookTableAdapter.Connection
                End If
                If ((Not (Me._loyaltySettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loyaltySettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loyaltySettingTableAdapter.Connection
                End If
                If ((Not (Me._partyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partyTableAdapter.Connection
                End If
                If ((Not (Me._paymentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paymentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paymentTableAdapter.Connection
                End If
                If ((Not (Me._payment_WithdrawTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payment_WithdrawTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payment_WithdrawTableAdapter.Connection
                End If
                If ((Not (Me._payrollTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payrollTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payrollTableAdapter.Connection
                End If
                If ((Not (Me._payroll_MBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payroll_MBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payroll_MBTableAdapter.Connection
                End If
                If ((Not (Me._pOS_ClosingCashTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pOS_ClosingCashTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pOS_ClosingCashTableAdapter.Connection
                End If
                If ((Not (Me._pOS_HoldBillTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pOS_HoldBillTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pOS_HoldBillTableAdapter.Connection
                End If
                If ((Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pOS_HoldBillItemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pOS_HoldBillItemsTableAdapter.Connection
                End If
                If ((Not (Me._pOS_OpeningCashTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pOS_OpeningCashTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pOS_OpeningCashTableAdapter.Connection
                End If
                If ((Not (Me._posPrinterSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._posPrinterSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._posPrinterSettingTableAdapter.Connection
                End If
                If ((Not (Me._productTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productTableAdapter.Connection) Is Nothing)) Then
                    Return Me._productTableAdapter.Connection
                End If
                If ((Not (Me._product_OpeningStockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._product_OpeningStockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._product_OpeningStockTableAdapter.Connection
                End If
                If ((Not (Me._productLocationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._productLocationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._productLocationTableAdapter.Connection
                End If
                If ((Not (Me._promotionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._promotionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._promotionTableAdapter.Connection
                End If
                If ((Not (Me._purchaseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchaseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseTableAdapter.Connection
                End If
                If ((Not (Me._purchase_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchase_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchase_JoinTableAdapter.Connection
                End If
                If ((Not (Me._purchaseOrderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchaseOrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseOrderTableAdapter.Connection
                End If
                If ((Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchaseOrder_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseOrder_JoinTableAdapter.Connection
                End If
                If ((Not (Me._purchaseReturnTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchaseReturnTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseReturnTableAdapter.Connection
                End If
                If ((Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._purchaseReturn_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseReturn_JoinTableAdapter.Connection
                End If
                If ((Not (Me._quotationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._quotationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quotationTableAdapter.Connection
                End If
                If ((Not (Me._quotation_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._quotation_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quotation_JoinTableAdapter.Connection
                End If
                If ((Not (Me._rackingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rackingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rackingTableAdapter.Connection
                End If
                If ((Not (Me._registrationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._registrationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._registrationTableAdapter.Connection
                End If
                If ((Not (Me._salesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesTableAdapter.Connection
                End If
                If ((Not (Me._sales_ProductTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sales_ProductTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sales_ProductTableAdapter.Connection
                End If
                If ((Not (Me._salesManTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesManTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesManTableAdapter.Connection
                End If
                If ((Not (Me._salesman_CommissionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesman_CommissionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesman_CommissionTableAdapter.Connection
                End If
                If ((Not (Me._salesReturnTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesReturnTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesReturnTableAdapter.Connection
                End If
                If ((Not (Me._salesReturn_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesReturn_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesReturn_JoinTableAdapter.Connection
                End If
                If ((Not (Me._settingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._settingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._settingTableAdapter.Connection
                End If
                If ((Not (Me._sMSSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSSettingTableAdapter.Connection
                End If
                If ((Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockAdjustment_StoreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockAdjustment_StoreTableAdapter.Connection
                End If
                If ((Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockAdjustment_WarehouseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockAdjustment_WarehouseTableAdapter.Connection
                End If
                If ((Not (Me._stockTransferTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransferTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransferTableAdapter.Connection
                End If
                If ((Not (Me._stockTransfer_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransfer_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransfer_JoinTableAdapter.Connection
                End If
                If ((Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransfer_Join_S2WTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransfer_Join_S2WTableAdapter.Connection
                End If
                If ((Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransfer_Join_W2WTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransfer_Join_W2WTableAdapter.Connection
                End If
                If ((Not (Me._stockTransfer_S2WTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransfer_S2WTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransfer_S2WTableAdapter.Connection
                End If
                If ((Not (Me._stockTransfer_W2WTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stockTransfer_W2WTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockTransfer_W2WTableAdapter.Connection
                End If
                If ((Not (Me._supplierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supplierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supplierTableAdapter.Connection
                End If
                If ((Not (Me._supplierLedgerBookTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supplierLedgerBookTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supplierLedgerBookTableAdapter.Connection
                End If
                If ((Not (Me._taxMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxMasterTableAdapter.Connection
                End If
                If ((Not (Me._taxTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxTypeTableAdapter.Connection
                End If
                If ((Not (Me._temp_StockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_StockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_StockTableAdapter.Connection
                End If
                If ((Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_Stock_CompanyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_Stock_CompanyTableAdapter.Connection
                End If
                If ((Not (Me._unitMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._unitMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._unitMasterTableAdapter.Connection
                End If
                If ((Not (Me._userRightsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userRightsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userRightsTableAdapter.Connection
                End If
                If ((Not (Me._voucherTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucherTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucherTableAdapter.Connection
                End If
                If ((Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucher_OtherDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucher_OtherDetailsTableAdapter.Connection
                End If
                If ((Not (Me._walletTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._walletTableAdapter.Connection) Is Nothing)) Then
                    Return Me._walletTableAdapter.Connection
                End If
                If ((Not (Me._warehouseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._warehouseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._warehouseTableAdapter.Connection
                End If
                If ((Not (Me._warehouseTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._warehouseTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._warehouseTypeTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._activationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bankAccountLedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bankAccountRegistrationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bankBranchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cardProcessingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._clockINTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._clockOUTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._companyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._creditCustomerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._creditCustomerLedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._creditCustomerPaymentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customerMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deletedInvoicesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._discountSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emailSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._expenseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._expenseTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fundDepositTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fundTransferTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoice_PaymentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoice_ProductTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoiceCodeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoiceInfoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ledgerBookTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._logsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loyaltyMemberTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loyaltyMemberLedgerBookTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loyaltySettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._payment_WithdrawTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._payrollTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._payroll_MBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pOS_ClosingCashTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pOS_HoldBillTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pOS_HoldBillItemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pOS_OpeningCashTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._posPrinterSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._productTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._product_OpeningStockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._productLocationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._promotionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseOrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseOrder_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseReturnTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseReturn_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quotationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quotation_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rackingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._registrationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sales_ProductTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesManTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesman_CommissionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesReturnTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesReturn_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockAdjustment_StoreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockAdjustment_WarehouseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransferTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_Join_S2WTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_Join_W2WTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_S2WTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_W2WTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supplierTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supplierLedgerBookTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_StockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_Stock_CompanyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._unitMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userRightsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucherTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucher_OtherDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._walletTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._warehouseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._warehouseTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
