-- RetailPOS database: schema (T-SQL) and the least seed data the screens need to open.

CREATE TABLE Bank (BankName nvarchar(150) PRIMARY KEY NOT NULL);

CREATE TABLE Category (CategoryName nvarchar(150) PRIMARY KEY NOT NULL, BColor int);

CREATE TABLE Company (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  CompanyName nvarchar(250) NOT NULL,
  MailingName nvarchar(250),
  Country nvarchar(150),
  Address nvarchar(250),
  City nvarchar(150),
  State nvarchar(150),
  PinCode nvarchar(50),
  ContactNo nvarchar(150),
  Fax nvarchar(150),
  Email nvarchar(150),
  Website nvarchar(max),
  TIN nvarchar(50),
  LicenseNo nvarchar(50),
  ServiceTaxNo nvarchar(max),
  CST nvarchar(50),
  PAN nvarchar(50),
  CurrencyCode nvarchar(50),
  Currency nvarchar(100),
  Logo image,
  ShowLogo nvarchar(10),
  CapitalAccount decimal(18,2),
  NP int,
  QCode nvarchar(50),
  BCode nvarchar(50),
  InvoiceHeader nvarchar(250),
  ItemWiseVAT nvarchar(10),
  QTC nvarchar(max),
  StreetName nvarchar(150),
  BuildingNo nvarchar(50),
  CRN nvarchar(50),
  RegName nvarchar(250),
  City1 nvarchar(150),
  District nvarchar(150),
  PI nvarchar(50)
);

CREATE TABLE CreditCustomer (
  CC_ID int PRIMARY KEY NOT NULL,
  CreditCustomerID nvarchar(50) NOT NULL,
  Name nvarchar(250),
  ContactNo nvarchar(150),
  Address nvarchar(250),
  TRN nvarchar(50),
  OpeningBalance decimal(18,2),
  OpeningBalanceType nvarchar(50),
  RegistrationDate datetime,
  Active nvarchar(10) NOT NULL,
  CreditLimit decimal(18,2),
  CustPic image,
  StreetName nvarchar(150),
  City nvarchar(150),
  District nvarchar(150),
  Country nvarchar(150),
  PostalCode nvarchar(50),
  CRN nvarchar(50),
  E_mail nvarchar(150),
  RegName nvarchar(250),
  PI nvarchar(50)
);

CREATE TABLE CreditCustomerPayment (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  CreditCustomer_ID int,
  Date datetime,
  PaymentMode nvarchar(100),
  Amount decimal(18,2)
);

CREATE TABLE Customer (
  CC_ID int PRIMARY KEY NOT NULL,
  CustomerID nvarchar(50),
  Name nvarchar(250),
  ContactNo nvarchar(150),
  Address nvarchar(250),
  TRN nvarchar(50),
  RegistrationDate datetime,
  StreetName nvarchar(150),
  City nvarchar(150),
  District nvarchar(150),
  PostalCode nvarchar(50),
  CRN nvarchar(50),
  RegName nvarchar(250),
  PI nvarchar(50)
);

CREATE TABLE DiscountSetting (Id int IDENTITY(1,1) PRIMARY KEY NOT NULL, UserID nvarchar(100), MaxDiscPerAllowed decimal(18,2));

CREATE TABLE EmailSetting (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  Username nvarchar(150),
  Password nvarchar(250),
  SMTPAddress nvarchar(150),
  Port int,
  IsDefault nvarchar(10),
  IsActive nvarchar(10)
);

CREATE TABLE Expense (ExpenseName nvarchar(150) PRIMARY KEY NOT NULL, ExpenseType nvarchar(150));

CREATE TABLE InvoiceCode (
  ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  C1 nvarchar(10), C2 nvarchar(10), C3 nvarchar(10), C4 nvarchar(10), C5 nvarchar(10),
  C6 nvarchar(10), C7 nvarchar(10), C8 nvarchar(10), C9 nvarchar(10), C10 nvarchar(10),
  C11 nvarchar(10), C12 nvarchar(10), C13 nvarchar(10), C14 nvarchar(10), C15 nvarchar(10),
  C16 nvarchar(10), C17 nvarchar(10), C18 nvarchar(10)
);

CREATE TABLE InvoiceInfo (
  Inv_ID int PRIMARY KEY NOT NULL,
  InvoiceNo nvarchar(50) NOT NULL,
  InvoiceDate datetime NOT NULL,
  OpenID int,
  CurrencyCode nvarchar(50),
  ExchangeRate decimal(18,2),
  DiscPer decimal(18,2),
  DiscAmt decimal(18,2),
  GrandTotal decimal(18,2),
  TaxType nvarchar(50),
  Member_ID nvarchar(50),
  SalesmanID int,
  Cash decimal(18,2),
  Change decimal(18,2),
  CustID int,
  LoyaltyMemberID int,
  LP int,
  BillNote nvarchar(max),
  CName nvarchar(250),
  CCN nvarchar(150),
  RoundOff decimal(18,2),
  QRcode image,
  QNo nvarchar(50),
  DN nvarchar(250),
  DeliveryMethod nvarchar(150),
  DispatchDate datetime,
  InvoiceType nvarchar(150),
  Inv_Status nvarchar(50),
  InvoiceHash nvarchar(250),
  EncodedInvoice nvarchar(max),
  UUID nvarchar(100),
  QRCodeX nvarchar(max),
  PIH nvarchar(250),
  SignedXMLFileName nvarchar(250)
);

CREATE TABLE Invoice_Payment (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  InvoiceID int NOT NULL,
  PaymentMode nvarchar(100),
  Amount decimal(18,2)
);

CREATE TABLE Invoice_Product (
  IPo_ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  InvoiceID int NOT NULL,
  ProductID int,
  Barcode nvarchar(50),
  MfgDate nvarchar(50),
  ExpiryDate nvarchar(50),
  SalesRate decimal(18,2),
  DiscountPer decimal(18,2),
  Discount decimal(18,2),
  VATPer decimal(18,2),
  VAT decimal(18,2),
  Qty float,
  TotalAmount decimal(18,2),
  PurchaseRate decimal(18,2),
  Margin decimal(18,2),
  SN nvarchar(250),
  FreeQty float
);

CREATE TABLE LedgerBook (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  Date datetime,
  PartyID nvarchar(50),
  Debit decimal(18,2),
  Credit decimal(18,2)
);

CREATE TABLE Logs (Id int IDENTITY(1,1) PRIMARY KEY NOT NULL, UserID nvarchar(100), Date datetime, Operation nvarchar(max));

CREATE TABLE POS_OpeningCash (
  OpenID int PRIMARY KEY NOT NULL,
  TillDetails nvarchar(150),
  UserID nvarchar(100) NOT NULL,
  OpeningDate datetime,
  Closed int,
  OpeningCash decimal(18,2)
);

CREATE TABLE Party (
  PT_ID int PRIMARY KEY NOT NULL,
  Partyname nvarchar(250) NOT NULL,
  Alias nvarchar(150),
  Country nvarchar(150) NOT NULL,
  Address nvarchar(250) NOT NULL,
  City nvarchar(150) NOT NULL,
  State nvarchar(150),
  PinCode nvarchar(50),
  ContactNo nvarchar(150) NOT NULL,
  Fax nvarchar(150),
  Email nvarchar(150),
  TIN nvarchar(50),
  CST nvarchar(50),
  PAN nvarchar(50),
  OpeningBalance decimal(18,2) NOT NULL,
  BalanceType nvarchar(50) NOT NULL,
  CreditLimit decimal(18,2) NOT NULL,
  CreditDays int NOT NULL
);

CREATE TABLE Payment (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  SupplierID int,
  Date datetime,
  PaymentMode nvarchar(100),
  Amount decimal(18,2)
);

CREATE TABLE Payroll (
  ID int PRIMARY KEY NOT NULL,
  PaymentID nvarchar(50),
  PaymentDate datetime,
  PaymentMode nvarchar(100),
  UserID nvarchar(100),
  Rate decimal(18,2),
  Hours int,
  GrossSalary decimal(18,2),
  CPPPer decimal(18,2),
  CPP decimal(18,2),
  EIPer decimal(18,2),
  EI decimal(18,2),
  FedTaxPer decimal(18,2),
  FedTax decimal(18,2),
  NetPay decimal(18,2),
  DateFrom datetime,
  DateTo datetime,
  Remarks nvarchar(250)
);

CREATE TABLE Payroll_MB (
  ID int PRIMARY KEY NOT NULL,
  PaymentID nvarchar(50),
  PaymentDate datetime,
  PaymentMode nvarchar(100),
  UserID nvarchar(100),
  GrossSalary decimal(18,2),
  CPPPer decimal(18,2),
  CPP decimal(18,2),
  EIPer decimal(18,2),
  EI decimal(18,2),
  FedTaxPer decimal(18,2),
  FedTax decimal(18,2),
  NetPay decimal(18,2),
  Month nvarchar(50),
  Year int,
  Remarks nvarchar(250)
);

CREATE TABLE PosPrinterSetting (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  PrinterName nvarchar(250) NOT NULL,
  IsEnabled nvarchar(10) NOT NULL,
  TillID nvarchar(150),
  CashDrawer nvarchar(10),
  CustomerDisplay nvarchar(10),
  CDPort nvarchar(50),
  WS nvarchar(10),
  WSPortNo nvarchar(50),
  PT nvarchar(10),
  PTipAddress nvarchar(50),
  PTPortNo nvarchar(50),
  CCD nvarchar(10),
  isOS nvarchar(10)
);

CREATE TABLE Product (
  PID int PRIMARY KEY NOT NULL,
  ProductCode nvarchar(50) NOT NULL,
  ProductName nvarchar(max) NOT NULL,
  Alias nvarchar(250),
  VATCommodity nvarchar(150),
  Description nvarchar(max),
  Barcode nvarchar(50),
  Category nvarchar(150),
  PurchaseUnit nvarchar(50),
  SalesUnit nvarchar(50),
  PurchaseCost decimal(18,2),
  SalesCost decimal(18,2),
  ReorderPoint int,
  AddedDate datetime,
  MarginPer decimal(18,2),
  ShowPS nvarchar(10),
  ButtonUIColor int,
  ImagePath nvarchar(max),
  A1 nvarchar(10),
  A2 nvarchar(10),
  A3 nvarchar(10),
  A4 nvarchar(10),
  A5 nvarchar(10),
  P1 decimal(18,2),
  P2 decimal(18,2),
  P3 decimal(18,2),
  P4 decimal(18,2),
  P5 decimal(18,2),
  B1 nvarchar(50),
  B2 nvarchar(50),
  B3 nvarchar(50),
  B4 nvarchar(50),
  B5 nvarchar(50),
  Q1 int,
  Q2 int,
  Q3 int,
  Q4 int,
  Q5 int,
  PColor nvarchar(50),
  PSize nvarchar(50),
  PSupplier nvarchar(250),
  MinSalesCost decimal(18,2),
  Rate1 decimal(18,2),
  Rate2 decimal(18,2),
  Rate3 decimal(18,2),
  Rate4 decimal(18,2)
);

CREATE TABLE Promotion (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  EntryDate datetime,
  ProductID int,
  MinQty int,
  FreeQty int,
  IsExpired nvarchar(10),
  ExpiryDate datetime,
  Active nvarchar(10)
);

CREATE TABLE Purchase (
  ST_ID int PRIMARY KEY NOT NULL,
  InvoiceNo nvarchar(50) NOT NULL,
  Date datetime NOT NULL,
  PurchaseType nvarchar(50) NOT NULL,
  Supplier_ID int NOT NULL,
  SubTotal decimal(18,2) NOT NULL,
  DiscountPer decimal(18,2) NOT NULL,
  Discount decimal(18,2) NOT NULL,
  PreviousDue decimal(18,2) NOT NULL,
  FreightCharges decimal(18,2) NOT NULL,
  OtherCharges decimal(18,2) NOT NULL,
  Total decimal(18,2) NOT NULL,
  RoundOff decimal(18,2) NOT NULL,
  GrandTotal decimal(18,2) NOT NULL,
  TotalPayment decimal(18,2) NOT NULL,
  PaymentDue decimal(18,2) NOT NULL,
  Remarks nvarchar(max),
  VATPer decimal(18,2),
  VAT decimal(18,2),
  ReferenceNo1 nvarchar(50),
  ReferenceNo2 nvarchar(50),
  SupplierInvoiceNo nvarchar(50),
  SupplierInvoiceDate datetime,
  TaxType nvarchar(50)
);

CREATE TABLE PurchaseOrder (
  PO_ID int PRIMARY KEY NOT NULL,
  Supplier_ID int,
  Date datetime,
  GrandTotal decimal(18,2)
);

CREATE TABLE PurchaseReturn (
  PR_ID int PRIMARY KEY NOT NULL,
  PurchaseID int,
  Date datetime,
  GrandTotal decimal(18,2)
);

CREATE TABLE Purchase_Join (
  SP_ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  PurchaseID int NOT NULL,
  ProductID int NOT NULL,
  Qty decimal(18,2) NOT NULL,
  Price decimal(18,2) NOT NULL,
  TotalAmount decimal(18,2) NOT NULL,
  StorageType nvarchar(50),
  Warehouse_Store nvarchar(150) NOT NULL,
  SalesCost decimal(18,2),
  Barcode nvarchar(50),
  ExpiryDate nvarchar(50),
  ManufacturingDate nvarchar(50),
  RackNo nvarchar(50)
);

CREATE TABLE Quotation (
  Inv_ID int PRIMARY KEY NOT NULL,
  InvoiceNo nvarchar(50) NOT NULL,
  InvoiceDate datetime NOT NULL,
  UserID nvarchar(100),
  CurrencyCode nvarchar(50),
  ExchangeRate decimal(18,2),
  GrandTotal decimal(18,2),
  TaxType nvarchar(50),
  DiscPer decimal(18,2),
  DiscAmt decimal(18,2),
  CustID int,
  BillNote nvarchar(max),
  CName nvarchar(250),
  CCN nvarchar(150),
  RoundOff decimal(18,2),
  Status nvarchar(50)
);

CREATE TABLE Quotation_Join (
  IPo_ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  InvoiceID int NOT NULL,
  ProductID int,
  Barcode nvarchar(50),
  MfgDate nvarchar(50),
  ExpiryDate nvarchar(50),
  SalesRate decimal(18,2),
  DiscountPer decimal(18,2),
  Discount decimal(18,2),
  VATPer decimal(18,2),
  VAT decimal(18,2),
  Qty float,
  TotalAmount decimal(18,2),
  PurchaseRate decimal(18,2),
  Margin decimal(18,2),
  SN nvarchar(250),
  FreeQty float
);

CREATE TABLE Racking (RackNo nvarchar(50) PRIMARY KEY NOT NULL);

CREATE TABLE Registration (
  UserID nvarchar(100) PRIMARY KEY NOT NULL,
  UserType nvarchar(50) NOT NULL,
  Password nvarchar(250) NOT NULL,
  Name nvarchar(250),
  PIN nvarchar(50)
);

CREATE TABLE Sales (
  SalesID int PRIMARY KEY NOT NULL,
  BillNo nvarchar(50) NOT NULL,
  BillDate datetime NOT NULL,
  BillShamsiDate datetime NOT NULL,
  RefNo1 nvarchar(50),
  RefNo2 nvarchar(50),
  SalesType nvarchar(50) NOT NULL,
  UserOperator nvarchar(100) NOT NULL,
  PartyID int NOT NULL,
  SubTotal decimal(18,2) NOT NULL,
  DiscountPer decimal(18,2) NOT NULL,
  Discount decimal(18,2) NOT NULL,
  FreightCharges decimal(18,2) NOT NULL,
  OtherCharges decimal(18,2) NOT NULL,
  PreviousDue decimal(18,2) NOT NULL,
  Total decimal(18,2) NOT NULL,
  RoundOff decimal(18,2) NOT NULL,
  GrandTotal decimal(18,2) NOT NULL,
  TotalPaid decimal(18,2) NOT NULL,
  Balance decimal(18,2) NOT NULL,
  Remarks nvarchar(max)
);

CREATE TABLE SalesReturn (
  SR_ID int PRIMARY KEY NOT NULL,
  SRNo nvarchar(50),
  Date datetime,
  SalesID int,
  SubTotal decimal(18,2),
  VAT decimal(18,2),
  GrandTotal decimal(18,2),
  OpenID int,
  CN_Inv_Status nvarchar(50),
  CN_InvoiceHash nvarchar(250),
  CN_EncodedInvoice nvarchar(max),
  CN_UUID nvarchar(100),
  CN_QRCodeX nvarchar(max),
  CN_PIH nvarchar(250),
  CN_SignedXMLFileName nvarchar(250)
);

CREATE TABLE SalesReturn_Join (
  SRJ_ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  SalesReturnID int NOT NULL,
  ProductID int,
  Barcode nvarchar(50),
  ManufacturingDate nvarchar(50),
  ExpiryDate nvarchar(50),
  Qty decimal(18,2),
  SalesCost decimal(18,2),
  DiscPer decimal(18,2),
  DiscAmt decimal(18,2),
  CGSTPer decimal(18,2),
  CGSTAmt decimal(18,2),
  ReturnQty decimal(18,2),
  TotalAmount decimal(18,2)
);

CREATE TABLE Setting (Id int IDENTITY(1,1) PRIMARY KEY NOT NULL, SalesTax nvarchar(50));

CREATE TABLE Supplier (ID int PRIMARY KEY NOT NULL, SupplierID nvarchar(50));

CREATE TABLE TaxMaster (TaxName nvarchar(150) PRIMARY KEY NOT NULL, TaxType nvarchar(150), Percentage decimal(18,2));

CREATE TABLE TaxType (Type nvarchar(150) PRIMARY KEY NOT NULL);

CREATE TABLE Temp_Stock_Company (
  Id int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  ProductID int NOT NULL,
  Barcode nvarchar(50),
  PurchaseRate decimal(18,2),
  SalesRate decimal(18,2),
  ManufacturingDate nvarchar(50),
  ExpiryDate nvarchar(50),
  Qty decimal(18,2)
);

CREATE TABLE UserRights (
  ID int IDENTITY(1,1) PRIMARY KEY NOT NULL,
  ModuleName nvarchar(150) NOT NULL,
  UR_Save bit,
  UR_Update bit,
  UR_Delete bit,
  UR_View bit,
  UserID nvarchar(100) NOT NULL
);

CREATE TABLE Voucher (
  ID int PRIMARY KEY NOT NULL,
  Date datetime,
  PaymentMode nvarchar(100),
  GrandTotal decimal(18,2)
);

INSERT INTO Registration (UserID, UserType, Password, Name) VALUES ('admin', 'Admin', 'lgYWFbv1UwSH+tbBIsPivw==', 'Administrator');

INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Company Master', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Settings', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Registration', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Logs', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Wallet', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Loyalty Card', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Category', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Salesman Master', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Bank Reconciliation', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Payroll', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Product Master', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Supplier', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Credit Customer', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Purchase Order', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Purchase Entry', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Purchase Return', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Sales Return', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Stock Transfer/Issue', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Stock Adjustment', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Racking', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Products Location', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Payment', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Expense Type Master', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Expense Master', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Voucher', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('POS Work Period', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('POS Record', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('POS Report', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Accounting Report', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Change Price(POS)', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Item Discount(POS)', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Bill Discount(POS)', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Barcode Label Printing', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('POS Report 1', 1, 1, 1, 1, 'admin');
INSERT INTO UserRights (ModuleName, UR_Save, UR_Update, UR_Delete, UR_View, UserID) VALUES ('Quotation', 1, 1, 1, 1, 'admin');

INSERT INTO Company (CompanyName, MailingName, Country, Address, City, State, PinCode, ContactNo, Fax, Email, Website, TIN, LicenseNo, ServiceTaxNo, CST, PAN, CurrencyCode, Currency, ShowLogo, CapitalAccount, NP, QCode, BCode, InvoiceHeader, ItemWiseVAT, QTC, StreetName, BuildingNo, CRN, RegName, City1, District, PI) VALUES ('My Company', '', '', '', '', '', '', '', '', '', '', '', '0', '', 'No', 'No', 'SAR', 'Riyal', 'No', 0, 1, '', '', '', 'No', '', '', '', '', '', '', '', '');

INSERT INTO Setting (SalesTax) VALUES ('Exclusive');
