Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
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
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("BankAccountLedger")) Is Nothing) Then
                MyBase.Tables.Add(New BankAccountLedgerDataTable(ds.Tables("BankAccountLedger")))
            End If
            If (Not (ds.Tables("BankAccountRegistration")) Is Nothing) Then
                MyBase.Tables.Add(New BankAccountRegistrationDataTable(ds.Tables("BankAccountRegistration")))
            End If
            If (Not (ds.Tables("BankBranch")) Is Nothing) Then
                MyBase.Tables.Add(New BankBranchDataTable(ds.Tables("BankBranch")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("ClockIN")) Is Nothing) Then
                MyBase.Tables.Add(New ClockINDataTable(ds.Tables("ClockIN")))
            End If
            If (Not (ds.Tables("ClockOUT")) Is Nothing) Then
                MyBase.Tables.Add(New ClockOUTDataTable(ds.Tables("ClockOUT")))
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
            If (Not (ds.Tables("DeletedInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedInvoicesDataTable(ds.Tables("DeletedInvoices")))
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
            If (Not (ds.Tables("Feedback")) Is Nothing) Then
                MyBase.Tables.Add(New FeedbackDataTable(ds.Tables("Feedback")))
            End If
            If (Not (ds.Tables("FundDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New FundDepositDataTable(ds.Tables("FundDeposit")))
            End If
            If (Not (ds.Tables("FundTransfer")) Is Nothing) Then
                MyBase.Tables.Add(New FundTransferDataTable(ds.Tables("FundTransfer")))
            End If
            If (Not (ds.Tables("GiftCard")) Is Nothing) Then
                MyBase.Tables.Add(New GiftCardDataTable(ds.Tables("GiftCard")))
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
            If (Not (ds.Tables("Journal")) Is Nothing) Then
                MyBase.Tables.Add(New JournalDataTable(ds.Tables("Journal")))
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
            If (Not (ds.Tables("Modifiers")) Is Nothing) Then
                MyBase.Tables.Add(New ModifiersDataTable(ds.Tables("Modifiers")))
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
            If (Not (ds.Tables("Payment_Withdraw")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_WithdrawDataTable(ds.Tables("Payment_Withdraw")))
            End If
            If (Not (ds.Tables("PizzaMaster")) Is Nothing) Then
                MyBase.Tables.Add(New PizzaMasterDataTable(ds.Tables("PizzaMaster")))
            End If
            If (Not (ds.Tables("PizzaModifier")) Is Nothing) Then
                MyBase.Tables.Add(New PizzaModifierDataTable(ds.Tables("PizzaModifier")))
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
            If (Not (ds.Tables("PurchaseOrder")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrderDataTable(ds.Tables("PurchaseOrder")))
            End If
            If (Not (ds.Tables("PurchaseOrder_Join")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseOrder_JoinDataTable(ds.Tables("PurchaseOrder_Join")))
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
            If (Not (ds.Tables("RM_Used")) Is Nothing) Then
                MyBase.Tables.Add(New RM_UsedDataTable(ds.Tables("RM_Used")))
            End If
            If (Not (ds.Tables("RM_Used_Join")) Is Nothing) Then
                MyBase.Tables.Add(New RM_Used_JoinDataTable(ds.Tables("RM_Used_Join")))
            End If
            If (Not (ds.Tables("RMCategory")) Is Nothing) Then
                MyBase.Tables.Add(New RMCategoryDataTable(ds.Tables("RMCategory")))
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
            If (Not (ds.Tables("StockAdjustment_Store")) Is Nothing) Then
                MyBase.Tables.Add(New StockAdjustment_StoreDataTable(ds.Tables("StockAdjustment_Store")))
            End If
            If (Not (ds.Tables("StockAdjustment_Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New StockAdjustment_WarehouseDataTable(ds.Tables("StockAdjustment_Warehouse")))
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
            If (Not (ds.Tables("TableLayout")) Is Nothing) Then
                MyBase.Tables.Add(New TableLayoutDataTable(ds.Tables("TableLayout")))
            End If
            If (Not (ds.Tables("TableMapping")) Is Nothing) Then
                MyBase.Tables.Add(New TableMappingDataTable(ds.Tables("TableMapping")))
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
            If (Not (ds.Tables("UnitMaster")) Is Nothing) Then
                MyBase.Tables.Add(New UnitMasterDataTable(ds.Tables("UnitMaster")))
            End If
            If (Not (ds.Tables("UserRights")) Is Nothing) Then
                MyBase.Tables.Add(New UserRightsDataTable(ds.Tables("UserRights")))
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Activation() As ActivationDataTable
        Get
            Return Me.tableActivation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bank() As BankDataTable
        Get
            Return Me.tableBank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankAccountLedger() As BankAccountLedgerDataTable
        Get
            Return Me.tableBankAccountLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankAccountRegistration() As BankAccountRegistrationDataTable
        Get
            Return Me.tableBankAccountRegistration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankBranch() As BankBranchDataTable
        Get
            Return Me.tableBankBranch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClockIN() As ClockINDataTable
        Get
            Return Me.tableClockIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClockOUT() As ClockOUTDataTable
        Get
            Return Me.tableClockOUT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditCustomer() As CreditCustomerDataTable
        Get
            Return Me.tableCreditCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditCustomerLedger() As CreditCustomerLedgerDataTable
        Get
            Return Me.tableCreditCustomerLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditCustomerPayment() As CreditCustomerPaymentDataTable
        Get
            Return Me.tableCreditCustomerPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Currency() As CurrencyDataTable
        Get
            Return Me.tableCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeletedInvoices() As DeletedInvoicesDataTable
        Get
            Return Me.tableDeletedInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dish() As DishDataTable
        Get
            Return Me.tableDish
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmailSetting() As EmailSettingDataTable
        Get
            Return Me.tableEmailSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmployeeRegistration() As EmployeeRegistrationDataTable
        Get
            Return Me.tableEmployeeRegistration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Expense() As ExpenseDataTable
        Get
            Return Me.tableExpense
        End Get
    End Property
    
End Class
