'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RPOS_DBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableActivation As ActivationDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableCreditCustomer As CreditCustomerDataTable
    
    Private tableCreditCustomerLedger As CreditCustomerLedgerDataTable
    
    Private tableCreditCustomerPayment As CreditCustomerPaymentDataTable
    
    Private tableCurrency As CurrencyDataTable
    
    Private tableDish As DishDataTable
    
    Private tableEmailSetting As EmailSettingDataTable
    
    Private tableEmployeeRegistration As EmployeeRegistrationDataTable
    
    Private tableExpense As ExpenseDataTable
    
    Private tableExpenseType As ExpenseTypeDataTable
    
    Private tableGridGrouping As GridGroupingDataTable
    
    Private tableHDCustomer As HDCustomerDataTable
    
    Private tableHotel As HotelDataTable
    
    Private tableKitchen As KitchenDataTable
    
    Private tableLedgerBook As LedgerBookDataTable
    
    Private tableLogs As LogsDataTable
    
    Private tableLoyaltyMember As LoyaltyMemberDataTable
    
    Private tableLoyaltyMemberLedgerBook As LoyaltyMemberLedgerBookDataTable
    
    Private tableLoyaltySetting As LoyaltySettingDataTable
    
    Private tableMember As MemberDataTable
    
    Private tableMemberLedger As MemberLedgerDataTable
    
    Private tableNotesMaster As NotesMasterDataTable
    
    Private tableOtherSetting As OtherSettingDataTable
    
    Private tablePayment As PaymentDataTable
    
    Private tablePizzaMaster As PizzaMasterDataTable
    
    Private tablePizzaSize As PizzaSizeDataTable
    
    Private tablePizzaTopping As PizzaToppingDataTable
    
    Private tablePosGrouping As PosGroupingDataTable
    
    Private tablePosGrouping1 As PosGrouping1DataTable
    
    Private tablePosPrinterSetting As PosPrinterSettingDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableProduct_OpeningStock As Product_OpeningStockDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tablePurchase_Join As Purchase_JoinDataTable
    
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
    
    Private tableSMSSetting As SMSSettingDataTable
    
    Private tableStock_Store As Stock_StoreDataTable
    
    Private tableStock_Store_Join As Stock_Store_JoinDataTable
    
    Private tableStockTransfer As StockTransferDataTable
    
    Private tableStockTransfer_Join As StockTransfer_JoinDataTable
    
    Private tableSupplier As SupplierDataTable
    
    Private tableSupplierLedgerBook As SupplierLedgerBookDataTable
    
    Private tabletblOrder As tblOrderDataTable
    
    Private tableTemp_Stock As Temp_StockDataTable
    
    Private tableTemp_Stock_RM As Temp_Stock_RMDataTable
    
    Private tableTemp_Stock_Store As Temp_Stock_StoreDataTable
    
    Private tableVoucher As VoucherDataTable
    
    Private tableVoucher_OtherDetails As Voucher_OtherDetailsDataTable
    
    Private tableWallet As WalletDataTable
    
    Private tableWarehouse As WarehouseDataTable
    
    Private tableWarehouseType As WarehouseTypeDataTable
    
    Private tableWorkPeriodEnd As WorkPeriodEndDataTable
    
    Private tableWorkPeriodStart As WorkPeriodStartDataTable
    
    Private relationFK_Category_Kitchen As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerLedger_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_CreditCustomerPayment_CreditCustomer As Global.System.Data.DataRelation
    
    Private relationFK_Dish_Category As Global.System.Data.DataRelation
    
    Private relationFK_Expense_ExpenseType As Global.System.Data.DataRelation
    
    Private relationFK_Logs_Registration As Global.System.Data.DataRelation
    
    Private relationFK_LoyaltyMemberLedgerBook_LoyaltyMember As Global.System.Data.DataRelation
    
    Private relationFK_MemberLedger_Member As Global.System.Data.DataRelation
    
    Private relationFK_Payment_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_PizzaMaster_PizzaSize As Global.System.Data.DataRelation
    
    Private relationFK_PizzaTopping_PizzaSize As Global.System.Data.DataRelation
    
    Private relationFK_Product_OpeningStock_Product1 As Global.System.Data.DataRelation
    
    Private relationFK_Product_OpeningStock_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Supplier As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Product As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Purchase As Global.System.Data.DataRelation
    
    Private relationFK_Purchase_Join_Warehouse As Global.System.Data.DataRelation
    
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
    
    Private relationFK_Stock_Store_Join_Dish As Global.System.Data.DataRelation
    
    Private relationFK_Stock_Store_Join_Stock_Store As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Kitchen As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Join_StockTransfer As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Product As Global.System.Data.DataRelation
    
    Private relationFK_StockTransfer_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Product As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_Warehouse As Global.System.Data.DataRelation
    
    Private relationFK_Temp_Stock_RM_Product As Global.System.Data.DataRelation
    
    Private relationFK_TempStock_Store_Dish As Global.System.Data.DataRelation
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Activation")) Is Nothing) Then
                MyBase.Tables.Add(New ActivationDataTable(ds.Tables("Activation")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("CreditCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerDataTable(ds.Tables("CreditCustomer")))
            End If
            If (Not (ds.Tables("CreditCustomerLedger")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerLedgerDataTable(ds.Tables("CreditCustomerLedger")))
            End If
            If (Not (ds.Tables("CreditCustomerPayment")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCustomerPaymentDataTable(ds.Tables("CreditCustomerPayment")))
            End If
            If (Not (ds.Tables("Currency")) Is Nothing) Then
                MyBase.Tables.Add(New CurrencyDataTable(ds.Tables("Currency")))
            End If
            If (Not (ds.Tables("Dish")) Is Nothing) Then
                MyBase.Tables.Add(New DishDataTable(ds.Tables("Dish")))
            End If
            If (Not (ds.Tables("EmailSetting")) Is Nothing) Then
                MyBase.Tables.Add(New EmailSettingDataTable(ds.Tables("EmailSetting")))
            End If
            If (Not (ds.Tables("EmployeeRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeRegistrationDataTable(ds.Tables("EmployeeRegistration")))
            End If
            If (Not (ds.Tables("Expense")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseDataTable(ds.Tables("Expense")))
            End If
            If (Not (ds.Tables("ExpenseType")) Is Nothing) Then
                MyBase.Tables.Add(New ExpenseTypeDataTable(ds.Tables("ExpenseType")))
            End If
            If (Not (ds.Tables("GridGrouping")) Is Nothing) Then
                MyBase.Tables.Add(New GridGroupingDataTable(ds.Tables("GridGrouping")))
            End If
            If (Not (ds.Tables("HDCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New HDCustomerDataTable(ds.Tables("HDCustomer")))
            End If
            If (Not (ds.Tables("Hotel")) Is Nothing) Then
                MyBase.Tables.Add(New HotelDataTable(ds.Tables("Hotel")))
            End If
            If (Not (ds.Tables("Kitchen")) Is Nothing) Then
                MyBase.Tables.Add(New KitchenDataTable(ds.Tables("Kitchen")))
            End If
            If (Not (ds.Tables("LedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New LedgerBookDataTable(ds.Tables("LedgerBook")))
            End If
            If (Not (ds.Tables("Logs")) Is Nothing) Then
                MyBase.Tables.Add(New LogsDataTable(ds.Tables("Logs")))
            End If
            If (Not (ds.Tables("LoyaltyMember")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltyMemberDataTable(ds.Tables("LoyaltyMember")))
            End If
            If (Not (ds.Tables("LoyaltyMemberLedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltyMemberLedgerBookDataTable(ds.Tables("LoyaltyMemberLedgerBook")))
            End If
            If (Not (ds.Tables("LoyaltySetting")) Is Nothing) Then
                MyBase.Tables.Add(New LoyaltySettingDataTable(ds.Tables("LoyaltySetting")))
            End If
            If (Not (ds.Tables("Member")) Is Nothing) Then
                MyBase.Tables.Add(New MemberDataTable(ds.Tables("Member")))
            End If
            If (Not (ds.Tables("MemberLedger")) Is Nothing) Then
                MyBase.Tables.Add(New MemberLedgerDataTable(ds.Tables("MemberLedger")))
            End If
            If (Not (ds.Tables("NotesMaster")) Is Nothing) Then
                MyBase.Tables.Add(New NotesMasterDataTable(ds.Tables("NotesMaster")))
            End If
            If (Not (ds.Tables("OtherSetting")) Is Nothing) Then
                MyBase.Tables.Add(New OtherSettingDataTable(ds.Tables("OtherSetting")))
            End If
            If (Not (ds.Tables("Payment")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentDataTable(ds.Tables("Payment")))
            End If
            If (Not (ds.Tables("PizzaMaster")) Is Nothing) Then
                MyBase.Tables.Add(New PizzaMasterDataTable(ds.Tables("PizzaMaster")))
            End If
            If (Not (ds.Tables("PizzaSize")) Is Nothing) Then
                MyBase.Tables.Add(New PizzaSizeDataTable(ds.Tables("PizzaSize")))
            End If
            If (Not (ds.Tables("PizzaTopping")) Is Nothing) Then
                MyBase.Tables.Add(New PizzaToppingDataTable(ds.Tables("PizzaTopping")))
            End If
            If (Not (ds.Tables("PosGrouping")) Is Nothing) Then
                MyBase.Tables.Add(New PosGroupingDataTable(ds.Tables("PosGrouping")))
            End If
            If (Not (ds.Tables("PosGrouping1")) Is Nothing) Then
                MyBase.Tables.Add(New PosGrouping1DataTable(ds.Tables("PosGrouping1")))
            End If
            If (Not (ds.Tables("PosPrinterSetting")) Is Nothing) Then
                MyBase.Tables.Add(New PosPrinterSettingDataTable(ds.Tables("PosPrinterSetting")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("Product_OpeningStock")) Is Nothing) Then
                MyBase.Tables.Add(New Product_OpeningStockDataTable(ds.Tables("Product_OpeningStock")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Purchase_Join")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_JoinDataTable(ds.Tables("Purchase_Join")))
            End If
            If (Not (ds.Tables("R_Table")) Is Nothing) Then
                MyBase.Tables.Add(New R_TableDataTable(ds.Tables("R_Table")))
            End If
            If (Not (ds.Tables("Recipe")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeDataTable(ds.Tables("Recipe")))
            End If
            If (Not (ds.Tables("Recipe_Join")) Is Nothing) Then
                MyBase.Tables.Add(New Recipe_JoinDataTable(ds.Tables("Recipe_Join")))
            End If
            If (Not (ds.Tables("Registration")) Is Nothing) Then
                MyBase.Tables.Add(New RegistrationDataTable(ds.Tables("Registration")))
            End If
            If (Not (ds.Tables("RestaurantPOS_BillingInfoEB")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_BillingInfoEBDataTable(ds.Tables("RestaurantPOS_BillingInfoEB")))
            End If
            If (Not (ds.Tables("RestaurantPOS_BillingInfoHD")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_BillingInfoHDDataTable(ds.Tables("RestaurantPOS_BillingInfoHD")))
            End If
            If (Not (ds.Tables("RestaurantPOS_BillingInfoKOT")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_BillingInfoKOTDataTable(ds.Tables("RestaurantPOS_BillingInfoKOT")))
            End If
            If (Not (ds.Tables("RestaurantPOS_BillingInfoTA")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_BillingInfoTADataTable(ds.Tables("RestaurantPOS_BillingInfoTA")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderedProductBillEB")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderedProductBillEBDataTable(ds.Tables("RestaurantPOS_OrderedProductBillEB")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderedProductBillHD")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderedProductBillHDDataTable(ds.Tables("RestaurantPOS_OrderedProductBillHD")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderedProductBillKOT")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderedProductBillKOTDataTable(ds.Tables("RestaurantPOS_OrderedProductBillKOT")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderedProductBillTA")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderedProductBillTADataTable(ds.Tables("RestaurantPOS_OrderedProductBillTA")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderedProductKOT")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderedProductKOTDataTable(ds.Tables("RestaurantPOS_OrderedProductKOT")))
            End If
            If (Not (ds.Tables("RestaurantPOS_OrderInfoKOT")) Is Nothing) Then
                MyBase.Tables.Add(New RestaurantPOS_OrderInfoKOTDataTable(ds.Tables("RestaurantPOS_OrderInfoKOT")))
            End If
            If (Not (ds.Tables("SMSSetting")) Is Nothing) Then
                MyBase.Tables.Add(New SMSSettingDataTable(ds.Tables("SMSSetting")))
            End If
            If (Not (ds.Tables("Stock_Store")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_StoreDataTable(ds.Tables("Stock_Store")))
            End If
            If (Not (ds.Tables("Stock_Store_Join")) Is Nothing) Then
                MyBase.Tables.Add(New Stock_Store_JoinDataTable(ds.Tables("Stock_Store_Join")))
            End If
            If (Not (ds.Tables("StockTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransferDataTable(ds.Tables("StockTransfer")))
            End If
            If (Not (ds.Tables("StockTransfer_Join")) Is Nothing) Then
                MyBase.Tables.Add(New StockTransfer_JoinDataTable(ds.Tables("StockTransfer_Join")))
            End If
            If (Not (ds.Tables("Supplier")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierDataTable(ds.Tables("Supplier")))
            End If
            If (Not (ds.Tables("SupplierLedgerBook")) Is Nothing) Then
                MyBase.Tables.Add(New SupplierLedgerBookDataTable(ds.Tables("SupplierLedgerBook")))
            End If
            If (Not (ds.Tables("tblOrder")) Is Nothing) Then
                MyBase.Tables.Add(New tblOrderDataTable(ds.Tables("tblOrder")))
            End If
            If (Not (ds.Tables("Temp_Stock")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_StockDataTable(ds.Tables("Temp_Stock")))
            End If
            If (Not (ds.Tables("Temp_Stock_RM")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_Stock_RMDataTable(ds.Tables("Temp_Stock_RM")))
            End If
            If (Not (ds.Tables("Temp_Stock_Store")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_Stock_StoreDataTable(ds.Tables("Temp_Stock_Store")))
            End If
            If (Not (ds.Tables("Voucher")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherDataTable(ds.Tables("Voucher")))
            End If
            If (Not (ds.Tables("Voucher_OtherDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Voucher_OtherDetailsDataTable(ds.Tables("Voucher_OtherDetails")))
            End If
            If (Not (ds.Tables("Wallet")) Is Nothing) Then
                MyBase.Tables.Add(New WalletDataTable(ds.Tables("Wallet")))
            End If
            If (Not (ds.Tables("Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New WarehouseDataTable(ds.Tables("Warehouse")))
            End If
            If (Not (ds.Tables("WarehouseType")) Is Nothing) Then
                MyBase.Tables.Add(New WarehouseTypeDataTable(ds.Tables("WarehouseType")))
            End If
            If (Not (ds.Tables("WorkPeriodEnd")) Is Nothing) Then
                MyBase.Tables.Add(New WorkPeriodEndDataTable(ds.Tables("WorkPeriodEnd")))
            End If
            If (Not (ds.Tables("WorkPeriodStart")) Is Nothing) Then
                MyBase.Tables.Add(New WorkPeriodStartDataTable(ds.Tables("WorkPeriodStart")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property Activation() As ActivationDataTable
        Get
            Return Me.tableActivation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property CreditCustomer() As CreditCustomerDataTable
        Get
            Return Me.tableCreditCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property CreditCustomerLedger() As CreditCustomerLedgerDataTable
        Get
            Return Me.tableCreditCustomerLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property CreditCustomerPayment() As CreditCustomerPaymentDataTable
        Get
            Return Me.tableCreditCustomerPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property Currency() As CurrencyDataTable
        Get
            Return Me.tableCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.[Content])>  _
    Public ReadOnly Property Dish() As DishDataTable
        Get
            Return Me.tableDish
        End Get
    End Property
    
End Class
