Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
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
        Me.tableDeletedInvoices = CType(MyBase.Tables("DeletedInvoices"),DeletedInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedInvoices) Is Nothing) Then
                Me.tableDeletedInvoices.InitVars
            End If
        End If
        Me.tableDish = CType(MyBase.Tables("Dish"),DishDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDish) Is Nothing) Then
                Me.tableDish.InitVars
            End If
        End If
        Me.tableEmailSetting = CType(MyBase.Tables("EmailSetting"),EmailSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmailSetting) Is Nothing) Then
                Me.tableEmailSetting.InitVars
            End If
        End If
        Me.tableEmployeeRegistration = CType(MyBase.Tables("EmployeeRegistration"),EmployeeRegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployeeRegistration) Is Nothing) Then
                Me.tableEmployeeRegistration.InitVars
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
        Me.tableFeedback = CType(MyBase.Tables("Feedback"),FeedbackDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFeedback) Is Nothing) Then
                Me.tableFeedback.InitVars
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
        Me.tableGiftCard = CType(MyBase.Tables("GiftCard"),GiftCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGiftCard) Is Nothing) Then
                Me.tableGiftCard.InitVars
            End If
        End If
        Me.tableGridGrouping = CType(MyBase.Tables("GridGrouping"),GridGroupingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGridGrouping) Is Nothing) Then
                Me.tableGridGrouping.InitVars
            End If
        End If
        Me.tableHDCustomer = CType(MyBase.Tables("HDCustomer"),HDCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHDCustomer) Is Nothing) Then
                Me.tableHDCustomer.InitVars
            End If
        End If
        Me.tableHotel = CType(MyBase.Tables("Hotel"),HotelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHotel) Is Nothing) Then
                Me.tableHotel.InitVars
            End If
        End If
        Me.tableJournal = CType(MyBase.Tables("Journal"),JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournal) Is Nothing) Then
                Me.tableJournal.InitVars
            End If
        End If
        Me.tableKitchen = CType(MyBase.Tables("Kitchen"),KitchenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKitchen) Is Nothing) Then
                Me.tableKitchen.InitVars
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
        Me.tableMember = CType(MyBase.Tables("Member"),MemberDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMember) Is Nothing) Then
                Me.tableMember.InitVars
            End If
        End If
        Me.tableMemberLedger = CType(MyBase.Tables("MemberLedger"),MemberLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemberLedger) Is Nothing) Then
                Me.tableMemberLedger.InitVars
            End If
        End If
        Me.tableModifiers = CType(MyBase.Tables("Modifiers"),ModifiersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModifiers) Is Nothing) Then
                Me.tableModifiers.InitVars
            End If
        End If
        Me.tableNotesMaster = CType(MyBase.Tables("NotesMaster"),NotesMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotesMaster) Is Nothing) Then
                Me.tableNotesMaster.InitVars
            End If
        End If
        Me.tableOtherSetting = CType(MyBase.Tables("OtherSetting"),OtherSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOtherSetting) Is Nothing) Then
                Me.tableOtherSetting.InitVars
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
        Me.tablePizzaMaster = CType(MyBase.Tables("PizzaMaster"),PizzaMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePizzaMaster) Is Nothing) Then
                Me.tablePizzaMaster.InitVars
            End If
        End If
        Me.tablePizzaModifier = CType(MyBase.Tables("PizzaModifier"),PizzaModifierDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePizzaModifier) Is Nothing) Then
                Me.tablePizzaModifier.InitVars
            End If
        End If
        Me.tablePizzaSize = CType(MyBase.Tables("PizzaSize"),PizzaSizeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePizzaSize) Is Nothing) Then
                Me.tablePizzaSize.InitVars
            End If
        End If
        Me.tablePizzaTopping = CType(MyBase.Tables("PizzaTopping"),PizzaToppingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePizzaTopping) Is Nothing) Then
                Me.tablePizzaTopping.InitVars
            End If
        End If
        Me.tablePosGrouping = CType(MyBase.Tables("PosGrouping"),PosGroupingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosGrouping) Is Nothing) Then
                Me.tablePosGrouping.InitVars
            End If
        End If
        Me.tablePosGrouping1 = CType(MyBase.Tables("PosGrouping1"),PosGrouping1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePosGrouping1) Is Nothing) Then
                Me.tablePosGrouping1.InitVars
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
        Me.tableR_Table = CType(MyBase.Tables("R_Table"),R_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableR_Table) Is Nothing) Then
                Me.tableR_Table.InitVars
            End If
        End If
        Me.tableRecipe = CType(MyBase.Tables("Recipe"),RecipeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipe) Is Nothing) Then
                Me.tableRecipe.InitVars
            End If
        End If
        Me.tableRecipe_Join = CType(MyBase.Tables("Recipe_Join"),Recipe_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipe_Join) Is Nothing) Then
                Me.tableRecipe_Join.InitVars
            End If
        End If
        Me.tableRegistration = CType(MyBase.Tables("Registration"),RegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistration) Is Nothing) Then
                Me.tableRegistration.InitVars
            End If
        End If
        Me.tableRestaurantPOS_BillingInfoEB = CType(MyBase.Tables("RestaurantPOS_BillingInfoEB"),RestaurantPOS_BillingInfoEBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_BillingInfoEB) Is Nothing) Then
                Me.tableRestaurantPOS_BillingInfoEB.InitVars
            End If
        End If
        Me.tableRestaurantPOS_BillingInfoHD = CType(MyBase.Tables("RestaurantPOS_BillingInfoHD"),RestaurantPOS_BillingInfoHDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_BillingInfoHD) Is Nothing) Then
                Me.tableRestaurantPOS_BillingInfoHD.InitVars
            End If
        End If
        Me.tableRestaurantPOS_BillingInfoKOT = CType(MyBase.Tables("RestaurantPOS_BillingInfoKOT"),RestaurantPOS_BillingInfoKOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_BillingInfoKOT) Is Nothing) Then
                Me.tableRestaurantPOS_BillingInfoKOT.InitVars
            End If
        End If
        Me.tableRestaurantPOS_BillingInfoTA = CType(MyBase.Tables("RestaurantPOS_BillingInfoTA"),RestaurantPOS_BillingInfoTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_BillingInfoTA) Is Nothing) Then
                Me.tableRestaurantPOS_BillingInfoTA.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderedProductBillEB = CType(MyBase.Tables("RestaurantPOS_OrderedProductBillEB"),RestaurantPOS_OrderedProductBillEBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderedProductBillEB) Is Nothing) Then
                Me.tableRestaurantPOS_OrderedProductBillEB.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderedProductBillHD = CType(MyBase.Tables("RestaurantPOS_OrderedProductBillHD"),RestaurantPOS_OrderedProductBillHDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderedProductBillHD) Is Nothing) Then
                Me.tableRestaurantPOS_OrderedProductBillHD.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderedProductBillKOT = CType(MyBase.Tables("RestaurantPOS_OrderedProductBillKOT"),RestaurantPOS_OrderedProductBillKOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderedProductBillKOT) Is Nothing) Then
                Me.tableRestaurantPOS_OrderedProductBillKOT.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderedProductBillTA = CType(MyBase.Tables("RestaurantPOS_OrderedProductBillTA"),RestaurantPOS_OrderedProductBillTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderedProductBillTA) Is Nothing) Then
                Me.tableRestaurantPOS_OrderedProductBillTA.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderedProductKOT = CType(MyBase.Tables("RestaurantPOS_OrderedProductKOT"),RestaurantPOS_OrderedProductKOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderedProductKOT) Is Nothing) Then
                Me.tableRestaurantPOS_OrderedProductKOT.InitVars
            End If
        End If
        Me.tableRestaurantPOS_OrderInfoKOT = CType(MyBase.Tables("RestaurantPOS_OrderInfoKOT"),RestaurantPOS_OrderInfoKOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRestaurantPOS_OrderInfoKOT) Is Nothing) Then
                Me.tableRestaurantPOS_OrderInfoKOT.InitVars
            End If
        End If
        Me.tableRM_Used = CType(MyBase.Tables("RM_Used"),RM_UsedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRM_Used) Is Nothing) Then
                Me.tableRM_Used.InitVars
            End If
        End If
        Me.tableRM_Used_Join = CType(MyBase.Tables("RM_Used_Join"),RM_Used_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRM_Used_Join) Is Nothing) Then
                Me.tableRM_Used_Join.InitVars
            End If
        End If
        Me.tableRMCategory = CType(MyBase.Tables("RMCategory"),RMCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRMCategory) Is Nothing) Then
                Me.tableRMCategory.InitVars
            End If
        End If
        Me.tableSMSSetting = CType(MyBase.Tables("SMSSetting"),SMSSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSSetting) Is Nothing) Then
                Me.tableSMSSetting.InitVars
            End If
        End If
        Me.tableStock_Store = CType(MyBase.Tables("Stock_Store"),Stock_StoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_Store) Is Nothing) Then
                Me.tableStock_Store.InitVars
            End If
        End If
        Me.tableStock_Store_Join = CType(MyBase.Tables("Stock_Store_Join"),Stock_Store_JoinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_Store_Join) Is Nothing) Then
                Me.tableStock_Store_Join.InitVars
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
        Me.tableTableLayout = CType(MyBase.Tables("TableLayout"),TableLayoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableLayout) Is Nothing) Then
                Me.tableTableLayout.InitVars
            End If
        End If
        Me.tableTableMapping = CType(MyBase.Tables("TableMapping"),TableMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableMapping) Is Nothing) Then
                Me.tableTableMapping.InitVars
            End If
        End If
        Me.tabletblOrder = CType(MyBase.Tables("tblOrder"),tblOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOrder) Is Nothing) Then
                Me.tabletblOrder.InitVars
            End If
        End If
        Me.tableTemp_Stock = CType(MyBase.Tables("Temp_Stock"),Temp_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock) Is Nothing) Then
                Me.tableTemp_Stock.InitVars
            End If
        End If
        Me.tableTemp_Stock_RM = CType(MyBase.Tables("Temp_Stock_RM"),Temp_Stock_RMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock_RM) Is Nothing) Then
                Me.tableTemp_Stock_RM.InitVars
            End If
        End If
        Me.tableTemp_Stock_Store = CType(MyBase.Tables("Temp_Stock_Store"),Temp_Stock_StoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock_Store) Is Nothing) Then
                Me.tableTemp_Stock_Store.InitVars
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
        Me.tableWorkPeriodEnd = CType(MyBase.Tables("WorkPeriodEnd"),WorkPeriodEndDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkPeriodEnd) Is Nothing) Then
                Me.tableWorkPeriodEnd.InitVars
            End If
        End If
        Me.tableWorkPeriodStart = CType(MyBase.Tables("WorkPeriodStart"),WorkPeriodStartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkPeriodStart) Is Nothing) Then
                Me.tableWorkPeriodStart.InitVars
            End If
        End If
        Me.relationFK_BankAccountLedger_BankAccountRegistration = Me.Relations("FK_BankAccountLedger_BankAccountRegistration")
        Me.relationFK_BankAccountRegistration_BankBranch = Me.Relations("FK_BankAccountRegistration_BankBranch")
        Me.relationFK_BankBranch_Bank = Me.Relations("FK_BankBranch_Bank")
        Me.relationFK_Category_Kitchen = Me.Relations("FK_Category_Kitchen")
        Me.relationFK_ClockIN_Registration = Me.Relations("FK_ClockIN_Registration")
        Me.relationFK_ClockOUT_ClockIN = Me.Relations("FK_ClockOUT_ClockIN")
        Me.relationFK_CreditCustomerLedger_CreditCustomer = Me.Relations("FK_CreditCustomerLedger_CreditCustomer")
        Me.relationFK_CreditCustomerPayment_CreditCustomer = Me.Relations("FK_CreditCustomerPayment_CreditCustomer")
        Me.relationFK_Dish_Category = Me.Relations("FK_Dish_Category")
        Me.relationFK_Expense_ExpenseType = Me.Relations("FK_Expense_ExpenseType")
        Me.relationFK_FundDeposit_BankAccountRegistration = Me.Relations("FK_FundDeposit_BankAccountRegistration")
        Me.relationFK_Logs_Registration = Me.Relations("FK_Logs_Registration")
        Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember = Me.Relations("FK_LoyaltyMemberLedgerBook_LoyaltyMember")
        Me.relationFK_MemberLedger_Member = Me.Relations("FK_MemberLedger_Member")
        Me.relationFK_Modifiers_Dish = Me.Relations("FK_Modifiers_Dish")
        Me.relationFK_Payment_Supplier = Me.Relations("FK_Payment_Supplier")
        Me.relationFK_Payment_Withdraw_BankAccountRegistration = Me.Relations("FK_Payment_Withdraw_BankAccountRegistration")
        Me.relationFK_PizzaMaster_PizzaSize = Me.Relations("FK_PizzaMaster_PizzaSize")
        Me.relationFK_PizzaModifier_PizzaMaster = Me.Relations("FK_PizzaModifier_PizzaMaster")
        Me.relationFK_PizzaTopping_PizzaSize = Me.Relations("FK_PizzaTopping_PizzaSize")
        Me.relationFK_Product_Product = Me.Relations("FK_Product_Product")
        Me.relationFK_Product_RMCategory = Me.Relations("FK_Product_RMCategory")
        Me.relationFK_Product_OpeningStock_Product1 = Me.Relations("FK_Product_OpeningStock_Product1")
        Me.relationFK_Product_OpeningStock_Warehouse = Me.Relations("FK_Product_OpeningStock_Warehouse")
        Me.relationFK_Purchase_Supplier = Me.Relations("FK_Purchase_Supplier")
        Me.relationFK_Purchase_Join_Product = Me.Relations("FK_Purchase_Join_Product")
        Me.relationFK_Purchase_Join_Purchase = Me.Relations("FK_Purchase_Join_Purchase")
        Me.relationFK_Purchase_Join_Warehouse = Me.Relations("FK_Purchase_Join_Warehouse")
        Me.relationFK_PurchaseOrder_Supplier = Me.Relations("FK_PurchaseOrder_Supplier")
        Me.relationFK_PurchaseOrder_Join_Product = Me.Relations("FK_PurchaseOrder_Join_Product")
        Me.relationFK_PurchaseOrder_Join_PurchaseOrder = Me.Relations("FK_PurchaseOrder_Join_PurchaseOrder")
        Me.relationFK_Recipe_Dish = Me.Relations("FK_Recipe_Dish")
        Me.relationFK_Recipe_Join_Product = Me.Relations("FK_Recipe_Join_Product")
        Me.relationFK_Recipe_Join_Recipe = Me.Relations("FK_Recipe_Join_Recipe")
        Me.relationFK_RestaurantPOS_BillingInfoEB_Registration = Me.Relations("FK_RestaurantPOS_BillingInfoEB_Registration")
        Me.relationFK_RestaurantPOS_BillingInfoHD_EmployeeRegistration = Me.Relations("FK_RestaurantPOS_BillingInfoHD_EmployeeRegistration")
        Me.relationFK_RestaurantPOS_BillingInfoHD_Registration = Me.Relations("FK_RestaurantPOS_BillingInfoHD_Registration")
        Me.relationFK_RestaurantPOS_BillingInfoKOT_Registration = Me.Relations("FK_RestaurantPOS_BillingInfoKOT_Registration")
        Me.relationFK_RestaurantPOS_BillingInfoTA_Registration = Me.Relations("FK_RestaurantPOS_BillingInfoTA_Registration")
        Me.relationFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB = Me.Relations("FK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB")
        Me.relationFK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD = Me.Relations("FK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD")
        Me.relationFK_RestaurantPOS_OrderedProductBillKOT_R_Table = Me.Relations("FK_RestaurantPOS_OrderedProductBillKOT_R_Table")
        Me.relationFK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT = Me.Relations("FK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT")
        Me.relationFK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA = Me.Relations("FK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA")
        Me.relationFK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT = Me.Relations("FK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT")
        Me.relationFK_RestaurantPOS_OrderInfoKOT_R_Table = Me.Relations("FK_RestaurantPOS_OrderInfoKOT_R_Table")
        Me.relationFK_RestaurantPOS_OrderInfoKOT_Registration = Me.Relations("FK_RestaurantPOS_OrderInfoKOT_Registration")
        Me.relationFK_RM_Used_Join_Product = Me.Relations("FK_RM_Used_Join_Product")
        Me.relationFK_RM_Used_Join_RM_Used = Me.Relations("FK_RM_Used_Join_RM_Used")
        Me.relationFK_Stock_Store_Join_Dish = Me.Relations("FK_Stock_Store_Join_Dish")
        Me.relationFK_Stock_Store_Join_Stock_Store = Me.Relations("FK_Stock_Store_Join_Stock_Store")
        Me.relationFK_StockAdjustment_Kitchen_Product = Me.Relations("FK_StockAdjustment_Kitchen_Product")
        Me.relationFK_StockAdjustment_Warehouse_Product = Me.Relations("FK_StockAdjustment_Warehouse_Product")
        Me.relationFK_StockAdjustment_Warehouse_Warehouse = Me.Relations("FK_StockAdjustment_Warehouse_Warehouse")
        Me.relationFK_StockTransfer_Kitchen = Me.Relations("FK_StockTransfer_Kitchen")
        Me.relationFK_StockTransfer_Join_StockTransfer = Me.Relations("FK_StockTransfer_Join_StockTransfer")
        Me.relationFK_StockTransfer_Product = Me.Relations("FK_StockTransfer_Product")
        Me.relationFK_StockTransfer_Warehouse = Me.Relations("FK_StockTransfer_Warehouse")
        Me.relationFK_TableLayout_R_Table = Me.Relations("FK_TableLayout_R_Table")
        Me.relationFK_TableMapping_R_Table = Me.Relations("FK_TableMapping_R_Table")
        Me.relationFK_TableMapping_Registration = Me.Relations("FK_TableMapping_Registration")
        Me.relationFK_Temp_Stock_Product = Me.Relations("FK_Temp_Stock_Product")
        Me.relationFK_Temp_Stock_Warehouse = Me.Relations("FK_Temp_Stock_Warehouse")
        Me.relationFK_Temp_Stock_RM_Product = Me.Relations("FK_Temp_Stock_RM_Product")
        Me.relationFK_TempStock_Store_Dish = Me.Relations("FK_TempStock_Store_Dish")
        Me.relationFK_UserRights_Registration = Me.Relations("FK_UserRights_Registration")
        Me.relationFK_Voucher_OtherDetails_Expense = Me.Relations("FK_Voucher_OtherDetails_Expense")
        Me.relationFK_Voucher_OtherDetails_Voucher = Me.Relations("FK_Voucher_OtherDetails_Voucher")
        Me.relationFK_Warehouse_WarehouseType = Me.Relations("FK_Warehouse_WarehouseType")
        Me.relationFK_WorkPeriodEnd_WorkPeriodStart = Me.Relations("FK_WorkPeriodEnd_WorkPeriodStart")
    End Sub
    
End Class
