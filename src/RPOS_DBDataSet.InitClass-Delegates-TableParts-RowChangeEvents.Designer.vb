Partial Public Class RPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RPOS_DBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RPOS_DBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableActivation = New ActivationDataTable()
        MyBase.Tables.Add(Me.tableActivation)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableCreditCustomer = New CreditCustomerDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomer)
        Me.tableCreditCustomerLedger = New CreditCustomerLedgerDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomerLedger)
        Me.tableCreditCustomerPayment = New CreditCustomerPaymentDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomerPayment)
        Me.tableCurrency = New CurrencyDataTable()
        MyBase.Tables.Add(Me.tableCurrency)
        Me.tableDish = New DishDataTable()
        MyBase.Tables.Add(Me.tableDish)
        Me.tableEmailSetting = New EmailSettingDataTable()
        MyBase.Tables.Add(Me.tableEmailSetting)
        Me.tableEmployeeRegistration = New EmployeeRegistrationDataTable()
        MyBase.Tables.Add(Me.tableEmployeeRegistration)
        Me.tableExpense = New ExpenseDataTable()
        MyBase.Tables.Add(Me.tableExpense)
        Me.tableExpenseType = New ExpenseTypeDataTable()
        MyBase.Tables.Add(Me.tableExpenseType)
        Me.tableGridGrouping = New GridGroupingDataTable()
        MyBase.Tables.Add(Me.tableGridGrouping)
        Me.tableHDCustomer = New HDCustomerDataTable()
        MyBase.Tables.Add(Me.tableHDCustomer)
        Me.tableHotel = New HotelDataTable()
        MyBase.Tables.Add(Me.tableHotel)
        Me.tableKitchen = New KitchenDataTable()
        MyBase.Tables.Add(Me.tableKitchen)
        Me.tableLedgerBook = New LedgerBookDataTable()
        MyBase.Tables.Add(Me.tableLedgerBook)
        Me.tableLogs = New LogsDataTable()
        MyBase.Tables.Add(Me.tableLogs)
        Me.tableLoyaltyMember = New LoyaltyMemberDataTable()
        MyBase.Tables.Add(Me.tableLoyaltyMember)
        Me.tableLoyaltyMemberLedgerBook = New LoyaltyMemberLedgerBookDataTable()
        MyBase.Tables.Add(Me.tableLoyaltyMemberLedgerBook)
        Me.tableLoyaltySetting = New LoyaltySettingDataTable()
        MyBase.Tables.Add(Me.tableLoyaltySetting)
        Me.tableMember = New MemberDataTable()
        MyBase.Tables.Add(Me.tableMember)
        Me.tableMemberLedger = New MemberLedgerDataTable()
        MyBase.Tables.Add(Me.tableMemberLedger)
        Me.tableNotesMaster = New NotesMasterDataTable()
        MyBase.Tables.Add(Me.tableNotesMaster)
        Me.tableOtherSetting = New OtherSettingDataTable()
        MyBase.Tables.Add(Me.tableOtherSetting)
        Me.tablePayment = New PaymentDataTable()
        MyBase.Tables.Add(Me.tablePayment)
        Me.tablePizzaMaster = New PizzaMasterDataTable()
        MyBase.Tables.Add(Me.tablePizzaMaster)
        Me.tablePizzaSize = New PizzaSizeDataTable()
        MyBase.Tables.Add(Me.tablePizzaSize)
        Me.tablePizzaTopping = New PizzaToppingDataTable()
        MyBase.Tables.Add(Me.tablePizzaTopping)
        Me.tablePosGrouping = New PosGroupingDataTable()
        MyBase.Tables.Add(Me.tablePosGrouping)
        Me.tablePosGrouping1 = New PosGrouping1DataTable()
        MyBase.Tables.Add(Me.tablePosGrouping1)
        Me.tablePosPrinterSetting = New PosPrinterSettingDataTable()
        MyBase.Tables.Add(Me.tablePosPrinterSetting)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tableProduct_OpeningStock = New Product_OpeningStockDataTable()
        MyBase.Tables.Add(Me.tableProduct_OpeningStock)
        Me.tablePurchase = New PurchaseDataTable()
        MyBase.Tables.Add(Me.tablePurchase)
        Me.tablePurchase_Join = New Purchase_JoinDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Join)
        Me.tableR_Table = New R_TableDataTable()
        MyBase.Tables.Add(Me.tableR_Table)
        Me.tableRecipe = New RecipeDataTable()
        MyBase.Tables.Add(Me.tableRecipe)
        Me.tableRecipe_Join = New Recipe_JoinDataTable()
        MyBase.Tables.Add(Me.tableRecipe_Join)
        Me.tableRegistration = New RegistrationDataTable()
        MyBase.Tables.Add(Me.tableRegistration)
        Me.tableRestaurantPOS_BillingInfoEB = New RestaurantPOS_BillingInfoEBDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_BillingInfoEB)
        Me.tableRestaurantPOS_BillingInfoHD = New RestaurantPOS_BillingInfoHDDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_BillingInfoHD)
        Me.tableRestaurantPOS_BillingInfoKOT = New RestaurantPOS_BillingInfoKOTDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_BillingInfoKOT)
        Me.tableRestaurantPOS_BillingInfoTA = New RestaurantPOS_BillingInfoTADataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_BillingInfoTA)
        Me.tableRestaurantPOS_OrderedProductBillEB = New RestaurantPOS_OrderedProductBillEBDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderedProductBillEB)
        Me.tableRestaurantPOS_OrderedProductBillHD = New RestaurantPOS_OrderedProductBillHDDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderedProductBillHD)
        Me.tableRestaurantPOS_OrderedProductBillKOT = New RestaurantPOS_OrderedProductBillKOTDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderedProductBillKOT)
        Me.tableRestaurantPOS_OrderedProductBillTA = New RestaurantPOS_OrderedProductBillTADataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderedProductBillTA)
        Me.tableRestaurantPOS_OrderedProductKOT = New RestaurantPOS_OrderedProductKOTDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderedProductKOT)
        Me.tableRestaurantPOS_OrderInfoKOT = New RestaurantPOS_OrderInfoKOTDataTable()
        MyBase.Tables.Add(Me.tableRestaurantPOS_OrderInfoKOT)
        Me.tableSMSSetting = New SMSSettingDataTable()
        MyBase.Tables.Add(Me.tableSMSSetting)
        Me.tableStock_Store = New Stock_StoreDataTable()
        MyBase.Tables.Add(Me.tableStock_Store)
        Me.tableStock_Store_Join = New Stock_Store_JoinDataTable()
        MyBase.Tables.Add(Me.tableStock_Store_Join)
        Me.tableStockTransfer = New StockTransferDataTable()
        MyBase.Tables.Add(Me.tableStockTransfer)
        Me.tableStockTransfer_Join = New StockTransfer_JoinDataTable()
        MyBase.Tables.Add(Me.tableStockTransfer_Join)
        Me.tableSupplier = New SupplierDataTable()
        MyBase.Tables.Add(Me.tableSupplier)
        Me.tableSupplierLedgerBook = New SupplierLedgerBookDataTable()
        MyBase.Tables.Add(Me.tableSupplierLedgerBook)
        Me.tabletblOrder = New tblOrderDataTable()
        MyBase.Tables.Add(Me.tabletblOrder)
        Me.tableTemp_Stock = New Temp_StockDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock)
        Me.tableTemp_Stock_RM = New Temp_Stock_RMDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock_RM)
        Me.tableTemp_Stock_Store = New Temp_Stock_StoreDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock_Store)
        Me.tableVoucher = New VoucherDataTable()
        MyBase.Tables.Add(Me.tableVoucher)
        Me.tableVoucher_OtherDetails = New Voucher_OtherDetailsDataTable()
        MyBase.Tables.Add(Me.tableVoucher_OtherDetails)
        Me.tableWallet = New WalletDataTable()
        MyBase.Tables.Add(Me.tableWallet)
        Me.tableWarehouse = New WarehouseDataTable()
        MyBase.Tables.Add(Me.tableWarehouse)
        Me.tableWarehouseType = New WarehouseTypeDataTable()
        MyBase.Tables.Add(Me.tableWarehouseType)
        Me.tableWorkPeriodEnd = New WorkPeriodEndDataTable()
        MyBase.Tables.Add(Me.tableWorkPeriodEnd)
        Me.tableWorkPeriodStart = New WorkPeriodStartDataTable()
        MyBase.Tables.Add(Me.tableWorkPeriodStart)
        Me.relationFK_Category_Kitchen = New Global.System.Data.DataRelation("FK_Category_Kitchen", New Global.System.Data.DataColumn() {Me.tableKitchen.KitchennameColumn}, New Global.System.Data.DataColumn() {Me.tableCategory.KitchenColumn}, false)
        Me.Relations.Add(Me.relationFK_Category_Kitchen)
        Me.relationFK_CreditCustomerLedger_CreditCustomer = New Global.System.Data.DataRelation("FK_CreditCustomerLedger_CreditCustomer", New Global.System.Data.DataColumn() {Me.tableCreditCustomer.CC_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditCustomerLedger.CreditCustomer_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditCustomerLedger_CreditCustomer)
        Me.relationFK_CreditCustomerPayment_CreditCustomer = New Global.System.Data.DataRelation("FK_CreditCustomerPayment_CreditCustomer", New Global.System.Data.DataColumn() {Me.tableCreditCustomer.CC_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditCustomerPayment.CreditCustomer_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditCustomerPayment_CreditCustomer)
        Me.relationFK_Dish_Category = New Global.System.Data.DataRelation("FK_Dish_Category", New Global.System.Data.DataColumn() {Me.tableCategory.CategoryNameColumn}, New Global.System.Data.DataColumn() {Me.tableDish.CategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_Dish_Category)
        Me.relationFK_Expense_ExpenseType = New Global.System.Data.DataRelation("FK_Expense_ExpenseType", New Global.System.Data.DataColumn() {Me.tableExpenseType.TypeColumn}, New Global.System.Data.DataColumn() {Me.tableExpense.ExpenseTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_Expense_ExpenseType)
        Me.relationFK_Logs_Registration = New Global.System.Data.DataRelation("FK_Logs_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableLogs.UserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Logs_Registration)
        Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember = New Global.System.Data.DataRelation("FK_LoyaltyMemberLedgerBook_LoyaltyMember", New Global.System.Data.DataColumn() {Me.tableLoyaltyMember.MemberIDColumn}, New Global.System.Data.DataColumn() {Me.tableLoyaltyMemberLedgerBook.MemberIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember)
        Me.relationFK_MemberLedger_Member = New Global.System.Data.DataRelation("FK_MemberLedger_Member", New Global.System.Data.DataColumn() {Me.tableMember.MemberIDColumn}, New Global.System.Data.DataColumn() {Me.tableMemberLedger.MemberIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MemberLedger_Member)
        Me.relationFK_Payment_Supplier = New Global.System.Data.DataRelation("FK_Payment_Supplier", New Global.System.Data.DataColumn() {Me.tableSupplier.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePayment.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Payment_Supplier)
        Me.relationFK_PizzaMaster_PizzaSize = New Global.System.Data.DataRelation("FK_PizzaMaster_PizzaSize", New Global.System.Data.DataColumn() {Me.tablePizzaSize.SizeColumn}, New Global.System.Data.DataColumn() {Me.tablePizzaMaster.PizzaSizeColumn}, false)
        Me.Relations.Add(Me.relationFK_PizzaMaster_PizzaSize)
        Me.relationFK_PizzaTopping_PizzaSize = New Global.System.Data.DataRelation("FK_PizzaTopping_PizzaSize", New Global.System.Data.DataColumn() {Me.tablePizzaSize.SizeColumn}, New Global.System.Data.DataColumn() {Me.tablePizzaTopping.PizzaSizeColumn}, false)
        Me.Relations.Add(Me.relationFK_PizzaTopping_PizzaSize)
        Me.relationFK_Product_OpeningStock_Product1 = New Global.System.Data.DataRelation("FK_Product_OpeningStock_Product1", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableProduct_OpeningStock.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Product_OpeningStock_Product1)
        Me.relationFK_Product_OpeningStock_Warehouse = New Global.System.Data.DataRelation("FK_Product_OpeningStock_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableProduct_OpeningStock.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_Product_OpeningStock_Warehouse)
        Me.relationFK_Purchase_Supplier = New Global.System.Data.DataRelation("FK_Purchase_Supplier", New Global.System.Data.DataColumn() {Me.tableSupplier.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase.Supplier_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Purchase_Supplier)
        Me.relationFK_Purchase_Join_Product = New Global.System.Data.DataRelation("FK_Purchase_Join_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Purchase_Join_Product)
        Me.relationFK_Purchase_Join_Purchase = New Global.System.Data.DataRelation("FK_Purchase_Join_Purchase", New Global.System.Data.DataColumn() {Me.tablePurchase.ST_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase_Join.PurchaseIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Purchase_Join_Purchase)
        Me.relationFK_Purchase_Join_Warehouse = New Global.System.Data.DataRelation("FK_Purchase_Join_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tablePurchase_Join.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_Purchase_Join_Warehouse)
        Me.relationFK_Recipe_Dish = New Global.System.Data.DataRelation("FK_Recipe_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableRecipe.DishColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipe_Dish)
        Me.relationFK_Recipe_Join_Product = New Global.System.Data.DataRelation("FK_Recipe_Join_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipe_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipe_Join_Product)
        Me.relationFK_Recipe_Join_Recipe = New Global.System.Data.DataRelation("FK_Recipe_Join_Recipe", New Global.System.Data.DataColumn() {Me.tableRecipe.R_IDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipe_Join.RecipeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipe_Join_Recipe)
        Me.relationFK_RestaurantPOS_BillingInfoEB_Registration = New Global.System.Data.DataRelation("FK_RestaurantPOS_BillingInfoEB_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoEB.OperatorColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_BillingInfoEB_Registration)
        Me.relationFK_RestaurantPOS_BillingInfoHD_EmployeeRegistration = New Global.System.Data.DataRelation("FK_RestaurantPOS_BillingInfoHD_EmployeeRegistration", New Global.System.Data.DataColumn() {Me.tableEmployeeRegistration.EmpIdColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoHD.Employee_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_BillingInfoHD_EmployeeRegistration)
        Me.relationFK_RestaurantPOS_BillingInfoHD_Registration = New Global.System.Data.DataRelation("FK_RestaurantPOS_BillingInfoHD_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoHD.OperatorColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_BillingInfoHD_Registration)
        Me.relationFK_RestaurantPOS_BillingInfoKOT_Registration = New Global.System.Data.DataRelation("FK_RestaurantPOS_BillingInfoKOT_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoKOT.OperatorColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_BillingInfoKOT_Registration)
        Me.relationFK_RestaurantPOS_BillingInfoTA_Registration = New Global.System.Data.DataRelation("FK_RestaurantPOS_BillingInfoTA_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoTA.OperatorColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_BillingInfoTA_Registration)
        Me.relationFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB", New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoEB.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductBillEB.BillIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB)
        Me.relationFK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD", New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoHD.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductBillHD.BillIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductBillHD_RestaurantPOS_BillingInfoHD)
        Me.relationFK_RestaurantPOS_OrderedProductBillKOT_R_Table = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductBillKOT_R_Table", New Global.System.Data.DataColumn() {Me.tableR_Table.TableNoColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductBillKOT.TableNoColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductBillKOT_R_Table)
        Me.relationFK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT", New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoKOT.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductBillKOT.BillIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductBillKOT_TempRestaurantPOS_OrderInfoKOT)
        Me.relationFK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA", New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_BillingInfoTA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductBillTA.BillIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductBillTA_RestaurantPOS_BillingInfoTA)
        Me.relationFK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT", New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderInfoKOT.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderedProductKOT.TicketIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderedProductKOT_RestaurantPOS_OrderInfoKOT)
        Me.relationFK_RestaurantPOS_OrderInfoKOT_R_Table = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderInfoKOT_R_Table", New Global.System.Data.DataColumn() {Me.tableR_Table.TableNoColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderInfoKOT.TableNoColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderInfoKOT_R_Table)
        Me.relationFK_RestaurantPOS_OrderInfoKOT_Registration = New Global.System.Data.DataRelation("FK_RestaurantPOS_OrderInfoKOT_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableRestaurantPOS_OrderInfoKOT.OperatorColumn}, false)
        Me.Relations.Add(Me.relationFK_RestaurantPOS_OrderInfoKOT_Registration)
        Me.relationFK_Stock_Store_Join_Dish = New Global.System.Data.DataRelation("FK_Stock_Store_Join_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableStock_Store_Join.DishColumn}, false)
        Me.Relations.Add(Me.relationFK_Stock_Store_Join_Dish)
        Me.relationFK_Stock_Store_Join_Stock_Store = New Global.System.Data.DataRelation("FK_Stock_Store_Join_Stock_Store", New Global.System.Data.DataColumn() {Me.tableStock_Store.St_IDColumn}, New Global.System.Data.DataColumn() {Me.tableStock_Store_Join.StockIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Stock_Store_Join_Stock_Store)
        Me.relationFK_StockTransfer_Kitchen = New Global.System.Data.DataRelation("FK_StockTransfer_Kitchen", New Global.System.Data.DataColumn() {Me.tableKitchen.KitchennameColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer.KitchenColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Kitchen)
        Me.relationFK_StockTransfer_Join_StockTransfer = New Global.System.Data.DataRelation("FK_StockTransfer_Join_StockTransfer", New Global.System.Data.DataColumn() {Me.tableStockTransfer.ST_IDColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.StockTransferIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Join_StockTransfer)
        Me.relationFK_StockTransfer_Product = New Global.System.Data.DataRelation("FK_StockTransfer_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Product)
        Me.relationFK_StockTransfer_Warehouse = New Global.System.Data.DataRelation("FK_StockTransfer_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Warehouse)
        Me.relationFK_Temp_Stock_Product = New Global.System.Data.DataRelation("FK_Temp_Stock_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_Product)
        Me.relationFK_Temp_Stock_Warehouse = New Global.System.Data.DataRelation("FK_Temp_Stock_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_Warehouse)
        Me.relationFK_Temp_Stock_RM_Product = New Global.System.Data.DataRelation("FK_Temp_Stock_RM_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock_RM.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_RM_Product)
        Me.relationFK_TempStock_Store_Dish = New Global.System.Data.DataRelation("FK_TempStock_Store_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock_Store.DishColumn}, false)
        Me.Relations.Add(Me.relationFK_TempStock_Store_Dish)
        Me.relationFK_Voucher_OtherDetails_Expense = New Global.System.Data.DataRelation("FK_Voucher_OtherDetails_Expense", New Global.System.Data.DataColumn() {Me.tableExpense.ExpenseNameColumn}, New Global.System.Data.DataColumn() {Me.tableVoucher_OtherDetails.ParticularsColumn}, false)
        Me.Relations.Add(Me.relationFK_Voucher_OtherDetails_Expense)
        Me.relationFK_Voucher_OtherDetails_Voucher = New Global.System.Data.DataRelation("FK_Voucher_OtherDetails_Voucher", New Global.System.Data.DataColumn() {Me.tableVoucher.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVoucher_OtherDetails.VoucherIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Voucher_OtherDetails_Voucher)
        Me.relationFK_Warehouse_WarehouseType = New Global.System.Data.DataRelation("FK_Warehouse_WarehouseType", New Global.System.Data.DataColumn() {Me.tableWarehouseType.TypeColumn}, New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_Warehouse_WarehouseType)
        Me.relationFK_WorkPeriodEnd_WorkPeriodStart = New Global.System.Data.DataRelation("FK_WorkPeriodEnd_WorkPeriodStart", New Global.System.Data.DataColumn() {Me.tableWorkPeriodStart.IDColumn}, New Global.System.Data.DataColumn() {Me.tableWorkPeriodEnd.IdColumn}, false)
        Me.Relations.Add(Me.relationFK_WorkPeriodEnd_WorkPeriodStart)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ActivationRowChangeEventHandler(ByVal sender As Object, ByVal e As ActivationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As CategoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CreditCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CreditCustomerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CreditCustomerLedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As CreditCustomerLedgerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CreditCustomerPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As CreditCustomerPaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As CurrencyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DishRowChangeEventHandler(ByVal sender As Object, ByVal e As DishRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmailSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As EmailSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ExpenseTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ExpenseTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub GridGroupingRowChangeEventHandler(ByVal sender As Object, ByVal e As GridGroupingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub HDCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As HDCustomerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub HotelRowChangeEventHandler(ByVal sender As Object, ByVal e As HotelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub KitchenRowChangeEventHandler(ByVal sender As Object, ByVal e As KitchenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LedgerBookRowChangeEventHandler(ByVal sender As Object, ByVal e As LedgerBookRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LogsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LoyaltyMemberRowChangeEventHandler(ByVal sender As Object, ByVal e As LoyaltyMemberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LoyaltyMemberLedgerBookRowChangeEventHandler(ByVal sender As Object, ByVal e As LoyaltyMemberLedgerBookRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LoyaltySettingRowChangeEventHandler(ByVal sender As Object, ByVal e As LoyaltySettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub MemberRowChangeEventHandler(ByVal sender As Object, ByVal e As MemberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub MemberLedgerRowChangeEventHandler(ByVal sender As Object, ByVal e As MemberLedgerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub NotesMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As NotesMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OtherSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As OtherSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaSizeRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaSizeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaToppingRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaToppingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosGroupingRowChangeEventHandler(ByVal sender As Object, ByVal e As PosGroupingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosGrouping1RowChangeEventHandler(ByVal sender As Object, ByVal e As PosGrouping1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosPrinterSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As PosPrinterSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Product_OpeningStockRowChangeEventHandler(ByVal sender As Object, ByVal e As Product_OpeningStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Purchase_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub R_TableRowChangeEventHandler(ByVal sender As Object, ByVal e As R_TableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RecipeRowChangeEventHandler(ByVal sender As Object, ByVal e As RecipeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Recipe_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As Recipe_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RegistrationRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistrationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_BillingInfoEBRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_BillingInfoEBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_BillingInfoHDRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_BillingInfoHDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_BillingInfoKOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_BillingInfoKOTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_BillingInfoTARowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_BillingInfoTARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderedProductBillEBRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderedProductBillEBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderedProductBillHDRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderedProductBillHDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderedProductBillKOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderedProductBillKOTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderedProductBillTARowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderedProductBillTARowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderedProductKOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderedProductKOTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RestaurantPOS_OrderInfoKOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderInfoKOTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SMSSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Stock_StoreRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_StoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Stock_Store_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_Store_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockTransferRowChangeEventHandler(ByVal sender As Object, ByVal e As StockTransferRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockTransfer_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As StockTransfer_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplierRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SupplierLedgerBookRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplierLedgerBookRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub tblOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_Stock_RMRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_Stock_RMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_Stock_StoreRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_Stock_StoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub VoucherRowChangeEventHandler(ByVal sender As Object, ByVal e As VoucherRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Voucher_OtherDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Voucher_OtherDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub WalletRowChangeEventHandler(ByVal sender As Object, ByVal e As WalletRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub WarehouseRowChangeEventHandler(ByVal sender As Object, ByVal e As WarehouseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub WarehouseTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As WarehouseTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub WorkPeriodEndRowChangeEventHandler(ByVal sender As Object, ByVal e As WorkPeriodEndRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub WorkPeriodStartRowChangeEventHandler(ByVal sender As Object, ByVal e As WorkPeriodStartRowChangeEvent)
    
    Partial Public Class ActivationDataTable
        Inherits Global.System.Data.TypedTableBase(Of ActivationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Activation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HardwareIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHardwareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActivationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivationID
            End Get
        End Property
        
    End Class
    
    Partial Public Class ExpenseTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExpenseTypeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ExpenseType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ExpenseTypeRowChanging As ExpenseTypeRowChangeEventHandler
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeeRegistrationDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeRegistrationRow)
        
        Private columnEmpId As Global.System.Data.DataColumn
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnEmployeeName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnContactNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnDateOfJoining As Global.System.Data.DataColumn
        
        Private columnPhoto As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeeRegistration"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmpIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateOfJoiningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfJoining
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmpId = MyBase.Columns("EmpId")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnDateOfJoining = MyBase.Columns("DateOfJoining")
            Me.columnPhoto = MyBase.Columns("Photo")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmpId = New Global.System.Data.DataColumn("EmpId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpId)
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnContactNo = New Global.System.Data.DataColumn("ContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNo)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnDateOfJoining = New Global.System.Data.DataColumn("DateOfJoining", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfJoining)
            Me.columnPhoto = New Global.System.Data.DataColumn("Photo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoto)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmpId}, true))
            Me.columnEmpId.AllowDBNull = false
            Me.columnEmpId.Unique = true
            Me.columnEmployeeID.AllowDBNull = false
            Me.columnEmployeeName.AllowDBNull = false
            Me.columnAddress.AllowDBNull = false
            Me.columnCity.AllowDBNull = false
            Me.columnContactNo.AllowDBNull = false
            Me.columnEmail.AllowDBNull = false
            Me.columnDateOfJoining.AllowDBNull = false
            Me.columnPhoto.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeeRegistrationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeeRegistrationRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ExpenseDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExpenseRow)
        
        Private columnExpenseName As Global.System.Data.DataColumn
        
        Private columnExpenseType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Expense"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpenseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpenseTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnExpenseName = MyBase.Columns("ExpenseName")
            Me.columnExpenseType = MyBase.Columns("ExpenseType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnExpenseName = New Global.System.Data.DataColumn("ExpenseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseName)
            Me.columnExpenseType = New Global.System.Data.DataColumn("ExpenseType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnExpenseName}, true))
            Me.columnExpenseName.AllowDBNull = false
            Me.columnExpenseName.Unique = true
            Me.columnExpenseType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExpenseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExpenseRow)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Temp_Stock_RMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Temp_Stock_RMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Temp_Stock_RMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Temp_Stock_RMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Temp_Stock_StoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Temp_Stock_StoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Temp_Stock_StoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Temp_Stock_StoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class VoucherRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoucherRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As VoucherRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As VoucherRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Voucher_OtherDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Voucher_OtherDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Voucher_OtherDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Voucher_OtherDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class WalletRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WalletRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As WalletRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As WalletRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class WarehouseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WarehouseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As WarehouseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As WarehouseRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class WarehouseTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WarehouseTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As WarehouseTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As WarehouseTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class WorkPeriodEndRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WorkPeriodEndRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As WorkPeriodEndRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As WorkPeriodEndRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class WorkPeriodStartRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WorkPeriodStartRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As WorkPeriodStartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As WorkPeriodStartRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
