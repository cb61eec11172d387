Namespace RPOS_DBDataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _activationTableAdapter As ActivationTableAdapter
        
        Private _bankAccountLedgerTableAdapter As BankAccountLedgerTableAdapter
        
        Private _bankAccountRegistrationTableAdapter As BankAccountRegistrationTableAdapter
        
        Private _bankBranchTableAdapter As BankBranchTableAdapter
        
        Private _bankTableAdapter As BankTableAdapter
        
        Private _categoryTableAdapter As CategoryTableAdapter
        
        Private _clockINTableAdapter As ClockINTableAdapter
        
        Private _clockOUTTableAdapter As ClockOUTTableAdapter
        
        Private _creditCustomerLedgerTableAdapter As CreditCustomerLedgerTableAdapter
        
        Private _creditCustomerPaymentTableAdapter As CreditCustomerPaymentTableAdapter
        
        Private _creditCustomerTableAdapter As CreditCustomerTableAdapter
        
        Private _currencyTableAdapter As CurrencyTableAdapter
        
        Private _deletedInvoicesTableAdapter As DeletedInvoicesTableAdapter
        
        Private _dishTableAdapter As DishTableAdapter
        
        Private _emailSettingTableAdapter As EmailSettingTableAdapter
        
        Private _employeeRegistrationTableAdapter As EmployeeRegistrationTableAdapter
        
        Private _expenseTableAdapter As ExpenseTableAdapter
        
        Private _expenseTypeTableAdapter As ExpenseTypeTableAdapter
        
        Private _feedbackTableAdapter As FeedbackTableAdapter
        
        Private _fundDepositTableAdapter As FundDepositTableAdapter
        
        Private _fundTransferTableAdapter As FundTransferTableAdapter
        
        Private _giftCardTableAdapter As GiftCardTableAdapter
        
        Private _gridGroupingTableAdapter As GridGroupingTableAdapter
        
        Private _hDCustomerTableAdapter As HDCustomerTableAdapter
        
        Private _hotelTableAdapter As HotelTableAdapter
        
        Private _journalTableAdapter As JournalTableAdapter
        
        Private _kitchenTableAdapter As KitchenTableAdapter
        
        Private _ledgerBookTableAdapter As LedgerBookTableAdapter
        
        Private _logsTableAdapter As LogsTableAdapter
        
        Private _loyaltyMemberLedgerBookTableAdapter As LoyaltyMemberLedgerBookTableAdapter
        
        Private _loyaltyMemberTableAdapter As LoyaltyMemberTableAdapter
        
        Private _loyaltySettingTableAdapter As LoyaltySettingTableAdapter
        
        Private _memberLedgerTableAdapter As MemberLedgerTableAdapter
        
        Private _memberTableAdapter As MemberTableAdapter
        
        Private _modifiersTableAdapter As ModifiersTableAdapter
        
        Private _notesMasterTableAdapter As NotesMasterTableAdapter
        
        Private _otherSettingTableAdapter As OtherSettingTableAdapter
        
        Private _paymentTableAdapter As PaymentTableAdapter
        
        Private _payment_WithdrawTableAdapter As Payment_WithdrawTableAdapter
        
        Private _pizzaMasterTableAdapter As PizzaMasterTableAdapter
        
        Private _pizzaModifierTableAdapter As PizzaModifierTableAdapter
        
        Private _pizzaSizeTableAdapter As PizzaSizeTableAdapter
        
        Private _pizzaToppingTableAdapter As PizzaToppingTableAdapter
        
        Private _posGrouping1TableAdapter As PosGrouping1TableAdapter
        
        Private _posGroupingTableAdapter As PosGroupingTableAdapter
        
        Private _posPrinterSettingTableAdapter As PosPrinterSettingTableAdapter
        
        Private _productTableAdapter As ProductTableAdapter
        
        Private _product_OpeningStockTableAdapter As Product_OpeningStockTableAdapter
        
        Private _purchaseOrderTableAdapter As PurchaseOrderTableAdapter
        
        Private _purchaseOrder_JoinTableAdapter As PurchaseOrder_JoinTableAdapter
        
        Private _purchaseTableAdapter As PurchaseTableAdapter
        
        Private _purchase_JoinTableAdapter As Purchase_JoinTableAdapter
        
        Private _rMCategoryTableAdapter As RMCategoryTableAdapter
        
        Private _rM_UsedTableAdapter As RM_UsedTableAdapter
        
        Private _rM_Used_JoinTableAdapter As RM_Used_JoinTableAdapter
        
        Private _r_TableTableAdapter As R_TableTableAdapter
        
        Private _recipeTableAdapter As RecipeTableAdapter
        
        Private _recipe_JoinTableAdapter As Recipe_JoinTableAdapter
        
        Private _registrationTableAdapter As RegistrationTableAdapter
        
        Private _restaurantPOS_BillingInfoEBTableAdapter As RestaurantPOS_BillingInfoEBTableAdapter
        
        Private _restaurantPOS_BillingInfoHDTableAdapter As RestaurantPOS_BillingInfoHDTableAdapter
        
        Private _restaurantPOS_BillingInfoKOTTableAdapter As RestaurantPOS_BillingInfoKOTTableAdapter
        
        Private _restaurantPOS_BillingInfoTATableAdapter As RestaurantPOS_BillingInfoTATableAdapter
        
        Private _restaurantPOS_OrderInfoKOTTableAdapter As RestaurantPOS_OrderInfoKOTTableAdapter
        
        Private _restaurantPOS_OrderedProductBillEBTableAdapter As RestaurantPOS_OrderedProductBillEBTableAdapter
        
        Private _restaurantPOS_OrderedProductBillHDTableAdapter As RestaurantPOS_OrderedProductBillHDTableAdapter
        
        Private _restaurantPOS_OrderedProductBillKOTTableAdapter As RestaurantPOS_OrderedProductBillKOTTableAdapter
        
        Private _restaurantPOS_OrderedProductBillTATableAdapter As RestaurantPOS_OrderedProductBillTATableAdapter
        
        Private _restaurantPOS_OrderedProductKOTTableAdapter As RestaurantPOS_OrderedProductKOTTableAdapter
        
        Private _sMSSettingTableAdapter As SMSSettingTableAdapter
        
        Private _stockAdjustment_StoreTableAdapter As StockAdjustment_StoreTableAdapter
        
        Private _stockAdjustment_WarehouseTableAdapter As StockAdjustment_WarehouseTableAdapter
        
        Private _stockTransferTableAdapter As StockTransferTableAdapter
        
        Private _stockTransfer_JoinTableAdapter As StockTransfer_JoinTableAdapter
        
        Private _stock_StoreTableAdapter As Stock_StoreTableAdapter
        
        Private _stock_Store_JoinTableAdapter As Stock_Store_JoinTableAdapter
        
        Private _supplierLedgerBookTableAdapter As SupplierLedgerBookTableAdapter
        
        Private _supplierTableAdapter As SupplierTableAdapter
        
        Private _tableLayoutTableAdapter As TableLayoutTableAdapter
        
        Private _tableMappingTableAdapter As TableMappingTableAdapter
        
        Private _tblOrderTableAdapter As tblOrderTableAdapter
        
        Private _temp_StockTableAdapter As Temp_StockTableAdapter
        
        Private _temp_Stock_RMTableAdapter As Temp_Stock_RMTableAdapter
        
        Private _temp_Stock_StoreTableAdapter As Temp_Stock_StoreTableAdapter
        
        Private _unitMasterTableAdapter As UnitMasterTableAdapter
        
        Private _userRightsTableAdapter As UserRightsTableAdapter
        
        Private _voucherTableAdapter As VoucherTableAdapter
        
        Private _voucher_OtherDetailsTableAdapter As Voucher_OtherDetailsTableAdapter
        
        Private _walletTableAdapter As WalletTableAdapter
        
        Private _warehouseTableAdapter As WarehouseTableAdapter
        
        Private _warehouseTypeTableAdapter As WarehouseTypeTableAdapter
        
        Private _workPeriodEndTableAdapter As WorkPeriodEndTableAdapter
        
        Private _workPeriodStartTableAdapter As WorkPeriodStartTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
    End Class
    
End Namespace
