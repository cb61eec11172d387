<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RPOS_DBDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableActivation As ActivationDataTable
    
    Private tableBank As BankDataTable
    
    Private tableBankAccountLedger As BankAccountLedgerDataTable
    
    Private tableBankAccountRegistration As BankAccountRegistrationDataTable
    
    Private tableBankBranch As BankBranchDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableClockIN As ClockINDataTable
    
    Private tableClockOUT As ClockOUTDataTable
    
    Private tableCreditCustomer As CreditCustomerDataTable
    
    Private tableCreditCustomerLedger As CreditCustomerLedgerDataTable
    
    Private tableCreditCustomerPayment As CreditCustomerPaymentDataTable
    
    Private tableCurrency As CurrencyDataTable
    
    Private tableDeletedInvoices As DeletedInvoicesDataTable
    
    Private tableDish As DishDataTable
    
    Private tableEmailSetting As EmailSettingDataTable
    
    Private tableEmployeeRegistration As EmployeeRegistrationDataTable
    
    Private tableExpense As ExpenseDataTable
    
    Private tableExpenseType As ExpenseTypeDataTable
    
    Private tableFeedback As FeedbackDataTable
    
    Private tableFundDeposit As FundDepositDataTable
    
    Private tableFundTransfer As FundTransferDataTable
    
    Private tableGiftCard As GiftCardDataTable
    
    Private tableGridGrouping As GridGroupingDataTable
    
    Private tableHDCustomer As HDCustomerDataTable
    
    Private tableHotel As HotelDataTable
    
    Private tableJournal As JournalDataTable
    
    Private tableKitchen As KitchenDataTable
    
    Private tableLedgerBook As LedgerBookDataTable
    
    Private tableLogs As LogsDataTable
    
    Private tableLoyaltyMember As LoyaltyMemberDataTable
    
    Private tableLoyaltyMemberLedgerBook As LoyaltyMemberLedgerBookDataTable
    
    Private tableLoyaltySetting As LoyaltySettingDataTable
    
    Private tableMember As MemberDataTable
    
    Private tableMemberLedger As MemberLedgerDataTable
    
    Private tableModifiers As ModifiersDataTable
    
    Private tableNotesMaster As NotesMasterDataTable
    
    Private tableOtherSetting As OtherSettingDataTable
    
    Private tablePayment As PaymentDataTable
    
    Private tablePayment_Withdraw As Payment_WithdrawDataTable
    
    Private tablePizzaMaster As PizzaMasterDataTable
    
    Private tablePizzaModifier As PizzaModifierDataTable
    
    Private tablePizzaSize As PizzaSizeDataTable
    
    Private tablePizzaTopping As PizzaToppingDataTable
    
    Private tablePosGrouping As PosGroupingDataTable
    
    Private tablePosGrouping1 As PosGrouping1DataTable
    
    Private tablePosPrinterSetting As PosPrinterSettingDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableProduct_OpeningStock As Product_OpeningStockDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Join As Purchase_JoinDataTable
    
    Private tablePurchaseOrder As PurchaseOrderDataTable
    
    Private tablePurchaseOrder_Join As PurchaseOrder_JoinDataTable
    
    Private tableR_Table As R_TableDataTable
    
    Private tableRecipe As RecipeDataTable
    
    Private tableRecipe_Join As Recipe_JoinDataTable
    
    Private tableRegistration As RegistrationDataTable
    
    Private tableRestaurantPOS_BillingInfoEB As RestaurantPOS_BillingInfoEBDataTable
    
    Private tableRestaurantPOS_BillingInfoHD As RestaurantPOS_BillingInfoHDDataTable
    
    Private tableRestaurantPOS_BillingInfoKOT As RestaurantPOS_BillingInfoKOTDataTable
    
    Private tableRestaurantPOS_BillingInfoTA As RestaurantPOS_BillingInfoTADataTable
    
    Private tableRestaurantPOS_OrderedProductBillEB As RestaurantPOS_OrderedProductBillEBDataTable
    
    Private tableRestaurantPOS_OrderedProductBillHD As RestaurantPOS_OrderedProductBillHDDataTable
    
    Private tableRestaurantPOS_OrderedProductBillKOT As RestaurantPOS_OrderedProductBillKOTDataTable
    
    Private tableRestaurantPOS_OrderedProductBillTA As RestaurantPOS_OrderedProductBillTADataTable
    
    Private tableRestaurantPOS_OrderedProductKOT As RestaurantPOS_OrderedProductKOTDataTable
    
    Private tableRestaurantPOS_OrderInfoKOT As RestaurantPOS_OrderInfoKOTDataTable
    
    Private tableRM_Used As RM_UsedDataTable
    
    Private tableRM_Used_Join As RM_Used_JoinDataTable
    
    Private tableRMCategory As RMCategoryDataTable
    
    Private tableSMSSetting As SMSSettingDataTable
    
    Private tableStock_Store As Stock_StoreDataTable
    
    Private tableStock_Store_Join As Stock_Store_JoinDataTable
    
    Private tableStockAdjustment_Store As StockAdjustment_StoreDataTable
    
    Private tableStockAdjustment_Warehouse As StockAdjustment_WarehouseDataTable
    
    Private tableStockTransfer As StockTransferDataTable
    
    Private tableStockTransfer_Join As StockTransfer_JoinDataTable
    
    Private tableSupplier As SupplierDataTable
    
    Private tableSupplierLedgerBook As SupplierLedgerBookDataTable
    
    Private tableTableLayout As TableLayoutDataTable
    
    Private tableTableMapping As TableMappingDataTable
    
    Private tabletblOrder As tblOrderDataTable
    
    Private tableTemp_Stock As Temp_StockDataTable
    
    Private tableTemp_Stock_RM As Temp_Stock_RMDataTable
    
    Private tableTemp_Stock_Store As Temp_Stock_StoreDataTable
    
    Private tableUnitMaster As UnitMasterDataTable
    
    Private tableUserRights As UserRightsDataTable
    
    Private tableVoucher As VoucherDataTable
    
    Private tableVoucher_OtherDetails As Voucher_OtherDetailsDataTable
    
    Private tableWallet As WalletDataTable
    
    Private tableWarehouse As WarehouseDataTable
    
    Private tableWarehouseType As WarehouseTypeDataTable
    
    Private tableWorkPeriodEnd As WorkPeriodEndDataTable
    
    Private tableWorkPeriodStart As WorkPeriodStartDataTable
    
    Private relationFK_BankAccountLedger_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_BankAccountRegistration_BankBranch As Global.System.Data.DataRelation
    
    Private relationFK_BankBranch_Bank As Global.System.Data.DataRelation
    
    Private relationFK_Category_Kitchen As Global.System.Data.DataRelation
    
    Private relationFK_ClockIN_Registration As Global.System.Data.DataRelation
    
    Private relationFK_ClockOUT_ClockIN As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerLedger_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerPayment_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_Dish_Category As Global.System.Data.DataRelation
    
    Private relationFK_Expense_ExpenseType As Global.System.Data.DataRelation
    
    Private relationFK_FundDeposit_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_Logs_Registration As Global.System.Data.DataRelation
    
    Private relationFK_LoyaltyMemberLedgerBook_LoyaltyMember As Global.System.Data.DataRelation
    
    Private relationFK_MemberLedger_Member As Global.System.Data.DataRelation
    
    Private relationFK_Modifiers_Dish As Global.System.Data.DataRelation
    
    Private relationFK_Payment_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_Payment_Withdraw_BankAccountRegistration As Global.System.Data.DataRelation
    
    Private relationFK_PizzaMaster_PizzaSize As Global.System.Data.DataRelation
    
    Private relationFK_PizzaModifier_PizzaMaster As Global.System.Data.DataRelation
    
    Private relationFK_PizzaTopping_PizzaSize As Global.System.Data.DataRelation
    
    Private relationFK_Product_Product As Global.System.Data.DataRelation
    
    Private relationFK_Product_RMCategory As Global.System.Data.DataRelation
    
    Private relationFK_Product_OpeningStock_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_Product_OpeningStock_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Purchase As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_PurchaseOrder_Join_PurchaseOrder As Global.System.Data.DataRelation
    
    Private relationFK_Recipe_Dish As Global.System.Data.DataRelation
    
    Private relationFK_Recipe_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_Recipe_Join_Recipe As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_BillingInfoEB_Registration As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_BillingInfoHD_EmployeeRegistration As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_BillingInfoHD_Registration As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_BillingInfoKOT_Registration As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_BillingInfoTA_Registration As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductBillKOT_R_Table As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderInfoKOT_R_Table As Global.System.Data.DataRelation
    
    Private relationFK_RestaurantPOS_OrderInfoKOT_Registration As Global.System.Data.DataRelation
    
    Private relationFK_RM_Used_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_RM_Used_Join_RM_Used As Global.System.Data.DataRelation
    
    Private relationFK_Stock_Store_Join_Dish As Global.System.Data.DataRelation
    
    Private relationFK_Stock_Store_Join_Stock_Store As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Kitchen_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Warehouse_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockAdjustment_Warehouse_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Kitchen As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_StockTransfer As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_TableLayout_R_Table As Global.System.Data.DataRelation
    
    Private relationFK_TableMapping_R_Table As Global.System.Data.DataRelation
    
    Private relationFK_TableMapping_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Product As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_RM_Product As Global.System.Data.DataRelation
    
    Private relationFK_TempStock_Store_Dish As Global.System.Data.DataRelation
    
    Private relationFK_UserRights_Registration As Global.System.Data.DataRelation
    
    Private relationFK_Voucher_OtherDetails_Expense As Global.System.Data.DataRelation
    
    Private relationFK_Voucher_OtherDetails_Voucher As Global.System.Data.DataRelation
    
    Private relationFK_Warehouse_WarehouseType As Global.System.Data.DataRelation
    
    Private relationFK_WorkPeriodEnd_WorkPeriodStart As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
