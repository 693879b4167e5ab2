CREATE TABLE tbl3DSecureCountry (
  CountryCode VARCHAR(2) NOT NULL,
  PRIMARY KEY (CountryCode)
);
CREATE TABLE tblAccountPeriod (
  PeriodCode VARCHAR(6) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  StartDate DATETIME,
  EndDate DATETIME,
  TransStartDate DATETIME,
  TransCloseDate DATETIME,
  RecStartDate DATETIME,
  RecEndDate DATETIME,
  PeriodStatus INT,
  TaxCalculateDay DATETIME,
  Processed TINYINT(1),
  CallBillingApproved TINYINT(1),
  NetBillingApproved TINYINT(1),
  PRIMARY KEY (PeriodCode, SiteID)
);
CREATE TABLE tblActiveExtension (
  ExtensionNo VARCHAR(4) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  ClientID VARCHAR(20),
  ExtensionRefNo INT AUTO_INCREMENT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  SiteID VARCHAR(5),
  ContactNo INT,
  VOProspectID INT,
  PRIMARY KEY (ExtensionNo, LocationCode),
  KEY (ExtensionRefNo)
);
CREATE TABLE tblActiveSuite (
  SuiteNo INT NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  ClientID VARCHAR(20),
  RefNo INT AUTO_INCREMENT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  DateToReview DATETIME,
  ReviewCount INT,
  PRIMARY KEY (SuiteNo, SiteID),
  KEY (RefNo)
);
CREATE TABLE tblActiveVLAN (
  VLAN VARCHAR(4) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  VLANRefNo INT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  NoOfConnection INT,
  VPNConnection INT,
  PRIMARY KEY (LocationCode, VLAN)
);
CREATE TABLE tblActivityGroup (
  ActivityID VARCHAR(5) NOT NULL,
  Code VARCHAR(50),
  Description VARCHAR(200),
  InvoiceID VARCHAR(5),
  PRIMARY KEY (ActivityID)
);
CREATE TABLE tblAddress (
  ClientID VARCHAR(20) NOT NULL,
  AddressNo INT NOT NULL,
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  AltAddressLine1 VARCHAR(100),
  AltAddressLine2 VARCHAR(100),
  AltAddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  AddressType INT,
  IsPrimary TINYINT(1),
  ContactName VARCHAR(100),
  AltContactName VARCHAR(100),
  Fax VARCHAR(20),
  Email VARCHAR(100),
  PRIMARY KEY (ClientID, AddressNo)
);
CREATE TABLE tblAffinityRate (
  AffinityCode INT NOT NULL,
  AffinityRate INT,
  PRIMARY KEY (AffinityCode)
);
CREATE TABLE tblAvailableItem (
  ItemID VARCHAR(10) NOT NULL,
  CountryCode VARCHAR(2),
  SiteID VARCHAR(5) NOT NULL,
  `OffSet` DECIMAL(18,4),
  MarkUp DECIMAL(18,4),
  LastUpdated DATETIME,
  PRIMARY KEY (ItemID, SiteID)
);
CREATE TABLE tblBillingPeriod (
  PeriodCode VARCHAR(6) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  Approved TINYINT(1),
  Posted TINYINT(1),
  TimeMarkup VARCHAR(255),
  MegMarkup VARCHAR(255),
  DateFrom DATETIME,
  DateTo DATETIME,
  PRIMARY KEY (LocationCode, PeriodCode)
);
CREATE TABLE tblBookingActiveView (
  ResourceType VARCHAR(255),
  ResourceID INT,
  Year_b VARCHAR(255),
  Month_b VARCHAR(255),
  Day_b VARCHAR(255),
  Hour_b VARCHAR(255),
  Minute_b VARCHAR(255),
  RefNo INT,
  Username VARCHAR(50)
);
CREATE TABLE tblBookingAfterHourRule (
  SiteID VARCHAR(5) NOT NULL,
  AfterHourRule SMALLINT,
  PRIMARY KEY (SiteID)
);
CREATE TABLE tblBookingHolidayRule (
  SiteID VARCHAR(5) NOT NULL,
  CloseYear SMALLINT NOT NULL,
  CloseMonth SMALLINT NOT NULL,
  CloseDay SMALLINT NOT NULL,
  Note VARCHAR(50),
  OpenHour SMALLINT,
  OpenMinute SMALLINT,
  CloseHour SMALLINT,
  CloseMinute SMALLINT,
  CloseAllDay TINYINT(1),
  PRIMARY KEY (SiteID, CloseYear, CloseMonth, CloseDay)
);
CREATE TABLE tblBookingItemAvailable (
  BookingItemID INT NOT NULL,
  SiteID VARCHAR(5),
  ResourceID INT NOT NULL,
  ItemIDUnit VARCHAR(10),
  ItemIDFlatRate VARCHAR(10),
  ItemIDWeekEnd VARCHAR(10),
  ItemIDAfterHour VARCHAR(10),
  ItemIDComp VARCHAR(10),
  PRIMARY KEY (BookingItemID, ResourceID)
);
CREATE TABLE tblBookingItemMaster (
  BookingItemID INT NOT NULL AUTO_INCREMENT,
  ItemName VARCHAR(50),
  Description VARCHAR(200),
  FlatRateCharge TINYINT(1),
  PRIMARY KEY (BookingItemID)
);
CREATE TABLE tblBookingItemSummary (
  RefNo INT NOT NULL,
  ClientID VARCHAR(20),
  SiteID VARCHAR(5),
  Username VARCHAR(50),
  ResourceID INT,
  BookingItemID INT NOT NULL,
  BookingDate DATETIME,
  StartTime DATETIME,
  EndTime DATETIME,
  TotalUnit INT,
  AfterHourUnit INT,
  NormalHourUnit INT,
  ComplimentUnit INT,
  WeekEnd TINYINT(1),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  CancelDurationMin INT,
  Canceledby VARCHAR(50),
  FlatRate TINYINT(1),
  UnitPrice DECIMAL(19,4),
  AfterHourPrice DECIMAL(19,4),
  FlatRatePrice DECIMAL(19,4),
  WeekEndPrice DECIMAL(19,4),
  UnitItemID VARCHAR(10),
  AfterHourItemID VARCHAR(10),
  FlatRateItemID VARCHAR(10),
  WeekEndItemID VARCHAR(10),
  CompItemID VARCHAR(10),
  Processed TINYINT(1),
  PRIMARY KEY (RefNo, BookingItemID)
);
CREATE TABLE tblBookingSummary (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  SiteID VARCHAR(5),
  Username VARCHAR(50),
  ResourceID INT,
  BookingDate VARCHAR(8),
  StartTime VARCHAR(4),
  EndTime VARCHAR(4),
  TotalUnit INT,
  AfterHourUnit INT,
  NormalHourUnit INT,
  ComplimentUnit INT,
  WeekEnd TINYINT(1),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  CancelDurationMin INT,
  Canceledby VARCHAR(50),
  UnitPrice DECIMAL(19,4),
  AfterHourPrice DECIMAL(19,4),
  FlatRatePrice DECIMAL(19,4),
  WeekEndPrice DECIMAL(19,4),
  UnitItemID VARCHAR(10),
  AfterHourItemID VARCHAR(10),
  FlatRateItemID VARCHAR(10),
  WeekEndItemID VARCHAR(10),
  CompItemID VARCHAR(50),
  Processed TINYINT(1),
  PeriodCode VARCHAR(6),
  AfterMinPrice DECIMAL(19,4),
  AfterMinItemID VARCHAR(10),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblBookingWeeklyRule (
  SiteID VARCHAR(5) NOT NULL,
  DayOfWeek SMALLINT NOT NULL,
  OpenHour SMALLINT,
  OpenMinute SMALLINT,
  AfterHour SMALLINT,
  AfterMinute SMALLINT,
  CloseHour SMALLINT,
  CloseMinute SMALLINT,
  CloseAllDay TINYINT(1),
  PRIMARY KEY (SiteID, DayOfWeek)
);
CREATE TABLE tblCallBillingTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  TransDate DATETIME,
  ChargeAmount DECIMAL(19,4),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Department VARCHAR(9),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblCBSBillCode (
  CBSBillCode INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (CBSBillCode)
);
CREATE TABLE tblCBSClient (
  DepartmentCode VARCHAR(9),
  StartDate DATETIME,
  SiteID VARCHAR(5) NOT NULL,
  ContactNo INT AUTO_INCREMENT,
  CBSCode VARCHAR(5) NOT NULL,
  OrgName VARCHAR(100),
  PRIMARY KEY (SiteID, CBSCode),
  KEY (ContactNo)
);
CREATE TABLE tblCBSTeamAllocation (
  RefNo INT NOT NULL AUTO_INCREMENT,
  LocationCode VARCHAR(5),
  ExtensionNo VARCHAR(4),
  CBSCode VARCHAR(8),
  SiteID VARCHAR(5),
  DepartmentCode VARCHAR(9),
  ContactName VARCHAR(100),
  StartDate DATETIME,
  EndDate DATETIME,
  ContactNo INT,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblCBSTeamMaster (
  CBSTeamID VARCHAR(5) NOT NULL,
  DepartmentCode VARCHAR(9),
  OrgName VARCHAR(100),
  PRIMARY KEY (CBSTeamID)
);
CREATE TABLE tblCBSVariationData (
  ClientID VARCHAR(20) NOT NULL,
  PeriodCode VARCHAR(6) NOT NULL,
  CBSBillCode INT,
  PRIMARY KEY (ClientID, PeriodCode)
);
CREATE TABLE tblChargeType (
  ChargeType INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (ChargeType)
);
CREATE TABLE tblChargeUnit (
  UnitCode INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (UnitCode)
);
CREATE TABLE tblCity (
  CityCode VARCHAR(4) NOT NULL,
  Description VARCHAR(100),
  CountryCode VARCHAR(2),
  TaxRegionCode INT,
  PRIMARY KEY (CityCode)
);
CREATE TABLE tblClient (
  ClientID VARCHAR(20) NOT NULL,
  ClientCode VARCHAR(6),
  CompanyName VARCHAR(50),
  AltCompanyName VARCHAR(100),
  RegisteredNumber VARCHAR(50),
  Phone VARCHAR(20),
  Fax VARCHAR(20),
  ContacMobile VARCHAR(255),
  Email VARCHAR(100),
  WebAddress VARCHAR(50),
  DefaultSite VARCHAR(255),
  CurrentSite VARCHAR(255),
  DefaultLanguage INT,
  ClientType INT,
  PostCode VARCHAR(10),
  ScratchPad VARCHAR(2000),
  WorkSmartOrgID INT,
  ExcludeInterest TINYINT(1),
  LoyaltyCredit DECIMAL(19,4),
  AffinityRate INT,
  WithholdingID VARCHAR(255),
  Suspend TINYINT(1),
  `Terminated` TINYINT(1),
  AcceptMarkUp TINYINT(1),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  MaxChargeCap DECIMAL(19,4),
  UsageCap INT,
  DepartmentCode VARCHAR(9),
  ClientIndexNo INT AUTO_INCREMENT,
  TaxExempt TINYINT(1),
  PRIMARY KEY (ClientID),
  KEY (ClientIndexNo)
);
CREATE TABLE tblClientBadDebt (
  ClientID VARCHAR(20) NOT NULL,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientBankAccount (
  ClientID VARCHAR(20) NOT NULL,
  BankName VARCHAR(50),
  BankAccountNo VARCHAR(50),
  BankBSB VARCHAR(10),
  AccountName VARCHAR(50),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Guichet VARCHAR(6),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientBenefit (
  ClientID VARCHAR(20) NOT NULL,
  BenefitCode VARCHAR(20) NOT NULL,
  PRIMARY KEY (ClientID, BenefitCode)
);
CREATE TABLE tblClientCredential (
  ClientID VARCHAR(20) NOT NULL,
  ContactNo INT NOT NULL,
  Username VARCHAR(50),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID, ContactNo)
);
CREATE TABLE tblClientCreditCard (
  ClientID VARCHAR(20) NOT NULL,
  CardTypeID INT,
  CardNumber VARCHAR(255),
  CardID VARCHAR(255),
  CardHolder VARCHAR(255),
  ExpiryDate VARCHAR(255),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  CountryCode VARCHAR(2),
  StateCode VARCHAR(255),
  PostCode VARCHAR(10),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientCreditCardToken (
  ClientID VARCHAR(20) NOT NULL,
  Token VARCHAR(255),
  CardExpDate VARCHAR(255),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientDepartment (
  ClientID VARCHAR(20) NOT NULL,
  DepartmentCode VARCHAR(9),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientGuarantor (
  ClientID VARCHAR(20) NOT NULL,
  GuarantorName VARCHAR(100),
  AltGuarantorName VARCHAR(100),
  GuarantorContactNo VARCHAR(50),
  GuarantorAddress VARCHAR(300),
  AltGuarantorAddress VARCHAR(300),
  PassportNo VARCHAR(50),
  DriverLicenseNo VARCHAR(50),
  DLIssueDate VARCHAR(50),
  DLIssuePlace VARCHAR(50),
  PPIssueDate VARCHAR(50),
  PPIssuePlace VARCHAR(50),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientInvoiceInfo (
  InvoiceNo VARCHAR(20) NOT NULL,
  ClientTypeID INT,
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblClientOnTravel (
  ClientID VARCHAR(20) NOT NULL,
  SiteID VARCHAR(5),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientPaymentContact (
  ClientID VARCHAR(20) NOT NULL,
  ContactNo INT NOT NULL,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID, ContactNo)
);
CREATE TABLE tblClientPaymentOption (
  ClientID VARCHAR(20) NOT NULL,
  PaymentCode VARCHAR(2),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  ProposedAmount DECIMAL(19,4),
  PayInvoiceAmt TINYINT(1),
  DebitDay INT,
  Activated TINYINT(1),
  Notes VARCHAR(500),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientPrimaryContact (
  ClientID VARCHAR(20) NOT NULL,
  ContactNo INT NOT NULL,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID, ContactNo)
);
CREATE TABLE tblClientSecondarySite (
  ClientID VARCHAR(20) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  Active TINYINT(1),
  PRIMARY KEY (ClientID, SiteID)
);
CREATE TABLE tblClientTaxNumber (
  ClientID VARCHAR(20) NOT NULL,
  TaxFileNumber VARCHAR(50),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClientType (
  ClientType INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  PRIMARY KEY (ClientType)
);
CREATE TABLE tblClientWorkstationPackagesEnrollment (
  ClientID VARCHAR(20) NOT NULL,
  WorkstationPackagesEnabled TINYINT(1),
  DateCreated DATETIME,
  CreatedBy VARCHAR(50),
  LastUpdated DATETIME,
  UpdatedBy VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblClosedCallBillingTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  TransDate DATETIME,
  ChargeAmount DECIMAL(19,4),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  DateClosed DATETIME,
  Department VARCHAR(9),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblClosedCreditNote (
  CreditNoteID INT NOT NULL,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceGroup VARCHAR(50),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  PeriodCode VARCHAR(6),
  TransDate DATETIME,
  NetAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithHeldTax DECIMAL(18,4),
  Notes VARCHAR(300),
  LoyaltyCredit DECIMAL(19,4),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  DateClosed DATETIME,
  PRIMARY KEY (CreditNoteID)
);
CREATE TABLE tblClosedCreditNoteAllocation (
  CreditNoteID INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (CreditNoteID, PeriodCode)
);
CREATE TABLE tblClosedDepositBilled (
  DepositBillNo INT NOT NULL,
  ClientID VARCHAR(18),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  SiteID VARCHAR(5),
  BilledAmt DECIMAL(19,4),
  PeriodCode VARCHAR(6),
  BillingDate DATETIME,
  Note VARCHAR(250),
  Paid TINYINT(1),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (DepositBillNo)
);
CREATE TABLE tblClosedDepositJournal (
  JournalNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  DepositNo INT NOT NULL,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (JournalNo, DepositNo)
);
CREATE TABLE tblClosedDepositReceipt (
  ReceiptNo INT,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  DepositNo INT,
  Closedby VARCHAR(50),
  ClosedTime DATETIME
);
CREATE TABLE tblClosedExtensionAllocation (
  Extension VARCHAR(4),
  LocationCode VARCHAR(3),
  ExtensionRefNo INT NOT NULL,
  ContactNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ListPrice DECIMAL(18,4),
  Price DECIMAL(18,4),
  StartDate DATETIME,
  Enddate DATETIME,
  IsIntercept TINYINT(1),
  OrgID INT,
  ChargeUnit INT,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (ExtensionRefNo)
);
CREATE TABLE tblClosedExternalTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  TransDate DATETIME,
  ChargeAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  DateClosed DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblClosedJournal (
  JournalNo INT NOT NULL,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  ReceiptDate DATETIME,
  AmountPaid DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  JournalType INT,
  PRIMARY KEY (JournalNo)
);
CREATE TABLE tblClosedJournalAllocation (
  JournalNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (JournalNo, PeriodCode)
);
CREATE TABLE tblClosedLease (
  RefNo INT NOT NULL,
  SuiteNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  ChargeUnit INT,
  CreatedBy VARCHAR(10),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblClosedReceipt (
  ReceiptNo INT NOT NULL,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  ReceiptDate DATETIME,
  AmountPaid DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  DateClosed DATETIME,
  Dishonoured TINYINT(1),
  PaymentCode INT,
  AuthorisationNo VARCHAR(50),
  CardTypeID INT,
  PRIMARY KEY (ReceiptNo)
);
CREATE TABLE tblClosedReceiptAllocation (
  ReceiptNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (PeriodCode, ReceiptNo)
);
CREATE TABLE tblClosedRecurringCharge (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ItemID VARCHAR(10),
  ItemCode VARCHAR(20),
  ActivityCode VARCHAR(50),
  ActivityID VARCHAR(5),
  InvoiceID VARCHAR(5),
  InvoiceCode VARCHAR(50),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  Unitqty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithHeldTax DECIMAL(18,4),
  Note VARCHAR(200),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblClosedTaskRecord (
  TaskRecordID INT NOT NULL,
  Username VARCHAR(50),
  ItemID VARCHAR(8),
  ItemCode VARCHAR(50),
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  ClientID VARCHAR(18),
  ClientCode VARCHAR(50),
  SiteID VARCHAR(5),
  Duration INT,
  OriginalUnit INT,
  Unit INT,
  UnitCharge DECIMAL(19,4),
  Tax DECIMAL(18,4),
  BillingAmt DECIMAL(19,4),
  DateCreated DATETIME,
  `Status` INT,
  Description VARCHAR(250),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  Closed TINYINT(1),
  ClosedTime DATETIME,
  Closedby VARCHAR(50),
  PeriodCode VARCHAR(6),
  PRIMARY KEY (TaskRecordID)
);
CREATE TABLE tblClosedTaxTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  TransDate DATETIME,
  Amount DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblClosedTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceGroup VARCHAR(50),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  TransDate DATETIME,
  PeriodCode VARCHAR(6),
  `Status` INT,
  UnitQty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithheldTax DECIMAL(18,4),
  Description VARCHAR(100),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  SiteID VARCHAR(5),
  CompanyID VARCHAR(10),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  TaskRecordID INT,
  TravellingSiteID VARCHAR(255),
  HomeCurrency VARCHAR(255),
  trvCurrency VARCHAR(255),
  trvUnitCharge DECIMAL(19,4),
  trvTax DECIMAL(19,4),
  trvTaxRate DECIMAL(18,4),
  trvBillingAmount DECIMAL(19,4),
  ExchangeRate DECIMAL(18,4),
  Cost DECIMAL(19,4),
  MarkUp DECIMAL(18,4),
  ReferenceNo VARCHAR(255),
  CourierCode INT,
  CourierZone VARCHAR(255),
  CourierWeight DECIMAL(18,4),
  BookingNo INT,
  Surcharge DECIMAL(19,4),
  trvServiceTax DECIMAL(19,4),
  trvServiceTaxRate DECIMAL(18,4),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblComments (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  Comments VARCHAR(255),
  SnrComments VARCHAR(255),
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Closed TINYINT(1),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblCommentsOutstanding (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  Comments LONGTEXT,
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Closed TINYINT(1),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblCommentsOutstandingSnr (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  Comments LONGTEXT,
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Closed TINYINT(1),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblCommentsSnr (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  SnrComments VARCHAR(255),
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Closed TINYINT(1),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblCommentsVariation (
  InvoiceNo VARCHAR(18) NOT NULL,
  ActivityID VARCHAR(5) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  Closed TINYINT(1),
  Comments VARCHAR(255),
  SnrComments VARCHAR(255),
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (InvoiceNo, ActivityID)
);
CREATE TABLE tblCommentsVariationSnr (
  InvoiceNo VARCHAR(18) NOT NULL,
  ActivityID VARCHAR(5) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  Closed TINYINT(1),
  SnrComments VARCHAR(255),
  Createby VARCHAR(50),
  DateCreated DATETIME,
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (InvoiceNo, ActivityID)
);
CREATE TABLE tblCompany (
  CompanyID VARCHAR(10) NOT NULL,
  Name VARCHAR(100),
  AltName VARCHAR(100),
  RegisteredName VARCHAR(100),
  RegisteredNumber VARCHAR(50),
  DefaultLanguage INT,
  WebPage VARCHAR(100),
  Email VARCHAR(100),
  Phone VARCHAR(20),
  Fax VARCHAR(20),
  UnitCode VARCHAR(3),
  CurrencyCode VARCHAR(3),
  AccountName VARCHAR(100),
  AccountNo VARCHAR(20),
  AddressLine1 VARCHAR(200),
  AddressLine2 VARCHAR(200),
  AddressLine3 VARCHAR(200),
  AltAddressLine1 VARCHAR(200),
  AltAddressLine2 VARCHAR(200),
  AltAddressLine3 VARCHAR(200),
  PostCode VARCHAR(20),
  AltRegisteredName VARCHAR(100),
  PRIMARY KEY (CompanyID)
);
CREATE TABLE tblContact (
  ContactNo INT NOT NULL,
  ClientID VARCHAR(20) NOT NULL,
  Firstname VARCHAR(50),
  Lastname VARCHAR(50),
  AltFirstname VARCHAR(50),
  AltLastname VARCHAR(50),
  ContactPhone VARCHAR(20),
  ContactMobile VARCHAR(20),
  ContactEmail VARCHAR(100),
  HottdeskID VARCHAR(100),
  WorkSmartID INT,
  PrimaryContact TINYINT(1),
  Extension VARCHAR(4),
  Note VARCHAR(300),
  UMS VARCHAR(50),
  Title VARCHAR(20),
  PositionTitle VARCHAR(50),
  LastUpdated DATETIME,
  PRIMARY KEY (ContactNo, ClientID)
);
CREATE TABLE tblContactIDCheck (
  ClientID VARCHAR(20) NOT NULL,
  ContactNo INT NOT NULL,
  Createdby VARCHAR(50),
  PRIMARY KEY (ClientID, ContactNo)
);
CREATE TABLE tblContactUs_Online (
  RefNo INT AUTO_INCREMENT NOT NULL,
  DomainName VARCHAR(100),
  FullName VARCHAR(100),
  CompanyName VARCHAR(100),
  PhoneNo VARCHAR(30),
  Email VARCHAR(100),
  LocationCode VARCHAR(3),
  Note VARCHAR(2000),
  Referer VARCHAR(500),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblCountry (
  CountryCode VARCHAR(2) NOT NULL,
  Description VARCHAR(100),
  TaxOn TINYINT(1),
  CurrencyCode VARCHAR(3),
  InterestRate DOUBLE,
  CalcDay INT,
  CultureCode VARCHAR(255),
  TSPriceCalcFactor DECIMAL(18,4),
  PortalCode INT,
  DefaultLanguage INT,
  OrderIndex SMALLINT,
  PRIMARY KEY (CountryCode)
);
CREATE TABLE tblCourier (
  CourierCode INT NOT NULL AUTO_INCREMENT,
  Name VARCHAR(100),
  CountryCode VARCHAR(2),
  ChargeOffset DECIMAL(18,4),
  PRIMARY KEY (CourierCode)
);
CREATE TABLE tblCourierPrice (
  CourierCode INT NOT NULL,
  ZoneCode VARCHAR(10) NOT NULL,
  Weight DECIMAL(18,4) NOT NULL,
  StreetPrice DECIMAL(19,4),
  PRIMARY KEY (CourierCode, ZoneCode, Weight)
);
CREATE TABLE tblCourierWeight (
  CourierCode INT NOT NULL,
  Weight DECIMAL(18,4) NOT NULL,
  Description VARCHAR(50),
  PRIMARY KEY (CourierCode, Weight)
);
CREATE TABLE tblCourierZone (
  CourierCode INT NOT NULL,
  ZoneCode VARCHAR(1) NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (CourierCode, ZoneCode)
);
CREATE TABLE tblCreditCard (
  CardTypeID INT NOT NULL,
  Name VARCHAR(50),
  PRIMARY KEY (CardTypeID)
);
CREATE TABLE tblCreditCardAccessHistory (
  RefNo INT AUTO_INCREMENT NOT NULL,
  Username VARCHAR(50),
  ClientID VARCHAR(20),
  DateCreated DATETIME DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblCreditCardPayment (
  OrderNumber INT NOT NULL AUTO_INCREMENT,
  AccountName VARCHAR(100),
  CardNumber VARCHAR(255),
  ExpiryYear INT,
  ExpiryMonth INT,
  PaymentAmount DECIMAL(19,4),
  CVC VARCHAR(255),
  ClientIP VARCHAR(255),
  CurrencyCode VARCHAR(3),
  PaymentDate VARCHAR(255),
  PaymentTime VARCHAR(255),
  ResultCode INT,
  CardTypeID INT,
  InvoiceNo VARCHAR(18),
  SiteID VARCHAR(5),
  ClientCode VARCHAR(6),
  PeriodCode VARCHAR(6),
  TransactionTypeID INT,
  BenefitCode VARCHAR(20),
  DateCreated DATETIME DEFAULT CURRENT_TIMESTAMP,
  ResultDescription VARCHAR(255),
  MerchantErrorCode VARCHAR(50),
  MerchantErrorMsg VARCHAR(255),
  PRIMARY KEY (OrderNumber)
);
CREATE TABLE tblCreditCardPaymentQueue (
  OrderNumber INT NOT NULL,
  PRIMARY KEY (OrderNumber)
);
CREATE TABLE tblCreditCardPaymentReceiptBreakDown (
  OrderNumber INT,
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6),
  Amount DECIMAL(19,4)
);
CREATE TABLE tblCreditCardPaymentUserDetails (
  OrderNumber INT NOT NULL,
  FirstName VARCHAR(50),
  LastName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  Email VARCHAR(100),
  DateCreated DATETIME,
  StateCode VARCHAR(255),
  PRIMARY KEY (OrderNumber)
);
CREATE TABLE tblCreditCardTransactionType (
  TransactionTypeID INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (TransactionTypeID)
);
CREATE TABLE tblCreditNote (
  CreditNoteID INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceGroup VARCHAR(50),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  PeriodCode VARCHAR(6),
  TransDate DATETIME,
  NetAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithHeldTax DECIMAL(18,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  LoyaltyCredit DECIMAL(19,4),
  PRIMARY KEY (CreditNoteID)
);
CREATE TABLE tblCreditNoteAllocation (
  CreditNoteID INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (CreditNoteID, PeriodCode)
);
CREATE TABLE tblCreditNoteJournal (
  JournalNo INT NOT NULL,
  CreditNoteID INT NOT NULL,
  PRIMARY KEY (JournalNo, CreditNoteID)
);
CREATE TABLE tblCurrency (
  CurrencyCode VARCHAR(3) NOT NULL,
  Description VARCHAR(50),
  UseDecimal TINYINT(1),
  DecimalPoint TINYINT UNSIGNED,
  PRIMARY KEY (CurrencyCode)
);
CREATE TABLE tblCurrentTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceGroup VARCHAR(50),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  TransDate DATETIME,
  `Status` INT,
  UnitQty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithheldTax DECIMAL(18,4),
  Description VARCHAR(100),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Closedby VARCHAR(50),
  ClosedTime DATETIME,
  SiteID VARCHAR(5),
  CompanyID VARCHAR(10),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  TaskRecordID INT,
  TravellingSiteID VARCHAR(255),
  HomeCurrency VARCHAR(255),
  trvCurrency VARCHAR(255),
  trvUnitCharge DECIMAL(19,4),
  trvTax DECIMAL(19,4),
  trvTaxRate DECIMAL(18,4),
  trvBillingAmount DECIMAL(19,4),
  ExchangeRate DECIMAL(18,4),
  Cost DECIMAL(19,4),
  MarkUp DECIMAL(18,4),
  ReferenceNo VARCHAR(255),
  CourierCode INT,
  CourierZone VARCHAR(255),
  CourierWeight DECIMAL(18,4),
  BookingNo INT,
  Surcharge DECIMAL(19,4),
  trvServiceTax DECIMAL(19,4),
  trvServiceTaxRate DECIMAL(18,4),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblDataVersion (
  VersionNo INT
);
CREATE TABLE tblDeliveryMethod (
  DeliveryCode INT,
  Name VARCHAR(50)
);
CREATE TABLE tblDeliveryOption (
  ClientID VARCHAR(20),
  DeliveryCode INT,
  Itemised TINYINT(1)
);
CREATE TABLE tblDepartment (
  DepartmentCode VARCHAR(9) NOT NULL,
  Description VARCHAR(50),
  IsDefault TINYINT(1),
  PRIMARY KEY (DepartmentCode)
);
CREATE TABLE tblDepositBilled (
  DepositBillNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(18),
  ClientCode VARCHAR(50),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  SiteID VARCHAR(5),
  BilledAmt DECIMAL(19,4),
  PeriodCode VARCHAR(6),
  BillingDate DATETIME,
  Note VARCHAR(250),
  Paid TINYINT(1),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  DepositNo INT,
  OwingAmt DECIMAL(19,4),
  PRIMARY KEY (DepositBillNo)
);
CREATE TABLE tblDepositJournal (
  JournalNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  DepositNo INT NOT NULL,
  PRIMARY KEY (JournalNo, DepositNo)
);
CREATE TABLE tblDepositReceipt (
  ReceiptNo INT,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  DepositNo INT
);
CREATE TABLE tblDepositRefunded (
  RefundNo INT NOT NULL AUTO_INCREMENT,
  DepositNo INT,
  RefundAmt DECIMAL(19,4),
  PeriodCode VARCHAR(6),
  RefundDate DATETIME,
  Note VARCHAR(200),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  Refundedby VARCHAR(50),
  RefundedTime DATETIME,
  ClientID VARCHAR(20),
  SiteID VARCHAR(5),
  PRIMARY KEY (RefundNo)
);
CREATE TABLE tblDictionary (
  LanguageID INT NOT NULL,
  ItemID VARCHAR(8) NOT NULL,
  AltDescription VARCHAR(200),
  PRIMARY KEY (LanguageID, ItemID)
);
CREATE TABLE tblDictionary_Activity (
  ActivityID VARCHAR(5) NOT NULL,
  LanguageID INT NOT NULL,
  AltDescription VARCHAR(200),
  PRIMARY KEY (ActivityID, LanguageID)
);
CREATE TABLE tblDictionary_Invoice (
  InvoiceID VARCHAR(5) NOT NULL,
  LanguageID INT NOT NULL,
  AltDescription VARCHAR(200),
  PRIMARY KEY (InvoiceID, LanguageID)
);
CREATE TABLE tblDiskUsageCustomRate (
  ClientID VARCHAR(20) NOT NULL,
  Rate DECIMAL(18,4),
  Compliment SMALLINT,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblDiskUsageDefaultRate (
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10),
  Compliment SMALLINT,
  PRIMARY KEY (SiteID)
);
CREATE TABLE tblDiskUsageVirtualPackageComp (
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  Compliment SMALLINT,
  PRIMARY KEY (SiteID, ItemID)
);
CREATE TABLE tblDTManualItem (
  DTItemID INT NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10),
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  GroupID INT,
  CalcFactor INT,
  PRIMARY KEY (DTItemID, SiteID)
);
CREATE TABLE tblDTManualItemMaster (
  DTItemID INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  PRIMARY KEY (DTItemID)
);
CREATE TABLE tblEnquiry (
  EnquiryNo INT NOT NULL AUTO_INCREMENT,
  Firstname VARCHAR(100),
  Lastname VARCHAR(100),
  CompanyName VARCHAR(100),
  PhoneNo VARCHAR(20),
  Note VARCHAR(300),
  CityCode VARCHAR(4),
  `Status` INT,
  EnquiryType INT,
  EnquirySource INT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  HasEnquiryBook TINYINT(1),
  DateEnquiryBookCreated DATETIME,
  Title VARCHAR(50),
  AppointDate DATETIME,
  FaxNo VARCHAR(50),
  Email VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PRIMARY KEY (EnquiryNo)
);
CREATE TABLE tblEnquiry_SuiteDeal (
  EnquiryNo INT NOT NULL,
  PeriodOrderIdx INT,
  DealMonths INT,
  DealRate DECIMAL(19,4),
  PRIMARY KEY (EnquiryNo)
);
CREATE TABLE tblEnquiry_SuiteSelection (
  EnquiryNo INT NOT NULL,
  SiteID VARCHAR(50) NOT NULL,
  SuiteNo INT NOT NULL,
  StartDate DATETIME,
  Capacity SMALLINT,
  ExternalView TINYINT(1),
  ListPrice DECIMAL(19,4),
  PRIMARY KEY (EnquiryNo, SiteID, SuiteNo)
);
CREATE TABLE tblEnquiry_ValueAdd (
  EnquiryNo INT NOT NULL,
  ProposedItemType INT,
  Qty INT,
  PRIMARY KEY (EnquiryNo)
);
CREATE TABLE tblEnquiryBook (
  EnquiryRefNo INT NOT NULL AUTO_INCREMENT,
  EnquiryDate DATETIME,
  FirstName VARCHAR(50),
  LastName VARCHAR(50),
  AltFirstname VARCHAR(100),
  AltLastname VARCHAR(100),
  Title VARCHAR(50),
  PositionTitle VARCHAR(50),
  CompanyName VARCHAR(50),
  Phone VARCHAR(50),
  Mobile VARCHAR(20),
  Fax VARCHAR(50),
  Email VARCHAR(50),
  WebAddress VARCHAR(50),
  Note VARCHAR(300),
  EnquirySource INT,
  EnquiryType INT,
  SiteID VARCHAR(5),
  ApproxStartDate DATETIME,
  NoOfPeople INT,
  TypeOfBusiness INT,
  ReferredBy VARCHAR(100),
  Agent VARCHAR(100),
  Ad VARCHAR(100),
  AltCompanyName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  AltAddressLine1 VARCHAR(100),
  AltAddressLine2 VARCHAR(100),
  AltAddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  EnquiryStatus VARCHAR(4),
  DateCreated DATETIME,
  CreatedBy VARCHAR(50),
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Description1 VARCHAR(200),
  Description2 VARCHAR(200),
  GuarantorName VARCHAR(100),
  AltGuarantorName VARCHAR(100),
  GuarantorContactNo VARCHAR(50),
  GuarantorAddress VARCHAR(300),
  AltGuarantorAddress VARCHAR(300),
  PassportNo VARCHAR(50),
  DriverLicenceNo VARCHAR(50),
  DLIssueDate VARCHAR(50),
  DLIssuePlace VARCHAR(50),
  PPIssueDate VARCHAR(50),
  PPIssuePlace VARCHAR(50),
  EnquiryNo INT,
  PRIMARY KEY (EnquiryRefNo)
);
CREATE TABLE tblEnquiryBook_SuiteDeal (
  EnquiryRefNo INT NOT NULL,
  PeriodOrderNo INT NOT NULL,
  DealMonth INT,
  DealRate DECIMAL(18,4),
  PRIMARY KEY (EnquiryRefNo, PeriodOrderNo)
);
CREATE TABLE tblEnquiryBook_SuiteSelection (
  EnquiryRefNo INT NOT NULL,
  SuiteNo INT NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  StartDate DATETIME,
  UseInProposal TINYINT(1),
  OptionNo SMALLINT,
  PRIMARY KEY (EnquiryRefNo, SuiteNo, SiteID)
);
CREATE TABLE tblEnquiryBook_ValueAdd (
  EnquiryRefNo INT NOT NULL,
  ProposalItemType INT NOT NULL,
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  Qty INT,
  ExtensionNo VARCHAR(4),
  VLAN VARCHAR(3),
  PRIMARY KEY (EnquiryRefNo, ProposalItemType)
);
CREATE TABLE tblEnquiryImage (
  EnquiryRefNo INT NOT NULL,
  CompanyLogo LONGBLOB,
  PRIMARY KEY (EnquiryRefNo)
);
CREATE TABLE tblEnquirySource (
  EnquirySource INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(50),
  PRIMARY KEY (EnquirySource)
);
CREATE TABLE tblEnquiryStatus (
  EnquiryStatus VARCHAR(4),
  Description VARCHAR(100)
);
CREATE TABLE tblEnquiryType (
  EnquiryType SMALLINT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (EnquiryType)
);
CREATE TABLE tblExchangeRate (
  CurrencyCode CHAR(3) NOT NULL,
  CurrencyToConv CHAR(3) NOT NULL,
  ExchangeRate DECIMAL(18,4),
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  PRIMARY KEY (CurrencyCode, CurrencyToConv)
);
CREATE TABLE tblExchangeRateHistory (
  PeriodCode VARCHAR(6) NOT NULL,
  CurrencyCode CHAR(3) NOT NULL,
  CurrencyToConv CHAR(3) NOT NULL,
  ExchangeRate DECIMAL(18,4),
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  PRIMARY KEY (PeriodCode, CurrencyCode, CurrencyToConv)
);
CREATE TABLE tblExtension (
  ExtensionNo VARCHAR(4) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  AllocatedTo VARCHAR(20),
  IsInterceptNo TINYINT(1),
  ItemID VARCHAR(10),
  Active TINYINT(1),
  ExtensionPrefix VARCHAR(10),
  SiteID VARCHAR(5),
  PRIMARY KEY (ExtensionNo, LocationCode)
);
CREATE TABLE tblExtensionAllocation (
  Extension VARCHAR(4),
  LocationCode VARCHAR(3),
  ExtensionRefNo INT NOT NULL AUTO_INCREMENT,
  ContactNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(18,4),
  Price DECIMAL(18,4),
  StartDate DATETIME,
  Enddate DATETIME,
  IsIntercept TINYINT(1),
  OrgID INT,
  ChargeUnit INT,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  IsObretroConnect TINYINT(1),
  IsFax TINYINT(1),
  PRIMARY KEY (ExtensionRefNo)
);
CREATE TABLE tblExtensionAllocation_Deleted (
  Extension VARCHAR(4),
  LocationCode VARCHAR(3),
  ExtensionRefNo INT NOT NULL,
  ContactNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  IsIntercept TINYINT(1),
  OrgID INT,
  ChargeUnit INT,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  IsObretroConnect TINYINT(1),
  IsFax TINYINT(1),
  PRIMARY KEY (ExtensionRefNo)
);
CREATE TABLE tblExtensionDivert (
  ExtensionRefNo INT NOT NULL,
  DivertNumber VARCHAR(20) NOT NULL,
  ExtensionNo VARCHAR(4),
  LocationCode VARCHAR(3),
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ContactNo INT,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ExtensionRefNo, DivertNumber)
);
CREATE TABLE tblExtensionPool (
  ExtensionNo VARCHAR(4) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  PRIMARY KEY (ExtensionNo, LocationCode)
);
CREATE TABLE tblExternalTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  TransDate DATETIME,
  ChargeAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  Description VARCHAR(300),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblFollowUpItem (
  EnquiryRefNo INT NOT NULL,
  LineRef INT NOT NULL,
  ActionDate DATETIME,
  ActionItem VARCHAR(200),
  Completed TINYINT(1),
  DateCreated DATETIME,
  CreatedBy VARCHAR(50),
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  IsActionItem TINYINT(1),
  PRIMARY KEY (EnquiryRefNo, LineRef)
);
CREATE TABLE tblGlobalClient (
  GlobalID INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  Createdby VARCHAR(50),
  IsBlackduck TINYINT(1),
  PRIMARY KEY (GlobalID)
);
CREATE TABLE tblGlobalClientLink (
  ClientID VARCHAR(20) NOT NULL,
  GlobalID INT NOT NULL,
  DateCreated DATETIME,
  Createdby VARBINARY(50),
  PRIMARY KEY (ClientID, GlobalID)
);
CREATE TABLE tblHottdeskAllocation (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ContactNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblHottdeskAllocation_Deleted (
  RefNo INT NOT NULL,
  ContactNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkUp TINYINT(1),
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblHottdeskClientPackage (
  RefNo INT NOT NULL AUTO_INCREMENT,
  HottdeskUsername VARCHAR(50),
  PackageID INT,
  ClientID VARCHAR(18),
  ContactNo INT,
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  StartDate DATETIME,
  EndDate DATETIME,
  LastDateBilled DATETIME,
  OverridePrice TINYINT(1),
  Price DECIMAL(19,4),
  ListPrice DECIMAL(19,4),
  `Terminated` TINYINT(1),
  DateRegistered DATETIME,
  LastUpdated DATETIME,
  AcceptMarkUp TINYINT(1),
  ReverseProrata TINYINT(1),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblHottdeskClientPackageActive (
  HottdeskUsername VARCHAR(50) NOT NULL,
  PackageID INT NOT NULL,
  ClientID VARCHAR(18),
  ContactNo INT,
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  StartDate DATETIME,
  LastDateBilled DATETIME,
  OverridePrice TINYINT(1),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  DateRegistered DATETIME,
  AcceptMarkUp TINYINT(1),
  ReverseProrata TINYINT(1),
  EndDate DATETIME,
  PRIMARY KEY (HottdeskUsername, PackageID)
);
CREATE TABLE tblHottdeskClientService (
  Username VARCHAR(50),
  ServiceID INT,
  StartDate DATETIME,
  EndDate DATETIME,
  LastDateBilled DATETIME,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  DateCreated DATETIME,
  AcceptMarkUp TINYINT(1),
  ReverseProrata TINYINT(1),
  `Terminated` TINYINT(1),
  RefNo INT NOT NULL AUTO_INCREMENT,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblHottdeskClientServiceActive (
  ServiceID INT NOT NULL,
  Username VARCHAR(50) NOT NULL,
  StartDate DATETIME,
  EndDate DATETIME,
  LastDateBilled DATETIME,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  DateCreated DATETIME,
  AcceptMarkUp TINYINT(1),
  ReverseProrata TINYINT(1),
  PRIMARY KEY (ServiceID, Username)
);
CREATE TABLE tblHottdeskPackage (
  PackageID INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  ItemID VARCHAR(10),
  DefaultPackage TINYINT(1),
  DefaultCompUnit INT,
  `Status` INT,
  CountryCode VARCHAR(2),
  PRIMARY KEY (PackageID)
);
CREATE TABLE tblHottdeskService (
  ServiceID INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  ActionLinkCode INT,
  IsBasicService TINYINT(1),
  ItemID VARCHAR(10),
  PRIMARY KEY (ServiceID)
);
CREATE TABLE tblHottdeskServiceAvailability (
  ServiceID INT NOT NULL,
  CountryCode VARCHAR(2) NOT NULL,
  PRIMARY KEY (ServiceID, CountryCode)
);
CREATE TABLE tblHottdeskServiceOnPackage (
  PackageID INT NOT NULL,
  ServiceID INT NOT NULL,
  PRIMARY KEY (PackageID, ServiceID)
);
CREATE TABLE tblImage (
  ClientID VARCHAR(20) NOT NULL,
  CompanyLogo LONGBLOB,
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblInternetUsage (
  RefNo INT AUTO_INCREMENT NOT NULL,
  LocationCode VARCHAR(3),
  PeriodCode VARCHAR(6),
  VLAN VARCHAR(10),
  ClientID VARCHAR(20),
  UsageDate DATETIME,
  TimeUnit INT,
  Upload DECIMAL(19,4),
  Download DECIMAL(19,4),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblInvoice (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  SubTotal DECIMAL(19,4),
  Tax DECIMAL(19,4),
  GrandTotal DECIMAL(19,4),
  BalanceRemaining DECIMAL(19,4),
  LoyaltyCredit DECIMAL(19,4),
  BalanceForwarded DECIMAL(19,4),
  LessReceipt DECIMAL(19,4),
  InvoiceDate DATETIME,
  BalanceForwardTo DECIMAL(19,4),
  WithHeldTax DECIMAL(19,4),
  DepositBilled DECIMAL(19,4),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Journal DECIMAL(19,4),
  DepositRepaid DECIMAL(19,4),
  ReceiptFromDeposit DECIMAL(19,4),
  DepositHeld DECIMAL(19,4),
  AgingBalance DECIMAL(19,4),
  AgingBalance60 DECIMAL(19,4),
  AgingBalance90 DECIMAL(19,4),
  DepositOutstanding DECIMAL(19,4),
  ServiceTax DECIMAL(19,4),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblInvoiceGroup (
  InvoiceID VARCHAR(5) NOT NULL,
  InvoiceGroup VARCHAR(20),
  Description VARCHAR(200),
  PRIMARY KEY (InvoiceID)
);
CREATE TABLE tblInvoiceLine (
  InvoiceNo VARCHAR(18) NOT NULL,
  InvoiceLineNo INT NOT NULL,
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceCode VARCHAR(50),
  ItemID VARCHAR(10),
  TransDate DATETIME,
  PeriodCode VARCHAR(6),
  UnitQty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithheldTax DECIMAL(18,4),
  TaxRate DECIMAL(18,4),
  WithHeldTaxRate DECIMAL(18,4),
  Description VARCHAR(100),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  TravellingSiteID VARCHAR(255),
  HomeCurrency VARCHAR(255),
  trvCurrency VARCHAR(255),
  trvUnitCharge DECIMAL(19,4),
  trvBillingAmount DECIMAL(19,4),
  trvTax DECIMAL(19,4),
  trvTaxRate DECIMAL(18,4),
  ExchangeRate DECIMAL(18,4),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  trvServiceTaxRate DECIMAL(18,4),
  trvServiceTax INT,
  ServiceTaxRate DECIMAL(18,4),
  ServiceTax INT,
  TransactionType INT,
  TransactionNo INT,
  PRIMARY KEY (InvoiceNo, InvoiceLineNo)
);
CREATE TABLE tblInvoiceLinePreview (
  InvoiceNo VARCHAR(18) NOT NULL,
  InvoiceLineNo INT NOT NULL,
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  InvoiceCode VARCHAR(50),
  ItemID VARCHAR(10),
  TransDate DATETIME,
  PeriodCode VARCHAR(6),
  UnitQty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithheldTax DECIMAL(18,4),
  TaxRate DECIMAL(18,4),
  WithHeldTaxRate DECIMAL(18,4),
  Description VARCHAR(100),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  TravellingSiteID VARCHAR(255),
  HomeCurrency VARCHAR(255),
  trvCurrency VARCHAR(255),
  trvUnitCharge DECIMAL(19,4),
  trvBillingAmount DECIMAL(19,4),
  trvTax DECIMAL(19,4),
  trvTaxRate DECIMAL(18,4),
  ExchangeRate DECIMAL(18,4),
  Createdby VARCHAR(50),
  DateEntered DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  TransactionNo INT,
  TransactionType INT,
  ServiceTax INT,
  ServiceTaxRate DECIMAL(18,4),
  trvServiceTax INT,
  trvServiceTaxRate DECIMAL(18,4),
  PRIMARY KEY (InvoiceNo, InvoiceLineNo)
);
CREATE TABLE tblInvoicePreview (
  InvoiceNo VARCHAR(18) NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  SubTotal DECIMAL(19,4),
  Tax DECIMAL(19,4),
  GrandTotal DECIMAL(19,4),
  BalanceRemaining DECIMAL(19,4),
  LoyaltyCredit DECIMAL(19,4),
  BalanceForwarded DECIMAL(19,4),
  LessReceipt DECIMAL(19,4),
  InvoiceDate DATETIME,
  BalanceForwardTo DECIMAL(19,4),
  WithHeldTax DECIMAL(19,4),
  DepositBilled DECIMAL(19,4),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Journal DECIMAL(19,4),
  DepositRepaid DECIMAL(19,4),
  ReceiptFromDeposit DECIMAL(19,4),
  AgingBalance DECIMAL(19,4),
  AgingBalance60 DECIMAL(19,4),
  AgingBalance90 DECIMAL(19,4),
  DepositHeld DECIMAL(19,4),
  DepositOutstanding DECIMAL(19,4),
  ServiceTax DECIMAL(19,4),
  PRIMARY KEY (InvoiceNo)
);
CREATE TABLE tblInvoicePreviewHistory (
  RefNo INT AUTO_INCREMENT NOT NULL,
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  Username VARCHAR(50),
  DateCreated DATETIME DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblISOCountry (
  CountryCode VARCHAR(2) NOT NULL,
  CountryName VARCHAR(255),
  PRIMARY KEY (CountryCode)
);
CREATE TABLE tblItemMaster (
  ItemID VARCHAR(10) NOT NULL,
  ItemCode VARCHAR(20),
  ItemName VARCHAR(50),
  Description VARCHAR(200),
  ActivityID VARCHAR(5),
  ChargeType INT,
  ItemType INT,
  Discount TINYINT(1),
  TaskTimer TINYINT(1),
  LoyaltyCredit TINYINT(1),
  PRIMARY KEY (ItemID)
);
CREATE TABLE tblItemPrice (
  ItemID VARCHAR(10) NOT NULL,
  CountryCode VARCHAR(2) NOT NULL,
  BasePrice DECIMAL(19,4),
  TaxCode INT,
  WithHoldingTax INT,
  ChargeUnit INT,
  LoyaltyCreditRate DECIMAL(19,4),
  ServiceTaxCode INT,
  LastUpdated DATETIME,
  PRIMARY KEY (ItemID, CountryCode)
);
CREATE TABLE tblItemType (
  ItemType INT,
  Description VARCHAR(100)
);
CREATE TABLE tblJournal (
  JournalNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  ReceiptDate DATETIME,
  AmountPaid DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  JournalType INT,
  PRIMARY KEY (JournalNo)
);
CREATE TABLE tblJournalAllocation (
  JournalNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (JournalNo, PeriodCode)
);
CREATE TABLE tblJournalType (
  JournalTypeID INT NOT NULL,
  Description VARCHAR(50),
  PRIMARY KEY (JournalTypeID)
);
CREATE TABLE tblLanguage (
  LanguageID INT NOT NULL,
  LanguageCode VARCHAR(255),
  LanguageName VARCHAR(255),
  NameDescending TINYINT(1),
  PRIMARY KEY (LanguageID)
);
CREATE TABLE tblLease (
  RefNo INT NOT NULL AUTO_INCREMENT,
  SuiteNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  ChargeUnit INT,
  CreatedBy VARCHAR(10),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblLease_Deleted (
  RefNo INT NOT NULL,
  SuiteNo INT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  ChargeUnit INT,
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblLocation (
  AltDescription VARCHAR(200),
  ProxyURL VARCHAR(255),
  LocationCode VARCHAR(3) NOT NULL,
  Description VARCHAR(100),
  CityCode VARCHAR(4),
  DefaultChargePerMin DECIMAL(19,4),
  DefaultChargePerMB DECIMAL(19,4),
  Complementary INT,
  ChargeType INT,
  Phone VARCHAR(20),
  Fax VARCHAR(20),
  PRIMARY KEY (LocationCode)
);
CREATE TABLE tblLocationIBSSetting (
  LocationCode VARCHAR(3) NOT NULL,
  MinMBPerDay DECIMAL(19,4),
  DefaultChargePerMin DECIMAL(19,4),
  DefaultChargePerMB DECIMAL(19,4),
  Complementary INT,
  ChargeType INT,
  PRIMARY KEY (LocationCode)
);
CREATE TABLE tblLocationPhoneInfo (
  LocationCode VARCHAR(3) NOT NULL,
  CountryPrefix VARCHAR(10),
  AreaPrefix VARCHAR(10),
  ExtensionPrefix VARCHAR(10),
  PRIMARY KEY (LocationCode)
);
CREATE TABLE tblLoyaltyCreditTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  SiteID VARCHAR(5),
  Amount DECIMAL(19,4),
  Createdby VARCHAR(50),
  PeriodCode VARCHAR(6),
  Note VARCHAR(200),
  DateCreated DATETIME DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblMenuList1 (
  MenuName VARCHAR(50),
  MenuList1Index INT NOT NULL,
  PRIMARY KEY (MenuList1Index)
);
CREATE TABLE tblMenuList2 (
  MenuList1Index INT,
  MenuList2Index INT,
  MenuName VARCHAR(50),
  TagOnToolBar VARCHAR(20)
);
CREATE TABLE tblMenuList3 (
  MenuList1Index INT NOT NULL,
  MenuList2Index INT NOT NULL,
  MenuList3Index INT NOT NULL,
  MenuName VARCHAR(50),
  TagOnToolBar VARCHAR(20),
  PRIMARY KEY (MenuList1Index, MenuList2Index, MenuList3Index)
);
CREATE TABLE tblNetbillingInfo (
  VLANNo VARCHAR(3) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  SiteID VARCHAR(5),
  ClientID VARCHAR(18) NOT NULL,
  NoOfConnection INT,
  ChargePerMin DECIMAL(19,4),
  ChargePerMB DECIMAL(19,4),
  Complementary INT,
  ChargeType INT,
  VPNConnection INT,
  DateTerminated DATETIME,
  PRIMARY KEY (VLANNo, LocationCode, ClientID)
);
CREATE TABLE tblNonOtiisGroupAccountSummary (
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  SuiteRent DECIMAL(19,4),
  Security DECIMAL(19,4),
  SubTotal DECIMAL(19,4),
  Tax DECIMAL(19,4),
  Total DECIMAL(19,4),
  GrandTotal DECIMAL(19,4),
  Services DECIMAL(19,4),
  OutGoing DECIMAL(19,4),
  Bar DECIMAL(19,4),
  Boardroom DECIMAL(19,4),
  CarPark DECIMAL(19,4),
  Phone DECIMAL(19,4),
  PhoneUsage DECIMAL(19,4),
  Courier DECIMAL(19,4),
  Fax DECIMAL(19,4),
  Photocopying DECIMAL(19,4),
  Post DECIMAL(19,4),
  Stationery DECIMAL(19,4),
  TypingService DECIMAL(19,4),
  Sundry DECIMAL(19,4)
);
CREATE TABLE tblNonPCICountry (
  CountryCode VARCHAR(2) NOT NULL,
  PRIMARY KEY (CountryCode)
);
CREATE TABLE tblObretroCredential (
  Username VARCHAR(50),
  OTIISUsername VARCHAR(50) NOT NULL,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (OTIISUsername)
);
CREATE TABLE tblObretroTeam (
  Username VARCHAR(50) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  Firstname VARCHAR(50),
  Lastname VARCHAR(50),
  AltFirstname VARCHAR(50),
  AltLastname VARCHAR(50),
  Email VARCHAR(100),
  Extension VARCHAR(4),
  GroupID INT,
  PRIMARY KEY (Username, SiteID)
);
CREATE TABLE tblObretroTeamMessage (
  Username VARCHAR(50) NOT NULL,
  Message VARCHAR(1000),
  AltMessage VARCHAR(1000),
  PRIMARY KEY (Username)
);
CREATE TABLE tblObretroTeamPhoto (
  Username VARCHAR(50) NOT NULL,
  TeamPhoto LONGBLOB,
  Version INT,
  PRIMARY KEY (Username)
);
CREATE TABLE tblOfficeClientSeller (
  ClientID VARCHAR(20) NOT NULL,
  Username VARCHAR(50),
  DateOfSale DATETIME,
  TypeOfSale INT,
  CommissionAmount DECIMAL(19,4),
  CommissionPaidTo VARCHAR(255),
  PRIMARY KEY (ClientID)
);
CREATE TABLE tblOfficeMarket (
  LocationCode VARCHAR(3) NOT NULL,
  LeaseRisk VARCHAR(50),
  SecurityDeposit DECIMAL(19,4),
  OfficeFitOut DECIMAL(19,4),
  SecretarySalary DECIMAL(19,4),
  ReceptionistSalary DECIMAL(19,4),
  PhonePrice DECIMAL(19,4),
  InternetPrice DECIMAL(19,4),
  MinOfficeSize DECIMAL(18,4),
  MonthlyRent DECIMAL(19,4),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (LocationCode)
);
CREATE TABLE tblOfficePortal (
  PortalCode INT NOT NULL,
  Description VARCHAR(100),
  OfficeURL VARCHAR(255),
  FTPURL VARCHAR(255),
  PRIMARY KEY (PortalCode)
);
CREATE TABLE tblOfficePortalEntry (
  RefNo INT AUTO_INCREMENT NOT NULL,
  Username VARCHAR(50),
  ActionCode INT,
  PortalCode INT,
  DateCreated DATETIME DEFAULT CURRENT_TIMESTAMP,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblOfficePreApproval (
  AuthCode VARCHAR(50) NOT NULL,
  CountryCode VARCHAR(2) NOT NULL,
  Term INT,
  DiscountRate DECIMAL(18,4),
  Approver VARCHAR(255),
  DateCreated DATETIME,
  Factor INT,
  `Status` TINYINT(1),
  PRIMARY KEY (AuthCode, CountryCode)
);
CREATE TABLE tblPasswordDictionary (
  InvalidPassword VARCHAR(50) NOT NULL,
  PRIMARY KEY (InvalidPassword)
);
CREATE TABLE tblPaymentGateway (
  CurrencyCode VARCHAR(3) NOT NULL,
  CreditCardID INT NOT NULL,
  MerchantID INT,
  PRIMARY KEY (CurrencyCode, CreditCardID)
);
CREATE TABLE tblPaymentMerchant (
  MerchantID INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (MerchantID)
);
CREATE TABLE tblPaymentMethod (
  PaymentCode INT NOT NULL,
  Name VARCHAR(50),
  PRIMARY KEY (PaymentCode)
);
CREATE TABLE tblPaymentType (
  PaymentCode VARCHAR(2) NOT NULL,
  Description VARCHAR(50),
  PRIMARY KEY (PaymentCode)
);
CREATE TABLE tblPeriodStatus (
  PeriodStatus INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (PeriodStatus)
);
CREATE TABLE tblPersonalCredential (
  Username VARCHAR(50) NOT NULL,
  Password VARCHAR(300),
  Active TINYINT(1),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  ResetPassword TINYINT(1),
  PRIMARY KEY (Username)
);
CREATE TABLE tblPINCode (
  ClientID VARCHAR(20) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  PINCode VARCHAR(10),
  ContactNo INT NOT NULL,
  SharedByOther TINYINT(1),
  FAXCode VARCHAR(10),
  PRIMARY KEY (ClientID, ContactNo, SiteID)
);
CREATE TABLE tblProposalItem (
  ProposalItemType INT NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10),
  PRIMARY KEY (ProposalItemType, SiteID)
);
CREATE TABLE tblProposalItemType (
  ProposalItemType INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (ProposalItemType)
);
CREATE TABLE tblProposedTenancy (
  TenancyProposalNo INT NOT NULL AUTO_INCREMENT,
  ProspectID INT,
  SiteID VARCHAR(5),
  CompanyName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  PhoneNo VARCHAR(20),
  Mobile VARCHAR(20),
  Email VARCHAR(100),
  StartDate DATETIME,
  MoveInDate DATETIME,
  InitialTerm INT,
  NoticePeriod INT,
  Comment VARCHAR(2000),
  NoOfPeople INT,
  ProposalNo INT,
  LanguageID INT,
  ExecutiveDesk INT,
  ExecutiveChair INT,
  VisitorsChair INT,
  Cabinet INT,
  BusinessRegNumber VARCHAR(255),
  WebAddress VARCHAR(50),
  NoOfExt INT,
  NoOfInternet INT,
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyBankDetail (
  TenancyProposalNo INT NOT NULL,
  BankName VARCHAR(100),
  BranchNo VARCHAR(255),
  AccountName VARCHAR(100),
  AccountNo VARCHAR(20),
  SwiftCode VARCHAR(50),
  StartDateOfDebit DATETIME,
  IBAN VARCHAR(255),
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyCommercialReference (
  TenancyProposalNo INT NOT NULL,
  RefNo INT NOT NULL,
  ContactName VARCHAR(100),
  CompanyName VARCHAR(50),
  PhoneNo VARCHAR(20),
  PRIMARY KEY (TenancyProposalNo, RefNo)
);
CREATE TABLE tblProposedTenancyDeal (
  TenancyProposalNo INT NOT NULL,
  AuthCode VARCHAR(255),
  DiscountTerm1 INT,
  DiscountRate1 DECIMAL(18,4),
  DiscountTerm2 INT,
  DiscountRate2 DECIMAL(18,4),
  DiscountTerm3 INT,
  DiscountRate3 DECIMAL(18,4),
  Comments VARCHAR(255),
  ShowRenewPlan TINYINT(1),
  RentRenewPlanCode INT,
  Percentage DECIMAL(18,4),
  DealDefined DECIMAL(18,4),
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyDefaultItem (
  CountryCode VARCHAR(2) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  DefaultQty INT,
  OrderIndex INT,
  PerPerson TINYINT(1),
  PRIMARY KEY (CountryCode, ItemID)
);
CREATE TABLE tblProposedTenancyGuarantor (
  TenancyProposalNo INT NOT NULL,
  CompanyName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  PhoneNo VARCHAR(20),
  Email VARCHAR(100),
  IDNumber VARCHAR(255),
  DateIssued DATETIME,
  IssuingState VARCHAR(255),
  TypeOfID INT,
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyHOAddress (
  TenancyProposalNo INT NOT NULL,
  ContactName VARCHAR(100),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  Email VARCHAR(100),
  PhoneNo VARCHAR(20),
  CompanyName VARCHAR(50),
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyInvoice (
  TenancyProposalNo INT NOT NULL,
  SubTotal DECIMAL(19,4),
  Tax DECIMAL(19,4),
  SecurityDeposit DECIMAL(19,4),
  GrandTotal DECIMAL(19,4),
  ServiceTax DECIMAL(19,4),
  SecurityDepositTerm INT,
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblProposedTenancyInvoiceItem (
  TenancyProposalNo INT NOT NULL,
  ItemID VARCHAR(10),
  Qty INT,
  UnitPrice DECIMAL(19,4),
  Notes VARCHAR(300),
  OrderIndex INT,
  TaxRate DECIMAL(18,4),
  ServiceTaxRate DECIMAL(18,4),
  DisplayQty TINYINT(1),
  LineItemNo INT NOT NULL,
  PRIMARY KEY (TenancyProposalNo, LineItemNo)
);
CREATE TABLE tblProposedTenancySuite (
  TenancyProposalNo INT NOT NULL,
  SuiteNo INT NOT NULL,
  ListPrice DECIMAL(19,4),
  Outgoing DECIMAL(19,4),
  PRIMARY KEY (TenancyProposalNo, SuiteNo)
);
CREATE TABLE tblProposedTenancySuiteAllocation (
  TenancyProposalNo INT NOT NULL,
  SuiteNo INT NOT NULL,
  RefNo INT NOT NULL,
  Price DECIMAL(19,4),
  StartDate DATETIME,
  EndDate DATETIME,
  PRIMARY KEY (TenancyProposalNo, SuiteNo, RefNo)
);
CREATE TABLE tblProspectEnquirySource (
  EnquirySourceID INT NOT NULL,
  EnquirySourceDescription VARCHAR(2000),
  PRIMARY KEY (EnquirySourceID)
);
CREATE TABLE tblProspectEnquirySourceDetail (
  EnquirySourceID INT NOT NULL,
  EnquirySourceDetailID INT NOT NULL,
  EnquirySourceDescription VARCHAR(2000),
  DetailAvailable TINYINT(1),
  DetailRequired TINYINT(1),
  PRIMARY KEY (EnquirySourceID, EnquirySourceDetailID)
);
CREATE TABLE tblReceipt (
  ReceiptNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  ReceiptDate DATETIME,
  AmountPaid DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  Dishonoured TINYINT(1),
  PaymentCode INT,
  AuthorisationNo VARCHAR(50),
  CardTypeID INT,
  DepositBillNo INT,
  PRIMARY KEY (ReceiptNo)
);
CREATE TABLE tblReceiptAllocation (
  ReceiptNo INT NOT NULL,
  AllocatedAmt DECIMAL(19,4),
  InvoiceNo VARCHAR(18),
  PeriodCode VARCHAR(6) NOT NULL,
  PRIMARY KEY (PeriodCode, ReceiptNo)
);
CREATE TABLE tblRecurringAllocation (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(20),
  ItemType INT,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  Qty INT,
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  CreatedBy VARCHAR(10),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  ClientCode VARCHAR(6),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblRecurringAllocation_Deleted (
  RefNo INT NOT NULL,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  ItemType INT,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  Qty INT,
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblRecurringCharge (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ItemID VARCHAR(10),
  ItemCode VARCHAR(20),
  ActivityCode VARCHAR(50),
  ActivityID VARCHAR(5),
  InvoiceID VARCHAR(5),
  InvoiceCode VARCHAR(50),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  Unitqty INT,
  UnitCharge DECIMAL(19,4),
  BillingAmount DECIMAL(19,4),
  Tax DECIMAL(18,4),
  WithHeldTax DECIMAL(18,4),
  Note VARCHAR(200),
  SiteID VARCHAR(5),
  PeriodCode VARCHAR(6),
  CreatedBy VARCHAR(10),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblRegionalItemTax (
  ItemID VARCHAR(10) NOT NULL,
  TaxCode INT NOT NULL,
  CountryCode VARCHAR(2) NOT NULL,
  PRIMARY KEY (ItemID, TaxCode, CountryCode)
);
CREATE TABLE tblRegionalTax (
  TaxCode INT NOT NULL AUTO_INCREMENT,
  Name VARCHAR(50),
  Description VARCHAR(100),
  TaxRegionCode INT,
  PRIMARY KEY (TaxCode)
);
CREATE TABLE tblRegionalTaxRate (
  TaxRateRef INT NOT NULL AUTO_INCREMENT,
  TaxRate DECIMAL(18,4),
  DateEffective DATETIME,
  DateEnd DATETIME,
  TaxCode INT,
  PRIMARY KEY (TaxRateRef)
);
CREATE TABLE tblReportCollection (
  CollectionID INT NOT NULL AUTO_INCREMENT,
  Description VARCHAR(100),
  PRIMARY KEY (CollectionID)
);
CREATE TABLE tblReportSecurityMatrix (
  CollectionID INT NOT NULL,
  GroupID INT NOT NULL,
  PRIMARY KEY (CollectionID, GroupID)
);
CREATE TABLE tblResource (
  ResourceID INT NOT NULL AUTO_INCREMENT,
  ResourceName VARCHAR(100),
  Complimentable TINYINT(1),
  ResourceTypeID INT,
  `Status` INT,
  SiteID VARCHAR(5),
  ItemIDUnit VARCHAR(10),
  ItemIDFlatRate VARCHAR(10),
  ItemIDWeekEnd VARCHAR(10),
  ItemIDAfterHour VARCHAR(10),
  Username VARCHAR(50),
  GroupID INT,
  ItemIDComp VARCHAR(10),
  MaxCompUnit INT,
  ItemIDAfterMin VARCHAR(10),
  PRIMARY KEY (ResourceID)
);
CREATE TABLE tblResourceType (
  ResourceTypeID INT NOT NULL,
  Description VARCHAR(100),
  SecretaryService TINYINT(1),
  PRIMARY KEY (ResourceTypeID)
);
CREATE TABLE tblSASPData (
  SiteID VARCHAR(5) NOT NULL,
  AppID INT NOT NULL,
  User_Auth VARCHAR(50),
  Pass_Auth VARCHAR(100),
  DBName VARCHAR(50),
  Server VARCHAR(100),
  LocationCode VARCHAR(3),
  UseSecure TINYINT(1),
  PRIMARY KEY (SiteID, AppID)
);
CREATE TABLE tblSecretaryService (
  ResourceID INT NOT NULL,
  Username VARCHAR(50) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  GroupID INT,
  PRIMARY KEY (ResourceID, Username, SiteID)
);
CREATE TABLE tblSecurityDeposit (
  DepositNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  SiteID VARCHAR(5),
  BilledAmt DECIMAL(19,4),
  DatePaid DATETIME,
  AmtHeld DECIMAL(19,4),
  PeriodCode VARCHAR(6),
  DepositBillNo INT,
  Note VARCHAR(200),
  BillingDate DATETIME,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (DepositNo)
);
CREATE TABLE tblSecurityGroup (
  GroupID INT NOT NULL AUTO_INCREMENT,
  GroupName VARCHAR(50),
  Description VARCHAR(250),
  ReportAccessLevel INT,
  PRIMARY KEY (GroupID)
);
CREATE TABLE tblSecurityMatrix1 (
  GroupID INT NOT NULL,
  MenuList1Index INT NOT NULL,
  PRIMARY KEY (GroupID, MenuList1Index)
);
CREATE TABLE tblSecurityMatrix2 (
  GroupID INT NOT NULL,
  MenuList1Index INT NOT NULL,
  MenuList2Index INT NOT NULL,
  TagOnToolBar VARCHAR(20),
  PRIMARY KEY (GroupID, MenuList1Index, MenuList2Index)
);
CREATE TABLE tblSecurityMatrix3 (
  GroupID INT,
  MenuList1Index INT,
  MenuList2Index INT,
  MenuList3Index INT,
  TagOnToolBar VARCHAR(20)
);
CREATE TABLE tblServiceItemSplitRate (
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  ServiceSplitRate DECIMAL(19,4),
  PRIMARY KEY (SiteID, ItemID)
);
CREATE TABLE tblServiceTax (
  TaxCode INT NOT NULL AUTO_INCREMENT,
  Name VARCHAR(50),
  Description VARCHAR(200),
  CountryCode VARCHAR(2),
  TaxLevel INT,
  PRIMARY KEY (TaxCode)
);
CREATE TABLE tblServiceTaxRate (
  TaxCode INT NOT NULL,
  TaxRateRef INT NOT NULL,
  TaxRate DECIMAL(18,4),
  DateEffective DATETIME,
  DateEnd DATETIME,
  Mutiphier INT,
  PRIMARY KEY (TaxCode, TaxRateRef)
);
CREATE TABLE tblSite (
  SiteID VARCHAR(5) NOT NULL,
  SiteName VARCHAR(50),
  AltSiteName VARCHAR(50),
  Description VARCHAR(200),
  AltDescription VARCHAR(200),
  Phone VARCHAR(20),
  Fax VARCHAR(20),
  WebPage VARCHAR(50),
  Email VARCHAR(50),
  LocationCode VARCHAR(3),
  SiteType INT,
  AddressLine1 VARCHAR(200),
  AddressLine2 VARCHAR(200),
  AddressLine3 VARCHAR(200),
  AltAddressLine1 VARCHAR(200),
  AltAddressLine2 VARCHAR(200),
  AltAddressLine3 VARCHAR(200),
  PostCode VARCHAR(20),
  CompanyID VARCHAR(50),
  HottdeskCode VARCHAR(3),
  TaxOnTotal TINYINT(1),
  TaxRate DECIMAL(18,4),
  AccountName VARCHAR(100),
  AltAccountName VARCHAR(100),
  BranchName VARCHAR(100),
  AltBranchName VARCHAR(100),
  BranchNumber VARCHAR(20),
  AccountType VARCHAR(50),
  AltAccountType VARCHAR(50),
  BSBNumber VARCHAR(34),
  AccountNo VARCHAR(50),
  SwiftCode VARCHAR(50),
  ObretroSpace VARCHAR(100),
  CommonSpace VARCHAR(100),
  BankName VARCHAR(100),
  AltBankName VARCHAR(100),
  CallBilling TINYINT(1),
  InternetBilling TINYINT(1),
  AccountSummary TINYINT(1),
  CallBillingLimit DECIMAL(19,4),
  InternetBillingLimit DECIMAL(19,4),
  HottdeskVersion DECIMAL(19,4),
  MerchantID VARCHAR(50),
  TerminalID VARCHAR(50),
  InvoiceNote VARCHAR(255),
  AltInvoiceNote VARCHAR(255),
  ReportType INT,
  WorkstationPackagesEnabled TINYINT(1),
  PRIMARY KEY (SiteID)
);
CREATE TABLE tblSiteCCGateway (
  SiteID VARCHAR(5),
  MerchantID INT,
  TerminalID VARCHAR(50),
  ObretroCode VARCHAR(255)
);
CREATE TABLE tblSiteContent (
  SiteID VARCHAR(5) NOT NULL,
  LanguageCode INT NOT NULL,
  SiteName VARCHAR(50),
  PRIMARY KEY (SiteID, LanguageCode)
);
CREATE TABLE tblSiteEmail (
  SiteID VARCHAR(5),
  Email VARCHAR(100),
  ApplicationID INT
);
CREATE TABLE tblSiteSetUpFee (
  SiteID VARCHAR(5) NOT NULL,
  ItemID VARCHAR(10),
  SetUpTypeID INT NOT NULL,
  PRIMARY KEY (SiteID, SetUpTypeID)
);
CREATE TABLE tblSiteType (
  SiteType INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (SiteType)
);
CREATE TABLE tblSmartOfficeCount (
  PeriodCode VARCHAR(8) NOT NULL,
  ClientID VARCHAR(20) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  SiteID VARCHAR(5),
  Qty INT,
  Closed TINYINT(1),
  PRIMARY KEY (ClientID, ItemID, PeriodCode)
);
CREATE TABLE tblSpaceMeasurement (
  SpaceMeasurementName VARCHAR(50) NOT NULL,
  SpaceMeasuremenUnit VARCHAR(50) NOT NULL,
  PRIMARY KEY (SpaceMeasurementName, SpaceMeasuremenUnit)
);
CREATE TABLE tblStandardCode (
  StandardCode VARCHAR(20) NOT NULL,
  PRIMARY KEY (StandardCode)
);
CREATE TABLE tblStandardDescription (
  StandardCode VARCHAR(20) NOT NULL,
  StandardDesc VARCHAR(400),
  LanguageID INT,
  DescriptionNo INT NOT NULL,
  RecommendedUnit INT,
  CountryCode VARCHAR(2),
  PRIMARY KEY (StandardCode, DescriptionNo)
);
CREATE TABLE tblState (
  CountryCode VARCHAR(2) NOT NULL,
  StateCode VARCHAR(50) NOT NULL,
  StateName VARCHAR(255),
  PRIMARY KEY (CountryCode, StateCode)
);
CREATE TABLE tblSubClient (
  SubClientCode VARCHAR(6) NOT NULL,
  SubClientName VARCHAR(100),
  ClientID VARCHAR(18) NOT NULL,
  PRIMARY KEY (SubClientCode, ClientID)
);
CREATE TABLE tblSuite (
  SuiteNo INT NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  Description VARCHAR(100),
  RentPrice DECIMAL(19,4),
  ExternalView TINYINT(1),
  OnLeaseTo VARCHAR(255),
  ItemID VARCHAR(10),
  Capacity INT,
  SquareMetre DECIMAL(19,4),
  Outgoing DECIMAL(19,4),
  Active TINYINT(1),
  FeasibilityPrice DECIMAL(19,4),
  MarkUp DECIMAL(18,4),
  AcceptMarkUp TINYINT(1),
  SpaceUnit VARCHAR(255),
  PRIMARY KEY (SuiteNo, SiteID)
);
CREATE TABLE tblTaskRecord (
  TaskRecordID INT NOT NULL AUTO_INCREMENT,
  Username VARCHAR(50),
  ItemID VARCHAR(8),
  ItemCode VARCHAR(50),
  ActivityID VARCHAR(5),
  ActivityCode VARCHAR(50),
  InvoiceCode VARCHAR(50),
  InvoiceID VARCHAR(5),
  ClientID VARCHAR(18),
  ClientCode VARCHAR(50),
  SiteID VARCHAR(5),
  Duration INT,
  OriginalUnit INT,
  Unit INT,
  UnitCharge DECIMAL(19,4),
  Tax DECIMAL(18,4),
  BillingAmt DECIMAL(19,4),
  DateCreated DATETIME,
  `Status` INT,
  Description VARCHAR(250),
  SubClientCode VARCHAR(50),
  SubClientName VARCHAR(100),
  Closed TINYINT(1),
  LastResumeTime DATETIME,
  RowStatus VARCHAR(255),
  ICON VARCHAR(255),
  Selected TINYINT(1),
  PRIMARY KEY (TaskRecordID)
);
CREATE TABLE tblTaskTimerGroup (
  GroupID INT NOT NULL AUTO_INCREMENT,
  Title VARCHAR(50),
  Description VARCHAR(200),
  PRIMARY KEY (GroupID)
);
CREATE TABLE tblTaskTimerOffSet (
  ItemCode VARCHAR(50),
  ItemID VARCHAR(10) NOT NULL,
  GroupID INT NOT NULL,
  GroupName VARCHAR(50),
  `OffSet` DECIMAL(18,4),
  CountryCode VARCHAR(2) NOT NULL,
  PRIMARY KEY (ItemID, GroupID, CountryCode)
);
CREATE TABLE tblTax (
  TaxCode INT NOT NULL,
  Name VARCHAR(50),
  Description VARCHAR(100),
  CountryCode VARCHAR(2),
  TaxLevel INT,
  RoundDown TINYINT(1),
  PRIMARY KEY (TaxCode)
);
CREATE TABLE tblTaxAdjustment (
  RefNo INT AUTO_INCREMENT NOT NULL,
  ClientID VARCHAR(20),
  PeriodCode VARCHAR(6),
  SiteID VARCHAR(5),
  TaxAmount DECIMAL(19,4),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  Notes VARCHAR(2000),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblTaxRate (
  TaxRateRef INT NOT NULL AUTO_INCREMENT,
  TaxRate DECIMAL(18,4),
  DateEffective DATETIME,
  DateEnd DATETIME,
  Mutiphier INT,
  CountryCode VARCHAR(2),
  TaxLevel INT,
  TaxCode INT,
  PRIMARY KEY (TaxRateRef)
);
CREATE TABLE tblTaxRegion (
  TaxRegionCode INT NOT NULL AUTO_INCREMENT,
  CountryCode VARCHAR(2),
  Description VARCHAR(100),
  PRIMARY KEY (TaxRegionCode)
);
CREATE TABLE tblTaxTransaction (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  SiteID VARCHAR(5),
  TransDate DATETIME,
  Amount DECIMAL(19,4),
  Notes VARCHAR(300),
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblTenancy (
  TenancyNo INT NOT NULL AUTO_INCREMENT,
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ExitDate DATETIME,
  TenancyProposalNo INT,
  DateSigned DATETIME,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  PRIMARY KEY (TenancyNo)
);
CREATE TABLE tblTenancyAgreementSigned (
  TenancyProposalNo INT NOT NULL,
  ClientID VARCHAR(20),
  StartDate DATETIME,
  EndDate DATETIME,
  SignedDate DATETIME,
  ReviewDate DATETIME,
  InitialTerm INT,
  PRIMARY KEY (TenancyProposalNo)
);
CREATE TABLE tblTypeOfBusiness (
  InductryID INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (InductryID)
);
CREATE TABLE tblUser (
  UserID INT AUTO_INCREMENT,
  Username VARCHAR(50) NOT NULL,
  Firstname VARCHAR(50),
  Lastname VARCHAR(50),
  AltFirstname VARCHAR(50),
  AltLastname VARCHAR(50),
  Title VARCHAR(50),
  AltTitle VARCHAR(50),
  `Status` INT,
  SecurityGroup INT,
  Password VARCHAR(100),
  DefaultLanguage INT,
  GroupID INT,
  DailyTarget DECIMAL(19,4),
  LastPasswordChange DATETIME,
  IsAdmin TINYINT(1),
  Email VARCHAR(100),
  SiteID VARCHAR(5),
  PRIMARY KEY (Username),
  KEY (UserID)
);
CREATE TABLE tblUserOnSite (
  Username VARCHAR(50) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  PRIMARY KEY (SiteID, Username)
);
CREATE TABLE tblVCLSContact (
  ClientID VARCHAR(20),
  ContactNo INT,
  ContactPhoto LONGBLOB,
  ContactPhotoVer INT,
  Note VARCHAR(300),
  Active TINYINT(1),
  CardNo VARCHAR(20)
);
CREATE TABLE tblVCLSUser (
  Username VARCHAR(50) NOT NULL,
  Password VARCHAR(100),
  ClientID VARCHAR(20),
  ContactNo INT,
  Active TINYINT(1),
  PRIMARY KEY (Username)
);
CREATE TABLE tblVirtualOfficeAllocation (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(20),
  ItemType INT,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  SiteID VARCHAR(5),
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  CreatedBy VARCHAR(10),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(10),
  LastUpdated DATETIME,
  LoyaltyCreditRate DECIMAL(19,4),
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblVirtualOfficeAllocation_Deleted (
  RefNo INT NOT NULL,
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ItemCode VARCHAR(50),
  ItemType INT,
  ListPrice DECIMAL(19,4),
  Price DECIMAL(19,4),
  SiteID VARCHAR(5),
  StartDate DATETIME,
  Enddate DATETIME,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  LoyaltyCreditRate DECIMAL(19,4),
  ChargeUnit INT,
  ReverseProrata TINYINT(1),
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblVirtualOfficeClientCreation (
  ProspectID INT NOT NULL,
  ClientID VARCHAR(20),
  DateCreated DATETIME,
  CreatedBy VARCHAR(50),
  PRIMARY KEY (ProspectID)
);
CREATE TABLE tblVirtualOfficePackage (
  ItemID VARCHAR(10) NOT NULL,
  PRIMARY KEY (ItemID)
);
CREATE TABLE tblVirtualOfficePackagedItem (
  PackageID VARCHAR(10) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  PRIMARY KEY (PackageID, ItemID)
);
CREATE TABLE tblVirtualOfficeProduct (
  ItemID VARCHAR(10) NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (ItemID)
);
CREATE TABLE tblVirtualOfficePromotion (
  ItemID VARCHAR(10) NOT NULL,
  SiteID VARCHAR(5) NOT NULL,
  DiscountRate DECIMAL(19,4),
  DiscountPeriod SMALLINT,
  Notes VARCHAR(300),
  PRIMARY KEY (ItemID, SiteID)
);
CREATE TABLE tblVirtualOfficeProspectDeleted (
  ProspectID INT,
  DeletedBy VARCHAR(50),
  DateDeleted DATETIME DEFAULT CURRENT_TIMESTAMP
);
CREATE TABLE tblVirtualPackageCount (
  PeriodCode VARCHAR(8) NOT NULL,
  ClientID VARCHAR(20) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  Qty INT,
  Closed TINYINT(1),
  SiteID VARCHAR(5),
  PRIMARY KEY (PeriodCode, ClientID, ItemID)
);
CREATE TABLE tblVirtualPackageCountFactor (
  SiteID VARCHAR(5),
  ClientID VARCHAR(20) NOT NULL,
  PackagePeriod DATETIME,
  CurrentFactor SMALLINT,
  PreviousFactor SMALLINT,
  StatusID SMALLINT,
  PeriodCode VARCHAR(6) NOT NULL,
  Closed SMALLINT,
  PRIMARY KEY (ClientID, PeriodCode)
);
CREATE TABLE tblVirtualPrimarySite (
  LocationCode VARCHAR(3) NOT NULL,
  SiteID VARCHAR(5),
  PRIMARY KEY (LocationCode)
);
CREATE TABLE tblVirtualSales (
  RefNo INT NOT NULL AUTO_INCREMENT,
  ClientID VARCHAR(20),
  ItemID VARCHAR(10),
  SiteID VARCHAR(5),
  SalesDate DATETIME,
  TerminationDate DATETIME,
  Qty INT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  Code INT,
  Notes VARCHAR(200),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblVirtualSalesActive (
  ClientID VARCHAR(20) NOT NULL,
  ItemID VARCHAR(10) NOT NULL,
  SiteID VARCHAR(5),
  SalesDate DATETIME,
  Qty INT,
  Createdby VARCHAR(50),
  DateCreated DATETIME,
  Updatedby VARCHAR(50),
  LastUpdated DATETIME,
  ItemCode VARCHAR(50),
  PRIMARY KEY (ClientID, ItemID)
);
CREATE TABLE tblVirtualTerminationCode (
  Code INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (Code)
);
CREATE TABLE tblVLAN (
  VLAN VARCHAR(3) NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  AllocatedTo VARCHAR(20),
  PRIMARY KEY (LocationCode, VLAN)
);
CREATE TABLE tblVLANAllocation (
  RefNo INT NOT NULL AUTO_INCREMENT,
  VLAN VARCHAR(3),
  LocationCode VARCHAR(3),
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(18,4),
  Price DECIMAL(18,4),
  NoOfConnection INT,
  StartDate DATETIME,
  Enddate DATETIME,
  ChargeUnit INT,
  ConnectionType INT,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ChargePerMin DECIMAL(19,4),
  ChargePerMB DECIMAL(19,4),
  Complementary INT,
  ChargeType INT,
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblVLANAllocation_Deleted (
  RefNo INT NOT NULL,
  VLAN VARCHAR(3),
  LocationCode VARCHAR(3),
  SiteID VARCHAR(5),
  ClientID VARCHAR(20),
  ClientCode VARCHAR(6),
  ItemID VARCHAR(10),
  ListPrice DECIMAL(18,4),
  Price DECIMAL(18,4),
  NoOfConnection INT,
  StartDate DATETIME,
  Enddate DATETIME,
  ChargeUnit INT,
  ConnectionType INT,
  Note VARCHAR(200),
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  ReverseProrata TINYINT(1),
  ChargePerMin DECIMAL(19,4),
  ChargePerMB DECIMAL(19,4),
  Complementary INT,
  ChargeType INT,
  ProrataPaid TINYINT(1),
  `Terminated` TINYINT(1),
  LastDateBilled DATETIME,
  AcceptMarkup TINYINT(1),
  DeletedTime DATETIME,
  Deletedby VARCHAR(50),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblWallPort (
  SiteID VARCHAR(5) NOT NULL,
  SuiteNo INT,
  WallPortNo VARCHAR(10) NOT NULL,
  DeviceName VARCHAR(20),
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (SiteID, WallPortNo)
);
CREATE TABLE tblWebDomain (
  DomainCode VARCHAR(10) NOT NULL,
  URL VARCHAR(200),
  CountryCode VARCHAR(2),
  Active TINYINT(1),
  PRIMARY KEY (DomainCode)
);
CREATE TABLE tblWebEnquiry (
  RefNo INT AUTO_INCREMENT NOT NULL,
  Firstname VARCHAR(50),
  Lastname VARCHAR(50),
  CompanyName VARCHAR(100),
  PhoneNo VARCHAR(30),
  Email VARCHAR(100),
  CityCode VARCHAR(4),
  Title VARCHAR(20),
  EnquiryTypeID VARCHAR(10),
  ContactMethod VARCHAR(10),
  ContactMethodDesc VARCHAR(50),
  DomainCode VARCHAR(10),
  DateCreated DATETIME,
  MyInterestType VARCHAR(10),
  MyInterestTypeDesc VARCHAR(50),
  TourDate DATETIME,
  TourHour VARCHAR(2),
  TourMin VARCHAR(2),
  TourDateDesc VARCHAR(50),
  TourTimeDesc VARCHAR(50),
  LocationToTour VARCHAR(100),
  Comments VARCHAR(2000),
  PRIMARY KEY (RefNo)
);
CREATE TABLE tblWebEnquiryMyLocation (
  RefNo INT NOT NULL,
  LocationCode VARCHAR(3) NOT NULL,
  PRIMARY KEY (RefNo, LocationCode)
);
CREATE TABLE tblWebEnquiryMyProduct (
  RefNo INT NOT NULL,
  ProductCode VARCHAR(10) NOT NULL,
  ItemID VARCHAR(10),
  PRIMARY KEY (RefNo, ProductCode)
);
CREATE TABLE tblWirelessUser (
  ClientID VARCHAR(20) NOT NULL,
  ContactNo INT NOT NULL,
  ServiceType INT,
  DateCreated DATETIME,
  Createdby VARCHAR(50),
  LastUpdated DATETIME,
  Updatedby VARCHAR(50),
  PRIMARY KEY (ClientID, ContactNo)
);
CREATE TABLE tblWithHoldingTax (
  TaxCode INT NOT NULL AUTO_INCREMENT,
  Name VARCHAR(50),
  Description VARCHAR(200),
  CountryCode VARCHAR(2),
  TaxLevel INT,
  PRIMARY KEY (TaxCode)
);
CREATE TABLE tblWithHoldingTaxRate (
  TaxRateRef INT NOT NULL AUTO_INCREMENT,
  TaxRate DECIMAL(18,4),
  DateEffective DATETIME,
  DateEnd DATETIME,
  Mutiphier INT,
  CountryCode VARCHAR(2),
  TaxLevel INT,
  TaxCode INT,
  PRIMARY KEY (TaxRateRef)
);
CREATE TABLE tblWombatClientMapping (
  OTIISClientId VARCHAR(20),
  WombatClientId VARCHAR(50) NOT NULL,
  PRIMARY KEY (WombatClientId)
);
CREATE TABLE tblInvoice_Archive LIKE tblInvoice;
CREATE TABLE tblInvoiceLine_Archive LIKE tblInvoiceLine;
CREATE TABLE tblEnquiryBook_Archive LIKE tblEnquiryBook;
CREATE TABLE tblEnquiry_Archive LIKE tblEnquiry;
