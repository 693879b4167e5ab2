USE TELTELIN_WEB;
CREATE TABLE tblEnquiryToProspect (
  ProspectID INT
);
CREATE TABLE tblExtensionFreeTrialClient (
  ProspectID INT NOT NULL,
  ExtensionNo VARCHAR(10),
  SiteID VARCHAR(5),
  StatusID INT,
  DateExpired DATETIME,
  DateCreated DATETIME,
  PRIMARY KEY (ProspectID)
);
CREATE TABLE tblExtensionFreeTrialDraft (
  Username VARCHAR(50) NOT NULL,
  Password VARCHAR(300),
  CityCode VARCHAR(4),
  SiteID VARCHAR(5),
  Salutation VARCHAR(20),
  Email VARCHAR(100),
  Phone VARCHAR(20),
  CallDivert VARCHAR(255),
  FirstName VARCHAR(50),
  LastName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  Dial1 VARCHAR(255),
  Organization VARCHAR(255),
  KanaCompanyName VARCHAR(100),
  ScratchPad VARCHAR(2000),
  CallInstruction VARCHAR(2000),
  PRIMARY KEY (Username)
);
CREATE TABLE tblExtensionFreeTrialStatus (
  StatusID INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (StatusID)
);
CREATE TABLE tblOnlineProposal (
  ProposalNo INT AUTO_INCREMENT NOT NULL,
  ProspectID INT,
  SiteID VARCHAR(5),
  SuiteNo INT,
  Term INT,
  DiscountTerm INT,
  DiscountRate DECIMAL(19,4),
  NoOfPeople INT,
  AuthCode VARCHAR(20),
  DateCreated DATETIME,
  PRIMARY KEY (ProposalNo)
);
CREATE TABLE tblOnlinePurchase (
  PurchaseID INT NOT NULL AUTO_INCREMENT,
  ProspectID INT,
  SiteID VARCHAR(5),
  CurrencyCode VARCHAR(3),
  LanguageID INT,
  Amount DECIMAL(19,4),
  OrderNo INT,
  PaymentDate DATETIME,
  DateCreated DATETIME,
  Deposit DECIMAL(19,4),
  SetUpFee DECIMAL(19,4),
  PRIMARY KEY (PurchaseID)
);
CREATE TABLE tblProspectAssignment (
  ProspectID INT,
  CreatedBy VARCHAR(50),
  DateCreated DATETIME,
  AssignTo VARCHAR(255)
);
CREATE TABLE tblProspectBookTour (
  ProspectID INT,
  TourDateTime DATETIME
);
CREATE TABLE tblProspectClient (
  ProspectID INT NOT NULL AUTO_INCREMENT,
  CompanyName VARCHAR(100),
  AltCompanyName VARCHAR(100),
  IndustryID INT,
  Salutation VARCHAR(20),
  FirstName VARCHAR(50),
  AltFirstName VARCHAR(50),
  LastName VARCHAR(50),
  AltLastName VARCHAR(50),
  AddressLine1 VARCHAR(100),
  AltAddressLine1 VARCHAR(100),
  AddressLine2 VARCHAR(100),
  AltAddressLine2 VARCHAR(100),
  AddressLine3 VARCHAR(100),
  AltAddressLine3 VARCHAR(100),
  PostCode VARCHAR(10),
  Email VARCHAR(100),
  Phone VARCHAR(30),
  Mobile VARCHAR(30),
  Username VARCHAR(50),
  SiteID VARCHAR(5),
  LanguageID INT,
  DateCreated DATETIME,
  ExtensionNo VARCHAR(10),
  RowGuid CHAR(36),
  KanaCompanyName VARCHAR(100),
  Notes VARCHAR(500),
  AgentCode VARCHAR(10),
  ClientTypeID INT,
  `Status` INT,
  AddressLine4 VARCHAR(100),
  AltAddressLine4 VARCHAR(100),
  PRIMARY KEY (ProspectID)
);
CREATE TABLE tblProspectClientEnquirySource (
  ProspectID INT,
  EnquirySourceID INT,
  EnquirySourceDetailID INT,
  EnquirySourceNote VARCHAR(500)
);
CREATE TABLE tblProspectFollowUpItem (
  ProspectID INT NOT NULL,
  LineRefNo INT NOT NULL,
  ActionDate DATETIME,
  FollowUpItem VARCHAR(255),
  Completed TINYINT(1),
  DateCreated DATETIME,
  CreatedBy VARCHAR(50),
  UpdatedBy VARCHAR(50),
  LastUpdated DATETIME,
  IsActionItem TINYINT(1),
  PRIMARY KEY (ProspectID, LineRefNo)
);
CREATE TABLE tblProspectLease (
  ProspectID INT,
  NoOfPeople VARCHAR(20),
  StartingDateID INT,
  StartingDate DATETIME,
  LeaseTerm INT
);
CREATE TABLE tblProspectPaymentDetails (
  ProspectID INT,
  CardTypeID INT,
  CardNumber VARCHAR(30),
  CardHolder VARCHAR(100),
  ExpiryDate VARCHAR(10),
  CardVerifyNo INT,
  DateCreated DATETIME
);
CREATE TABLE tblProspectStatus (
  `Status` INT NOT NULL,
  Description VARCHAR(100),
  PRIMARY KEY (`Status`)
);
CREATE TABLE tblPurchaseDiscount (
  PurchaseID INT,
  LineID INT,
  NoOfMonth INT,
  DiscountRate DECIMAL(19,4),
  MonthIndex INT,
  DateCreated DATETIME
);
CREATE TABLE tblPurchaseLineItem (
  PurchaseID INT,
  LineID INT,
  ItemID VARCHAR(10),
  SiteID VARCHAR(5),
  ListPrice DECIMAL(19,4),
  DateCreated DATETIME
);
CREATE TABLE tblEnquiryType LIKE TELTELIN_OTIIS.tblEnquiryType;
CREATE DATABASE IF NOT EXISTS TELTELIN_HOTTDESKV2;
CREATE TABLE IF NOT EXISTS TELTELIN_HOTTDESKV2.tblHottdeskDictionary (
  TableName VARCHAR(50),
  Code VARCHAR(50),
  LanguageCode INT,
  Description VARCHAR(255)
);
