-- RPOS_DB: the tables that the login, the QR settings and the TableAdapters of RPOS_DBDataSet and
-- RPOS_DBDataSet1 use, with the columns, types and keys of their commands.

CREATE TABLE R_SystemConfig (
    ConfigKey nvarchar(50) NOT NULL PRIMARY KEY,
    ConfigValue nvarchar(500) NULL
);
INSERT INTO R_SystemConfig (ConfigKey, ConfigValue) VALUES ('StoreID', '');
INSERT INTO R_SystemConfig (ConfigKey, ConfigValue) VALUES ('API_URL', '');
INSERT INTO R_SystemConfig (ConfigKey, ConfigValue) VALUES ('X_API_KEY', '');

CREATE TABLE Registration (
    UserID nvarchar(100) NOT NULL PRIMARY KEY,
    UserType nvarchar(30) NOT NULL,
    Password nvarchar(50) NOT NULL,
    Name nvarchar(150) NOT NULL,
    ContactNo nvarchar(50) NULL,
    EmailID nvarchar(150) NULL,
    JoiningDate datetime NOT NULL,
    Active nvarchar(10) NULL
);

CREATE TABLE Activation (
    Id int IDENTITY(1,1) PRIMARY KEY,
    HardwareID nchar(100) NOT NULL,
    ActivationID nchar(150) NOT NULL
);

CREATE TABLE Expense (
    ExpenseName nvarchar(150) NOT NULL PRIMARY KEY,
    ExpenseType nchar(50) NOT NULL
);

CREATE TABLE HDCustomer (
    Id int IDENTITY(1,1) PRIMARY KEY,
    CustomerName nchar(150) NULL,
    Address nvarchar(max) NULL,
    ContactNo nchar(50) NULL
);

CREATE TABLE LoyaltyMember (
    MemberID int NOT NULL PRIMARY KEY,
    Name nchar(200) NULL,
    CardNo nchar(50) NULL,
    ContactNo nchar(50) NULL,
    Address nvarchar(max) NULL,
    RegistrationDate datetime NULL,
    Active nchar(10) NULL
);

CREATE TABLE LoyaltySetting (
    LoyaltyName nchar(150) NOT NULL PRIMARY KEY,
    Amount decimal(18,2) NULL,
    Points decimal(18,2) NULL
);

CREATE TABLE Member (
    MemberID nchar(50) NOT NULL PRIMARY KEY,
    Name nchar(200) NULL,
    ContactNo nchar(50) NULL,
    Address nvarchar(max) NULL,
    RegistrationDate datetime NULL,
    Active nchar(10) NULL
);

CREATE TABLE MemberLedger (
    Id int NOT NULL PRIMARY KEY,
    Date datetime NULL,
    LedgerNo nchar(50) NULL,
    Label nchar(200) NULL,
    Debit decimal(18,2) NULL,
    Credit decimal(18,2) NULL,
    MemberID nchar(50) NULL
);

CREATE TABLE Payment (
    T_ID int NOT NULL PRIMARY KEY,
    TransactionID nchar(20) NULL,
    Date datetime NOT NULL,
    PaymentMode nchar(30) NULL,
    SupplierID int NOT NULL,
    Amount decimal(18,2) NOT NULL,
    Remarks nvarchar(250) NULL,
    PaymentModeDetails nvarchar(250) NULL
);

CREATE TABLE PizzaMaster (
    Pizza_ID int NOT NULL PRIMARY KEY,
    PizzaName nchar(200) NULL,
    PizzaSize nchar(100) NULL,
    Description nvarchar(max) NULL,
    Discount decimal(18,2) NULL,
    Rate decimal(18,2) NULL,
    BackColor int NULL
);

CREATE TABLE PizzaModifier (
    PM_ID int NOT NULL PRIMARY KEY,
    ModifierName nchar(150) NULL,
    PizzaID int NULL,
    Rate decimal(18,2) NULL,
    BackColor int NULL
);

CREATE TABLE PizzaTopping (
    T_ID int NOT NULL PRIMARY KEY,
    ToppingName nchar(200) NULL,
    ToppingSize nchar(50) NULL,
    PizzaSize nchar(100) NULL,
    Rate decimal(18,2) NULL,
    BackColor int NULL
);

CREATE TABLE Modifiers (
    MIM_ID int NOT NULL PRIMARY KEY,
    ModifierName nvarchar(250) NULL,
    Item nvarchar(250) NULL,
    Rate decimal(18,2) NULL,
    BackColor int NULL
);

CREATE TABLE NotesMaster (
    ID int IDENTITY(1,1) PRIMARY KEY,
    Notes nvarchar(250) NOT NULL
);

CREATE TABLE GiftCard (
    ID nchar(20) NOT NULL PRIMARY KEY,
    Amount decimal(18,2) NULL,
    CustomerName nchar(150) NULL,
    EntryDate datetime NULL
);

CREATE TABLE Journal (
    ID int NOT NULL PRIMARY KEY,
    DebitAccount nchar(200) NULL,
    CreditAccount nchar(200) NULL,
    Date datetime NULL,
    Amount decimal(18,2) NULL,
    Remarks nvarchar(max) NULL
);

CREATE TABLE RestaurantPOS_OrderInfoKOT (
    ID int NOT NULL PRIMARY KEY,
    TicketNo nchar(15) NOT NULL,
    BillDate datetime NOT NULL,
    GrandTotal decimal(18,2) NULL,
    TableNo nchar(30) NULL,
    Operator nchar(100) NULL,
    GroupName nchar(200) NULL,
    TicketNote nvarchar(max) NULL,
    KOT_Status nchar(30) NULL,
    TaxType nchar(20) NULL,
    TillID nvarchar(250) NULL
);

CREATE TABLE RM_Used (
    RM_ID int NOT NULL PRIMARY KEY,
    BillNo nchar(30) NULL,
    BillDate datetime NULL
);

CREATE TABLE StockTransfer_Join (
    STJ_ID int IDENTITY(1,1) PRIMARY KEY,
    StockTransferID int NOT NULL,
    Warehouse nchar(250) NOT NULL,
    ProductID int NOT NULL,
    ExpiryDate nchar(50) NULL,
    Qty decimal(18,2) NOT NULL
);

CREATE TABLE SupplierLedgerBook (
    Id int IDENTITY(1,1) PRIMARY KEY,
    Date datetime NOT NULL,
    Name nchar(200) NOT NULL,
    LedgerNo nchar(50) NOT NULL,
    Label nchar(200) NOT NULL,
    Debit decimal(18,2) NOT NULL,
    Credit decimal(18,2) NOT NULL,
    PartyID nchar(20) NULL
);

CREATE TABLE Temp_Stock_RM (
    Id int IDENTITY(1,1) PRIMARY KEY,
    ProductID int NOT NULL,
    Qty decimal(18,2) NOT NULL
);

CREATE TABLE Temp_Stock_Store (
    Id int IDENTITY(1,1) PRIMARY KEY,
    Dish nvarchar(250) NOT NULL,
    Qty decimal(18,2) NOT NULL
);

CREATE TABLE WarehouseType (
    Type nchar(200) NOT NULL PRIMARY KEY
);

CREATE TABLE WorkPeriodEnd (
    Id int NOT NULL PRIMARY KEY,
    WPEnd datetime NOT NULL
);

CREATE TABLE WorkPeriodStart (
    ID int IDENTITY(1,1) PRIMARY KEY,
    WPStart datetime NOT NULL,
    Status nchar(20) NOT NULL
);
