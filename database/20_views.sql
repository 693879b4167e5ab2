CREATE VIEW view_Site AS
SELECT co.CountryCode, co.CurrencyCode, co.PortalCode, co.Description AS CountryDesc, ci.CityCode, ci.Description AS CityDesc,
  l.LocationCode, l.Description AS LocationDesc, s.SiteID, s.SiteName, s.AltSiteName, s.Description AS SiteDesc,
  s.AltDescription AS AltSiteDesc, s.Phone, s.Fax, s.WebPage, s.Email, s.SiteType, s.AddressLine1, s.AddressLine2,
  s.AddressLine3, s.AltAddressLine1, s.AltAddressLine2, s.AltAddressLine3, s.PostCode, s.CompanyID, s.HottdeskCode,
  s.TaxOnTotal, s.TaxRate, s.AccountName, s.AltAccountName, s.BranchName, s.AltBranchName, s.BranchNumber, s.AccountType,
  s.AltAccountType, s.BSBNumber, s.AccountNo, s.SwiftCode, s.ObretroSpace, s.CommonSpace, s.BankName, s.AltBankName,
  s.CallBilling, s.InternetBilling, s.AccountSummary, s.CallBillingLimit, s.InternetBillingLimit, s.InvoiceNote,
  s.AltInvoiceNote, co.OrderIndex AS CountryOrderIndex, l.ProxyURL
FROM tblSite s JOIN tblLocation l ON l.LocationCode = s.LocationCode JOIN tblCity ci ON ci.CityCode = l.CityCode
  JOIN tblCountry co ON co.CountryCode = ci.CountryCode;

CREATE VIEW view_CallerID AS SELECT CountryCode, SiteID, Phone AS CallerID FROM view_Site;
CREATE VIEW view_SiteProxyURL AS SELECT SiteID, ProxyURL FROM view_Site;
CREATE VIEW view_ExtensionFreeTrialSite AS SELECT SiteID, SiteName, CityCode, Email, Phone, Phone AS CallerID FROM view_Site;
CREATE VIEW view_ExtensionFreeTrialCity AS
SELECT ci.CityCode, ci.CountryCode, co.Description AS CountryDesc, ci.Description AS CityDesc
FROM tblCity ci JOIN tblCountry co ON co.CountryCode = ci.CountryCode;
CREATE VIEW view_CityContent AS
SELECT ci.CityCode, la.LanguageID AS LanguageCode, ci.Description AS CityName, co.Description AS CountryName
FROM tblCity ci JOIN tblCountry co ON co.CountryCode = ci.CountryCode CROSS JOIN tblLanguage la;
CREATE VIEW view_SiteContent AS SELECT SiteID, LanguageCode, SiteName FROM tblSiteContent;
CREATE VIEW view_SiteSetUpFee AS
SELECT f.SiteID, f.ItemID, f.SetUpTypeID, v.CityCode FROM tblSiteSetUpFee f JOIN view_Site v ON v.SiteID = f.SiteID;
CREATE VIEW view_WebDomainListActive AS SELECT DomainCode, URL, CountryCode FROM tblWebDomain WHERE Active = 1;

CREATE VIEW view_AvailableItemPrice AS
SELECT a.SiteID, a.ItemID, a.CountryCode, p.BasePrice, a.`OffSet`, p.BasePrice * a.`OffSet` AS Price
FROM tblAvailableItem a JOIN tblItemPrice p ON p.ItemID = a.ItemID AND p.CountryCode = a.CountryCode;
CREATE VIEW view_HottdeskPackage AS
SELECT p.PackageID, p.ItemID, v.SiteID, v.Price FROM tblHottdeskPackage p JOIN view_AvailableItemPrice v ON v.ItemID = p.ItemID AND v.CountryCode = p.CountryCode;
CREATE VIEW view_HottdeskService AS
SELECT h.ServiceID, h.Description, h.ItemID, v.SiteID, v.Price, co.CurrencyCode
FROM tblHottdeskService h JOIN view_AvailableItemPrice v ON v.ItemID = h.ItemID JOIN tblCountry co ON co.CountryCode = v.CountryCode;
CREATE VIEW view_ProposalItemPrice AS
SELECT p.SiteID, t.Description, p.ItemID, p.ProposalItemType, v.Price
FROM tblProposalItem p JOIN tblProposalItemType t ON t.ProposalItemType = p.ProposalItemType
  JOIN view_AvailableItemPrice v ON v.ItemID = p.ItemID AND v.SiteID = p.SiteID;
CREATE VIEW view_ProposedTenancyDefaultItem AS
SELECT d.CountryCode, v.SiteID, d.ItemID, i.ItemCode, i.ItemName, v.Price, i.ChargeType, d.OrderIndex, d.PerPerson
FROM tblProposedTenancyDefaultItem d JOIN tblItemMaster i ON i.ItemID = d.ItemID
  JOIN view_AvailableItemPrice v ON v.ItemID = d.ItemID AND v.CountryCode = d.CountryCode;

CREATE VIEW view_CurrentSuiteStatus AS
SELECT su.SiteID, su.SuiteNo, le.ClientID, v.CityCode, su.RentPrice AS ListPrice, su.Outgoing, su.Capacity, su.Description,
  le.StartDate, le.Enddate AS ENDDATE, su.ExternalView, v.CurrencyCode, cu.DecimalPoint
FROM tblSuite su JOIN view_Site v ON v.SiteID = su.SiteID JOIN tblCurrency cu ON cu.CurrencyCode = v.CurrencyCode
  LEFT JOIN tblLease le ON le.SiteID = su.SiteID AND le.SuiteNo = su.SuiteNo AND le.`Terminated` = 0
WHERE su.Active = 1;

CREATE VIEW view_FullExtensionNumber AS
SELECT e.ExtensionNo, e.LocationCode, e.SiteID, p.ExtensionPrefix, p.CountryPrefix, p.AreaPrefix
FROM tblExtension e JOIN tblLocationPhoneInfo p ON p.LocationCode = e.LocationCode;
CREATE VIEW view_FullExtensionInfo AS SELECT * FROM view_FullExtensionNumber;
CREATE VIEW view_AvailableExtension AS
SELECT e.ExtensionNo, e.LocationCode, EXISTS (SELECT 1 FROM tblExtensionPool p WHERE p.ExtensionNo = e.ExtensionNo AND p.LocationCode = e.LocationCode) AS AvailableForSale
FROM tblExtension e
WHERE e.Active = 1 AND NOT EXISTS (SELECT 1 FROM tblActiveExtension a WHERE a.ExtensionNo = e.ExtensionNo AND a.LocationCode = e.LocationCode);

CREATE VIEW view_PINCode AS
SELECT cc.Username, p.PINCode, p.SharedByOther, p.FAXCode AS FaxCode, p.SiteID, p.ClientID, p.ContactNo
FROM tblPINCode p JOIN tblClientCredential cc ON cc.ClientID = p.ClientID AND cc.ContactNo = p.ContactNo;
CREATE VIEW view_HottdeskV2User AS
SELECT p.Username, p.Password, cc.ContactNo, cc.ClientID, p.Active, c.DefaultSite AS SiteID
FROM tblPersonalCredential p JOIN tblClientCredential cc ON cc.Username = p.Username JOIN tblClient c ON c.ClientID = cc.ClientID;
CREATE VIEW view_AllCredentialDetails AS
SELECT p.*, cc.ClientID, cc.ContactNo, oc.OTIISUsername
FROM tblPersonalCredential p LEFT JOIN tblClientCredential cc ON cc.Username = p.Username LEFT JOIN tblObretroCredential oc ON oc.Username = p.Username;
CREATE VIEW view_HottdeskUser AS
SELECT cc.Username, cc.ClientID, cc.ContactNo, ct.ContactPhone, ct.ContactMobile, ct.ContactEmail, NULL AS ObretroEmail,
  c.ClientType, t.Description AS ClientTypeDesc, c.CompanyName, c.LoyaltyCredit, la.LanguageCode, ct.Firstname, ct.Lastname,
  la.NameDescending, ct.Title, NULL AS GroupID, NULL AS OTIISUsername, c.DefaultSite, s.AddressLine1 AS Address, c.Fax, ct.PositionTitle
FROM tblClientCredential cc JOIN tblContact ct ON ct.ClientID = cc.ClientID AND ct.ContactNo = cc.ContactNo
  JOIN tblClient c ON c.ClientID = cc.ClientID LEFT JOIN tblClientType t ON t.ClientType = c.ClientType
  LEFT JOIN tblLanguage la ON la.LanguageID = c.DefaultLanguage LEFT JOIN tblSite s ON s.SiteID = c.DefaultSite
UNION ALL
SELECT oc.Username, NULL, NULL, s.Phone, NULL, u.Email, u.Email, NULL, NULL, NULL, 0, la.LanguageCode, u.Firstname, u.Lastname,
  la.NameDescending, u.Title, u.GroupID, oc.OTIISUsername, u.SiteID, s.AddressLine1, s.Fax, NULL
FROM tblObretroCredential oc JOIN tblUser u ON u.Username = oc.OTIISUsername
  LEFT JOIN tblLanguage la ON la.LanguageID = u.DefaultLanguage LEFT JOIN tblSite s ON s.SiteID = u.SiteID;
CREATE VIEW view_ObretroTeam AS
SELECT t.*, m.Message, m.AltMessage FROM tblObretroTeam t LEFT JOIN tblObretroTeamMessage m ON m.Username = t.Username;
CREATE VIEW view_VCLSContact AS
SELECT v.*, ct.Firstname, ct.Lastname, ct.ContactEmail, c.CompanyName, s.SiteID, s.LocationCode
FROM tblVCLSContact v JOIN tblContact ct ON ct.ClientID = v.ClientID AND ct.ContactNo = v.ContactNo
  JOIN tblClient c ON c.ClientID = v.ClientID JOIN tblSite s ON s.SiteID = c.DefaultSite;

CREATE VIEW view_BookingSummary AS
SELECT b.*, r.ResourceName FROM tblBookingSummary b LEFT JOIN tblResource r ON r.ResourceID = b.ResourceID;
CREATE VIEW view_CBSCurrentRecurringCharge AS
SELECT r.*, s.LocationCode FROM tblRecurringCharge r JOIN tblSite s ON s.SiteID = r.SiteID;
CREATE VIEW view_InvoiceBalance AS
SELECT InvoiceNo, SubTotal, GrandTotal, BalanceRemaining, SiteID, ClientID, PeriodCode FROM tblInvoice;
CREATE VIEW view_LoyaltyCredit AS
SELECT ClientID, ClientCode, CompanyName, AltCompanyName, ClientType, DefaultSite AS SiteID, LoyaltyCredit FROM tblClient WHERE `Terminated` = 0;
CREATE VIEW view_SecurityDeposit AS
SELECT c.ClientCode, c.CompanyName, c.ClientID, d.SiteID, SUM(d.BilledAmt) AS DepositBilled
FROM tblDepositBilled d JOIN tblClient c ON c.ClientID = d.ClientID GROUP BY c.ClientCode, c.CompanyName, c.ClientID, d.SiteID;
CREATE VIEW view_CreditCardPayment AS
SELECT p.OrderNumber, p.AccountName, p.CardNumber, p.ExpiryYear, p.ExpiryMonth, p.PaymentAmount, p.CVC, p.ClientIP, p.CurrencyCode,
  p.PaymentDate, p.PaymentTime, p.DateCreated, p.ResultCode, p.ResultDescription, p.CardTypeID, cc.Name AS CreditCardType,
  p.InvoiceNo, p.SiteID, p.ClientCode, p.PeriodCode, p.TransactionTypeID, t.Description AS TransactionTypeDescription,
  '' AS Selected, p.MerchantErrorCode, p.MerchantErrorMsg
FROM tblCreditCardPayment p LEFT JOIN tblCreditCard cc ON cc.CardTypeID = p.CardTypeID
  LEFT JOIN tblCreditCardTransactionType t ON t.TransactionTypeID = p.TransactionTypeID;
CREATE VIEW view_GlobalClientLink AS
SELECT l.GlobalID, l.ClientID, c.DefaultSite AS SiteID, s.SiteName, c.CompanyName, t.Description AS ClientTypeName
FROM tblGlobalClientLink l JOIN tblClient c ON c.ClientID = l.ClientID LEFT JOIN tblSite s ON s.SiteID = c.DefaultSite
  LEFT JOIN tblClientType t ON t.ClientType = c.ClientType;
CREATE VIEW view_VirtualPackageCountDetails AS
SELECT v.*, c.ClientCode, c.CompanyName, i.ItemCode, i.ItemName
FROM tblVirtualPackageCount v JOIN tblClient c ON c.ClientID = v.ClientID JOIN tblItemMaster i ON i.ItemID = v.ItemID;
CREATE VIEW view_PreviousVirtualPackageCountFactor AS
SELECT SiteID, ClientID, PackagePeriod, CurrentFactor, PreviousFactor, StatusID, PeriodCode, Closed FROM tblVirtualPackageCountFactor;

CREATE VIEW view_WebEnquiry AS
SELECT w.RefNo, w.Firstname, w.Lastname, w.CompanyName, w.PhoneNo, w.Email, w.CityCode, w.Title, w.EnquiryTypeID, t.Description,
  w.ContactMethod, w.ContactMethodDesc, w.DomainCode, w.DateCreated, w.MyInterestType, w.MyInterestTypeDesc, w.TourDate,
  w.TourHour, w.TourMin, w.TourDateDesc, w.TourTimeDesc, w.LocationToTour, w.Comments
FROM tblWebEnquiry w LEFT JOIN TELTELIN_WEB.tblEnquiryType t ON t.EnquiryType = w.EnquiryTypeID;
CREATE VIEW view_WebEnquiryMyLocation AS
SELECT m.RefNo, m.LocationCode, l.Description FROM tblWebEnquiryMyLocation m JOIN tblLocation l ON l.LocationCode = m.LocationCode;
CREATE VIEW view_WebEnquiryMyProduct AS
SELECT m.RefNo, m.ProductCode, i.Description, m.ItemID, i.ItemCode FROM tblWebEnquiryMyProduct m LEFT JOIN tblItemMaster i ON i.ItemID = m.ItemID;

CREATE VIEW view_Prospect AS
SELECT p.ProspectID, p.AltCompanyName, p.Salutation, p.AltFirstName, p.AltLastName, p.Username, p.SiteID, p.LanguageID,
  v.LocationDesc AS LocationName, v.CityCode, p.ClientTypeID, t.Description
FROM TELTELIN_WEB.tblProspectClient p LEFT JOIN view_Site v ON v.SiteID = p.SiteID LEFT JOIN tblClientType t ON t.ClientType = p.ClientTypeID;
CREATE VIEW view_AllProspect AS
SELECT p.ProspectID, p.AltCompanyName, p.Salutation, p.AltFirstName, p.AltLastName, p.Username, p.SiteID, p.LanguageID, v.SiteName,
  v.CityCode, p.Notes, p.DateCreated, vc.ClientID, CONCAT_WS(' ', p.AltAddressLine1, p.AltAddressLine2, p.AltAddressLine3) AS Address,
  v.CityDesc AS City, v.CountryDesc AS Country, p.PostCode, p.Mobile, p.Email, a.AssignTo, p.ClientTypeID, t.Description AS ClientTypeDesc,
  (SELECT fu.FollowUpItem FROM TELTELIN_WEB.tblProspectFollowUpItem fu WHERE fu.ProspectID = p.ProspectID ORDER BY fu.LineRefNo DESC LIMIT 1) AS Comments,
  p.`Status`, ps.Description AS StatusDesc, f.ExtensionNo, f.SiteID AS ExtSiteID, fs.SiteName AS ExtSiteName, f.DateExpired,
  f.StatusID AS FreeTrialStatus, fst.Description AS FreeTrialStatusDesc, es.EnquirySourceID, es.EnquirySourceDetailID,
  es.EnquirySourceNote, pl.NoOfPeople, pl.StartingDateID, pl.StartingDate, pl.LeaseTerm
FROM TELTELIN_WEB.tblProspectClient p LEFT JOIN view_Site v ON v.SiteID = p.SiteID
  LEFT JOIN tblVirtualOfficeClientCreation vc ON vc.ProspectID = p.ProspectID
  LEFT JOIN TELTELIN_WEB.tblProspectAssignment a ON a.ProspectID = p.ProspectID
  LEFT JOIN tblClientType t ON t.ClientType = p.ClientTypeID
  LEFT JOIN TELTELIN_WEB.tblProspectStatus ps ON ps.`Status` = p.`Status`
  LEFT JOIN TELTELIN_WEB.tblExtensionFreeTrialClient f ON f.ProspectID = p.ProspectID
  LEFT JOIN tblSite fs ON fs.SiteID = f.SiteID
  LEFT JOIN TELTELIN_WEB.tblExtensionFreeTrialStatus fst ON fst.StatusID = f.StatusID
  LEFT JOIN TELTELIN_WEB.tblProspectClientEnquirySource es ON es.ProspectID = p.ProspectID
  LEFT JOIN TELTELIN_WEB.tblProspectLease pl ON pl.ProspectID = p.ProspectID
WHERE p.ProspectID NOT IN (SELECT ProspectID FROM tblVirtualOfficeProspectDeleted WHERE ProspectID IS NOT NULL);
CREATE VIEW view_ExtensionFreeTrialActive AS
SELECT p.ProspectID, p.AltCompanyName, p.Salutation, p.AltFirstName, p.AltLastName, p.AltAddressLine1, p.AltAddressLine2,
  p.AltAddressLine3, p.PostCode, p.Email, p.Phone, p.Mobile, p.Username, f.SiteID, p.LanguageID, f.DateExpired,
  st.Description AS StatusDesc, f.ExtensionNo, f.StatusID, f.DateCreated, vc.ClientID, s.SiteName, ps.SiteName AS ProspectSiteName,
  p.SiteID AS ProspectSiteID,
  EXISTS (SELECT 1 FROM tblActiveExtension ae WHERE ae.ExtensionNo = f.ExtensionNo AND ae.ClientID IS NOT NULL) AS ActiveExtClientExists
FROM TELTELIN_WEB.tblExtensionFreeTrialClient f JOIN TELTELIN_WEB.tblProspectClient p ON p.ProspectID = f.ProspectID
  LEFT JOIN TELTELIN_WEB.tblExtensionFreeTrialStatus st ON st.StatusID = f.StatusID
  LEFT JOIN tblVirtualOfficeClientCreation vc ON vc.ProspectID = p.ProspectID
  LEFT JOIN tblSite s ON s.SiteID = f.SiteID LEFT JOIN tblSite ps ON ps.SiteID = p.SiteID;
CREATE VIEW view_NewVOProspectClient AS
SELECT p.ProspectID, p.CompanyName, p.AltCompanyName, p.IndustryID, p.Salutation, p.FirstName, p.AltFirstName, p.LastName,
  p.AltLastName, p.AddressLine1, p.AltAddressLine1, p.AddressLine2, p.AltAddressLine2, p.AddressLine3, p.AltAddressLine3,
  p.Email, p.Phone, p.Mobile, p.Username, p.SiteID, p.LanguageID, p.DateCreated, p.ExtensionNo, p.RowGuid, vc.ClientID,
  p.PostCode, pc.Password, IFNULL(pc.Active, 0) AS Activated
FROM TELTELIN_WEB.tblProspectClient p LEFT JOIN tblVirtualOfficeClientCreation vc ON vc.ProspectID = p.ProspectID
  LEFT JOIN tblPersonalCredential pc ON pc.Username = p.Username
WHERE p.ProspectID NOT IN (SELECT ProspectID FROM tblVirtualOfficeProspectDeleted WHERE ProspectID IS NOT NULL);
CREATE VIEW view_VOProspectOnlinePurchase AS
SELECT o.PurchaseID, o.ProspectID, o.SiteID, o.CurrencyCode, o.LanguageID, o.Amount, o.OrderNo, o.PaymentDate, o.DateCreated,
  s.LocationCode, s.Phone AS ContactPhone, s.Fax AS ContactFax, s.SiteName AS LocationName, s.AddressLine1 AS Addr1,
  IFNULL(s.AddressLine2, '') AS Addr2, IFNULL(s.AddressLine3, '') AS Addr3, o.Deposit, o.SetUpFee
FROM TELTELIN_WEB.tblOnlinePurchase o LEFT JOIN tblSite s ON s.SiteID = o.SiteID;
CREATE VIEW view_VOProspectPaymentDetails AS
SELECT d.ProspectID, d.CardTypeID, d.CardNumber, d.CardHolder, d.ExpiryDate, d.CardVerifyNo, d.DateCreated, p.SiteID
FROM TELTELIN_WEB.tblProspectPaymentDetails d JOIN TELTELIN_WEB.tblProspectClient p ON p.ProspectID = d.ProspectID;
CREATE VIEW view_VOProspectPurchaseDiscount AS
SELECT d.PurchaseID, d.NoOfMonth, d.DiscountRate, d.MonthIndex, d.DateCreated, o.SiteID, o.ProspectID
FROM TELTELIN_WEB.tblPurchaseDiscount d JOIN TELTELIN_WEB.tblOnlinePurchase o ON o.PurchaseID = d.PurchaseID;
CREATE VIEW view_VOProspectPurchaseItem AS
SELECT li.PurchaseID, li.LineID, li.ItemID, li.SiteID, li.ListPrice, li.DateCreated, vp.Description, i.ItemName AS ProductName, o.ProspectID
FROM TELTELIN_WEB.tblPurchaseLineItem li JOIN TELTELIN_WEB.tblOnlinePurchase o ON o.PurchaseID = li.PurchaseID
  LEFT JOIN tblVirtualOfficeProduct vp ON vp.ItemID = li.ItemID LEFT JOIN tblItemMaster i ON i.ItemID = li.ItemID;
CREATE VIEW view_ProspectOnlineProposal AS
SELECT op.ProspectID, op.ProposalNo, s.SiteName, op.Term, op.DateCreated, op.SuiteNo, op.SiteID, op.DiscountTerm, op.DiscountRate,
  op.NoOfPeople, op.AuthCode
FROM TELTELIN_WEB.tblOnlineProposal op LEFT JOIN tblSite s ON s.SiteID = op.SiteID;
CREATE VIEW view_ProposedTenancy AS
SELECT t.TenancyProposalNo, t.ProspectID, t.SiteID, t.CompanyName, p.FirstName AS Firstname, p.LastName AS Lastname, p.Username,
  t.PhoneNo, t.Mobile, t.Email, p.DateCreated, t.LanguageID
FROM tblProposedTenancy t LEFT JOIN TELTELIN_WEB.tblProspectClient p ON p.ProspectID = t.ProspectID;
