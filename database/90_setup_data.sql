INSERT INTO tblLanguage (LanguageID, LanguageCode, LanguageName, NameDescending) VALUES (1, 'ENG', 'English', 0);
INSERT INTO tblCurrency (CurrencyCode, Description, UseDecimal, DecimalPoint) VALUES ('AUD', 'Australian Dollar', 1, 2);
INSERT INTO tblCountry (CountryCode, Description, TaxOn, CurrencyCode, InterestRate, CalcDay, CultureCode, TSPriceCalcFactor, PortalCode, DefaultLanguage, OrderIndex)
  VALUES ('AU', 'Australia', 1, 'AUD', 0, 1, 'en-AU', 1, 1, 1, 1);
INSERT INTO tblCity (CityCode, Description, CountryCode) VALUES ('SYD', 'Sydney', 'AU');
INSERT INTO tblLocation (LocationCode, Description, CityCode, DefaultChargePerMin, DefaultChargePerMB, Complementary, ChargeType)
  VALUES ('SY1', 'Sydney', 'SYD', 0, 0, 0, 1);
INSERT INTO tblCompany (CompanyID, Name, RegisteredName, DefaultLanguage, Phone, CurrencyCode, AccountName, AccountNo, AddressLine1)
  VALUES ('HQ', 'Head Office', 'Head Office', 1, '+61 2 0000 0000', 'AUD', 'Head Office', '000000', 'Level 1, 1 George Street');
INSERT INTO tblSiteType (SiteType, Description) VALUES (1, 'Office');
INSERT INTO tblChargeUnit (UnitCode, Description) VALUES (1, 'Daily'), (2, 'Weekly'), (3, 'Monthly');
INSERT INTO tblChargeType (ChargeType, Description) VALUES (1, 'Recurring'), (2, 'One-off'), (3, 'Consumable');
INSERT INTO tblItemType (ItemType, Description) VALUES (1, 'Suite'), (2, 'Extension'), (3, 'VLAN'), (4, 'Virtual Office'), (5, 'Deposit'), (6, 'Miscellaneous'),
  (7, 'Outgoing'), (8, 'Smart Office'), (9, 'BizLite'), (10, 'VPN'), (11, 'IP Access'), (12, 'Intercept No'), (13, 'Courier Charge'), (14, 'Service Charge'),
  (15, 'Loyalty Product'), (16, 'Dedicated Desk'), (17, 'Food'), (18, 'Session'), (19, 'Card'), (20, 'Smart Serve Office Solution'),
  (21, 'Smart Office Data Connection'), (22, 'Smart Office POTS Connection'), (23, 'Smart Office Other Items'), (24, 'Smart Office Subscription Items'), (25, 'Virtual Office Coworking');
INSERT INTO tblAffinityRate (AffinityCode, AffinityRate) VALUES (1, 0), (2, 5), (3, 10);
INSERT INTO tblPaymentType (PaymentCode, Description) VALUES ('CC', 'Credit card'), ('DD', 'Direct debit');
INSERT INTO tblEnquiryStatus (EnquiryStatus, Description) VALUES ('1', 'Submitted');
INSERT INTO TELTELIN_WEB.tblProspectStatus (`Status`, Description) VALUES (1, 'Submitted');
INSERT INTO tblClientType (ClientType, Description) VALUES (1, 'Office'), (2, 'Virtual'), (3, 'Hottdesk'), (4, 'Smart Office'), (5, 'Reseller'), (6, 'In House'),
  (7, 'Corporate'), (8, 'Regional Office'), (9, 'Conference'), (10, 'External'), (11, 'Floor'), (12, 'Office (no application)');
INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate,
  CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled)
  VALUES ('SYD01', 'Sydney', 'Sydney office', 'SY1', 1, 'Level 1, 1 George Street', '2000', 'HQ', 'SY1', 0, 10, 0, 0, 1, 0, 0, 2, 1, 0);
INSERT INTO tblDepartment (DepartmentCode, Description, IsDefault) VALUES ('GENERAL', 'General', 1);
INSERT INTO tblPeriodStatus (PeriodStatus, Description) VALUES (1, 'Updatable'), (2, 'Open'), (3, 'Closing'), (4, 'Closed');
INSERT INTO tblAccountPeriod (PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, RecStartDate, RecEndDate, PeriodStatus, Processed)
  SELECT DATE_FORMAT(d, '%Y%m'), 'SYD01', d, LAST_DAY(d), d, LAST_DAY(d), d, LAST_DAY(d), 2, 0 FROM (SELECT DATE(DATE_FORMAT(NOW(), '%Y-%m-01')) AS d) m;
INSERT INTO tblSecurityGroup (GroupID, GroupName, Description, ReportAccessLevel) VALUES (1, 'Administrators', 'Access to all menus', 1);
INSERT INTO tblUser (Username, Firstname, Lastname, Title, `Status`, SecurityGroup, Password, DefaultLanguage, GroupID, DailyTarget, LastPasswordChange, IsAdmin, Email, SiteID)
  VALUES ('admin', 'System', 'Administrator', 'Administrator', 1, 1, 'admin', 1, NULL, 0, NOW(), 1, 'admin@localhost', 'SYD01');
INSERT INTO tblUserOnSite (Username, SiteID) VALUES ('admin', 'SYD01');
INSERT INTO tblReportSecurityMatrix (GroupID, CollectionID) VALUES (1, 1);
INSERT INTO tblJournalType (JournalTypeID, Description) VALUES (1, 'Credit Note'), (2, 'Security Deposit Transfer');
-- the invoice delivery methods, one check column each in the Invoice Delivery Matrix
INSERT INTO tblDeliveryMethod (DeliveryCode, Name) VALUES (1, 'Courier'), (2, 'Desk'), (3, 'Email'), (4, 'Fax'), (5, 'Mail'), (6, 'Hottdesk');
-- the kinds of proposal item (OTIISProposalItemType), each linked to an item per site in Set Proposal Item
INSERT INTO tblProposalItemType (ProposalItemType, Description) VALUES (1, 'Executive Desk'), (2, 'Executive Chair'), (3, 'Visitor Chairs'), (4, 'Filing Cabinet'), (5, 'Hot Desk Storage'), (6, 'Phone Connection'), (7, 'Smart Office');
INSERT INTO tblMenuList1 (MenuList1Index, MenuName) VALUES
  (0, 'File'), (1, 'Tools'), (2, 'User Management'), (3, 'Client Management'), (4, 'Debtors'), (5, 'Document/Report'),
  (6, 'Security'), (7, 'Window'), (8, 'Help'), (9, 'TESTFORM');
INSERT INTO tblMenuList2 (MenuList1Index, MenuList2Index, MenuName, TagOnToolBar) VALUES
  (0, 0, 'Save', 'SAVE'), (0, 1, 'Refresh', 'REFRESH'), (0, 2, '-', ''), (0, 3, 'Export', ''), (0, 4, '-', ''),
  (0, 5, 'Change Site', ''), (0, 6, '-', ''), (0, 7, 'Exit', ''), (1, 0, 'Activity Group', ''), (1, 1, 'Invoice Group', ''),
  (1, 2, '-', ''), (1, 3, 'Item Master', ''), (1, 4, '-', ''), (1, 5, 'Company', ''), (1, 6, 'Location', ''),
  (1, 7, 'Site', ''), (1, 8, '-', ''), (1, 9, 'Suite', ''), (1, 10, 'Virtual Office', ''), (1, 11, 'Extension', ''),
  (1, 12, 'VLAN', ''), (1, 13, '-', ''), (1, 14, 'Task Timer', ''), (1, 15, '-', ''), (1, 16, 'Tax', ''),
  (1, 17, 'Interest Charge', ''), (1, 18, '-', ''), (1, 19, 'Courier Matrix', ''), (1, 20, 'Exchange Rate', ''), (1, 21, '-', ''),
  (1, 22, 'Internet Billing', ''), (1, 23, '-', ''), (1, 24, 'Obretro Online', ''), (1, 25, 'Group Comparison', ''), (1, 26, 'Discount Code', ''),
  (2, 0, 'Add User', ''), (2, 1, 'Edit User', ''), (2, 2, '-', ''), (2, 3, 'Allocate User', ''), (3, 0, 'Opportunity', ''),
  (3, 1, 'Client', ''), (3, 2, '-', ''), (3, 3, 'Address Master', ''), (3, 4, '-', ''), (3, 5, 'Phone Extension', ''),
  (3, 6, 'Suite ', ''), (3, 7, 'Internet', ''), (3, 8, '-', ''), (3, 9, 'Obretro Online', ''), (3, 10, '-', ''),
  (3, 11, 'Virtual Office', ''), (3, 12, '-', ''), (3, 13, 'Online Booking ', ''), (4, 0, 'Transaction', ''), (4, 1, 'Recurring Charge', ''),
  (4, 2, '-', ''), (4, 3, 'Task Timer', ''), (4, 4, '-', ''), (4, 5, 'Receipt', ''), (4, 6, 'Credit Note', ''),
  (4, 7, 'Security Deposit', ''), (4, 8, '-', ''), (4, 9, 'Preview Invoice', ''), (4, 10, 'End of Month', ''), (4, 11, '-', ''),
  (4, 12, 'Invoice', ''), (4, 13, '-', ''), (4, 14, 'Journal', ''), (4, 15, '-', ''), (4, 16, 'Maintenance', ''),
  (5, 0, 'Document', ''), (5, 1, 'Report', ''), (5, 2, '-', ''), (5, 3, 'Request List', 'REQUEST'), (6, 0, 'Add Security Group', ''),
  (6, 1, 'Edit Security Group', ''), (6, 2, '-', ''), (6, 3, 'Change Password', ''), (6, 4, '-', ''), (6, 5, 'Security Matrix', ''),
  (7, 0, 'Hide', ''), (7, 1, 'Cascade', ''), (7, 2, 'Test', ''), (8, 0, 'About O.T.I.I.S', ''), (8, 1, 'System Information', '');
INSERT INTO tblMenuList3 (MenuList1Index, MenuList2Index, MenuList3Index, MenuName, TagOnToolBar) VALUES
  (0, 3, 0, 'Generate Back Up File', ''), (0, 3, 1, 'Load Back Up File', ''), (1, 0, 0, 'Add Activity Group', ''), (1, 0, 1, 'Edit Activity Group', ''),
  (1, 1, 0, 'Add Invoice Group', ''), (1, 1, 1, 'Edit Invoice Group', ''), (1, 3, 0, 'Add Item Master', ''), (1, 3, 1, 'Edit Item Master', ''),
  (1, 3, 2, '-', ''), (1, 3, 3, 'Set Base Price and Tax', ''), (1, 3, 4, 'Set Items to Site', ''), (1, 3, 5, 'Set OffSet for Items', ''),
  (1, 3, 6, '-', ''), (1, 3, 7, 'Item Price List', ''), (1, 3, 8, 'Copy Item to Site', ''), (1, 3, 9, 'Item Allocation View', ''),
  (1, 3, 10, '-', ''), (1, 3, 11, 'Default Invoice Items', ''), (1, 5, 0, 'Add Company', ''), (1, 5, 1, 'Edit Company', ''),
  (1, 6, 0, 'Add Location', ''), (1, 6, 1, 'Edit  Location', ''), (1, 6, 2, '-', ''), (1, 6, 3, 'Local Market', ''),
  (1, 6, 4, '-', ''), (1, 6, 5, 'View Country', ''), (1, 6, 6, 'View City', ''), (1, 7, 0, 'Add Site', ''),
  (1, 7, 1, 'Edit Site', ''), (1, 7, 2, '-', ''), (1, 7, 3, 'Period Status', ''), (1, 7, 4, 'Email Distribution', ''),
  (1, 7, 5, '-', ''), (1, 7, 6, 'Site Web Content', ''), (1, 9, 0, 'Add Suite', ''), (1, 9, 1, 'Edit Suite', ''),
  (1, 9, 2, '-', ''), (1, 9, 3, 'View Suite', ''), (1, 10, 0, 'Add Virtual Office', ''), (1, 10, 1, 'Edit Virtual Office', ''),
  (1, 10, 2, '-', ''), (1, 10, 3, 'Set Up Virtual Office', ''), (1, 10, 4, '-', ''), (1, 10, 5, 'View Online Product', ''),
  (1, 10, 6, 'View Packaged Product', ''), (1, 10, 7, 'View Current Promotion', ''), (1, 10, 8, '-', ''), (1, 10, 9, 'View Online Set Up Fee', ''),
  (1, 11, 0, 'Update Extension', ''), (1, 11, 1, 'Online Extension Pool', ''), (1, 12, 0, 'VLAN Update', ''), (1, 14, 0, 'Add Task Timer Group', ''),
  (1, 14, 1, 'Edit Task Timer Group', ''), (1, 14, 2, '-', ''), (1, 14, 3, 'Task Timer Pricing Offset', ''), (1, 14, 4, '-', ''),
  (1, 14, 5, 'New Standard Code', ''), (1, 14, 6, 'Standard Description', ''), (1, 16, 0, 'Add Tax Code', ''), (1, 16, 1, 'Edit Tax Code', ''),
  (1, 16, 2, '-', ''), (1, 16, 3, 'Tax Rate', ''), (1, 16, 4, '-', ''), (1, 16, 5, 'Add Withholding Tax Code', ''),
  (1, 16, 6, 'Edit Withholding Tax Code', ''), (1, 16, 7, '-', ''), (1, 16, 8, 'With Holding Tax Rate', ''), (1, 16, 9, '-', ''),
  (1, 16, 10, 'View Service Tax', ''), (1, 16, 11, 'View Service Tax Rate', ''), (1, 16, 12, '-', ''), (1, 16, 13, 'Tax Region', ''),
  (1, 16, 14, 'Regional Tax Code', ''), (1, 16, 15, 'Regional Tax Rate', ''), (1, 16, 16, 'Set Tax Rate For Regional Items', ''), (1, 16, 17, '-', ''),
  (1, 16, 18, 'Tax Adjustment', ''), (1, 17, 0, 'Set Interest Rate', ''), (1, 19, 0, 'Add Courier', ''), (1, 19, 1, 'Edit Courier', ''),
  (1, 19, 2, '-', ''), (1, 19, 3, 'Courier Zone', ''), (1, 19, 4, 'Courier Weight', ''), (1, 20, 0, 'View Exchange Rate', ''),
  (1, 20, 1, 'Upload Current Rate', ''), (1, 20, 2, '-', ''), (1, 20, 3, 'View Past Exchange Rate', ''), (1, 22, 0, 'Billing Period', ''),
  (1, 22, 1, 'Post Transactions', ''), (1, 24, 0, 'View Booking Rules', ''), (1, 24, 1, '-', ''), (1, 24, 2, 'View Hottdesk Services', ''),
  (1, 24, 3, 'View Hottdesk Packages', ''), (1, 24, 4, '-', ''), (1, 24, 5, 'Update cache version', ''), (1, 25, 0, 'Load Debtors File', ''),
  (1, 25, 1, 'Build Comparison Data', ''), (1, 26, 0, 'Register Office Discount Code', ''), (1, 26, 1, 'View Office Discount Code', ''), (3, 0, 0, 'New &Opportunity', ''),
  (3, 0, 1, 'View Opportunities', 'ENQUIRY'), (3, 0, 2, '-', ''), (3, 0, 3, 'Set Proposal Item', ''), (3, 0, 4, '-', ''),
  (3, 0, 5, 'View Internet Leads', ''), (3, 0, 6, '-', ''), (3, 0, 7, '-', ''), (3, 0, 8, 'View Free Trials', ''),
  (3, 0, 9, '-', ''), (3, 0, 10, 'View Proposed Tenancy', ''), (3, 1, 0, 'New C&lient', ''), (3, 1, 1, 'Client Set Up Wizard', ''),
  (3, 1, 2, '-', ''), (3, 1, 3, 'View Client', 'CLIENT'), (3, 1, 4, 'Terminate Recurring Charge', ''), (3, 1, 5, '-', ''),
  (3, 1, 6, 'View Traveling Clients', ''), (3, 1, 7, 'Invoice Delivery Matrix', ''), (3, 1, 8, '-', ''), (3, 1, 9, 'View Archived Client', ''),
  (3, 1, 10, 'View Exempted Clients', ''), (3, 1, 11, '-', ''), (3, 1, 12, 'Global Client Search', ''), (3, 1, 13, '-', ''),
  (3, 1, 14, 'View Global Client ', ''), (3, 1, 15, 'View Contact (VCLS)', ''), (3, 3, 0, 'View &Address', ''), (3, 3, 1, 'Export Address Master', ''),
  (3, 5, 0, 'Extension Allocation', 'PHONE'), (3, 5, 1, 'Active Extension', ''), (3, 5, 2, '-', ''), (3, 5, 3, 'Team Extensions', ''),
  (3, 5, 4, '-', ''), (3, 5, 5, 'Register Virtual Phone', ''), (3, 5, 6, 'Clear from Call Manager', ''), (3, 5, 7, '-', ''),
  (3, 5, 8, 'View WorkSmart', ''), (3, 5, 9, 'View Dial 1', ''), (3, 5, 10, 'Set Call Forward All', ''), (3, 6, 0, 'Suite Allocation', ''),
  (3, 6, 1, 'Active Suite', ''), (3, 6, 2, '-', ''), (3, 6, 3, 'Review Rent', ''), (3, 7, 0, 'Internet Allocation', ''),
  (3, 7, 1, 'Active VLAN', ''), (3, 7, 2, '-', ''), (3, 7, 3, 'Billing Rates', ''), (3, 7, 4, '-', ''),
  (3, 7, 5, 'Wireless Service', ''), (3, 9, 0, 'Recurring Allocation', ''), (3, 9, 1, 'Obretro Online Account', ''), (3, 9, 2, '-', ''),
  (3, 9, 3, 'FAX and PIN Code', ''), (3, 9, 4, '-', ''), (3, 9, 5, 'Your Obretro Team ', ''), (3, 9, 6, '-', ''),
  (3, 9, 7, 'View Resource', ''), (3, 9, 8, 'View Charge Rule', ''), (3, 9, 9, 'View Booking Rules', ''), (3, 9, 10, '-', ''),
  (3, 9, 11, 'Global User Search', ''), (3, 9, 12, '-', ''), (3, 9, 13, 'Disk Usage Billing Rate', ''), (3, 9, 14, 'SMS Service', ''),
  (3, 11, 0, 'Virtual Office Allocation', ''), (3, 11, 1, '-', ''), (3, 11, 2, 'Virtual Sales Records', ''), (3, 11, 3, 'View Loyalty Credit', ''),
  (3, 11, 4, '-', ''), (3, 11, 5, 'View Online Sales', ''), (3, 13, 0, 'View Bookings', ''), (3, 13, 1, 'New Bookings Form TEST', ''),
  (4, 0, 0, 'Enter &Transaction', 'TRANSACTION'), (4, 0, 1, 'Courier Transaction', ''), (4, 0, 2, '-', ''), (4, 0, 3, 'Travelling Client Transaction', ''),
  (4, 0, 4, '-', ''), (4, 0, 5, 'Batch Transaction', ''), (4, 0, 6, 'Transactions Enquiry', ''), (4, 0, 7, '-', ''),
  (4, 0, 8, 'Booking Transaction', ''), (4, 1, 0, 'Process Recurring Charge', ''), (4, 1, 1, 'View Recurring Charge', ''), (4, 1, 2, '-', ''),
  (4, 1, 3, 'Mark Up for Recurring Items', ''), (4, 1, 4, 'View Mark Up Exemption', ''), (4, 3, 0, 'Run Task Timer', 'TIMER'), (4, 3, 1, '-', ''),
  (4, 3, 2, 'View Task Records', ''), (4, 5, 0, 'Enter &Receipt', 'RECEIPT'), (4, 5, 1, 'View Receipt', ''), (4, 5, 2, '-', ''),
  (4, 5, 3, 'Negative Receipt', ''), (4, 5, 4, '-', ''), (4, 5, 5, 'Export Proposed Payment ', ''), (4, 5, 6, 'Batch Receipting ', ''),
  (4, 5, 7, 'Batch W/H Tax Receipting', ''), (4, 5, 8, '-', ''), (4, 5, 9, 'Current Client CC Payment', ''), (4, 5, 10, 'New Client CC Payment', ''),
  (4, 5, 11, 'Batch Credit Card Processing', ''), (4, 5, 12, 'View CC Payment Result', ''), (4, 6, 0, 'Enter Credit Note', ''), (4, 6, 1, 'View Credit Note', ''),
  (4, 6, 2, '-', ''), (4, 6, 3, 'Transfer Loyalty Credit', ''), (4, 7, 0, 'Bill Security Deposit', ''), (4, 7, 1, '-', ''),
  (4, 7, 2, 'View Security Deposit Held', ''), (4, 7, 3, 'Refund Security Deposit', ''), (4, 7, 4, '-', ''), (4, 7, 5, 'View Deposit Increase List', ''),
  (4, 9, 0, 'View Preview Data', ''), (4, 9, 1, '-', ''), (4, 9, 2, 'Request Preview Invoice', ''), (4, 9, 3, 'Download / Print Preview Invoice', ''),
  (4, 9, 4, '-', ''), (4, 9, 5, 'View Comments for Variation', ''), (4, 9, 6, 'View Comments for Outstanding', ''), (4, 10, 0, 'Close Period', ''),
  (4, 10, 1, '-', ''), (4, 10, 2, 'View Call Charge', ''), (4, 10, 3, 'View Internet Charge', ''), (4, 12, 0, 'Request Invoice', ''),
  (4, 12, 1, 'Download / Print Invoice', ''), (4, 12, 2, '-', ''), (4, 12, 3, 'Sort Invoice Files', ''), (4, 12, 4, '-', ''),
  (4, 12, 5, 'Archive Invoice Data', ''), (4, 14, 0, 'Enter Journal', ''), (4, 14, 1, 'View Journal', ''), (4, 16, 0, 'Archive Data', ''),
  (5, 0, 0, 'Request Document (Enquiry book)', ''), (5, 0, 1, 'Request Document (Client)', ''), (5, 0, 2, 'Request Document (Site)', ''), (5, 0, 3, '-', ''),
  (5, 0, 4, 'Set D&&T Manual Item ', ''), (5, 0, 5, 'Copy D&&T Items to Site', ''), (5, 1, 0, 'Request Single Report', ''), (5, 1, 1, 'Request Batch Report', ''),
  (5, 1, 2, '-', ''), (5, 1, 3, 'Cancel Request', '');
INSERT INTO tblSecurityMatrix1 (GroupID, MenuList1Index) SELECT 1, MenuList1Index FROM tblMenuList1;
INSERT INTO tblSecurityMatrix2 (GroupID, MenuList1Index, MenuList2Index, TagOnToolBar) SELECT 1, MenuList1Index, MenuList2Index, TagOnToolBar FROM tblMenuList2;
INSERT INTO tblSecurityMatrix3 (GroupID, MenuList1Index, MenuList2Index, MenuList3Index, TagOnToolBar)
  SELECT 1, MenuList1Index, MenuList2Index, MenuList3Index, TagOnToolBar FROM tblMenuList3;
