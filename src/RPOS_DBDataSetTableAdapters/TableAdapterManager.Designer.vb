Option Strict Off
Option Explicit On

Namespace RPOS_DBDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _activationTableAdapter As ActivationTableAdapter
        
        Private _categoryTableAdapter As CategoryTableAdapter
        
        Private _creditCustomerTableAdapter As CreditCustomerTableAdapter
        
        Private _creditCustomerLedgerTableAdapter As CreditCustomerLedgerTableAdapter
        
        Private _creditCustomerPaymentTableAdapter As CreditCustomerPaymentTableAdapter
        
        Private _currencyTableAdapter As CurrencyTableAdapter
        
        Private _dishTableAdapter As DishTableAdapter
        
        Private _emailSettingTableAdapter As EmailSettingTableAdapter
        
        Private _employeeRegistrationTableAdapter As EmployeeRegistrationTableAdapter
        
        Private _expenseTableAdapter As ExpenseTableAdapter
        
        Private _expenseTypeTableAdapter As ExpenseTypeTableAdapter
        
        Private _gridGroupingTableAdapter As GridGroupingTableAdapter
        
        Private _hDCustomerTableAdapter As HDCustomerTableAdapter
        
        Private _hotelTableAdapter As HotelTableAdapter
        
        Private _kitchenTableAdapter As KitchenTableAdapter
        
        Private _ledgerBookTableAdapter As LedgerBookTableAdapter
        
        Private _logsTableAdapter As LogsTableAdapter
        
        Private _loyaltyMemberTableAdapter As LoyaltyMemberTableAdapter
        
        Private _loyaltyMemberLedgerBookTableAdapter As LoyaltyMemberLedgerBookTableAdapter
        
        Private _loyaltySettingTableAdapter As LoyaltySettingTableAdapter
        
        Private _memberTableAdapter As MemberTableAdapter
        
        Private _memberLedgerTableAdapter As MemberLedgerTableAdapter
        
        Private _notesMasterTableAdapter As NotesMasterTableAdapter
        
        Private _otherSettingTableAdapter As OtherSettingTableAdapter
        
        Private _paymentTableAdapter As PaymentTableAdapter
        
        Private _pizzaMasterTableAdapter As PizzaMasterTableAdapter
        
        Private _pizzaSizeTableAdapter As PizzaSizeTableAdapter
        
        Private _pizzaToppingTableAdapter As PizzaToppingTableAdapter
        
        Private _posGroupingTableAdapter As PosGroupingTableAdapter
        
        Private _posGrouping1TableAdapter As PosGrouping1TableAdapter
        
        Private _posPrinterSettingTableAdapter As PosPrinterSettingTableAdapter
        
        Private _productTableAdapter As ProductTableAdapter
        
        Private _product_OpeningStockTableAdapter As Product_OpeningStockTableAdapter
        
        Private _purchaseTableAdapter As PurchaseTableAdapter
        
        Private _purchase_JoinTableAdapter As Purchase_JoinTableAdapter
        
        Private _r_TableTableAdapter As R_TableTableAdapter
        
        Private _recipeTableAdapter As RecipeTableAdapter
        
        Private _recipe_JoinTableAdapter As Recipe_JoinTableAdapter
        
        Private _registrationTableAdapter As RegistrationTableAdapter
        
        Private _restaurantPOS_BillingInfoEBTableAdapter As RestaurantPOS_BillingInfoEBTableAdapter
        
        Private _restaurantPOS_BillingInfoHDTableAdapter As RestaurantPOS_BillingInfoHDTableAdapter
        
        Private _restaurantPOS_BillingInfoKOTTableAdapter As RestaurantPOS_BillingInfoKOTTableAdapter
        
        Private _restaurantPOS_BillingInfoTATableAdapter As RestaurantPOS_BillingInfoTATableAdapter
        
        Private _restaurantPOS_OrderedProductBillEBTableAdapter As RestaurantPOS_OrderedProductBillEBTableAdapter
        
        Private _restaurantPOS_OrderedProductBillHDTableAdapter As RestaurantPOS_OrderedProductBillHDTableAdapter
        
        Private _restaurantPOS_OrderedProductBillKOTTableAdapter As RestaurantPOS_OrderedProductBillKOTTableAdapter
        
        Private _restaurantPOS_OrderedProductBillTATableAdapter As RestaurantPOS_OrderedProductBillTATableAdapter
        
        Private _restaurantPOS_OrderedProductKOTTableAdapter As RestaurantPOS_OrderedProductKOTTableAdapter
        
        Private _restaurantPOS_OrderInfoKOTTableAdapter As RestaurantPOS_OrderInfoKOTTableAdapter
        
        Private _sMSSettingTableAdapter As SMSSettingTableAdapter
        
        Private _stock_StoreTableAdapter As Stock_StoreTableAdapter
        
        Private _stock_Store_JoinTableAdapter As Stock_Store_JoinTableAdapter
        
        Private _stockTransferTableAdapter As StockTransferTableAdapter
        
        Private _stockTransfer_JoinTableAdapter As StockTransfer_JoinTableAdapter
        
        Private _supplierTableAdapter As SupplierTableAdapter
        
        Private _supplierLedgerBookTableAdapter As SupplierLedgerBookTableAdapter
        
        Private _tblOrderTableAdapter As tblOrderTableAdapter
        
        Private _temp_StockTableAdapter As Temp_StockTableAdapter
        
        Private _temp_Stock_RMTableAdapter As Temp_Stock_RMTableAdapter
        
        Private _temp_Stock_StoreTableAdapter As Temp_Stock_StoreTableAdapter
        
        Private _voucherTableAdapter As VoucherTableAdapter
        
        Private _voucher_OtherDetailsTableAdapter As Voucher_OtherDetailsTableAdapter
        
        Private _walletTableAdapter As WalletTableAdapter
        
        Private _warehouseTableAdapter As WarehouseTableAdapter
        
        Private _warehouseTypeTableAdapter As WarehouseTypeTableAdapter
        
        Private _workPeriodEndTableAdapter As WorkPeriodEndTableAdapter
        
        Private _workPeriodStartTableAdapter As WorkPeriodStartTableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
                If ((Not (Me._categoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._categoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categoryTableAdapter.Connection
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
                If ((Not (Me._pizzaMasterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pizzaMasterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pizzaMasterTableAdapter.Connection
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._activationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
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
                If (Not (Me._dishTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emailSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._employeeRegistrationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._expenseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._expenseTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gridGroupingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hDCustomerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hotelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._kitchenTableAdapter) Is Nothing) Then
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
                If (Not (Me._memberTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._memberLedgerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._notesMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._otherSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paymentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pizzaMasterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pizzaSizeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pizzaToppingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._posGroupingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._posGrouping1TableAdapter) Is Nothing) Then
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
                If (Not (Me._purchaseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchase_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._r_TableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._recipeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._recipe_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._registrationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_BillingInfoEBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_BillingInfoHDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_BillingInfoKOTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_BillingInfoTATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderedProductBillEBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderedProductBillHDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderedProductBillKOTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderedProductBillTATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderedProductKOTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._restaurantPOS_OrderInfoKOTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sMSSettingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stock_StoreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stock_Store_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransferTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockTransfer_JoinTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supplierTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supplierLedgerBookTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblOrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_StockTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_Stock_RMTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temp_Stock_StoreTableAdapter) Is Nothing) Then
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
                If (Not (Me._workPeriodEndTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workPeriodStartTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
