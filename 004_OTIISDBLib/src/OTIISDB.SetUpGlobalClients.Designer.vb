Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.ComponentModel

Imports ValbeRel.APException
Imports ValbeRel.cValidator
Imports System.Text

Partial Public Class OTIISDB 
	Inherits System.ComponentModel.Component

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.  Do not modify it
	'using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.sdaViewInvoiceBalance.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", view_InvoiceBalance, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping("SubTotal", "SubTotal"), New System.Data.Common.DataColumnMapping("GrandTotal", "GrandTotal"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode)})})
        Me.SqlSelectCommand209.CommandText = "SELECT InvoiceNo, SubTotal, GrandTotal, SiteID, ClientID, PeriodCode FROM view_In" & _
            "voiceBalance"
        Me.SqlSelectCommand209.Connection = Me.SqlConnection1
        Me.sdaClientBadDebt.DeleteCommand = Me.SqlDeleteCommand185
        Me.sdaClientBadDebt.InsertCommand = Me.SqlInsertCommand185
        Me.sdaClientBadDebt.SelectCommand = Me.SqlSelectCommand210
        Me.sdaClientBadDebt.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblClientBadDebt, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby)})})
        Me.sdaClientBadDebt.UpdateCommand = Me.SqlUpdateCommand185
        Me.SqlDeleteCommand185.CommandText = "DELETE FROM tblClientBadDebt WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand185.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand185.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        Me.SqlInsertCommand185.CommandText = "INSERT INTO tblClientBadDebt(ClientID, DateCreated, Createdby) VALUES (@ClientID," & _
            " @DateCreated, @Createdby)"
        Me.SqlInsertCommand185.Connection = Me.SqlConnection1
        Me.SqlInsertCommand185.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby)})
        Me.SqlSelectCommand210.CommandText = "SELECT ClientID, DateCreated, Createdby FROM tblClientBadDebt"
        Me.SqlSelectCommand210.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand185.CommandText = "UPDATE tblClientBadDebt SET ClientID = @ClientID, DateCreated = @DateCreated, Cre" & _
            "atedby = @Createdby WHERE (ClientID = @Original_ClientID)"
        Me.SqlUpdateCommand185.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand185.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        Me.sdaDiskUsageCustomRate.DeleteCommand = Me.SqlDeleteCommand186
        Me.sdaDiskUsageCustomRate.InsertCommand = Me.SqlInsertCommand186
        Me.sdaDiskUsageCustomRate.SelectCommand = Me.SqlSelectCommand211
        Me.sdaDiskUsageCustomRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDiskUsageCustomRate, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("Rate", "Rate"), New System.Data.Common.DataColumnMapping("Compliment", "Compliment"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaDiskUsageCustomRate.UpdateCommand = Me.SqlUpdateCommand186
        Me.SqlDeleteCommand186.CommandText = "DELETE FROM tblDiskUsageCustomRate WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand186.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand186.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        Me.SqlInsertCommand186.CommandText = resources.GetString("SqlInsertCommand186.CommandText")
        Me.SqlInsertCommand186.Connection = Me.SqlConnection1
        Me.SqlInsertCommand186.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Rate", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, False, CType(8, Byte), CType(2, Byte), "Rate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        Me.SqlSelectCommand211.CommandText = "SELECT ClientID, Rate, Compliment, DateCreated, Createdby, LastUpdated, Updatedb" & _
            "y FROM tblDiskUsageCustomRate"
        Me.SqlSelectCommand211.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand186.CommandText = resources.GetString("SqlUpdateCommand186.CommandText")
        Me.SqlUpdateCommand186.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand186.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Rate", System.Data.SqlDbType.Decimal, 5, System.Data.ParameterDirection.Input, False, CType(8, Byte), CType(2, Byte), "Rate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        Me.sdaDiskUsageDefaultRate.DeleteCommand = Me.SqlDeleteCommand187
        Me.sdaDiskUsageDefaultRate.InsertCommand = Me.SqlInsertCommand187
        Me.sdaDiskUsageDefaultRate.SelectCommand = Me.SqlSelectCommand212
        Me.sdaDiskUsageDefaultRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDiskUsageDefaultRate, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("Compliment", "Compliment")})})
        Me.sdaDiskUsageDefaultRate.UpdateCommand = Me.SqlUpdateCommand187
        Me.SqlDeleteCommand187.CommandText = "DELETE FROM tblDiskUsageDefaultRate WHERE (SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand187.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand187.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        Me.SqlInsertCommand187.CommandText = "INSERT INTO tblDiskUsageDefaultRate(SiteID, ItemID, Compliment) VALUES (@SiteID, " & _
            "@ItemID, @Compliment)"
        Me.SqlInsertCommand187.Connection = Me.SqlConnection1
        Me.SqlInsertCommand187.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment")})
        Me.SqlSelectCommand212.CommandText = "SELECT SiteID, ItemID, Compliment FROM tblDiskUsageDefaultRate"
        Me.SqlSelectCommand212.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand187.CommandText = "UPDATE tblDiskUsageDefaultRate SET SiteID = @SiteID, ItemID = @ItemID, Complimen" & _
            "t = @Compliment WHERE (SiteID = @Original_SiteID)"
        Me.SqlUpdateCommand187.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand187.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment"), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        Me.sdaDiskUsageVirtualPackageComp.DeleteCommand = Me.SqlDeleteCommand188
        Me.sdaDiskUsageVirtualPackageComp.InsertCommand = Me.SqlInsertCommand188
        Me.sdaDiskUsageVirtualPackageComp.SelectCommand = Me.SqlSelectCommand213
        Me.sdaDiskUsageVirtualPackageComp.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDiskUsageVirtualPackageComp, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("Compliment", "Compliment")})})
        Me.sdaDiskUsageVirtualPackageComp.UpdateCommand = Me.SqlUpdateCommand188
        Me.SqlDeleteCommand188.CommandText = "DELETE FROM tblDiskUsageVirtualPackageComp WHERE (ItemID = @Original_ItemID) AND " & _
            "(SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand188.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand188.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        Me.SqlInsertCommand188.CommandText = "INSERT INTO tblDiskUsageVirtualPackageComp(SiteID, ItemID, Compliment) VALUES (@S" & _
            "iteID, @ItemID, @Compliment)"
        Me.SqlInsertCommand188.Connection = Me.SqlConnection1
        Me.SqlInsertCommand188.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment")})
        Me.SqlSelectCommand213.CommandText = "SELECT SiteID, ItemID, Compliment FROM tblDiskUsageVirtualPackageComp"
        Me.SqlSelectCommand213.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand188.CommandText = "UPDATE tblDiskUsageVirtualPackageComp SET SiteID = @SiteID, ItemID = @ItemID, Co" & _
            "mpliment = @Compliment WHERE (ItemID = @Original_ItemID) AND (SiteID = @Original" & _
            "_SiteID)"
        Me.SqlUpdateCommand188.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand188.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@Compliment", System.Data.SqlDbType.SmallInt, 2, "Compliment"), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        Me.sdaNonOtiisGroupAccountSummary.DeleteCommand = Me.SqlDeleteCommand189
        Me.sdaNonOtiisGroupAccountSummary.InsertCommand = Me.SqlInsertCommand189
        Me.sdaNonOtiisGroupAccountSummary.SelectCommand = Me.SqlSelectCommand214
        Me.sdaNonOtiisGroupAccountSummary.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblNonOtiisGroupAccountSummary, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("SuiteRent", "SuiteRent"), New System.Data.Common.DataColumnMapping("Security", "Security"), New System.Data.Common.DataColumnMapping("SubTotal", "SubTotal"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("Total", "Total"), New System.Data.Common.DataColumnMapping("GrandTotal", "GrandTotal"), New System.Data.Common.DataColumnMapping("Services", "Services"), New System.Data.Common.DataColumnMapping("OutGoing", "OutGoing"), New System.Data.Common.DataColumnMapping("Bar", "Bar"), New System.Data.Common.DataColumnMapping("Boardroom", "Boardroom"), New System.Data.Common.DataColumnMapping("CarPark", "CarPark"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("PhoneUsage", "PhoneUsage"), New System.Data.Common.DataColumnMapping("Courier", "Courier"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("Photocopying", "Photocopying"), New System.Data.Common.DataColumnMapping("Post", "Post"), New System.Data.Common.DataColumnMapping("Stationery", "Stationery"), New System.Data.Common.DataColumnMapping("TypingService", "TypingService"), New System.Data.Common.DataColumnMapping("Sundry", "Sundry")})})
        Me.sdaNonOtiisGroupAccountSummary.UpdateCommand = Me.SqlUpdateCommand189
        Me.SqlDeleteCommand189.CommandText = resources.GetString("SqlDeleteCommand189.CommandText")
        Me.SqlDeleteCommand189.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand189.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Bar", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Boardroom", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Boardroom", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CarPark", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CarPark", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Courier", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Courier", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Fax", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fax", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GrandTotal", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GrandTotal", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_OutGoing", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OutGoing", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Phone", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PhoneUsage", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PhoneUsage", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Photocopying", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photocopying", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Post", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Post", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Security", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Security", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Services", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Services", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Stationery", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Stationery", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubTotal", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTotal", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteRent", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuiteRent", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Sundry", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sundry", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Tax", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Total", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Total", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TypingService", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TypingService", System.Data.DataRowVersion.Original, Nothing)})
        Me.SqlInsertCommand189.CommandText = resources.GetString("SqlInsertCommand189.CommandText")
        Me.SqlInsertCommand189.Connection = Me.SqlConnection1
        Me.SqlInsertCommand189.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SuiteRent", System.Data.SqlDbType.Money, 8, "SuiteRent"), New System.Data.SqlClient.SqlParameter("@Security", System.Data.SqlDbType.Money, 8, "Security"), New System.Data.SqlClient.SqlParameter("@SubTotal", System.Data.SqlDbType.Money, 8, "SubTotal"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Money, 8, "Tax"), New System.Data.SqlClient.SqlParameter("@Total", System.Data.SqlDbType.Money, 8, "Total"), New System.Data.SqlClient.SqlParameter("@GrandTotal", System.Data.SqlDbType.Money, 8, "GrandTotal"), New System.Data.SqlClient.SqlParameter("@Services", System.Data.SqlDbType.Money, 8, "Services"), New System.Data.SqlClient.SqlParameter("@OutGoing", System.Data.SqlDbType.Money, 8, "OutGoing"), New System.Data.SqlClient.SqlParameter("@Bar", System.Data.SqlDbType.Money, 8, "Bar"), New System.Data.SqlClient.SqlParameter("@Boardroom", System.Data.SqlDbType.Money, 8, "Boardroom"), New System.Data.SqlClient.SqlParameter("@CarPark", System.Data.SqlDbType.Money, 8, "CarPark"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.Money, 8, "Phone"), New System.Data.SqlClient.SqlParameter("@PhoneUsage", System.Data.SqlDbType.Money, 8, "PhoneUsage"), New System.Data.SqlClient.SqlParameter("@Courier", System.Data.SqlDbType.Money, 8, "Courier"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.Money, 8, "Fax"), New System.Data.SqlClient.SqlParameter("@Photocopying", System.Data.SqlDbType.Money, 8, "Photocopying"), New System.Data.SqlClient.SqlParameter("@Post", System.Data.SqlDbType.Money, 8, "Post"), New System.Data.SqlClient.SqlParameter("@Stationery", System.Data.SqlDbType.Money, 8, "Stationery"), New System.Data.SqlClient.SqlParameter("@TypingService", System.Data.SqlDbType.Money, 8, "TypingService"), New System.Data.SqlClient.SqlParameter("@Sundry", System.Data.SqlDbType.Money, 8, "Sundry")})
        Me.SqlSelectCommand214.CommandText = resources.GetString("SqlSelectCommand214.CommandText")
        Me.SqlSelectCommand214.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand189.CommandText = resources.GetString("SqlUpdateCommand189.CommandText")
        Me.SqlUpdateCommand189.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand189.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SuiteRent", System.Data.SqlDbType.Money, 8, "SuiteRent"), New System.Data.SqlClient.SqlParameter("@Security", System.Data.SqlDbType.Money, 8, "Security"), New System.Data.SqlClient.SqlParameter("@SubTotal", System.Data.SqlDbType.Money, 8, "SubTotal"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Money, 8, "Tax"), New System.Data.SqlClient.SqlParameter("@Total", System.Data.SqlDbType.Money, 8, "Total"), New System.Data.SqlClient.SqlParameter("@GrandTotal", System.Data.SqlDbType.Money, 8, "GrandTotal"), New System.Data.SqlClient.SqlParameter("@Services", System.Data.SqlDbType.Money, 8, "Services"), New System.Data.SqlClient.SqlParameter("@OutGoing", System.Data.SqlDbType.Money, 8, "OutGoing"), New System.Data.SqlClient.SqlParameter("@Bar", System.Data.SqlDbType.Money, 8, "Bar"), New System.Data.SqlClient.SqlParameter("@Boardroom", System.Data.SqlDbType.Money, 8, "Boardroom"), New System.Data.SqlClient.SqlParameter("@CarPark", System.Data.SqlDbType.Money, 8, "CarPark"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.Money, 8, "Phone"), New System.Data.SqlClient.SqlParameter("@PhoneUsage", System.Data.SqlDbType.Money, 8, "PhoneUsage"), New System.Data.SqlClient.SqlParameter("@Courier", System.Data.SqlDbType.Money, 8, "Courier"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.Money, 8, "Fax"), New System.Data.SqlClient.SqlParameter("@Photocopying", System.Data.SqlDbType.Money, 8, "Photocopying"), New System.Data.SqlClient.SqlParameter("@Post", System.Data.SqlDbType.Money, 8, "Post"), New System.Data.SqlClient.SqlParameter("@Stationery", System.Data.SqlDbType.Money, 8, "Stationery"), New System.Data.SqlClient.SqlParameter("@TypingService", System.Data.SqlDbType.Money, 8, "TypingService"), New System.Data.SqlClient.SqlParameter("@Sundry", System.Data.SqlDbType.Money, 8, "Sundry"), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Bar", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Boardroom", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Boardroom", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CarPark", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CarPark", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Courier", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Courier", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Fax", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Fax", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GrandTotal", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GrandTotal", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_OutGoing", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OutGoing", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Phone", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PhoneUsage", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PhoneUsage", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Photocopying", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photocopying", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Post", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Post", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Security", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Security", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Services", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Services", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Stationery", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Stationery", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SubTotal", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTotal", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteRent", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuiteRent", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Sundry", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sundry", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Tax", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Total", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Total", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TypingService", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TypingService", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaGlobalClient
        '
        Me.sdaGlobalClient.DeleteCommand = Me.SqlDeleteCommand190
        Me.sdaGlobalClient.InsertCommand = Me.SqlInsertCommand190
        Me.sdaGlobalClient.SelectCommand = Me.SqlSelectCommand215
        Me.sdaGlobalClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblGlobalClient, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("GlobalID", "GlobalID"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("IsBlackduck", "IsBlackduck")})})
        Me.sdaGlobalClient.UpdateCommand = Me.SqlUpdateCommand190
        '
        'SqlDeleteCommand190
        '
        Me.SqlDeleteCommand190.CommandText = "DELETE FROM tblGlobalClient WHERE (GlobalID = @Original_GlobalID) AND (Createdby " & _
            "= @Original_Createdby) AND (Description = @Original_Description) AND (IsBlackdu" & _
            "ck = @Original_IsBlackduck)"
        Me.SqlDeleteCommand190.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand190.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_GlobalID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GlobalID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Createdby", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCreatedby, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_IsBlackduck", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IsBlackduck", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand190
        '
        Me.SqlInsertCommand190.CommandText = resources.GetString("SqlInsertCommand190.CommandText")
        Me.SqlInsertCommand190.Connection = Me.SqlConnection1
        Me.SqlInsertCommand190.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@IsBlackduck", System.Data.SqlDbType.Bit, 1, "IsBlackduck")})
        '
        'SqlSelectCommand215
        '
        Me.SqlSelectCommand215.CommandText = "SELECT GlobalID, Description, Createdby, IsBlackduck FROM tblGlobalClient"
        Me.SqlSelectCommand215.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand190
        '
        Me.SqlUpdateCommand190.CommandText = resources.GetString("SqlUpdateCommand190.CommandText")
        Me.SqlUpdateCommand190.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand190.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@IsBlackduck", System.Data.SqlDbType.Bit, 1, "IsBlackduck"), New System.Data.SqlClient.SqlParameter("@Original_GlobalID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GlobalID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Createdby", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCreatedby, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_IsBlackduck", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "IsBlackduck", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@GlobalID", System.Data.SqlDbType.Int, 4, "GlobalID")})
        '
        'sdaGlobalClientLink
        '
        Me.sdaGlobalClientLink.DeleteCommand = Me.SqlDeleteCommand191
        Me.sdaGlobalClientLink.InsertCommand = Me.SqlInsertCommand191
        Me.sdaGlobalClientLink.SelectCommand = Me.SqlSelectCommand216
        Me.sdaGlobalClientLink.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblGlobalClientLink, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("GlobalID", "GlobalID"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby)})})
        Me.sdaGlobalClientLink.UpdateCommand = Me.SqlUpdateCommand191
        '
        'SqlDeleteCommand191
        '
        Me.SqlDeleteCommand191.CommandText = "DELETE FROM tblGlobalClientLink WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand191.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand191.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand191
        '
        Me.SqlInsertCommand191.CommandText = "INSERT INTO tblGlobalClientLink(ClientID, GlobalID, DateCreated, Createdby) VALUE" & _
            "S (@ClientID, @GlobalID, @DateCreated, @Createdby)"
        Me.SqlInsertCommand191.Connection = Me.SqlConnection1
        Me.SqlInsertCommand191.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@GlobalID", System.Data.SqlDbType.Int, 4, "GlobalID"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarBinary, 50, colCreatedby)})
        '
        'SqlSelectCommand216
        '
        Me.SqlSelectCommand216.CommandText = "SELECT ClientID, GlobalID, DateCreated, Createdby FROM tblGlobalClientLink"
        Me.SqlSelectCommand216.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand191
        '
        Me.SqlUpdateCommand191.CommandText = "UPDATE tblGlobalClientLink SET ClientID = @ClientID, GlobalID = @GlobalID, DateCr" & _
            "eated = @DateCreated, Createdby = @Createdby WHERE (ClientID = @Original_ClientI" & _
            "D)"
        Me.SqlUpdateCommand191.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand191.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@GlobalID", System.Data.SqlDbType.Int, 4, "GlobalID"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarBinary, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlSelectCommand217
        '
        Me.SqlSelectCommand217.CommandText = "SELECT ClientCode, CompanyName, ClientID, SiteID, DepositBilled FROM view_Securit" & _
            "yDeposit"
        Me.SqlSelectCommand217.Connection = Me.SqlConnection1
        '
        'SqlInsertCommand192
        '
        Me.SqlInsertCommand192.CommandText = resources.GetString("SqlInsertCommand192.CommandText")
        Me.SqlInsertCommand192.Connection = Me.SqlConnection1
        Me.SqlInsertCommand192.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.VarChar, 100, "CompanyName"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@DepositBilled", System.Data.SqlDbType.Money, 8, "DepositBilled")})
        '
        'sdaView_SecurityDeposit
        '
        Me.sdaView_SecurityDeposit.InsertCommand = Me.SqlInsertCommand192
        Me.sdaView_SecurityDeposit.SelectCommand = Me.SqlSelectCommand217
        Me.sdaView_SecurityDeposit.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", view_SecurityDeposit, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("DepositBilled", "DepositBilled")})})
        '
        'SqlSelectCommand218
        '
        Me.SqlSelectCommand218.CommandText = "SELECT ClientID, ContactNo, ContactPhoto, ContactPhotoVer, Note, Active FROM tblVC" & _
            "LSContact"
        Me.SqlSelectCommand218.Connection = Me.SqlConnection1
        '
        'SqlInsertCommand193
        '
        Me.SqlInsertCommand193.CommandText = resources.GetString("SqlInsertCommand193.CommandText")
        Me.SqlInsertCommand193.Connection = Me.SqlConnection1
        Me.SqlInsertCommand193.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo), New System.Data.SqlClient.SqlParameter("@ContactPhoto", System.Data.SqlDbType.VarBinary, 2147483647, "ContactPhoto"), New System.Data.SqlClient.SqlParameter("@ContactPhotoVer", System.Data.SqlDbType.Int, 4, "ContactPhotoVer"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"), New System.Data.SqlClient.SqlParameter("@Active", System.Data.SqlDbType.Bit, 1, "Active")})
        '
        'SqlUpdateCommand192
        '
        Me.SqlUpdateCommand192.CommandText = resources.GetString("SqlUpdateCommand192.CommandText")
        Me.SqlUpdateCommand192.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand192.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo), New System.Data.SqlClient.SqlParameter("@ContactPhoto", System.Data.SqlDbType.VarBinary, 2147483647, "ContactPhoto"), New System.Data.SqlClient.SqlParameter("@ContactPhotoVer", System.Data.SqlDbType.Int, 4, "ContactPhotoVer"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"), New System.Data.SqlClient.SqlParameter("@Active", System.Data.SqlDbType.Bit, 1, "Active"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colContactNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Active", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Active", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactPhotoVer", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ContactPhotoVer", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Note", System.Data.SqlDbType.NVarChar, 300, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlDeleteCommand192
        '
        Me.SqlDeleteCommand192.CommandText = resources.GetString("SqlDeleteCommand192.CommandText")
        Me.SqlDeleteCommand192.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand192.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colContactNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Active", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Active", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactPhotoVer", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ContactPhotoVer", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Note", System.Data.SqlDbType.NVarChar, 300, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVCLSContact
        '
        Me.sdaVCLSContact.DeleteCommand = Me.SqlDeleteCommand192
        Me.sdaVCLSContact.InsertCommand = Me.SqlInsertCommand193
        Me.sdaVCLSContact.SelectCommand = Me.SqlSelectCommand218
        Me.sdaVCLSContact.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVCLSContact, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colContactNo, colContactNo), New System.Data.Common.DataColumnMapping("ContactPhoto", "ContactPhoto"), New System.Data.Common.DataColumnMapping("ContactPhotoVer", "ContactPhotoVer"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Active", "Active")})})
        Me.sdaVCLSContact.UpdateCommand = Me.SqlUpdateCommand192
        '
        'sdaPaymentMerchant
        '
        Me.sdaPaymentMerchant.DeleteCommand = Me.SqlCommand1
        Me.sdaPaymentMerchant.InsertCommand = Me.SqlCommand2
        Me.sdaPaymentMerchant.SelectCommand = Me.SqlCommand3
        Me.sdaPaymentMerchant.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblPaymentMerchant, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("MerchantID", "MerchantID"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaPaymentMerchant.UpdateCommand = Me.SqlCommand4
        '
        'SqlCommand1
        '
        Me.SqlCommand1.CommandText = "DELETE FROM [tblPaymentMerchant] WHERE (([MerchantID] = @Original_MerchantID) AN" & _
            "D ([Description] = @Original_Description))"
        Me.SqlCommand1.Connection = Me.SqlConnection1
        Me.SqlCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_MerchantID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MerchantID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand2
        '
        Me.SqlCommand2.CommandText = "INSERT INTO [tblPaymentMerchant] ([MerchantID], [Description]) VALUES (@MerchantI" & _
            "D, @Description);" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "SELECT MerchantID, Description FROM tblPaymentMerchant WHERE (Me" & _
            "rchantID = @MerchantID)"
        Me.SqlCommand2.Connection = Me.SqlConnection1
        Me.SqlCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@MerchantID", System.Data.SqlDbType.Int, 0, "MerchantID"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description")})
        '
        'SqlCommand3
        '
        Me.SqlCommand3.CommandText = "SELECT                  tblPaymentMerchant.*" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "FROM                     tblPaymentMerchant"
        Me.SqlCommand3.Connection = Me.SqlConnection1
        '
        'SqlCommand4
        '
        Me.SqlCommand4.CommandText = resources.GetString("SqlCommand4.CommandText")
        Me.SqlCommand4.Connection = Me.SqlConnection1
        Me.SqlCommand4.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@MerchantID", System.Data.SqlDbType.Int, 0, "MerchantID"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description"), New System.Data.SqlClient.SqlParameter("@Original_MerchantID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MerchantID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Description", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaPaymentGateway
        '
        Me.sdaPaymentGateway.DeleteCommand = Me.SqlCommand5
        Me.sdaPaymentGateway.InsertCommand = Me.SqlCommand6
        Me.sdaPaymentGateway.SelectCommand = Me.SqlCommand7
        Me.sdaPaymentGateway.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblPaymentGateway, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCurrencyCode, colCurrencyCode), New System.Data.Common.DataColumnMapping("CreditCardID", "CreditCardID"), New System.Data.Common.DataColumnMapping("MerchantID", "MerchantID")})})
        Me.sdaPaymentGateway.UpdateCommand = Me.SqlCommand8
        '
        'SqlCommand5
        '
        Me.SqlCommand5.CommandText = "DELETE FROM [tblPaymentGateway] WHERE (([CurrencyCode] = @Original_CurrencyCode)" & _
            " AND ([CreditCardID] = @Original_CreditCardID))"
        Me.SqlCommand5.Connection = Me.SqlConnection1
        Me.SqlCommand5.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CreditCardID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditCardID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand6
        '
        Me.SqlCommand6.CommandText = "INSERT INTO [tblPaymentGateway] ([CurrencyCode], [CreditCardID], [MerchantID]) VA" & _
            "LUES (@CurrencyCode, @CreditCardID, @MerchantID)"
        Me.SqlCommand6.Connection = Me.SqlConnection1
        Me.SqlCommand6.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.[Char], 0, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CreditCardID", System.Data.SqlDbType.Int, 0, "CreditCardID"), New System.Data.SqlClient.SqlParameter("@MerchantID", System.Data.SqlDbType.Int, 0, "MerchantID")})
        '
        'SqlCommand7
        '
        Me.SqlCommand7.CommandText = "SELECT                  tblPaymentGateway.*" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "FROM                     tblPaymentGateway"
        Me.SqlCommand7.Connection = Me.SqlConnection1
        '
        'SqlCommand8
        '
        Me.SqlCommand8.CommandText = resources.GetString("SqlCommand8.CommandText")
        Me.SqlCommand8.Connection = Me.SqlConnection1
        Me.SqlCommand8.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.[Char], 0, colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CreditCardID", System.Data.SqlDbType.Int, 0, "CreditCardID"), New System.Data.SqlClient.SqlParameter("@MerchantID", System.Data.SqlDbType.Int, 0, "MerchantID"), New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CreditCardID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CreditCardID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualPrimarySite
        '
        Me.sdaVirtualPrimarySite.DeleteCommand = Me.SqlCommand9
        Me.sdaVirtualPrimarySite.InsertCommand = Me.SqlCommand10
        Me.sdaVirtualPrimarySite.SelectCommand = Me.SqlCommand11
        Me.sdaVirtualPrimarySite.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVirtualPrimarySite, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID)})})
        Me.sdaVirtualPrimarySite.UpdateCommand = Me.SqlCommand12
        '
        'SqlCommand9
        '
        Me.SqlCommand9.CommandText = "DELETE FROM [tblVirtualPrimarySite] WHERE (([LocationCode] = @Original_LocationCo" & _
            "de))"
        Me.SqlCommand9.Connection = Me.SqlConnection1
        Me.SqlCommand9.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand10
        '
        Me.SqlCommand10.CommandText = "INSERT INTO [tblVirtualPrimarySite] ([LocationCode], [SiteID]) VALUES (@LocationC" & _
            "ode, @SiteID)"
        Me.SqlCommand10.Connection = Me.SqlConnection1
        Me.SqlCommand10.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID)})
        '
        'SqlCommand11
        '
        Me.SqlCommand11.CommandText = "SELECT                  tblVirtualPrimarySite.*" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "FROM                     tblVirtualPrimarySite"
        Me.SqlCommand11.Connection = Me.SqlConnection1
        '
        'SqlCommand12
        '
        Me.SqlCommand12.CommandText = "UPDATE [tblVirtualPrimarySite] SET [LocationCode] = @LocationCode, [SiteID] = @S" & _
            "iteID WHERE (([LocationCode] = @Original_LocationCode))"
        Me.SqlCommand12.Connection = Me.SqlConnection1
        Me.SqlCommand12.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaSiteView
        '
        Me.sdaSiteView.SelectCommand = Me.SqlSelectSiteView

    End Sub

End Class
