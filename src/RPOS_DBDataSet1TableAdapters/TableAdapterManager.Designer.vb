Namespace RPOS_DBDataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SupplierLedgerBookTableAdapter() As SupplierLedgerBookTableAdapter
            Get
                Return Me._supplierLedgerBookTableAdapter
            End Get
            Set
                Me._supplierLedgerBookTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TableLayoutTableAdapter() As TableLayoutTableAdapter
            Get
                Return Me._tableLayoutTableAdapter
            End Get
            Set
                Me._tableLayoutTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TableMappingTableAdapter() As TableMappingTableAdapter
            Get
                Return Me._tableMappingTableAdapter
            End Get
            Set
                Me._tableMappingTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tblOrderTableAdapter() As tblOrderTableAdapter
            Get
                Return Me._tblOrderTableAdapter
            End Get
            Set
                Me._tblOrderTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Temp_StockTableAdapter() As Temp_StockTableAdapter
            Get
                Return Me._temp_StockTableAdapter
            End Get
            Set
                Me._temp_StockTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Temp_Stock_RMTableAdapter() As Temp_Stock_RMTableAdapter
            Get
                Return Me._temp_Stock_RMTableAdapter
            End Get
            Set
                Me._temp_Stock_RMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Temp_Stock_StoreTableAdapter() As Temp_Stock_StoreTableAdapter
            Get
                Return Me._temp_Stock_StoreTableAdapter
            End Get
            Set
                Me._temp_Stock_StoreTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WorkPeriodEndTableAdapter() As WorkPeriodEndTableAdapter
            Get
                Return Me._workPeriodEndTableAdapter
            End Get
            Set
                Me._workPeriodEndTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3"& _ 
            "a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WorkPeriodStartTableAdapter() As WorkPeriodStartTableAdapter
            Get
                Return Me._workPeriodStartTableAdapter
            End Get
            Set
                Me._workPeriodStartTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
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
                If ((Not (Me._deletedInvoicesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deletedInvoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedInvoicesTableAdapter.Connection
                End If
                If ((Not (Me._dishTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dishTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dishTableAdapter.Connection
                End If
                If ((Not (Me._emailSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emailSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._emailSettingTableAdapter.Connection
                End If
                If ((Not (Me._employeeRegistrationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._employeeRegistrationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._employeeRegistrationTableAdapter.Connection
                End If
                If ((Not (Me._expenseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._expenseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._expenseTableAdapter.Connection
                End If
                If ((Not (Me._expenseTypeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._expenseTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._expenseTypeTableAdapter.Connection
                End If
                If ((Not (Me._feedbackTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._feedbackTableAdapter.Connection) Is Nothing)) Then
                    Return Me._feedbackTableAdapter.Connection
                End If
                If ((Not (Me._fundDepositTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fundDepositTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fundDepositTableAdapter.Connection
                End If
                If ((Not (Me._fundTransferTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fundTransferTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fundTransferTableAdapter.Connection
                End If
                If ((Not (Me._giftCardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._giftCardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._giftCardTableAdapter.Connection
                End If
                If ((Not (Me._gridGroupingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gridGroupingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gridGroupingTableAdapter.Connection
                End If
                If ((Not (Me._hDCustomerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hDCustomerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hDCustomerTableAdapter.Connection
                End If
                If ((Not (Me._hotelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hotelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hotelTableAdapter.Connection
                End If
                If ((Not (Me._journalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalTableAdapter.Connection
                End If
                If ((Not (Me._kitchenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kitchenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kitchenTableAdapter.Connection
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
                If ((Not (Me._memberTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._memberTableAdapter.Connection) Is Nothing)) Then
                    Return Me._memberTableAdapter.Connection
                End If
                If ((Not (Me._memberLedgerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._memberLedgerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._memberLedgerTableAdapter.Connection
                End If
                If ((Not (Me._modifiersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modifiersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modifiersTableAdapter.Connection
                End If
                If ((Not (Me._notesMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._notesMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._notesMasterTableAdapter.Connection
                End If
                If ((Not (Me._otherSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._otherSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._otherSettingTableAdapter.Connection
                End If
                If ((Not (Me._paymentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paymentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paymentTableAdapter.Connection
                End If
                If ((Not (Me._payment_WithdrawTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payment_WithdrawTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payment_WithdrawTableAdapter.Connection
                End If
                If ((Not (Me._pizzaMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pizzaMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pizzaMasterTableAdapter.Connection
                End If
                If ((Not (Me._pizzaModifierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pizzaModifierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pizzaModifierTableAdapter.Connection
                End If
                If ((Not (Me._pizzaSizeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pizzaSizeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pizzaSizeTableAdapter.Connection
                End If
                If ((Not (Me._pizzaToppingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pizzaToppingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pizzaToppingTableAdapter.Connection
                End If
                If ((Not (Me._posGroupingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._posGroupingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._posGroupingTableAdapter.Connection
                End If
                If ((Not (Me._posGrouping1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._posGrouping1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._posGrouping1TableAdapter.Connection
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
                If ((Not (Me._r_TableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._r_TableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._r_TableTableAdapter.Connection
                End If
                If ((Not (Me._recipeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._recipeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._recipeTableAdapter.Connection
                End If
                If ((Not (Me._recipe_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._recipe_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._recipe_JoinTableAdapter.Connection
                End If
                If ((Not (Me._registrationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._registrationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._registrationTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_BillingInfoEBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_BillingInfoEBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_BillingInfoEBTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_BillingInfoHDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_BillingInfoHDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_BillingInfoHDTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_BillingInfoKOTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_BillingInfoKOTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_BillingInfoKOTTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_BillingInfoTATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_BillingInfoTATableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_BillingInfoTATableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderedProductBillEBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderedProductBillEBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderedProductBillEBTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderedProductBillHDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderedProductBillHDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderedProductBillHDTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderedProductBillKOTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderedProductBillKOTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderedProductBillKOTTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderedProductBillTATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderedProductBillTATableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderedProductBillTATableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderedProductKOTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderedProductKOTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderedProductKOTTableAdapter.Connection
                End If
                If ((Not (Me._restaurantPOS_OrderInfoKOTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._restaurantPOS_OrderInfoKOTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._restaurantPOS_OrderInfoKOTTableAdapter.Connection
                End If
                If ((Not (Me._rM_UsedTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rM_UsedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rM_UsedTableAdapter.Connection
                End If
                If ((Not (Me._rM_Used_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rM_Used_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rM_Used_JoinTableAdapter.Connection
                End If
                If ((Not (Me._rMCategoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rMCategoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rMCategoryTableAdapter.Connection
                End If
                If ((Not (Me._sMSSettingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSSettingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSSettingTableAdapter.Connection
                End If
                If ((Not (Me._stock_StoreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stock_StoreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stock_StoreTableAdapter.Connection
                End If
                If ((Not (Me._stock_Store_JoinTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stock_Store_JoinTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stock_Store_JoinTableAdapter.Connection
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
                If ((Not (Me._supplierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supplierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supplierTableAdapter.Connection
                End If
                If ((Not (Me._supplierLedgerBookTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supplierLedgerBookTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supplierLedgerBookTableAdapter.Connection
                End If
                If ((Not (Me._tableLayoutTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tableLayoutTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tableLayoutTableAdapter.Connection
                End If
                If ((Not (Me._tableMappingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tableMappingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tableMappingTableAdapter.Connection
                End If
                If ((Not (Me._tblOrderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblOrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblOrderTableAdapter.Connection
                End If
                If ((Not (Me._temp_StockTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_StockTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_StockTableAdapter.Connection
                End If
                If ((Not (Me._temp_Stock_RMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_Stock_RMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_Stock_RMTableAdapter.Connection
                End If
                If ((Not (Me._temp_Stock_StoreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temp_Stock_StoreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temp_Stock_StoreTableAdapter.Connection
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
                If ((Not (Me._workPeriodEndTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._workPeriodEndTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workPeriodEndTableAdapter.Connection
                End If
                If ((Not (Me._workPeriodStartTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._workPeriodStartTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workPeriodStartTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
