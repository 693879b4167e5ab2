DELIMITER //

-- Bookings
CREATE PROCEDURE sp_AddBooking(p_UserName VARCHAR(50), p_SiteID VARCHAR(5), p_BookingDate VARCHAR(8), p_StartTime VARCHAR(4),
  p_EndTime VARCHAR(4), p_ClientID VARCHAR(20), p_Comments VARCHAR(300), p_Bookedby VARCHAR(50), p_ResourceID INT,
  p_DurationUnit INT, p_ComplimentUnit INT, p_Weekend TINYINT(1))
BEGIN
  IF EXISTS (SELECT 1 FROM tblBookingSummary WHERE ResourceID = p_ResourceID AND BookingDate = p_BookingDate AND Canceledby IS NULL
      AND StartTime < p_EndTime AND EndTime > p_StartTime) THEN
    SIGNAL SQLSTATE '23000' SET MESSAGE_TEXT = 'The resource is already booked at that time', MYSQL_ERRNO = 1062;
  END IF;
  INSERT INTO tblBookingSummary (ClientID, SiteID, Username, ResourceID, BookingDate, StartTime, EndTime, TotalUnit, NormalHourUnit,
    AfterHourUnit, ComplimentUnit, WeekEnd, Description, Createdby, DateCreated, Processed)
  VALUES (IFNULL(p_ClientID, (SELECT ClientID FROM tblClientCredential WHERE Username = p_UserName LIMIT 1)), p_SiteID, p_UserName,
    p_ResourceID, p_BookingDate, p_StartTime, p_EndTime, p_DurationUnit, p_DurationUnit - p_ComplimentUnit, 0, p_ComplimentUnit,
    p_Weekend, p_Comments, p_Bookedby, NOW(), 0);
END //

CREATE PROCEDURE stp_AddCasualBooking(p_UserName VARCHAR(50), p_SiteID VARCHAR(5), p_BookingDate VARCHAR(8), p_StartTime VARCHAR(4),
  p_EndTime VARCHAR(4), p_ClientID VARCHAR(20), p_Comments VARCHAR(300), p_Bookedby VARCHAR(50), p_ResourceID INT,
  p_DurationUnit INT, p_ComplimentUnit INT, p_Weekend TINYINT(1))
BEGIN
  CALL sp_AddBooking(p_UserName, p_SiteID, p_BookingDate, p_StartTime, p_EndTime, p_ClientID, p_Comments, p_Bookedby, p_ResourceID,
    p_DurationUnit, p_ComplimentUnit, p_Weekend);
  SELECT LAST_INSERT_ID() AS RefNo;
END //

CREATE PROCEDURE sp_UpdateBooking(p_RefNo INT, p_Comments VARCHAR(300), p_StartTime VARCHAR(4), p_EndTime VARCHAR(4),
  p_Bookedby VARCHAR(50), p_DurationUnit INT, p_ComplimentUnit INT)
BEGIN
  IF EXISTS (SELECT 1 FROM tblBookingSummary b JOIN tblBookingSummary o ON o.ResourceID = b.ResourceID AND o.BookingDate = b.BookingDate
      WHERE b.RefNo = p_RefNo AND o.RefNo <> p_RefNo AND o.Canceledby IS NULL AND o.StartTime < p_EndTime AND o.EndTime > p_StartTime) THEN
    SIGNAL SQLSTATE '23000' SET MESSAGE_TEXT = 'The resource is already booked at that time', MYSQL_ERRNO = 1062;
  END IF;
  UPDATE tblBookingSummary SET Description = p_Comments, StartTime = p_StartTime, EndTime = p_EndTime, TotalUnit = p_DurationUnit,
    NormalHourUnit = p_DurationUnit - p_ComplimentUnit, ComplimentUnit = p_ComplimentUnit, Updatedby = p_Bookedby, LastUpdated = NOW()
  WHERE RefNo = p_RefNo;
END //

CREATE PROCEDURE sp_DeleteBooking(p_RefNo INT, p_CancelTime DATETIME, p_CanceledBy VARCHAR(50), p_CancelDurationMin INT)
  UPDATE tblBookingSummary SET Canceledby = p_CanceledBy, CancelDurationMin = p_CancelDurationMin, Updatedby = p_CanceledBy,
    LastUpdated = p_CancelTime
  WHERE RefNo = p_RefNo //

CREATE PROCEDURE sp_GetNoOfBookingsByResource(p_ResourceID INT)
  SELECT RefNo, BookingDate, StartTime, EndTime FROM tblBookingSummary
  WHERE ResourceID = p_ResourceID AND Canceledby IS NULL AND BookingDate >= DATE_FORMAT(NOW(), '%Y%m%d') //

-- Hot desk packages and services
CREATE PROCEDURE sp_AddClientPackage(p_username VARCHAR(50), p_ClientID VARCHAR(20), p_ContactNo INT, p_PackageID INT,
  p_StartDate DATETIME, p_SiteID VARCHAR(5), p_LastBilledDate DATETIME)
BEGIN
  DECLARE v_client VARCHAR(20) DEFAULT p_ClientID;
  DECLARE v_contact INT DEFAULT p_ContactNo;
  DECLARE v_site VARCHAR(5) DEFAULT p_SiteID;
  DECLARE v_item VARCHAR(10);
  DECLARE v_price DECIMAL(19,4);
  IF v_client IS NULL THEN
    SELECT ClientID, ContactNo INTO v_client, v_contact FROM tblClientCredential WHERE Username = p_username LIMIT 1;
  END IF;
  IF v_site IS NULL THEN SELECT DefaultSite INTO v_site FROM tblClient WHERE ClientID = v_client; END IF;
  SELECT ItemID INTO v_item FROM tblHottdeskPackage WHERE PackageID = p_PackageID;
  SELECT Price INTO v_price FROM view_AvailableItemPrice WHERE ItemID = v_item AND SiteID = v_site LIMIT 1;
  INSERT INTO tblHottdeskClientPackageActive (HottdeskUsername, PackageID, ClientID, ContactNo, SiteID, ItemID, StartDate, LastDateBilled,
    OverridePrice, ListPrice, Price, DateRegistered, AcceptMarkUp, ReverseProrata)
  VALUES (p_username, p_PackageID, v_client, v_contact, v_site, v_item, p_StartDate, p_LastBilledDate, 0, v_price, v_price, NOW(), 0, 0);
  INSERT INTO tblHottdeskClientPackage (HottdeskUsername, PackageID, ClientID, ContactNo, SiteID, ItemID, StartDate, LastDateBilled,
    OverridePrice, Price, ListPrice, `Terminated`, DateRegistered, LastUpdated, AcceptMarkUp, ReverseProrata)
  VALUES (p_username, p_PackageID, v_client, v_contact, v_site, v_item, p_StartDate, p_LastBilledDate, 0, v_price, v_price, 0, NOW(), NOW(), 0, 0);
END //

CREATE PROCEDURE sp_RemovePackage(p_username VARCHAR(50), p_PackageID INT, p_EndDate DATETIME)
BEGIN
  UPDATE tblHottdeskClientPackage SET EndDate = p_EndDate, `Terminated` = 1, LastUpdated = NOW()
  WHERE HottdeskUsername = p_username AND PackageID = p_PackageID AND `Terminated` = 0;
  DELETE FROM tblHottdeskClientPackageActive WHERE HottdeskUsername = p_username AND PackageID = p_PackageID;
END //

CREATE PROCEDURE stp_AddHottdeskClientService(p_Username VARCHAR(50), p_ServiceID INT, p_ListPrice DECIMAL(19,4), p_Price DECIMAL(19,4),
  p_StartDate DATETIME)
BEGIN
  INSERT INTO tblHottdeskClientServiceActive (ServiceID, Username, StartDate, LastDateBilled, ListPrice, Price, DateCreated, AcceptMarkUp, ReverseProrata)
  VALUES (p_ServiceID, p_Username, p_StartDate, DATE_SUB(p_StartDate, INTERVAL 1 DAY), p_ListPrice, p_Price, NOW(), 0, 0);
  INSERT INTO tblHottdeskClientService (Username, ServiceID, StartDate, LastDateBilled, ListPrice, Price, DateCreated, AcceptMarkUp, ReverseProrata, `Terminated`)
  VALUES (p_Username, p_ServiceID, p_StartDate, DATE_SUB(p_StartDate, INTERVAL 1 DAY), p_ListPrice, p_Price, NOW(), 0, 0, 0);
END //

CREATE PROCEDURE stp_RemoveHottdeskClientService(p_Username VARCHAR(50), p_ServiceID INT, p_EndDate DATETIME)
BEGIN
  UPDATE tblHottdeskClientService SET EndDate = p_EndDate, `Terminated` = 1
  WHERE Username = p_Username AND ServiceID = p_ServiceID AND `Terminated` = 0;
  DELETE FROM tblHottdeskClientServiceActive WHERE Username = p_Username AND ServiceID = p_ServiceID;
END //

CREATE PROCEDURE sp_AddOfficePortalEntry(p_Username VARCHAR(50), p_ActionCode INT, p_PortalCode INT)
  INSERT INTO tblOfficePortalEntry (Username, ActionCode, PortalCode) VALUES (p_Username, p_ActionCode, p_PortalCode) //

CREATE PROCEDURE sp_GetInvoiceForHottdesk(p_HottdeskID VARCHAR(50))
  SELECT i.* FROM tblInvoice i JOIN tblClientCredential cc ON cc.ClientID = i.ClientID
  WHERE cc.Username = p_HottdeskID ORDER BY i.PeriodCode DESC //

CREATE PROCEDURE sp_GetInvoiceForHottdeskV2(p_Username VARCHAR(50))
  CALL sp_GetInvoiceForHottdesk(p_Username) //

CREATE PROCEDURE sp_GetObretroHottdeskUser(p_OTIISUsername VARCHAR(50))
  SELECT * FROM view_HottdeskUser WHERE OTIISUsername = p_OTIISUsername //

CREATE PROCEDURE sp_ValidateHottdeskUsername(p_username VARCHAR(50))
  SELECT COUNT(*) FROM tblPersonalCredential WHERE Username = p_username //

CREATE PROCEDURE sp_GetClientExtension(p_userName VARCHAR(100))
  SELECT a.ExtensionNo, a.LocationCode, a.ClientID, a.SiteID, a.ContactNo, a.ExtensionRefNo, cc.Username
  FROM tblActiveExtension a JOIN tblClientCredential cc ON cc.ClientID = a.ClientID AND cc.ContactNo = a.ContactNo
  WHERE cc.Username = p_userName //

-- Online sales
CREATE PROCEDURE sp_GetOnlineCoworkingProductsBySite(p_SiteId VARCHAR(5))
  SELECT v.PackageID, p.Description, v.ItemID, v.SiteID, v.Price FROM view_HottdeskPackage v
    JOIN tblHottdeskPackage p ON p.PackageID = v.PackageID
  WHERE v.SiteID = p_SiteId AND p.`Status` = 1 //

CREATE PROCEDURE sp_GetOnlineVirtualOfficeProductsBySite(p_SiteId VARCHAR(5))
  SELECT p.ItemID, p.Description, v.SiteID, v.Price FROM tblVirtualOfficeProduct p JOIN view_AvailableItemPrice v ON v.ItemID = p.ItemID
  WHERE v.SiteID = p_SiteId //

CREATE PROCEDURE sp_GetOnlineVOLocations()
  SELECT DISTINCT s.SiteID, s.SiteName, s.CityCode, s.CityDesc, s.CountryCode, s.CountryDesc, s.LocationCode, s.AddressLine1,
    s.AddressLine2, s.AddressLine3, s.PostCode, s.Phone, s.Fax
  FROM view_Site s JOIN view_AvailableItemPrice v ON v.SiteID = s.SiteID JOIN tblVirtualOfficeProduct p ON p.ItemID = v.ItemID //

CREATE PROCEDURE stp_GetVOProductPriceByCity(p_cityCode VARCHAR(4), p_currencyCode VARCHAR(3))
  SELECT v.SiteID, v.ItemID, v.Price, v.Price * IFNULL(usd.ExchangeRate, 1) AS PriceUSD, IFNULL(x.ExchangeRate, 1) AS ExchangeRate,
    IFNULL(usd.ExchangeRate, 1) AS ExchangeRate_USD, pr.DiscountRate, pr.DiscountPeriod, pr.Notes
  FROM tblVirtualOfficeProduct p JOIN view_AvailableItemPrice v ON v.ItemID = p.ItemID JOIN view_Site s ON s.SiteID = v.SiteID
    LEFT JOIN tblExchangeRate x ON x.CurrencyCode = s.CurrencyCode AND x.CurrencyToConv = p_currencyCode
    LEFT JOIN tblExchangeRate usd ON usd.CurrencyCode = s.CurrencyCode AND usd.CurrencyToConv = 'USD'
    LEFT JOIN tblVirtualOfficePromotion pr ON pr.ItemID = v.ItemID AND pr.SiteID = v.SiteID
  WHERE s.CityCode = p_cityCode //

CREATE PROCEDURE sp_GetSuiteStatusByCity(p_CityCode VARCHAR(4))
  SELECT * FROM view_CurrentSuiteStatus WHERE CityCode = p_CityCode ORDER BY SiteID, SuiteNo //

CREATE PROCEDURE sp_GetSuiteStatusByLocation(p_LocationCode VARCHAR(3))
  SELECT c.* FROM view_CurrentSuiteStatus c JOIN tblSite s ON s.SiteID = c.SiteID
  WHERE s.LocationCode = p_LocationCode ORDER BY c.SiteID, c.SuiteNo //

CREATE PROCEDURE stp_RevenueVOSale_CP(p_CountryCode VARCHAR(2), p_PeriodCode VARCHAR(6))
  SELECT s.SiteID, s.SiteName, l.ItemID, p.Description, SUM(l.BillingAmount) AS Revenue, COUNT(DISTINCT i.ClientID) AS NoOfClients
  FROM tblInvoiceLine l JOIN tblInvoice i ON i.InvoiceNo = l.InvoiceNo JOIN tblVirtualOfficeProduct p ON p.ItemID = l.ItemID
    JOIN view_Site s ON s.SiteID = i.SiteID
  WHERE s.CountryCode = p_CountryCode AND i.PeriodCode = p_PeriodCode
  GROUP BY s.SiteID, s.SiteName, l.ItemID, p.Description //

-- Extensions
CREATE PROCEDURE sp_AllocateClientExtension(p_ClientCode VARCHAR(6), p_SiteID VARCHAR(5), p_Extension VARCHAR(4), p_AcceptMarkup TINYINT(1),
  p_IsObretroConnect TINYINT(1), p_IsFax TINYINT(1), OUT p_ResultCode INT)
proc: BEGIN
  DECLARE v_loc VARCHAR(3);
  DECLARE v_client VARCHAR(20);
  DECLARE v_contact INT;
  DECLARE v_item VARCHAR(10);
  DECLARE v_price DECIMAL(19,4);
  SELECT LocationCode INTO v_loc FROM tblSite WHERE SiteID = p_SiteID;
  SELECT ClientID INTO v_client FROM tblClient WHERE ClientCode = p_ClientCode AND DefaultSite = p_SiteID AND `Terminated` = 0 LIMIT 1;
  IF v_client IS NULL THEN SET p_ResultCode = 1; LEAVE proc; END IF;
  SELECT ItemID INTO v_item FROM tblExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc;
  IF v_item IS NULL THEN SET p_ResultCode = 2; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM tblActiveExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc AND ClientID IS NOT NULL) THEN
    SET p_ResultCode = 3; LEAVE proc;
  END IF;
  SELECT ContactNo INTO v_contact FROM tblContact WHERE ClientID = v_client ORDER BY PrimaryContact DESC, ContactNo LIMIT 1;
  SELECT Price INTO v_price FROM view_AvailableItemPrice WHERE ItemID = v_item AND SiteID = p_SiteID;
  DELETE FROM tblActiveExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc;
  INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, ClientID, Createdby, DateCreated, SiteID, ContactNo)
  VALUES (p_Extension, v_loc, v_client, 'system', NOW(), p_SiteID, v_contact);
  INSERT INTO tblExtensionAllocation (Extension, LocationCode, ContactNo, SiteID, ClientID, ClientCode, ItemID, ListPrice, Price, StartDate,
    IsIntercept, ChargeUnit, CreatedBy, DateCreated, ReverseProrata, ProrataPaid, `Terminated`, AcceptMarkup, IsObretroConnect, IsFax)
  VALUES (p_Extension, v_loc, v_contact, p_SiteID, v_client, p_ClientCode, v_item, v_price, v_price, CURDATE(), 0, 1, 'system', NOW(),
    0, 0, 0, p_AcceptMarkup, p_IsObretroConnect, p_IsFax);
  DELETE FROM tblExtensionPool WHERE ExtensionNo = p_Extension AND LocationCode = v_loc;
  SET p_ResultCode = 0;
END //

CREATE PROCEDURE sp_UpdateExtensionAllocation(p_ClientCode VARCHAR(6), p_SiteID VARCHAR(5), p_Extension VARCHAR(4), p_AcceptMarkup TINYINT(1),
  p_IsObretroConnect TINYINT(1), p_IsFax TINYINT(1), OUT p_ResultCode INT)
BEGIN
  UPDATE tblExtensionAllocation SET AcceptMarkup = p_AcceptMarkup, IsObretroConnect = p_IsObretroConnect, IsFax = p_IsFax,
    UpdatedBy = 'system', LastUpdated = NOW()
  WHERE Extension = p_Extension AND SiteID = p_SiteID AND ClientCode = p_ClientCode AND `Terminated` = 0;
  SET p_ResultCode = IF(ROW_COUNT() > 0, 0, 1);
END //

CREATE PROCEDURE sp_DeallocateClientExtension(p_ClientCode VARCHAR(6), p_SiteID VARCHAR(5), p_Extension VARCHAR(4), OUT p_ResultCode INT)
BEGIN
  DECLARE v_loc VARCHAR(3);
  SELECT LocationCode INTO v_loc FROM tblSite WHERE SiteID = p_SiteID;
  UPDATE tblExtensionAllocation SET Enddate = CURDATE(), `Terminated` = 1, UpdatedBy = 'system', LastUpdated = NOW()
  WHERE Extension = p_Extension AND LocationCode = v_loc AND ClientCode = p_ClientCode AND `Terminated` = 0;
  IF ROW_COUNT() = 0 THEN
    SET p_ResultCode = 1;
  ELSE
    DELETE FROM tblActiveExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc;
    SET p_ResultCode = 0;
  END IF;
END //

CREATE PROCEDURE sp_AllocateTeamExtension(p_SiteID VARCHAR(5), p_Extension VARCHAR(4), p_CBSCode VARCHAR(8), p_CBSName VARCHAR(100),
  OUT p_ResultCode INT)
proc: BEGIN
  DECLARE v_loc VARCHAR(3);
  SELECT LocationCode INTO v_loc FROM tblSite WHERE SiteID = p_SiteID;
  IF NOT EXISTS (SELECT 1 FROM tblExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc) THEN SET p_ResultCode = 2; LEAVE proc; END IF;
  IF EXISTS (SELECT 1 FROM tblActiveExtension WHERE ExtensionNo = p_Extension AND LocationCode = v_loc) THEN SET p_ResultCode = 3; LEAVE proc; END IF;
  INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, Createdby, DateCreated, SiteID) VALUES (p_Extension, v_loc, 'system', NOW(), p_SiteID);
  INSERT INTO tblCBSTeamAllocation (LocationCode, ExtensionNo, CBSCode, SiteID, DepartmentCode, ContactName, StartDate)
  SELECT v_loc, p_Extension, p_CBSCode, p_SiteID, (SELECT DepartmentCode FROM tblCBSTeamMaster WHERE CBSTeamID = p_CBSCode), p_CBSName, CURDATE();
  SET p_ResultCode = 0;
END //

CREATE PROCEDURE sp_DeallocateTeamExtension(p_LocationCode VARCHAR(3), p_Extension VARCHAR(4), OUT p_ResultCode INT)
BEGIN
  UPDATE tblCBSTeamAllocation SET EndDate = CURDATE()
  WHERE LocationCode = p_LocationCode AND ExtensionNo = p_Extension AND (EndDate IS NULL OR EndDate > CURDATE());
  IF ROW_COUNT() = 0 THEN
    SET p_ResultCode = 1;
  ELSE
    DELETE FROM tblActiveExtension WHERE ExtensionNo = p_Extension AND LocationCode = p_LocationCode;
    SET p_ResultCode = 0;
  END IF;
END //

CREATE PROCEDURE stp_GetNextAvailableExtensionNumber(p_SiteID VARCHAR(5))
  SELECT p.ExtensionNo FROM tblExtensionPool p JOIN tblSite s ON s.LocationCode = p.LocationCode
  WHERE s.SiteID = p_SiteID AND NOT EXISTS (SELECT 1 FROM tblActiveExtension a WHERE a.ExtensionNo = p.ExtensionNo AND a.LocationCode = p.LocationCode)
  ORDER BY p.ExtensionNo LIMIT 1 //

CREATE PROCEDURE stp_RemoveExtensionFromOnlinePool(p_ExtensionNo VARCHAR(4), p_LocationCode VARCHAR(3))
  DELETE FROM tblExtensionPool WHERE ExtensionNo = p_ExtensionNo AND LocationCode = p_LocationCode //

CREATE PROCEDURE stp_ReserveExtensionForProspect(p_SiteID VARCHAR(5), p_ExtensionNo VARCHAR(4), p_ProspectID INT)
BEGIN
  INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, Createdby, DateCreated, SiteID, VOProspectID)
  SELECT p_ExtensionNo, LocationCode, 'system', NOW(), p_SiteID, p_ProspectID FROM tblSite WHERE SiteID = p_SiteID;
  SELECT ROW_COUNT() AS Reserved;
END //

CREATE PROCEDURE stp_VirtualOfficeReserveExtensionBySite(p_siteID CHAR(5), p_prospectID INT, OUT p_ext VARCHAR(20))
BEGIN
  DECLARE v_loc VARCHAR(3);
  SELECT LocationCode INTO v_loc FROM tblSite WHERE SiteID = p_siteID;
  SELECT p.ExtensionNo INTO p_ext FROM tblExtensionPool p
  WHERE p.LocationCode = v_loc AND NOT EXISTS (SELECT 1 FROM tblActiveExtension a WHERE a.ExtensionNo = p.ExtensionNo AND a.LocationCode = p.LocationCode)
  ORDER BY p.ExtensionNo LIMIT 1;
  IF p_ext IS NOT NULL THEN
    INSERT INTO tblActiveExtension (ExtensionNo, LocationCode, Createdby, DateCreated, SiteID, VOProspectID)
    VALUES (p_ext, v_loc, 'system', NOW(), p_siteID, p_prospectID);
    DELETE FROM tblExtensionPool WHERE ExtensionNo = p_ext AND LocationCode = v_loc;
    UPDATE TELTELIN_WEB.tblProspectClient SET ExtensionNo = p_ext WHERE ProspectID = p_prospectID;
  END IF;
END //

CREATE PROCEDURE stp_VirtualOfficeReserveExtensionForClient(p_siteID CHAR(5), p_clientID CHAR(20), p_extensionNumber CHAR(10))
  UPDATE tblActiveExtension a JOIN tblSite s ON s.LocationCode = a.LocationCode AND s.SiteID = p_siteID
  SET a.ClientID = p_clientID
  WHERE a.ExtensionNo = p_extensionNumber //

-- Prospects (TELTELIN_WEB) and virtual office activation
CREATE PROCEDURE stp_CheckProspectClientRequireExtensionProvision(p_prospectID INT, OUT RETURN_VALUE INT)
  SET RETURN_VALUE = IF(EXISTS (SELECT 1 FROM tblActiveExtension WHERE VOProspectID = p_prospectID), 0, 1) //

CREATE PROCEDURE stp_ProspectClientHasExtensionProvision(p_prospectID INT, p_ext VARCHAR(10), OUT RETURN_VALUE INT)
  SET RETURN_VALUE = IF(EXISTS (SELECT 1 FROM tblActiveExtension WHERE VOProspectID = p_prospectID AND ExtensionNo = p_ext), 1, 0) //

CREATE PROCEDURE stp_SetVirtualOfficeProspectClientExtActivated(p_prospectID INT, p_ext VARCHAR(10))
  UPDATE TELTELIN_WEB.tblProspectClient SET ExtensionNo = p_ext WHERE ProspectID = p_prospectID //

CREATE PROCEDURE stp_UpdateVirtualOfficeProspect(p_ProspectID INT, p_Email VARCHAR(100), p_Mobile VARCHAR(30), p_Phone VARCHAR(30),
  OUT RETURN_VALUE INT)
BEGIN
  UPDATE TELTELIN_WEB.tblProspectClient SET Email = p_Email, Mobile = p_Mobile, Phone = p_Phone WHERE ProspectID = p_ProspectID;
  SET RETURN_VALUE = IF(EXISTS (SELECT 1 FROM TELTELIN_WEB.tblProspectClient WHERE ProspectID = p_ProspectID), 1, 0);
END //

CREATE PROCEDURE stp_VirtualOfficeActivateProspect(p_prospectID INT, OUT RETURN_VALUE INT)
BEGIN
  UPDATE tblPersonalCredential c JOIN TELTELIN_WEB.tblProspectClient p ON p.Username = c.Username
  SET c.Active = 1, c.LastUpdated = NOW(), c.Updatedby = 'system'
  WHERE p.ProspectID = p_prospectID;
  SET RETURN_VALUE = IF(EXISTS (SELECT 1 FROM tblPersonalCredential c JOIN TELTELIN_WEB.tblProspectClient p ON p.Username = c.Username
    WHERE p.ProspectID = p_prospectID), 1, 0);
END //

CREATE PROCEDURE stp_TerminateExtensionFreeTrial(p_ProspectID INT)
BEGIN
  UPDATE TELTELIN_WEB.tblExtensionFreeTrialClient SET StatusID = 3 WHERE ProspectID = p_ProspectID;
  INSERT IGNORE INTO tblExtensionPool (ExtensionNo, LocationCode)
  SELECT ExtensionNo, LocationCode FROM tblActiveExtension WHERE VOProspectID = p_ProspectID AND ClientID IS NULL;
  DELETE FROM tblActiveExtension WHERE VOProspectID = p_ProspectID AND ClientID IS NULL;
END //

CREATE PROCEDURE stp_UpdateExtensionFreeTrialStatusToClient(p_GuiID VARCHAR(36))
BEGIN
  DECLARE v_id INT;
  SELECT ProspectID INTO v_id FROM TELTELIN_WEB.tblProspectClient WHERE RowGuid = p_GuiID;
  UPDATE TELTELIN_WEB.tblExtensionFreeTrialClient SET StatusID = 4 WHERE ProspectID = v_id;
  SELECT CAST(v_id AS CHAR) AS ProspectID;
END //

CREATE PROCEDURE stp_ValidateExtensionFreeTrialUser(p_Username VARCHAR(50), p_Password VARCHAR(100))
  SELECT IF(EXISTS (SELECT 1 FROM TELTELIN_WEB.tblProspectClient p JOIN TELTELIN_WEB.tblExtensionFreeTrialClient f ON f.ProspectID = p.ProspectID
    JOIN tblPersonalCredential c ON c.Username = p.Username
    WHERE p.Username = p_Username AND c.Password = p_Password AND f.StatusID IN (1, 4)), '1', '0') AS Valid //

CREATE PROCEDURE stp_ProspectCredentialSearch(p_Criteria VARCHAR(100))
  SELECT c.Username, p.ProspectID, p.CompanyName, p.FirstName AS Firstname, p.LastName AS Lastname, s.SiteName, c.Active
  FROM TELTELIN_WEB.tblProspectClient p JOIN tblPersonalCredential c ON c.Username = p.Username LEFT JOIN tblSite s ON s.SiteID = p.SiteID
  WHERE CONCAT_WS(' ', c.Username, p.CompanyName, p.FirstName, p.LastName) LIKE CONCAT('%', p_Criteria, '%') //

-- Clients, contacts and searches
CREATE PROCEDURE sp_InsertClient(p_ClientID VARCHAR(20), p_ClientCode VARCHAR(6), p_CompanyName VARCHAR(50), p_AltCompanyName VARCHAR(100),
  p_Phone VARCHAR(20), p_ContacMobile VARCHAR(20), p_Email VARCHAR(100), p_DefaultSite VARCHAR(5), p_DefaultLanguage INT, p_ClientType INT,
  p_FirstName VARCHAR(50), p_LastName VARCHAR(50), p_AltFirstname VARCHAR(50), p_AltLastname VARCHAR(50), p_ContactMobile VARCHAR(20),
  p_ContactEmail VARCHAR(100), p_PrimaryContact TINYINT(1), p_AltAddressLine1 VARCHAR(100), p_AltAddressLine2 VARCHAR(100),
  p_AltAddressLine3 VARCHAR(100), OUT p_ResultCode INT)
BEGIN
  IF EXISTS (SELECT 1 FROM tblClient WHERE ClientID = p_ClientID) THEN
    SET p_ResultCode = 1;
  ELSE
    INSERT INTO tblClient (ClientID, ClientCode, CompanyName, AltCompanyName, Phone, ContacMobile, Email, DefaultSite, CurrentSite,
      DefaultLanguage, ClientType, ExcludeInterest, LoyaltyCredit, AffinityRate, Suspend, `Terminated`, AcceptMarkUp, DateCreated, Createdby, LastUpdated, Updatedby)
    VALUES (p_ClientID, p_ClientCode, p_CompanyName, p_AltCompanyName, p_Phone, p_ContacMobile, p_Email, p_DefaultSite, p_DefaultSite,
      p_DefaultLanguage, p_ClientType, 0, 0, 0, 0, 0, 0, NOW(), 'system', NOW(), 'system');
    INSERT INTO tblContact (ContactNo, ClientID, Firstname, Lastname, AltFirstname, AltLastname, ContactMobile, ContactEmail, PrimaryContact, LastUpdated)
    VALUES (1, p_ClientID, p_FirstName, p_LastName, p_AltFirstname, p_AltLastname, p_ContactMobile, p_ContactEmail, p_PrimaryContact, NOW());
    INSERT INTO tblAddress (ClientID, AddressNo, AltAddressLine1, AltAddressLine2, AltAddressLine3, AddressType, IsPrimary)
    VALUES (p_ClientID, 1, p_AltAddressLine1, p_AltAddressLine2, p_AltAddressLine3, 1, 1);
    SET p_ResultCode = 0;
  END IF;
END //

CREATE PROCEDURE sp_InsertContact(p_ClientID VARCHAR(20), p_FirstName VARCHAR(50), p_LastName VARCHAR(50), p_AltFirstname VARCHAR(50),
  p_AltLastname VARCHAR(50), p_ContactMobile VARCHAR(20), p_ContactEmail VARCHAR(100), p_PrimaryContact TINYINT(1), OUT p_NewContactNo INT)
BEGIN
  SELECT IFNULL(MAX(ContactNo), 0) + 1 INTO p_NewContactNo FROM tblContact WHERE ClientID = p_ClientID;
  INSERT INTO tblContact (ContactNo, ClientID, Firstname, Lastname, AltFirstname, AltLastname, ContactMobile, ContactEmail, PrimaryContact, LastUpdated)
  VALUES (p_NewContactNo, p_ClientID, p_FirstName, p_LastName, p_AltFirstname, p_AltLastname, p_ContactMobile, p_ContactEmail, p_PrimaryContact, NOW());
END //

CREATE PROCEDURE sp_GlobalClientSearchBySite(p_Criteria VARCHAR(100), p_SiteID VARCHAR(5))
  SELECT c.ClientID, c.ClientCode, c.CompanyName, c.AltCompanyName, t.Description AS ClientTypeName, ct.ContactNo, ct.Firstname,
    ct.Lastname, ct.ContactPhone, ct.ContactMobile, ct.ContactEmail, c.DefaultSite AS SiteID, s.SiteName, c.`Terminated`
  FROM tblClient c LEFT JOIN tblContact ct ON ct.ClientID = c.ClientID LEFT JOIN tblClientType t ON t.ClientType = c.ClientType
    LEFT JOIN tblSite s ON s.SiteID = c.DefaultSite
  WHERE (p_SiteID IS NULL OR c.DefaultSite = p_SiteID)
    AND CONCAT_WS(' ', c.ClientCode, c.CompanyName, c.AltCompanyName, ct.Firstname, ct.Lastname) LIKE CONCAT('%', p_Criteria, '%') //

CREATE PROCEDURE sp_GlobalClientSearch(p_Criteria VARCHAR(100))
  CALL sp_GlobalClientSearchBySite(p_Criteria, NULL) //

CREATE PROCEDURE sp_PersonalCredentialSearch(p_Criteria VARCHAR(100))
  SELECT cc.Username, c.ClientID, c.ClientCode, c.CompanyName, ct.ContactNo, ct.Firstname, ct.Lastname, s.SiteName,
    t.Description AS ClientTypeName, p.Active
  FROM tblClientCredential cc JOIN tblPersonalCredential p ON p.Username = cc.Username JOIN tblClient c ON c.ClientID = cc.ClientID
    LEFT JOIN tblContact ct ON ct.ClientID = cc.ClientID AND ct.ContactNo = cc.ContactNo LEFT JOIN tblSite s ON s.SiteID = c.DefaultSite
    LEFT JOIN tblClientType t ON t.ClientType = c.ClientType
  WHERE CONCAT_WS(' ', cc.Username, c.ClientCode, c.CompanyName, ct.Firstname, ct.Lastname) LIKE CONCAT('%', p_Criteria, '%') //

CREATE PROCEDURE stp_VCLSContactSearch(p_LocationCode VARCHAR(3), p_FirstName VARCHAR(50), p_LastName VARCHAR(50),
  p_CompanyName VARCHAR(50), p_CardNo VARCHAR(20), p_Active TINYINT(1))
  SELECT * FROM view_VCLSContact
  WHERE LocationCode = p_LocationCode AND Active = p_Active AND IFNULL(Firstname, '') LIKE CONCAT('%', IFNULL(p_FirstName, ''), '%')
    AND IFNULL(Lastname, '') LIKE CONCAT('%', IFNULL(p_LastName, ''), '%') AND IFNULL(CompanyName, '') LIKE CONCAT('%', IFNULL(p_CompanyName, ''), '%')
    AND (IFNULL(p_CardNo, '') = '' OR CardNo = p_CardNo) //

CREATE PROCEDURE stp_LoyaltyCreditByClient(p_ClientID VARCHAR(20))
  SELECT RefNo, DateCreated, Amount, Note, PeriodCode, Createdby, SiteID FROM tblLoyaltyCreditTransaction
  WHERE ClientID = p_ClientID ORDER BY PeriodCode DESC, RefNo DESC //

CREATE PROCEDURE stp_UpsertGlobalClientLink(p_GlobalID INT, p_ClientID VARCHAR(20), p_Username VARCHAR(50))
BEGIN
  INSERT IGNORE INTO tblGlobalClientLink (ClientID, GlobalID, DateCreated, Createdby) VALUES (p_ClientID, p_GlobalID, NOW(), p_Username);
END //

-- Comments on invoices: CommentType 1 Comments, 2 CommentsSnr, 3 CommentsOutstanding, 4 CommentsOutStandingSnr
CREATE PROCEDURE stp_UpsertCommentByType(p_ClientID VARCHAR(20), p_PeriodCode VARCHAR(6), p_Comments VARCHAR(255), p_Username VARCHAR(50),
  p_CommentType INT)
BEGIN
  DECLARE v_inv VARCHAR(18);
  DECLARE v_site VARCHAR(5);
  SELECT InvoiceNo, SiteID INTO v_inv, v_site FROM (SELECT InvoiceNo, SiteID FROM tblInvoice WHERE ClientID = p_ClientID AND PeriodCode = p_PeriodCode
    UNION ALL SELECT InvoiceNo, SiteID FROM tblInvoicePreview WHERE ClientID = p_ClientID AND PeriodCode = p_PeriodCode) i LIMIT 1;
  -- a preview built but not stored yet: the number and site it is stored under (Site.BuildPreview)
  IF v_inv IS NULL THEN SELECT CONCAT(ClientID, p_PeriodCode), DefaultSite INTO v_inv, v_site FROM tblClient WHERE ClientID = p_ClientID; END IF;
  IF v_inv IS NOT NULL THEN
    SET @c_sql = CONCAT('INSERT INTO ', ELT(p_CommentType, 'tblComments', 'tblCommentsSnr', 'tblCommentsOutstanding', 'tblCommentsOutstandingSnr'),
      ' (InvoiceNo, ClientID, PeriodCode, SiteID, ', IF(p_CommentType = 2, 'SnrComments', 'Comments'),
      ', Createby, DateCreated, LastUpdated, Updatedby, Closed) VALUES (?, ?, ?, ?, ?, ?, NOW(), NOW(), ?, 0) ON DUPLICATE KEY UPDATE ',
      IF(p_CommentType = 2, 'SnrComments', 'Comments'), ' = VALUES(', IF(p_CommentType = 2, 'SnrComments', 'Comments'),
      '), LastUpdated = NOW(), Updatedby = VALUES(Updatedby)');
    SET @c_inv = v_inv, @c_client = p_ClientID, @c_period = p_PeriodCode, @c_site = v_site, @c_text = p_Comments, @c_user = p_Username;
    PREPARE c_stmt FROM @c_sql;
    EXECUTE c_stmt USING @c_inv, @c_client, @c_period, @c_site, @c_text, @c_user, @c_user;
    DEALLOCATE PREPARE c_stmt;
  END IF;
END //

-- CommentType 1 CommentsVariation, 2 CommentsVariationSnr
CREATE PROCEDURE stp_UpsertVariationCommentByType(p_ClientID VARCHAR(20), p_PeriodCode VARCHAR(6), p_ActivityID VARCHAR(5),
  p_Comments VARCHAR(255), p_Username VARCHAR(50), p_CommentType INT)
BEGIN
  DECLARE v_inv VARCHAR(18);
  DECLARE v_site VARCHAR(5);
  SELECT InvoiceNo, SiteID INTO v_inv, v_site FROM (SELECT InvoiceNo, SiteID FROM tblInvoice WHERE ClientID = p_ClientID AND PeriodCode = p_PeriodCode
    UNION ALL SELECT InvoiceNo, SiteID FROM tblInvoicePreview WHERE ClientID = p_ClientID AND PeriodCode = p_PeriodCode) i LIMIT 1;
  -- a preview built but not stored yet: the number and site it is stored under (Site.BuildPreview)
  IF v_inv IS NULL THEN SELECT CONCAT(ClientID, p_PeriodCode), DefaultSite INTO v_inv, v_site FROM tblClient WHERE ClientID = p_ClientID; END IF;
  IF v_inv IS NOT NULL AND p_CommentType = 2 THEN
    INSERT INTO tblCommentsVariationSnr (InvoiceNo, ActivityID, ClientID, PeriodCode, SiteID, Closed, SnrComments, Createby, DateCreated, LastUpdated, Updatedby)
    VALUES (v_inv, p_ActivityID, p_ClientID, p_PeriodCode, v_site, 0, p_Comments, p_Username, NOW(), NOW(), p_Username)
    ON DUPLICATE KEY UPDATE SnrComments = p_Comments, LastUpdated = NOW(), Updatedby = p_Username;
  ELSEIF v_inv IS NOT NULL THEN
    INSERT INTO tblCommentsVariation (InvoiceNo, ActivityID, ClientID, PeriodCode, SiteID, Closed, Comments, Createby, DateCreated, LastUpdated, Updatedby)
    VALUES (v_inv, p_ActivityID, p_ClientID, p_PeriodCode, v_site, 0, p_Comments, p_Username, NOW(), NOW(), p_Username)
    ON DUPLICATE KEY UPDATE Comments = p_Comments, LastUpdated = NOW(), Updatedby = p_Username;
  END IF;
END //

-- Sites, items and settings
CREATE PROCEDURE sp_SiteCopyIntblAvailableItem(p_TargetSite VARCHAR(5), p_CopyFromSite VARCHAR(5))
  INSERT IGNORE INTO tblAvailableItem (ItemID, CountryCode, SiteID, `OffSet`, MarkUp, LastUpdated)
  SELECT a.ItemID, (SELECT CountryCode FROM view_Site WHERE SiteID = p_TargetSite), p_TargetSite, a.`OffSet`, a.MarkUp, NOW()
  FROM tblAvailableItem a WHERE a.SiteID = p_CopyFromSite //

CREATE PROCEDURE stp_CopyDTItemToSite(p_TargetSite VARCHAR(5), p_CopyFromSite VARCHAR(5), p_Username VARCHAR(50))
  INSERT IGNORE INTO tblDTManualItem (DTItemID, SiteID, ItemID, Createdby, LastUpdated, Updatedby, GroupID, CalcFactor)
  SELECT DTItemID, p_TargetSite, ItemID, p_Username, NOW(), p_Username, GroupID, CalcFactor FROM tblDTManualItem WHERE SiteID = p_CopyFromSite //

CREATE PROCEDURE stp_GetDTItemPrice(p_SiteID VARCHAR(5))
  SELECT d.DTItemID, m.Description, d.SiteID, d.ItemID, i.ItemCode, i.ItemName, d.GroupID, d.CalcFactor, v.Price
  FROM tblDTManualItem d JOIN tblDTManualItemMaster m ON m.DTItemID = d.DTItemID LEFT JOIN tblItemMaster i ON i.ItemID = d.ItemID
    LEFT JOIN view_AvailableItemPrice v ON v.ItemID = d.ItemID AND v.SiteID = d.SiteID
  WHERE d.SiteID = p_SiteID //

CREATE PROCEDURE stp_UpsertSiteContent(p_SiteID VARCHAR(5), p_SiteName VARCHAR(50), p_LanguageCode INT)
  INSERT INTO tblSiteContent (SiteID, LanguageCode, SiteName) VALUES (p_SiteID, p_LanguageCode, p_SiteName)
  ON DUPLICATE KEY UPDATE SiteName = p_SiteName //

CREATE PROCEDURE stp_UpsertPaymentGateway(p_CurrencyCode VARCHAR(3), p_CreditCardID INT, p_MerchantID INT)
  INSERT INTO tblPaymentGateway (CurrencyCode, CreditCardID, MerchantID) VALUES (p_CurrencyCode, p_CreditCardID, p_MerchantID)
  ON DUPLICATE KEY UPDATE MerchantID = p_MerchantID //

CREATE PROCEDURE stp_DeletePaymentGateway(p_CurrencyCode VARCHAR(3), p_CreditCardID INT)
  DELETE FROM tblPaymentGateway WHERE CurrencyCode = p_CurrencyCode AND CreditCardID = p_CreditCardID //

CREATE PROCEDURE stp_UpsertSASPdata(p_SiteID VARCHAR(5), p_AppID INT, p_User_Auth VARCHAR(50), p_Pass_Auth VARCHAR(100), p_DBName VARCHAR(50),
  p_Server VARCHAR(100), p_LocationCode VARCHAR(3), p_UseSecure TINYINT(1))
  INSERT INTO tblSASPData (SiteID, AppID, User_Auth, Pass_Auth, DBName, Server, LocationCode, UseSecure)
  VALUES (p_SiteID, p_AppID, p_User_Auth, p_Pass_Auth, p_DBName, p_Server, p_LocationCode, p_UseSecure)
  ON DUPLICATE KEY UPDATE User_Auth = p_User_Auth, Pass_Auth = p_Pass_Auth, DBName = p_DBName, Server = p_Server,
    LocationCode = p_LocationCode, UseSecure = p_UseSecure //

CREATE PROCEDURE sp_UpdateDataVersion()
BEGIN
  UPDATE tblDataVersion SET VersionNo = VersionNo + 1;
  IF ROW_COUNT() = 0 THEN INSERT INTO tblDataVersion (VersionNo) VALUES (1); END IF;
END //

CREATE PROCEDURE sp_UpdateExchangeRate(p_PeriodCode VARCHAR(6))
BEGIN
  DELETE FROM tblExchangeRateHistory WHERE PeriodCode = p_PeriodCode;
  INSERT INTO tblExchangeRateHistory (PeriodCode, CurrencyCode, CurrencyToConv, ExchangeRate, UpdatedBy, LastUpdated)
  SELECT p_PeriodCode, CurrencyCode, CurrencyToConv, ExchangeRate, UpdatedBy, NOW() FROM tblExchangeRate;
END //

CREATE PROCEDURE sp_UpdatePassword(p_Username VARCHAR(50), p_Password VARCHAR(100))
  UPDATE tblUser SET Password = p_Password, LastPasswordChange = NOW() WHERE Username = p_Username //

-- Billing
CREATE PROCEDURE sp_InsertPreviewHistory(p_SiteID VARCHAR(5), p_PeriodCode VARCHAR(6), p_Username VARCHAR(50))
  INSERT INTO tblInvoicePreviewHistory (SiteID, PeriodCode, Username) VALUES (p_SiteID, p_PeriodCode, p_Username) //

CREATE PROCEDURE stp_DeletePreviewInvoiceDataBySite(p_SiteID VARCHAR(5))
BEGIN
  DELETE FROM tblInvoiceLinePreview WHERE InvoiceNo IN (SELECT InvoiceNo FROM tblInvoicePreview WHERE SiteID = p_SiteID);
  DELETE FROM tblInvoicePreview WHERE SiteID = p_SiteID;
END //

CREATE PROCEDURE stp_GetInvoiceStatus(p_PeriodCode VARCHAR(6))
  SELECT s.SiteID, s.SiteName, ps.Description AS StatusDesc, a.PeriodStatus,
    IFNULL(i.DateCreated, p.DateCreated) AS DateCreated, IFNULL(i.Createdby, p.Createdby) AS Createdby
  FROM tblSite s
    LEFT JOIN tblAccountPeriod a ON a.SiteID = s.SiteID AND a.PeriodCode = p_PeriodCode
    LEFT JOIN tblPeriodStatus ps ON ps.PeriodStatus = a.PeriodStatus
    LEFT JOIN (SELECT SiteID, COUNT(*) n, MAX(DateCreated) DateCreated, MAX(Createdby) Createdby FROM tblInvoice
      WHERE PeriodCode = p_PeriodCode GROUP BY SiteID) i ON i.SiteID = s.SiteID
    LEFT JOIN (SELECT SiteID, COUNT(*) n, MAX(DateCreated) DateCreated, MAX(Createdby) Createdby FROM tblInvoicePreview
      WHERE PeriodCode = p_PeriodCode GROUP BY SiteID) p ON p.SiteID = s.SiteID
  ORDER BY s.SiteID //

CREATE PROCEDURE sp_BuildGroupAccountData(p_periodCode VARCHAR(6))
BEGIN
  DELETE FROM tblNonOtiisGroupAccountSummary WHERE PeriodCode = p_periodCode;
  INSERT INTO tblNonOtiisGroupAccountSummary (SiteID, PeriodCode, SubTotal, Tax, Total, GrandTotal)
  SELECT SiteID, p_periodCode, SUM(SubTotal), SUM(Tax), SUM(SubTotal + Tax), SUM(GrandTotal) FROM tblInvoice
  WHERE PeriodCode = p_periodCode GROUP BY SiteID;
END //

CREATE PROCEDURE sp_UsageSummary(p_locationCode VARCHAR(3), p_periodCode VARCHAR(6))
  SELECT c.DepartmentCode AS Department, c.ClientCode, u.ClientID, u.VLAN, SUM(u.TimeUnit) AS TimeUnit, SUM(u.TimeUnit) AS TimeUsage,
    SUM(u.Upload) AS Upload, SUM(u.Download) AS Download,
    -- what posting prices the use with: the VLAN's billing settings, the period's mark-ups and the client's cap
    MAX(n.ChargeType) AS ChargeType, MAX(n.ChargePerMin * COALESCE(b.TimeMarkup, 1)) AS ChargePerMin, MAX(n.ChargePerMB * COALESCE(b.MegMarkup, 1)) AS ChargePerMB,
    COALESCE(MAX(n.Complementary), 0) AS Complementary, COALESCE(MAX(n.NoOfConnection), 0) AS NoofConnection,
    COALESCE(MAX(n.VPNConnection), 0) AS VPNConnection, COALESCE(MAX(c.MaxChargeCap), 0) AS MaxChargeCap
  FROM tblInternetUsage u LEFT JOIN tblClient c ON c.ClientID = u.ClientID
    LEFT JOIN tblNetbillingInfo n ON n.LocationCode = u.LocationCode AND n.VLANNo = u.VLAN AND n.ClientID = u.ClientID
    LEFT JOIN tblBillingPeriod b ON b.LocationCode = u.LocationCode AND b.PeriodCode = u.PeriodCode
  WHERE u.LocationCode = p_locationCode AND u.PeriodCode = p_periodCode
  GROUP BY c.DepartmentCode, c.ClientCode, u.ClientID, u.VLAN //

-- Archiving: paid invoices and enquiries older than two years
CREATE PROCEDURE sp_ArchiveInvoiceData(p_SiteID VARCHAR(5))
BEGIN
  CREATE TEMPORARY TABLE tmpArchiveInvoice AS SELECT InvoiceNo FROM tblInvoice
    WHERE SiteID = p_SiteID AND BalanceRemaining = 0 AND InvoiceDate < DATE_SUB(NOW(), INTERVAL 2 YEAR);
  INSERT INTO tblInvoiceLine_Archive SELECT * FROM tblInvoiceLine WHERE InvoiceNo IN (SELECT InvoiceNo FROM tmpArchiveInvoice);
  DELETE FROM tblInvoiceLine WHERE InvoiceNo IN (SELECT InvoiceNo FROM tmpArchiveInvoice);
  INSERT INTO tblInvoice_Archive SELECT * FROM tblInvoice WHERE InvoiceNo IN (SELECT InvoiceNo FROM tmpArchiveInvoice);
  DELETE FROM tblInvoice WHERE InvoiceNo IN (SELECT InvoiceNo FROM tmpArchiveInvoice);
  DROP TEMPORARY TABLE tmpArchiveInvoice;
END //

CREATE PROCEDURE sp_ArchiveEnquiryBookData(p_SiteID VARCHAR(5))
BEGIN
  CREATE TEMPORARY TABLE tmpArchiveBook AS SELECT EnquiryRefNo FROM tblEnquiryBook
    WHERE SiteID = p_SiteID AND EnquiryDate < DATE_SUB(NOW(), INTERVAL 2 YEAR);
  DELETE FROM tblEnquiryBook_SuiteDeal WHERE EnquiryRefNo IN (SELECT EnquiryRefNo FROM tmpArchiveBook);
  DELETE FROM tblEnquiryBook_SuiteSelection WHERE EnquiryRefNo IN (SELECT EnquiryRefNo FROM tmpArchiveBook);
  DELETE FROM tblEnquiryBook_ValueAdd WHERE EnquiryRefNo IN (SELECT EnquiryRefNo FROM tmpArchiveBook);
  INSERT INTO tblEnquiryBook_Archive SELECT * FROM tblEnquiryBook WHERE EnquiryRefNo IN (SELECT EnquiryRefNo FROM tmpArchiveBook);
  DELETE FROM tblEnquiryBook WHERE EnquiryRefNo IN (SELECT EnquiryRefNo FROM tmpArchiveBook);
  DROP TEMPORARY TABLE tmpArchiveBook;
END //

CREATE PROCEDURE sp_ArchiveEnquiryData()
BEGIN
  CREATE TEMPORARY TABLE tmpArchiveEnquiry AS SELECT EnquiryNo FROM tblEnquiry WHERE DateCreated < DATE_SUB(NOW(), INTERVAL 2 YEAR);
  DELETE FROM tblEnquiry_SuiteDeal WHERE EnquiryNo IN (SELECT EnquiryNo FROM tmpArchiveEnquiry);
  DELETE FROM tblEnquiry_SuiteSelection WHERE EnquiryNo IN (SELECT EnquiryNo FROM tmpArchiveEnquiry);
  DELETE FROM tblEnquiry_ValueAdd WHERE EnquiryNo IN (SELECT EnquiryNo FROM tmpArchiveEnquiry);
  INSERT INTO tblEnquiry_Archive SELECT * FROM tblEnquiry WHERE EnquiryNo IN (SELECT EnquiryNo FROM tmpArchiveEnquiry);
  DELETE FROM tblEnquiry WHERE EnquiryNo IN (SELECT EnquiryNo FROM tmpArchiveEnquiry);
  DROP TEMPORARY TABLE tmpArchiveEnquiry;
END //

-- Enquiries
CREATE PROCEDURE sp_CreateEnquiryBookFromEnquiry(p_EnquiryNo BIGINT, p_Username VARCHAR(50))
BEGIN
  INSERT INTO tblEnquiryBook (EnquiryDate, FirstName, LastName, Title, CompanyName, Phone, Fax, Email, Note, EnquirySource, EnquiryType,
    AddressLine1, AddressLine2, AddressLine3, DateCreated, CreatedBy, UpdatedBy, LastUpdated, EnquiryNo)
  SELECT DateCreated, Firstname, Lastname, Title, CompanyName, PhoneNo, FaxNo, Email, Note, EnquirySource, EnquiryType,
    AddressLine1, AddressLine2, AddressLine3, NOW(), p_Username, p_Username, NOW(), EnquiryNo
  FROM tblEnquiry WHERE EnquiryNo = p_EnquiryNo;
  UPDATE tblEnquiry SET HasEnquiryBook = 1, DateEnquiryBookCreated = NOW(), Updatedby = p_Username, LastUpdated = NOW()
  WHERE EnquiryNo = p_EnquiryNo;
END //

CREATE PROCEDURE sp_DeleteEnquiry(p_Username VARCHAR(50), p_EnquiryNo INT)
BEGIN
  DELETE FROM tblEnquiry_SuiteDeal WHERE EnquiryNo = p_EnquiryNo;
  DELETE FROM tblEnquiry_SuiteSelection WHERE EnquiryNo = p_EnquiryNo;
  DELETE FROM tblEnquiry_ValueAdd WHERE EnquiryNo = p_EnquiryNo;
  DELETE FROM tblEnquiry WHERE EnquiryNo = p_EnquiryNo;
END //

CREATE PROCEDURE sp_GlobalEnquirySearch(p_Criteria VARCHAR(100), p_DateFrom DATETIME)
  SELECT * FROM tblEnquiry
  WHERE DateCreated >= p_DateFrom AND CONCAT_WS(' ', Firstname, Lastname, CompanyName, PhoneNo, Email) LIKE CONCAT('%', p_Criteria, '%') //

DELIMITER ;
