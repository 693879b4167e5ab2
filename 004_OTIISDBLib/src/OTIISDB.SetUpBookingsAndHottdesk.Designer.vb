Imports System
Imports ElmeZo
Imports ValbeRel
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports System.Text
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.sdaBookingItemMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblBookingItemMaster, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colBookingItemID, colBookingItemID), New System.Data.Common.DataColumnMapping("ItemName", "ItemName"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("FlatRateCharge", "FlatRateCharge")})})
        Me.sdaBookingItemMaster.UpdateCommand = Me.SqlUpdateCommand119
        '
        'SqlDeleteCommand119
        '
        Me.SqlDeleteCommand119.CommandText = "DELETE FROM tblBookingItemMaster WHERE (BookingItemID = @Original_BookingItemID)"
        Me.SqlDeleteCommand119.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand119.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colBookingItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand119
        '
        Me.SqlInsertCommand119.CommandText = resources.GetString("SqlInsertCommand119.CommandText")
        Me.SqlInsertCommand119.Connection = Me.SqlConnection1
        Me.SqlInsertCommand119.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemName", System.Data.SqlDbType.VarChar, 50, "ItemName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@FlatRateCharge", System.Data.SqlDbType.Bit, 1, "FlatRateCharge")})
        '
        'SqlSelectCommand132
        '
        Me.SqlSelectCommand132.CommandText = "SELECT BookingItemID, ItemName, Description, FlatRateCharge FROM tblBookingItemMa" & _
            "ster"
        Me.SqlSelectCommand132.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand119
        '
        Me.SqlUpdateCommand119.CommandText = resources.GetString("SqlUpdateCommand119.CommandText")
        Me.SqlUpdateCommand119.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand119.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemName", System.Data.SqlDbType.VarChar, 50, "ItemName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@FlatRateCharge", System.Data.SqlDbType.Bit, 1, "FlatRateCharge"), New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colBookingItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@BookingItemID", System.Data.SqlDbType.Int, 4, colBookingItemID)})
        '
        'sdaBookingItemAvailable
        '
        Me.sdaBookingItemAvailable.DeleteCommand = Me.SqlDeleteCommand120
        Me.sdaBookingItemAvailable.InsertCommand = Me.SqlInsertCommand120
        Me.sdaBookingItemAvailable.SelectCommand = Me.SqlSelectCommand133
        Me.sdaBookingItemAvailable.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblBookingItemAvailable, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colBookingItemID, colBookingItemID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colResourceID, colResourceID), New System.Data.Common.DataColumnMapping("ItemIDUnit", "ItemIDUnit"), New System.Data.Common.DataColumnMapping("ItemIDFlatRate", "ItemIDFlatRate"), New System.Data.Common.DataColumnMapping("ItemIDWeekEnd", "ItemIDWeekEnd"), New System.Data.Common.DataColumnMapping("ItemIDAfterHour", "ItemIDAfterHour"), New System.Data.Common.DataColumnMapping("ItemIDComp", "ItemIDComp")})})
        Me.sdaBookingItemAvailable.UpdateCommand = Me.SqlUpdateCommand120
        '
        'SqlDeleteCommand120
        '
        Me.SqlDeleteCommand120.CommandText = "DELETE FROM tblBookingItemAvailable WHERE (BookingItemID = @Original_BookingItemI" & _
            "D) AND (ResourceID = @Original_ResourceID)"
        Me.SqlDeleteCommand120.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand120.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colBookingItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ResourceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand120
        '
        Me.SqlInsertCommand120.CommandText = resources.GetString("SqlInsertCommand120.CommandText")
        Me.SqlInsertCommand120.Connection = Me.SqlConnection1
        Me.SqlInsertCommand120.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@BookingItemID", System.Data.SqlDbType.Int, 4, colBookingItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, colResourceID), New System.Data.SqlClient.SqlParameter("@ItemIDUnit", System.Data.SqlDbType.VarChar, 10, "ItemIDUnit"), New System.Data.SqlClient.SqlParameter("@ItemIDFlatRate", System.Data.SqlDbType.VarChar, 10, "ItemIDFlatRate"), New System.Data.SqlClient.SqlParameter("@ItemIDWeekEnd", System.Data.SqlDbType.VarChar, 10, "ItemIDWeekEnd"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterHour", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterHour"), New System.Data.SqlClient.SqlParameter("@ItemIDComp", System.Data.SqlDbType.VarChar, 10, "ItemIDComp")})
        '
        'SqlSelectCommand133
        '
        Me.SqlSelectCommand133.CommandText = "SELECT BookingItemID, SiteID, ResourceID, ItemIDUnit, ItemIDFlatRate, ItemIDWeekE" & _
            "nd, ItemIDAfterHour, ItemIDComp FROM tblBookingItemAvailable"
        Me.SqlSelectCommand133.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand120
        '
        Me.SqlUpdateCommand120.CommandText = resources.GetString("SqlUpdateCommand120.CommandText")
        Me.SqlUpdateCommand120.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand120.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@BookingItemID", System.Data.SqlDbType.Int, 4, colBookingItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, colResourceID), New System.Data.SqlClient.SqlParameter("@ItemIDUnit", System.Data.SqlDbType.VarChar, 10, "ItemIDUnit"), New System.Data.SqlClient.SqlParameter("@ItemIDFlatRate", System.Data.SqlDbType.VarChar, 10, "ItemIDFlatRate"), New System.Data.SqlClient.SqlParameter("@ItemIDWeekEnd", System.Data.SqlDbType.VarChar, 10, "ItemIDWeekEnd"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterHour", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterHour"), New System.Data.SqlClient.SqlParameter("@ItemIDComp", System.Data.SqlDbType.VarChar, 10, "ItemIDComp"), New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colBookingItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ResourceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaObretroTeam
        '
        Me.sdaObretroTeam.DeleteCommand = Me.SqlDeleteCommand121
        Me.sdaObretroTeam.InsertCommand = Me.SqlInsertCommand121
        Me.sdaObretroTeam.SelectCommand = Me.SqlSelectCommand134
        Me.sdaObretroTeam.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblObretroTeam, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colUsername, colUsername), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("AltFirstname", "AltFirstname"), New System.Data.Common.DataColumnMapping("AltLastname", "AltLastname"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping(colExtension, colExtension), New System.Data.Common.DataColumnMapping(colGroupID, colGroupID)})})
        Me.sdaObretroTeam.UpdateCommand = Me.SqlUpdateCommand121
        '
        'SqlDeleteCommand121
        '
        Me.SqlDeleteCommand121.CommandText = "DELETE FROM [tblObretroTeam] WHERE (([Username] = @Original_Username) AND ([Sit" & _
            "eID] = @Original_SiteID))"
        Me.SqlDeleteCommand121.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand121.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colUsername, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand121
        '
        Me.SqlInsertCommand121.CommandText = resources.GetString("SqlInsertCommand121.CommandText")
        Me.SqlInsertCommand121.Connection = Me.SqlConnection1
        Me.SqlInsertCommand121.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 0, colUsername), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 0, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 0, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 0, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 0, "AltLastname"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 0, "Email"), New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 0, colExtension), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 0, colGroupID)})
        '
        'SqlSelectCommand134
        '
        Me.SqlSelectCommand134.CommandText = "SELECT Username, SiteID, Firstname, Lastname, AltFirstname, AltLastname, Email, E" & _
            "xtension, GroupID FROM tblObretroTeam"
        Me.SqlSelectCommand134.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand121
        '
        Me.SqlUpdateCommand121.CommandText = resources.GetString("SqlUpdateCommand121.CommandText")
        Me.SqlUpdateCommand121.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand121.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 0, colUsername), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 0, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 0, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 0, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 0, "AltLastname"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 0, "Email"), New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 0, colExtension), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 0, colGroupID), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colUsername, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskService
        '
        Me.sdaHottdeskService.DeleteCommand = Me.SqlDeleteCommand122
        Me.sdaHottdeskService.InsertCommand = Me.SqlInsertCommand122
        Me.sdaHottdeskService.SelectCommand = Me.SqlSelectCommand135
        Me.sdaHottdeskService.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblHottdeskService, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colServiceID, colServiceID), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("ActionLinkCode", "ActionLinkCode"), New System.Data.Common.DataColumnMapping("IsBasicService", "IsBasicService"), New System.Data.Common.DataColumnMapping(colItemID, colItemID)})})
        Me.sdaHottdeskService.UpdateCommand = Me.SqlUpdateCommand122
        '
        'SqlDeleteCommand122
        '
        Me.SqlDeleteCommand122.CommandText = "DELETE FROM tblHottdeskService WHERE (ServiceID = @Original_ServiceID)"
        Me.SqlDeleteCommand122.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand122.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colServiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand122
        '
        Me.SqlInsertCommand122.CommandText = resources.GetString("SqlInsertCommand122.CommandText")
        Me.SqlInsertCommand122.Connection = Me.SqlConnection1
        Me.SqlInsertCommand122.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@ActionLinkCode", System.Data.SqlDbType.Int, 4, "ActionLinkCode"), New System.Data.SqlClient.SqlParameter("@IsBasicService", System.Data.SqlDbType.Bit, 1, "IsBasicService"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID)})
        '
        'SqlSelectCommand135
        '
        Me.SqlSelectCommand135.CommandText = "SELECT ServiceID, Description, ActionLinkCode, IsBasicService, ItemID FROM tblHot" & _
            "tdeskService"
        Me.SqlSelectCommand135.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand122
        '
        Me.SqlUpdateCommand122.CommandText = resources.GetString("SqlUpdateCommand122.CommandText")
        Me.SqlUpdateCommand122.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand122.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@ActionLinkCode", System.Data.SqlDbType.Int, 4, "ActionLinkCode"), New System.Data.SqlClient.SqlParameter("@IsBasicService", System.Data.SqlDbType.Bit, 1, "IsBasicService"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colServiceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, colServiceID)})
        '
        'sdaHottdeskPackage
        '
        Me.sdaHottdeskPackage.DeleteCommand = Me.SqlDeleteCommand123
        Me.sdaHottdeskPackage.InsertCommand = Me.SqlInsertCommand123
        Me.sdaHottdeskPackage.SelectCommand = Me.SqlSelectCommand136
        Me.sdaHottdeskPackage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblHottdeskPackage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colPackageID, colPackageID), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("DefaultPackage", "DefaultPackage"), New System.Data.Common.DataColumnMapping("DefaultCompUnit", "DefaultCompUnit"), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode)})})
        Me.sdaHottdeskPackage.UpdateCommand = Me.SqlUpdateCommand123
        '
        'SqlDeleteCommand123
        '
        Me.SqlDeleteCommand123.CommandText = "DELETE FROM tblHottdeskPackage WHERE (PackageID = @Original_PackageID)"
        Me.SqlDeleteCommand123.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand123.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPackageID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand123
        '
        Me.SqlInsertCommand123.CommandText = resources.GetString("SqlInsertCommand123.CommandText")
        Me.SqlInsertCommand123.Connection = Me.SqlConnection1
        Me.SqlInsertCommand123.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@DefaultPackage", System.Data.SqlDbType.Bit, 1, "DefaultPackage"), New System.Data.SqlClient.SqlParameter("@DefaultCompUnit", System.Data.SqlDbType.Int, 4, "DefaultCompUnit"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode)})
        '
        'SqlSelectCommand136
        '
        Me.SqlSelectCommand136.CommandText = "SELECT PackageID, Description, ItemID, DefaultPackage, DefaultCompUnit, Status, C" & _
            "ountryCode FROM tblHottdeskPackage"
        Me.SqlSelectCommand136.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand123
        '
        Me.SqlUpdateCommand123.CommandText = resources.GetString("SqlUpdateCommand123.CommandText")
        Me.SqlUpdateCommand123.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand123.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@DefaultPackage", System.Data.SqlDbType.Bit, 1, "DefaultPackage"), New System.Data.SqlClient.SqlParameter("@DefaultCompUnit", System.Data.SqlDbType.Int, 4, "DefaultCompUnit"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPackageID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, colPackageID)})
        '
        'sdaHottdeskServiceOnPackage
        '
        Me.sdaHottdeskServiceOnPackage.DeleteCommand = Me.SqlDeleteCommand124
        Me.sdaHottdeskServiceOnPackage.InsertCommand = Me.SqlInsertCommand124
        Me.sdaHottdeskServiceOnPackage.SelectCommand = Me.SqlSelectCommand137
        Me.sdaHottdeskServiceOnPackage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblHottdeskServiceOnPackage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colPackageID, colPackageID), New System.Data.Common.DataColumnMapping(colServiceID, colServiceID)})})
        Me.sdaHottdeskServiceOnPackage.UpdateCommand = Me.SqlUpdateCommand124
        '
        'SqlDeleteCommand124
        '
        Me.SqlDeleteCommand124.CommandText = "DELETE FROM tblHottdeskServiceOnPackage WHERE (PackageID = @Original_PackageID) " & _
            "AND (ServiceID = @Original_ServiceID)"
        Me.SqlDeleteCommand124.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand124.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPackageID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colServiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand124
        '
        Me.SqlInsertCommand124.CommandText = resources.GetString("SqlInsertCommand124.CommandText")
        Me.SqlInsertCommand124.Connection = Me.SqlConnection1
        Me.SqlInsertCommand124.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, colPackageID), New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, colServiceID)})
        '
        'SqlSelectCommand137
        '
        Me.SqlSelectCommand137.CommandText = "SELECT PackageID, ServiceID FROM tblHottdeskServiceOnPackage"
        Me.SqlSelectCommand137.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand124
        '
        Me.SqlUpdateCommand124.CommandText = resources.GetString("SqlUpdateCommand124.CommandText")
        Me.SqlUpdateCommand124.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand124.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, colPackageID), New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, colServiceID), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPackageID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colServiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaProposalItemType
        '
        Me.sdaProposalItemType.DeleteCommand = Me.SqlDeleteCommand126
        Me.sdaProposalItemType.InsertCommand = Me.SqlInsertCommand126
        Me.sdaProposalItemType.SelectCommand = Me.SqlSelectCommand138
        Me.sdaProposalItemType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblProposalItemType, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colProposalItemType, colProposalItemType), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaProposalItemType.UpdateCommand = Me.SqlUpdateCommand126
        '
        'SqlDeleteCommand126
        '
        Me.SqlDeleteCommand126.CommandText = "DELETE FROM tblProposalItemType WHERE (ProposalItemType = @Original_ProposalItemT" & _
            "ype)"
        Me.SqlDeleteCommand126.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand126.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand126
        '
        Me.SqlInsertCommand126.CommandText = "INSERT INTO tblProposalItemType(ProposalItemType, Description) VALUES (@ProposalI" & _
            "temType, @Description)"
        Me.SqlInsertCommand126.Connection = Me.SqlConnection1
        Me.SqlInsertCommand126.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description")})
        '
        'SqlSelectCommand138
        '
        Me.SqlSelectCommand138.CommandText = "SELECT ProposalItemType, Description FROM tblProposalItemType"
        Me.SqlSelectCommand138.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand126
        '
        Me.SqlUpdateCommand126.CommandText = "UPDATE tblProposalItemType SET ProposalItemType = @ProposalItemType, Description " & _
            "= @Description WHERE (ProposalItemType = @Original_ProposalItemType)"
        Me.SqlUpdateCommand126.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand126.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaProposalItem
        '
        Me.sdaProposalItem.DeleteCommand = Me.SqlDeleteCommand127
        Me.sdaProposalItem.InsertCommand = Me.SqlInsertCommand127
        Me.sdaProposalItem.SelectCommand = Me.SqlSelectCommand139
        Me.sdaProposalItem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblProposalItem, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colProposalItemType, colProposalItemType), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colItemID, colItemID)})})
        Me.sdaProposalItem.UpdateCommand = Me.SqlUpdateCommand127
        '
        'SqlDeleteCommand127
        '
        Me.SqlDeleteCommand127.CommandText = "DELETE FROM tblProposalItem WHERE (ProposalItemType = @Original_ProposalItemType" & _
            ") AND (SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand127.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand127.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand127
        '
        Me.SqlInsertCommand127.CommandText = "INSERT INTO tblProposalItem(ProposalItemType, SiteID, ItemID) VALUES (@ProposalIt" & _
            "emType, @SiteID, @ItemID)"
        Me.SqlInsertCommand127.Connection = Me.SqlConnection1
        Me.SqlInsertCommand127.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID)})
        '
        'SqlSelectCommand139
        '
        Me.SqlSelectCommand139.CommandText = "SELECT ProposalItemType, SiteID, ItemID FROM tblProposalItem"
        Me.SqlSelectCommand139.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand127
        '
        Me.SqlUpdateCommand127.CommandText = "UPDATE tblProposalItem SET ProposalItemType = @ProposalItemType, SiteID = @SiteID" & _
            ", ItemID = @ItemID WHERE (ProposalItemType = @Original_ProposalItemType) AND (Si" & _
            "teID = @Original_SiteID)"
        Me.SqlUpdateCommand127.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand127.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaEnquiryBook_SuiteSelection
        '
        Me.sdaEnquiryBook_SuiteSelection.DeleteCommand = Me.SqlDeleteCommand128
        Me.sdaEnquiryBook_SuiteSelection.InsertCommand = Me.SqlInsertCommand128
        Me.sdaEnquiryBook_SuiteSelection.SelectCommand = Me.SqlSelectCommand140
        Me.sdaEnquiryBook_SuiteSelection.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblEnquiryBook_SuiteSelection, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colEnquiryRefNo, colEnquiryRefNo), New System.Data.Common.DataColumnMapping(colSuiteNo, colSuiteNo), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("UseInProposal", "UseInProposal"), New System.Data.Common.DataColumnMapping("OptionNo", "OptionNo")})})
        Me.sdaEnquiryBook_SuiteSelection.UpdateCommand = Me.SqlUpdateCommand128
        '
        'SqlDeleteCommand128
        '
        Me.SqlDeleteCommand128.CommandText = "DELETE FROM tblEnquiryBook_SuiteSelection WHERE (EnquiryRefNo = @Original_EnquiryR" & _
            "efNo) AND (SiteID = @Original_SiteID) AND (SuiteNo = @Original_SuiteNo)"
        Me.SqlDeleteCommand128.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand128.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSuiteNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand128
        '
        Me.SqlInsertCommand128.CommandText = resources.GetString("SqlInsertCommand128.CommandText")
        Me.SqlInsertCommand128.Connection = Me.SqlConnection1
        Me.SqlInsertCommand128.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@UseInProposal", System.Data.SqlDbType.Bit, 1, "UseInProposal"), New System.Data.SqlClient.SqlParameter("@OptionNo", System.Data.SqlDbType.SmallInt, 2, "OptionNo")})
        '
        'SqlSelectCommand140
        '
        Me.SqlSelectCommand140.CommandText = "SELECT EnquiryRefNo, SuiteNo, SiteID, StartDate, UseInProposal, OptionNo FROM tblE" & _
            "nquiryBook_SuiteSelection"
        Me.SqlSelectCommand140.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand128
        '
        Me.SqlUpdateCommand128.CommandText = resources.GetString("SqlUpdateCommand128.CommandText")
        Me.SqlUpdateCommand128.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand128.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@UseInProposal", System.Data.SqlDbType.Bit, 1, "UseInProposal"), New System.Data.SqlClient.SqlParameter("@OptionNo", System.Data.SqlDbType.SmallInt, 2, "OptionNo"), New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSuiteNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaEnquiryBook_SuiteDeal
        '
        Me.sdaEnquiryBook_SuiteDeal.DeleteCommand = Me.SqlDeleteCommand129
        Me.sdaEnquiryBook_SuiteDeal.InsertCommand = Me.SqlInsertCommand129
        Me.sdaEnquiryBook_SuiteDeal.SelectCommand = Me.SqlSelectCommand141
        Me.sdaEnquiryBook_SuiteDeal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblEnquiryBook_SuiteDeal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colEnquiryRefNo, colEnquiryRefNo), New System.Data.Common.DataColumnMapping("PeriodOrderNo", "PeriodOrderNo"), New System.Data.Common.DataColumnMapping("DealMonth", "DealMonth"), New System.Data.Common.DataColumnMapping("DealRate", "DealRate")})})
        Me.sdaEnquiryBook_SuiteDeal.UpdateCommand = Me.SqlUpdateCommand129
        '
        'SqlDeleteCommand129
        '
        Me.SqlDeleteCommand129.CommandText = "DELETE FROM tblEnquiryBook_SuiteDeal WHERE (EnquiryRefNo = @Original_EnquiryRefNo" & _
            ") AND (PeriodOrderNo = @Original_PeriodOrderNo)"
        Me.SqlDeleteCommand129.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand129.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodOrderNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodOrderNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand129
        '
        Me.SqlInsertCommand129.CommandText = resources.GetString("SqlInsertCommand129.CommandText")
        Me.SqlInsertCommand129.Connection = Me.SqlConnection1
        Me.SqlInsertCommand129.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@PeriodOrderNo", System.Data.SqlDbType.Int, 4, "PeriodOrderNo"), New System.Data.SqlClient.SqlParameter("@DealMonth", System.Data.SqlDbType.Int, 4, "DealMonth"), New System.Data.SqlClient.SqlParameter("@DealRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(4, Byte), "DealRate", System.Data.DataRowVersion.Current, Nothing)})
        '
        'SqlSelectCommand141
        '
        Me.SqlSelectCommand141.CommandText = "SELECT EnquiryRefNo, PeriodOrderNo, DealMonth, DealRate FROM tblEnquiryBook_Suite" & _
            "Deal"
        Me.SqlSelectCommand141.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand129
        '
        Me.SqlUpdateCommand129.CommandText = resources.GetString("SqlUpdateCommand129.CommandText")
        Me.SqlUpdateCommand129.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand129.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@PeriodOrderNo", System.Data.SqlDbType.Int, 4, "PeriodOrderNo"), New System.Data.SqlClient.SqlParameter("@DealMonth", System.Data.SqlDbType.Int, 4, "DealMonth"), New System.Data.SqlClient.SqlParameter("@DealRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(4, Byte), "DealRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodOrderNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PeriodOrderNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaEnquiryBook_ValueAdd
        '
        Me.sdaEnquiryBook_ValueAdd.DeleteCommand = Me.SqlDeleteCommand130
        Me.sdaEnquiryBook_ValueAdd.InsertCommand = Me.SqlInsertCommand130
        Me.sdaEnquiryBook_ValueAdd.SelectCommand = Me.SqlSelectCommand142
        Me.sdaEnquiryBook_ValueAdd.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblEnquiryBook_ValueAdd, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colEnquiryRefNo, colEnquiryRefNo), New System.Data.Common.DataColumnMapping(colProposalItemType, colProposalItemType), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("Qty", "Qty"), New System.Data.Common.DataColumnMapping(colExtensionNo, colExtensionNo), New System.Data.Common.DataColumnMapping(colVLAN, colVLAN)})})
        Me.sdaEnquiryBook_ValueAdd.UpdateCommand = Me.SqlUpdateCommand130
        '
        'SqlDeleteCommand130
        '
        Me.SqlDeleteCommand130.CommandText = "DELETE FROM tblEnquiryBook_ValueAdd WHERE (EnquiryRefNo = @Original_EnquiryRefNo" & _
            ") AND (ProposalItemType = @Original_ProposalItemType)"
        Me.SqlDeleteCommand130.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand130.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand130
        '
        Me.SqlInsertCommand130.CommandText = resources.GetString("SqlInsertCommand130.CommandText")
        Me.SqlInsertCommand130.Connection = Me.SqlConnection1
        Me.SqlInsertCommand130.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, colExtensionNo), New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN)})
        '
        'SqlSelectCommand142
        '
        Me.SqlSelectCommand142.CommandText = "SELECT EnquiryRefNo, ProposalItemType, ItemID, ListPrice, Price, Qty, ExtensionNo" & _
            ", VLAN FROM tblEnquiryBook_ValueAdd"
        Me.SqlSelectCommand142.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand130
        '
        Me.SqlUpdateCommand130.CommandText = resources.GetString("SqlUpdateCommand130.CommandText")
        Me.SqlUpdateCommand130.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand130.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo), New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, colProposalItemType), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, colExtensionNo), New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN), New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colProposalItemType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualSalesActive
        '
        Me.sdaVirtualSalesActive.DeleteCommand = Me.SqlDeleteCommand131
        Me.sdaVirtualSalesActive.InsertCommand = Me.SqlInsertCommand131
        Me.sdaVirtualSalesActive.SelectCommand = Me.SqlSelectCommand143
        Me.sdaVirtualSalesActive.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVirtualSalesActive, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("SalesDate", "SalesDate"), New System.Data.Common.DataColumnMapping("Qty", "Qty"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode")})})
        Me.sdaVirtualSalesActive.UpdateCommand = Me.SqlUpdateCommand131
        '
        'SqlDeleteCommand131
        '
        Me.SqlDeleteCommand131.CommandText = "DELETE FROM tblVirtualSalesActive WHERE (ClientID = @Original_ClientID) AND (Item" & _
            "ID = @Original_ItemID)"
        Me.SqlDeleteCommand131.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand131.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand131
        '
        Me.SqlInsertCommand131.CommandText = resources.GetString("SqlInsertCommand131.CommandText")
        Me.SqlInsertCommand131.Connection = Me.SqlConnection1
        Me.SqlInsertCommand131.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@SalesDate", System.Data.SqlDbType.DateTime, 8, "SalesDate"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode")})
        '
        'SqlSelectCommand143
        '
        Me.SqlSelectCommand143.CommandText = "SELECT ClientID, ItemID, SiteID, SalesDate, Qty, Createdby, DateCreated, Updatedb" & _
            "y, LastUpdated, ItemCode FROM tblVirtualSalesActive"
        Me.SqlSelectCommand143.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand131
        '
        Me.SqlUpdateCommand131.CommandText = resources.GetString("SqlUpdateCommand131.CommandText")
        Me.SqlUpdateCommand131.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand131.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@SalesDate", System.Data.SqlDbType.DateTime, 8, "SalesDate"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualSales
        '
        Me.sdaVirtualSales.DeleteCommand = Me.SqlDeleteCommand60
        Me.sdaVirtualSales.InsertCommand = Me.SqlInsertCommand60
        Me.sdaVirtualSales.SelectCommand = Me.SqlSelectCommand68
        Me.sdaVirtualSales.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVirtualSales, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("SalesDate", "SalesDate"), New System.Data.Common.DataColumnMapping("TerminationDate", "TerminationDate"), New System.Data.Common.DataColumnMapping("Qty", "Qty"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        Me.sdaVirtualSales.UpdateCommand = Me.SqlUpdateCommand60
        '
        'SqlDeleteCommand60
        '
        Me.SqlDeleteCommand60.CommandText = "DELETE FROM tblVirtualSales WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand60.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand60.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand60
        '
        Me.SqlInsertCommand60.CommandText = resources.GetString("SqlInsertCommand60.CommandText")
        Me.SqlInsertCommand60.Connection = Me.SqlConnection1
        Me.SqlInsertCommand60.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@SalesDate", System.Data.SqlDbType.DateTime, 8, "SalesDate"), New System.Data.SqlClient.SqlParameter("@TerminationDate", System.Data.SqlDbType.DateTime, 8, "TerminationDate"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.Int, 4, "Code"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 200, "Notes")})
        '
        'SqlSelectCommand68
        '
        Me.SqlSelectCommand68.CommandText = "SELECT RefNo, ClientID, ItemID, SiteID, SalesDate, TerminationDate, Qty, Createdb" & _
            "y, DateCreated, Updatedby, LastUpdated, Code, Notes FROM tblVirtualSales"
        Me.SqlSelectCommand68.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand60
        '
        Me.SqlUpdateCommand60.CommandText = resources.GetString("SqlUpdateCommand60.CommandText")
        Me.SqlUpdateCommand60.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand60.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@SalesDate", System.Data.SqlDbType.DateTime, 8, "SalesDate"), New System.Data.SqlClient.SqlParameter("@TerminationDate", System.Data.SqlDbType.DateTime, 8, "TerminationDate"), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.Int, 4, "Code"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 200, "Notes"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaBookingSummary
        '
        Me.sdaBookingSummary.DeleteCommand = Me.SqlDeleteCommand132
        Me.sdaBookingSummary.InsertCommand = Me.SqlInsertCommand132
        Me.sdaBookingSummary.SelectCommand = Me.SqlSelectCommand144
        Me.sdaBookingSummary.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblBookingSummary, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colUsername, colUsername), New System.Data.Common.DataColumnMapping(colResourceID, colResourceID), New System.Data.Common.DataColumnMapping("BookingDate", "BookingDate"), New System.Data.Common.DataColumnMapping("StartTime", "StartTime"), New System.Data.Common.DataColumnMapping("EndTime", "EndTime"), New System.Data.Common.DataColumnMapping("TotalUnit", "TotalUnit"), New System.Data.Common.DataColumnMapping("AfterHourUnit", "AfterHourUnit"), New System.Data.Common.DataColumnMapping("NormalHourUnit", "NormalHourUnit"), New System.Data.Common.DataColumnMapping("ComplimentUnit", "ComplimentUnit"), New System.Data.Common.DataColumnMapping("WeekEnd", "WeekEnd"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("CancelDurationMin", "CancelDurationMin"), New System.Data.Common.DataColumnMapping("Canceledby", "Canceledby"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("AfterHourPrice", "AfterHourPrice"), New System.Data.Common.DataColumnMapping("FlatRatePrice", "FlatRatePrice"), New System.Data.Common.DataColumnMapping("WeekEndPrice", "WeekEndPrice"), New System.Data.Common.DataColumnMapping("UnitItemID", "UnitItemID"), New System.Data.Common.DataColumnMapping("AfterHourItemID", "AfterHourItemID"), New System.Data.Common.DataColumnMapping("FlatRateItemID", "FlatRateItemID"), New System.Data.Common.DataColumnMapping("WeekEndItemID", "WeekEndItemID"), New System.Data.Common.DataColumnMapping("CompItemID", "CompItemID"), New System.Data.Common.DataColumnMapping("Processed", "Processed"), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("AfterMinPrice", "AfterMinPrice"), New System.Data.Common.DataColumnMapping("AfterMinItemID", "AfterMinItemID")})})
        Me.sdaBookingSummary.UpdateCommand = Me.SqlUpdateCommand132
        '
        'SqlDeleteCommand132
        '
        Me.SqlDeleteCommand132.CommandText = "DELETE FROM tblBookingSummary WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand132.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand132.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand132
        '
        Me.SqlInsertCommand132.CommandText = resources.GetString("SqlInsertCommand132.CommandText")
        Me.SqlInsertCommand132.Connection = Me.SqlConnection1
    End Sub

#End Region

End Class
