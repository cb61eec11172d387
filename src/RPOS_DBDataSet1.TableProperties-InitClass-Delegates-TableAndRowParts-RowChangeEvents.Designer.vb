Option Strict Off
Option Explicit On

Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExpenseType() As ExpenseTypeDataTable
        Get
            Return Me.tableExpenseType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Feedback() As FeedbackDataTable
        Get
            Return Me.tableFeedback
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FundDeposit() As FundDepositDataTable
        Get
            Return Me.tableFundDeposit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FundTransfer() As FundTransferDataTable
        Get
            Return Me.tableFundTransfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GiftCard() As GiftCardDataTable
        Get
            Return Me.tableGiftCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GridGrouping() As GridGroupingDataTable
        Get
            Return Me.tableGridGrouping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HDCustomer() As HDCustomerDataTable
        Get
            Return Me.tableHDCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hotel() As HotelDataTable
        Get
            Return Me.tableHotel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Journal() As JournalDataTable
        Get
            Return Me.tableJournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kitchen() As KitchenDataTable
        Get
            Return Me.tableKitchen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LedgerBook() As LedgerBookDataTable
        Get
            Return Me.tableLedgerBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Logs() As LogsDataTable
        Get
            Return Me.tableLogs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoyaltyMember() As LoyaltyMemberDataTable
        Get
            Return Me.tableLoyaltyMember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoyaltyMemberLedgerBook() As LoyaltyMemberLedgerBookDataTable
        Get
            Return Me.tableLoyaltyMemberLedgerBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoyaltySetting() As LoyaltySettingDataTable
        Get
            Return Me.tableLoyaltySetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Member() As MemberDataTable
        Get
            Return Me.tableMember
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MemberLedger() As MemberLedgerDataTable
        Get
            Return Me.tableMemberLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modifiers() As ModifiersDataTable
        Get
            Return Me.tableModifiers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NotesMaster() As NotesMasterDataTable
        Get
            Return Me.tableNotesMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtherSetting() As OtherSettingDataTable
        Get
            Return Me.tableOtherSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payment() As PaymentDataTable
        Get
            Return Me.tablePayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payment_Withdraw() As Payment_WithdrawDataTable
        Get
            Return Me.tablePayment_Withdraw
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PizzaMaster() As PizzaMasterDataTable
        Get
            Return Me.tablePizzaMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PizzaModifier() As PizzaModifierDataTable
        Get
            Return Me.tablePizzaModifier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PizzaSize() As PizzaSizeDataTable
        Get
            Return Me.tablePizzaSize
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PizzaTopping() As PizzaToppingDataTable
        Get
            Return Me.tablePizzaTopping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosGrouping() As PosGroupingDataTable
        Get
            Return Me.tablePosGrouping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosGrouping1() As PosGrouping1DataTable
        Get
            Return Me.tablePosGrouping1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PosPrinterSetting() As PosPrinterSettingDataTable
        Get
            Return Me.tablePosPrinterSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product() As ProductDataTable
        Get
            Return Me.tableProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_OpeningStock() As Product_OpeningStockDataTable
        Get
            Return Me.tableProduct_OpeningStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Join() As Purchase_JoinDataTable
        Get
            Return Me.tablePurchase_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseOrder() As PurchaseOrderDataTable
        Get
            Return Me.tablePurchaseOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PurchaseOrder_Join() As PurchaseOrder_JoinDataTable
        Get
            Return Me.tablePurchaseOrder_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R_Table() As R_TableDataTable
        Get
            Return Me.tableR_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recipe() As RecipeDataTable
        Get
            Return Me.tableRecipe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recipe_Join() As Recipe_JoinDataTable
        Get
            Return Me.tableRecipe_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Registration() As RegistrationDataTable
        Get
            Return Me.tableRegistration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_BillingInfoEB() As RestaurantPOS_BillingInfoEBDataTable
        Get
            Return Me.tableRestaurantPOS_BillingInfoEB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_BillingInfoHD() As RestaurantPOS_BillingInfoHDDataTable
        Get
            Return Me.tableRestaurantPOS_BillingInfoHD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_BillingInfoKOT() As RestaurantPOS_BillingInfoKOTDataTable
        Get
            Return Me.tableRestaurantPOS_BillingInfoKOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_BillingInfoTA() As RestaurantPOS_BillingInfoTADataTable
        Get
            Return Me.tableRestaurantPOS_BillingInfoTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderedProductBillEB() As RestaurantPOS_OrderedProductBillEBDataTable
        Get
            Return Me.tableRestaurantPOS_OrderedProductBillEB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderedProductBillHD() As RestaurantPOS_OrderedProductBillHDDataTable
        Get
            Return Me.tableRestaurantPOS_OrderedProductBillHD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderedProductBillKOT() As RestaurantPOS_OrderedProductBillKOTDataTable
        Get
            Return Me.tableRestaurantPOS_OrderedProductBillKOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderedProductBillTA() As RestaurantPOS_OrderedProductBillTADataTable
        Get
            Return Me.tableRestaurantPOS_OrderedProductBillTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderedProductKOT() As RestaurantPOS_OrderedProductKOTDataTable
        Get
            Return Me.tableRestaurantPOS_OrderedProductKOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RestaurantPOS_OrderInfoKOT() As RestaurantPOS_OrderInfoKOTDataTable
        Get
            Return Me.tableRestaurantPOS_OrderInfoKOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RM_Used() As RM_UsedDataTable
        Get
            Return Me.tableRM_Used
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RM_Used_Join() As RM_Used_JoinDataTable
        Get
            Return Me.tableRM_Used_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RMCategory() As RMCategoryDataTable
        Get
            Return Me.tableRMCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMSSetting() As SMSSettingDataTable
        Get
            Return Me.tableSMSSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_Store() As Stock_StoreDataTable
        Get
            Return Me.tableStock_Store
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_Store_Join() As Stock_Store_JoinDataTable
        Get
            Return Me.tableStock_Store_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockAdjustment_Store() As StockAdjustment_StoreDataTable
        Get
            Return Me.tableStockAdjustment_Store
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockAdjustment_Warehouse() As StockAdjustment_WarehouseDataTable
        Get
            Return Me.tableStockAdjustment_Warehouse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockTransfer() As StockTransferDataTable
        Get
            Return Me.tableStockTransfer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockTransfer_Join() As StockTransfer_JoinDataTable
        Get
            Return Me.tableStockTransfer_Join
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Supplier() As SupplierDataTable
        Get
            Return Me.tableSupplier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SupplierLedgerBook() As SupplierLedgerBookDataTable
        Get
            Return Me.tableSupplierLedgerBook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TableLayout() As TableLayoutDataTable
        Get
            Return Me.tableTableLayout
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TableMapping() As TableMappingDataTable
        Get
            Return Me.tableTableMapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOrder() As tblOrderDataTable
        Get
            Return Me.tabletblOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Stock() As Temp_StockDataTable
        Get
            Return Me.tableTemp_Stock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Stock_RM() As Temp_Stock_RMDataTable
        Get
            Return Me.tableTemp_Stock_RM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Stock_Store() As Temp_Stock_StoreDataTable
        Get
            Return Me.tableTemp_Stock_Store
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitMaster() As UnitMasterDataTable
        Get
            Return Me.tableUnitMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserRights() As UserRightsDataTable
        Get
            Return Me.tableUserRights
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Voucher() As VoucherDataTable
        Get
            Return Me.tableVoucher
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Voucher_OtherDetails() As Voucher_OtherDetailsDataTable
        Get
            Return Me.tableVoucher_OtherDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Wallet() As WalletDataTable
        Get
            Return Me.tableWallet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Warehouse() As WarehouseDataTable
        Get
            Return Me.tableWarehouse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WarehouseType() As WarehouseTypeDataTable
        Get
            Return Me.tableWarehouseType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkPeriodEnd() As WorkPeriodEndDataTable
        Get
            Return Me.tableWorkPeriodEnd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WorkPeriodStart() As WorkPeriodStartDataTable
        Get
            Return Me.tableWorkPeriodStart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "RPOS_DBDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RPOS_DBDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableActivation = New ActivationDataTable()
        MyBase.Tables.Add(Me.tableActivation)
        Me.tableBank = New BankDataTable()
        MyBase.Tables.Add(Me.tableBank)
        Me.tableBankAccountLedger = New BankAccountLedgerDataTable()
        MyBase.Tables.Add(Me.tableBankAccountLedger)
        Me.tableBankAccountRegistration = New BankAccountRegistrationDataTable()
        MyBase.Tables.Add(Me.tableBankAccountRegistration)
        Me.tableBankBranch = New BankBranchDataTable()
        MyBase.Tables.Add(Me.tableBankBranch)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableClockIN = New ClockINDataTable()
        MyBase.Tables.Add(Me.tableClockIN)
        Me.tableClockOUT = New ClockOUTDataTable()
        MyBase.Tables.Add(Me.tableClockOUT)
        Me.tableCreditCustomer = New CreditCustomerDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomer)
        Me.tableCreditCustomerLedger = New CreditCustomerLedgerDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomerLedger)
        Me.tableCreditCustomerPayment = New CreditCustomerPaymentDataTable()
        MyBase.Tables.Add(Me.tableCreditCustomerPayment)
        Me.tableCurrency = New CurrencyDataTable()
        MyBase.Tables.Add(Me.tableCurrency)
        Me.tableDeletedInvoices = New DeletedInvoicesDataTable()
        MyBase.Tables.Add(Me.tableDeletedInvoices)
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
        Me.tableFeedback = New FeedbackDataTable()
        MyBase.Tables.Add(Me.tableFeedback)
        Me.tableFundDeposit = New FundDepositDataTable()
        MyBase.Tables.Add(Me.tableFundDeposit)
        Me.tableFundTransfer = New FundTransferDataTable()
        MyBase.Tables.Add(Me.tableFundTransfer)
        Me.tableGiftCard = New GiftCardDataTable()
        MyBase.Tables.Add(Me.tableGiftCard)
        Me.tableGridGrouping = New GridGroupingDataTable()
        MyBase.Tables.Add(Me.tableGridGrouping)
        Me.tableHDCustomer = New HDCustomerDataTable()
        MyBase.Tables.Add(Me.tableHDCustomer)
        Me.tableHotel = New HotelDataTable()
        MyBase.Tables.Add(Me.tableHotel)
        Me.tableJournal = New JournalDataTable()
        MyBase.Tables.Add(Me.tableJournal)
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
        Me.tableModifiers = New ModifiersDataTable()
        MyBase.Tables.Add(Me.tableModifiers)
        Me.tableNotesMaster = New NotesMasterDataTable()
        MyBase.Tables.Add(Me.tableNotesMaster)
        Me.tableOtherSetting = New OtherSettingDataTable()
        MyBase.Tables.Add(Me.tableOtherSetting)
        Me.tablePayment = New PaymentDataTable()
        MyBase.Tables.Add(Me.tablePayment)
        Me.tablePayment_Withdraw = New Payment_WithdrawDataTable()
        MyBase.Tables.Add(Me.tablePayment_Withdraw)
        Me.tablePizzaMaster = New PizzaMasterDataTable()
        MyBase.Tables.Add(Me.tablePizzaMaster)
        Me.tablePizzaModifier = New PizzaModifierDataTable()
        MyBase.Tables.Add(Me.tablePizzaModifier)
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
        Me.tablePurchaseOrder = New PurchaseOrderDataTable()
        MyBase.Tables.Add(Me.tablePurchaseOrder)
        Me.tablePurchaseOrder_Join = New PurchaseOrder_JoinDataTable()
        MyBase.Tables.Add(Me.tablePurchaseOrder_Join)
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
        Me.tableRM_Used = New RM_UsedDataTable()
        MyBase.Tables.Add(Me.tableRM_Used)
        Me.tableRM_Used_Join = New RM_Used_JoinDataTable()
        MyBase.Tables.Add(Me.tableRM_Used_Join)
        Me.tableRMCategory = New RMCategoryDataTable()
        MyBase.Tables.Add(Me.tableRMCategory)
        Me.tableSMSSetting = New SMSSettingDataTable()
        MyBase.Tables.Add(Me.tableSMSSetting)
        Me.tableStock_Store = New Stock_StoreDataTable()
        MyBase.Tables.Add(Me.tableStock_Store)
        Me.tableStock_Store_Join = New Stock_Store_JoinDataTable()
        MyBase.Tables.Add(Me.tableStock_Store_Join)
        Me.tableStockAdjustment_Store = New StockAdjustment_StoreDataTable()
        MyBase.Tables.Add(Me.tableStockAdjustment_Store)
        Me.tableStockAdjustment_Warehouse = New StockAdjustment_WarehouseDataTable()
        MyBase.Tables.Add(Me.tableStockAdjustment_Warehouse)
        Me.tableStockTransfer = New StockTransferDataTable()
        MyBase.Tables.Add(Me.tableStockTransfer)
        Me.tableStockTransfer_Join = New StockTransfer_JoinDataTable()
        MyBase.Tables.Add(Me.tableStockTransfer_Join)
        Me.tableSupplier = New SupplierDataTable()
        MyBase.Tables.Add(Me.tableSupplier)
        Me.tableSupplierLedgerBook = New SupplierLedgerBookDataTable()
        MyBase.Tables.Add(Me.tableSupplierLedgerBook)
        Me.tableTableLayout = New TableLayoutDataTable()
        MyBase.Tables.Add(Me.tableTableLayout)
        Me.tableTableMapping = New TableMappingDataTable()
        MyBase.Tables.Add(Me.tableTableMapping)
        Me.tabletblOrder = New tblOrderDataTable()
        MyBase.Tables.Add(Me.tabletblOrder)
        Me.tableTemp_Stock = New Temp_StockDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock)
        Me.tableTemp_Stock_RM = New Temp_Stock_RMDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock_RM)
        Me.tableTemp_Stock_Store = New Temp_Stock_StoreDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock_Store)
        Me.tableUnitMaster = New UnitMasterDataTable()
        MyBase.Tables.Add(Me.tableUnitMaster)
        Me.tableUserRights = New UserRightsDataTable()
        MyBase.Tables.Add(Me.tableUserRights)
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
        Me.relationFK_BankAccountLedger_BankAccountRegistration = New Global.System.Data.DataRelation("FK_BankAccountLedger_BankAccountRegistration", New Global.System.Data.DataColumn() {Me.tableBankAccountRegistration.AccountNoColumn}, New Global.System.Data.DataColumn() {Me.tableBankAccountLedger.AccNoColumn}, false)
        Me.Relations.Add(Me.relationFK_BankAccountLedger_BankAccountRegistration)
        Me.relationFK_BankAccountRegistration_BankBranch = New Global.System.Data.DataRelation("FK_BankAccountRegistration_BankBranch", New Global.System.Data.DataColumn() {Me.tableBankBranch.IdColumn}, New Global.System.Data.DataColumn() {Me.tableBankAccountRegistration.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_BankAccountRegistration_BankBranch)
        Me.relationFK_BankBranch_Bank = New Global.System.Data.DataRelation("FK_BankBranch_Bank", New Global.System.Data.DataColumn() {Me.tableBank.BankNameColumn}, New Global.System.Data.DataColumn() {Me.tableBankBranch.BankNameColumn}, false)
        Me.Relations.Add(Me.relationFK_BankBranch_Bank)
        Me.relationFK_Category_Kitchen = New Global.System.Data.DataRelation("FK_Category_Kitchen", New Global.System.Data.DataColumn() {Me.tableKitchen.KitchennameColumn}, New Global.System.Data.DataColumn() {Me.tableCategory.KitchenColumn}, false)
        Me.Relations.Add(Me.relationFK_Category_Kitchen)
        Me.relationFK_ClockIN_Registration = New Global.System.Data.DataRelation("FK_ClockIN_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableClockIN.UserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ClockIN_Registration)
        Me.relationFK_ClockOUT_ClockIN = New Global.System.Data.DataRelation("FK_ClockOUT_ClockIN", New Global.System.Data.DataColumn() {Me.tableClockIN.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClockOUT.ClockInIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ClockOUT_ClockIN)
        Me.relationFK_CreditCustomerLedger_CreditCustomer = New Global.System.Data.DataRelation("FK_CreditCustomerLedger_CreditCustomer", New Global.System.Data.DataColumn() {Me.tableCreditCustomer.CC_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditCustomerLedger.CreditCustomer_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditCustomerLedger_CreditCustomer)
        Me.relationFK_CreditCustomerPayment_CreditCustomer = New Global.System.Data.DataRelation("FK_CreditCustomerPayment_CreditCustomer", New Global.System.Data.DataColumn() {Me.tableCreditCustomer.CC_IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditCustomerPayment.CreditCustomer_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditCustomerPayment_CreditCustomer)
        Me.relationFK_Dish_Category = New Global.System.Data.DataRelation("FK_Dish_Category", New Global.System.Data.DataColumn() {Me.tableCategory.CategoryNameColumn}, New Global.System.Data.DataColumn() {Me.tableDish.CategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_Dish_Category)
        Me.relationFK_Expense_ExpenseType = New Global.System.Data.DataRelation("FK_Expense_ExpenseType", New Global.System.Data.DataColumn() {Me.tableExpenseType.TypeColumn}, New Global.System.Data.DataColumn() {Me.tableExpense.ExpenseTypeColumn}, false)
        Me.Relations.Add(Me.relationFK_Expense_ExpenseType)
        Me.relationFK_FundDeposit_BankAccountRegistration = New Global.System.Data.DataRelation("FK_FundDeposit_BankAccountRegistration", New Global.System.Data.DataColumn() {Me.tableBankAccountRegistration.AccountNoColumn}, New Global.System.Data.DataColumn() {Me.tableFundDeposit.AccNoColumn}, false)
        Me.Relations.Add(Me.relationFK_FundDeposit_BankAccountRegistration)
        Me.relationFK_Logs_Registration = New Global.System.Data.DataRelation("FK_Logs_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableLogs.UserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Logs_Registration)
        Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember = New Global.System.Data.DataRelation("FK_LoyaltyMemberLedgerBook_LoyaltyMember", New Global.System.Data.DataColumn() {Me.tableLoyaltyMember.MemberIDColumn}, New Global.System.Data.DataColumn() {Me.tableLoyaltyMemberLedgerBook.MemberIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LoyaltyMemberLedgerBook_LoyaltyMember)
        Me.relationFK_MemberLedger_Member = New Global.System.Data.DataRelation("FK_MemberLedger_Member", New Global.System.Data.DataColumn() {Me.tableMember.MemberIDColumn}, New Global.System.Data.DataColumn() {Me.tableMemberLedger.MemberIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MemberLedger_Member)
        Me.relationFK_Modifiers_Dish = New Global.System.Data.DataRelation("FK_Modifiers_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableModifiers.ItemColumn}, false)
        Me.Relations.Add(Me.relationFK_Modifiers_Dish)
        Me.relationFK_Payment_Supplier = New Global.System.Data.DataRelation("FK_Payment_Supplier", New Global.System.Data.DataColumn() {Me.tableSupplier.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePayment.SupplierIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Payment_Supplier)
        Me.relationFK_Payment_Withdraw_BankAccountRegistration = New Global.System.Data.DataRelation("FK_Payment_Withdraw_BankAccountRegistration", New Global.System.Data.DataColumn() {Me.tableBankAccountRegistration.AccountNoColumn}, New Global.System.Data.DataColumn() {Me.tablePayment_Withdraw.AccountFromColumn}, false)
        Me.Relations.Add(Me.relationFK_Payment_Withdraw_BankAccountRegistration)
        Me.relationFK_PizzaMaster_PizzaSize = New Global.System.Data.DataRelation("FK_PizzaMaster_PizzaSize", New Global.System.Data.DataColumn() {Me.tablePizzaSize.SizeColumn}, New Global.System.Data.DataColumn() {Me.tablePizzaMaster.PizzaSizeColumn}, false)
        Me.Relations.Add(Me.relationFK_PizzaMaster_PizzaSize)
        Me.relationFK_PizzaModifier_PizzaMaster = New Global.System.Data.DataRelation("FK_PizzaModifier_PizzaMaster", New Global.System.Data.DataColumn() {Me.tablePizzaMaster.Pizza_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePizzaModifier.PizzaIDColumn}, false)
        Me.Relations.Add(Me.relationFK_PizzaModifier_PizzaMaster)
        Me.relationFK_PizzaTopping_PizzaSize = New Global.System.Data.DataRelation("FK_PizzaTopping_PizzaSize", New Global.System.Data.DataColumn() {Me.tablePizzaSize.SizeColumn}, New Global.System.Data.DataColumn() {Me.tablePizzaTopping.PizzaSizeColumn}, false)
        Me.Relations.Add(Me.relationFK_PizzaTopping_PizzaSize)
        Me.relationFK_Product_Product = New Global.System.Data.DataRelation("FK_Product_Product", New Global.System.Data.DataColumn() {Me.tableUnitMaster.UnitColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.UnitColumn}, false)
        Me.Relations.Add(Me.relationFK_Product_Product)
        Me.relationFK_Product_RMCategory = New Global.System.Data.DataRelation("FK_Product_RMCategory", New Global.System.Data.DataColumn() {Me.tableRMCategory.CategoryNameColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.CategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_Product_RMCategory)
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
        Me.relationFK_PurchaseOrder_Supplier = New Global.System.Data.DataRelation("FK_PurchaseOrder_Supplier", New Global.System.Data.DataColumn() {Me.tableSupplier.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchaseOrder.Supplier_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PurchaseOrder_Supplier)
        Me.relationFK_PurchaseOrder_Join_Product = New Global.System.Data.DataRelation("FK_PurchaseOrder_Join_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchaseOrder_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_PurchaseOrder_Join_Product)
        Me.relationFK_PurchaseOrder_Join_PurchaseOrder = New Global.System.Data.DataRelation("FK_PurchaseOrder_Join_PurchaseOrder", New Global.System.Data.DataColumn() {Me.tablePurchaseOrder.PO_IDColumn}, New Global.System.Data.DataColumn() {Me.tablePurchaseOrder_Join.PurchaseOrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_PurchaseOrder_Join_PurchaseOrder)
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
        Me.relationFK_RM_Used_Join_Product = New Global.System.Data.DataRelation("FK_RM_Used_Join_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableRM_Used_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RM_Used_Join_Product)
        Me.relationFK_RM_Used_Join_RM_Used = New Global.System.Data.DataRelation("FK_RM_Used_Join_RM_Used", New Global.System.Data.DataColumn() {Me.tableRM_Used.RM_IDColumn}, New Global.System.Data.DataColumn() {Me.tableRM_Used_Join.RawMaterialIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RM_Used_Join_RM_Used)
        Me.relationFK_Stock_Store_Join_Dish = New Global.System.Data.DataRelation("FK_Stock_Store_Join_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableStock_Store_Join.DishColumn}, false)
        Me.Relations.Add(Me.relationFK_Stock_Store_Join_Dish)
        Me.relationFK_Stock_Store_Join_Stock_Store = New Global.System.Data.DataRelation("FK_Stock_Store_Join_Stock_Store", New Global.System.Data.DataColumn() {Me.tableStock_Store.St_IDColumn}, New Global.System.Data.DataColumn() {Me.tableStock_Store_Join.StockIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Stock_Store_Join_Stock_Store)
        Me.relationFK_StockAdjustment_Kitchen_Product = New Global.System.Data.DataRelation("FK_StockAdjustment_Kitchen_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableStockAdjustment_Store.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockAdjustment_Kitchen_Product)
        Me.relationFK_StockAdjustment_Warehouse_Product = New Global.System.Data.DataRelation("FK_StockAdjustment_Warehouse_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableStockAdjustment_Warehouse.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockAdjustment_Warehouse_Product)
        Me.relationFK_StockAdjustment_Warehouse_Warehouse = New Global.System.Data.DataRelation("FK_StockAdjustment_Warehouse_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableStockAdjustment_Warehouse.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_StockAdjustment_Warehouse_Warehouse)
        Me.relationFK_StockTransfer_Kitchen = New Global.System.Data.DataRelation("FK_StockTransfer_Kitchen", New Global.System.Data.DataColumn() {Me.tableKitchen.KitchennameColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer.KitchenColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Kitchen)
        Me.relationFK_StockTransfer_Join_StockTransfer = New Global.System.Data.DataRelation("FK_StockTransfer_Join_StockTransfer", New Global.System.Data.DataColumn() {Me.tableStockTransfer.ST_IDColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.StockTransferIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Join_StockTransfer)
        Me.relationFK_StockTransfer_Product = New Global.System.Data.DataRelation("FK_StockTransfer_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Product)
        Me.relationFK_StockTransfer_Warehouse = New Global.System.Data.DataRelation("FK_StockTransfer_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableStockTransfer_Join.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_StockTransfer_Warehouse)
        Me.relationFK_TableLayout_R_Table = New Global.System.Data.DataRelation("FK_TableLayout_R_Table", New Global.System.Data.DataColumn() {Me.tableR_Table.TableNoColumn}, New Global.System.Data.DataColumn() {Me.tableTableLayout.TableNoColumn}, false)
        Me.Relations.Add(Me.relationFK_TableLayout_R_Table)
        Me.relationFK_TableMapping_R_Table = New Global.System.Data.DataRelation("FK_TableMapping_R_Table", New Global.System.Data.DataColumn() {Me.tableR_Table.TableNoColumn}, New Global.System.Data.DataColumn() {Me.tableTableMapping.TableNoColumn}, false)
        Me.Relations.Add(Me.relationFK_TableMapping_R_Table)
        Me.relationFK_TableMapping_Registration = New Global.System.Data.DataRelation("FK_TableMapping_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableTableMapping.UserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TableMapping_Registration)
        Me.relationFK_Temp_Stock_Product = New Global.System.Data.DataRelation("FK_Temp_Stock_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_Product)
        Me.relationFK_Temp_Stock_Warehouse = New Global.System.Data.DataRelation("FK_Temp_Stock_Warehouse", New Global.System.Data.DataColumn() {Me.tableWarehouse.WarehouseNameColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock.WarehouseColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_Warehouse)
        Me.relationFK_Temp_Stock_RM_Product = New Global.System.Data.DataRelation("FK_Temp_Stock_RM_Product", New Global.System.Data.DataColumn() {Me.tableProduct.PIDColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock_RM.ProductIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Temp_Stock_RM_Product)
        Me.relationFK_TempStock_Store_Dish = New Global.System.Data.DataRelation("FK_TempStock_Store_Dish", New Global.System.Data.DataColumn() {Me.tableDish.DishNameColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock_Store.DishColumn}, false)
        Me.Relations.Add(Me.relationFK_TempStock_Store_Dish)
        Me.relationFK_UserRights_Registration = New Global.System.Data.DataRelation("FK_UserRights_Registration", New Global.System.Data.DataColumn() {Me.tableRegistration.UserIDColumn}, New Global.System.Data.DataColumn() {Me.tableUserRights.UserIDColumn}, false)
        Me.Relations.Add(Me.relationFK_UserRights_Registration)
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
    Public Delegate Sub MemberRowChangeEventHandler(ByVal sender As Object, ByVal e As MemberRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ModifiersRowChangeEventHandler(ByVal sender As Object, ByVal e As ModifiersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub NotesMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As NotesMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub OtherSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As OtherSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As PaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Payment_WithdrawRowChangeEventHandler(ByVal sender As Object, ByVal e As Payment_WithdrawRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaModifierRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaModifierRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaSizeRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaSizeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PizzaToppingRowChangeEventHandler(ByVal sender As Object, ByVal e As PizzaToppingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosGrouping1RowChangeEventHandler(ByVal sender As Object, ByVal e As PosGrouping1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosGroupingRowChangeEventHandler(ByVal sender As Object, ByVal e As PosGroupingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PosPrinterSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As PosPrinterSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Product_OpeningStockRowChangeEventHandler(ByVal sender As Object, ByVal e As Product_OpeningStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseOrderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseOrder_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseOrder_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Purchase_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RMCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As RMCategoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RM_UsedRowChangeEventHandler(ByVal sender As Object, ByVal e As RM_UsedRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub RM_Used_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As RM_Used_JoinRowChangeEvent)
    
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
    Public Delegate Sub RestaurantPOS_OrderInfoKOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RestaurantPOS_OrderInfoKOTRowChangeEvent)
    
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
    Public Delegate Sub SMSSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSSettingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockAdjustment_StoreRowChangeEventHandler(ByVal sender As Object, ByVal e As StockAdjustment_StoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockAdjustment_WarehouseRowChangeEventHandler(ByVal sender As Object, ByVal e As StockAdjustment_WarehouseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockTransferRowChangeEventHandler(ByVal sender As Object, ByVal e As StockTransferRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub StockTransfer_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As StockTransfer_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Stock_StoreRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_StoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Stock_Store_JoinRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_Store_JoinRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SupplierLedgerBookRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplierLedgerBookRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As SupplierRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TableLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As TableLayoutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TableMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As TableMappingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_StockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_Stock_RMRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_Stock_RMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Temp_Stock_StoreRowChangeEventHandler(ByVal sender As Object, ByVal e As Temp_Stock_StoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub UnitMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub UserRightsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserRightsRowChangeEvent)
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub tblOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOrderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ActivationDataTable
        Inherits Global.System.Data.TypedTableBase(Of ActivationRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnHardwareID As Global.System.Data.DataColumn
        
        Private columnActivationID As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnHardwareID = MyBase.Columns("HardwareID")
            Me.columnActivationID = MyBase.Columns("ActivationID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnHardwareID = New Global.System.Data.DataColumn("HardwareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHardwareID)
            Me.columnActivationID = New Global.System.Data.DataColumn("ActivationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivationID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            Me.columnHardwareID.AllowDBNull = false
            Me.columnActivationID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ActivationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ActivationRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankRow)
        
        Private columnBankName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bank"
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
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BankRowChanging As BankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BankRowChanged As BankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BankRowDeleting As BankRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BankRowDeleted As BankRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBankName = MyBase.Columns("BankName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnBankName.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EmployeeRegistrationDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeRegistrationRow)
        
        Private columnEmpId As Global.System.Data.DataColumn
        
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
        Friend Sub InitVars()
            Me.columnEmpId = MyBase.Columns("EmpId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmpId = New Global.System.Data.DataColumn("EmpId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpId)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ExpenseDataTable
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EmailSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmailSetting As EmailSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmailSetting = CType(Me.Table,EmailSettingDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EmployeeRegistrationRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmployeeRegistration As EmployeeRegistrationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployeeRegistration = CType(Me.Table,EmployeeRegistrationDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ExpenseRow
        Inherits Global.System.Data.DataRow
        
        Private tableExpense As ExpenseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExpense = CType(Me.Table,ExpenseDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ExpenseTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableExpenseType As ExpenseTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExpenseType = CType(Me.Table,ExpenseTypeDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FeedbackRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFeedback = CType(Me.Table,FeedbackDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BankAccountRegistrationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BankAccountRegistrationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BankAccountRegistrationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BankBranchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BankBranchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BankBranchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CategoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ClockINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClockINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ClockINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ClockOUTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClockOUTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ClockOUTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CreditCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CreditCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CreditCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CreditCustomerLedgerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CreditCustomerLedgerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CreditCustomerLedgerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CreditCustomerPaymentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CreditCustomerPaymentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CreditCustomerPaymentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DeletedInvoicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DeletedInvoicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DeletedInvoicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DishRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DishRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DishRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class EmailSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmailSettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As EmailSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class EmployeeRegistrationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmployeeRegistrationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As EmployeeRegistrationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ExpenseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ExpenseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ExpenseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ExpenseTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ExpenseTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ExpenseTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FeedbackRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FeedbackRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FeedbackRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FundDepositRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FundDepositRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FundDepositRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FundTransferRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FundTransferRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FundTransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class GiftCardRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GiftCardRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As GiftCardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class GridGroupingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GridGroupingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As GridGroupingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class HDCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HDCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As HDCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class HotelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HotelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As HotelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class JournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As JournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As JournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class KitchenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KitchenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As KitchenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class LedgerBookRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LedgerBookRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
