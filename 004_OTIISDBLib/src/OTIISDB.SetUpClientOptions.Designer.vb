Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB)) 
		'
		'sdaVLANAllocation_Deleted
		'
        Me.sdaVLANAllocation_Deleted.DeleteCommand = Me.SqlDeleteCommand159
        Me.sdaVLANAllocation_Deleted.InsertCommand = Me.SqlInsertCommand159
        Me.sdaVLANAllocation_Deleted.SelectCommand = Me.SqlSelectCommand177
        Me.sdaVLANAllocation_Deleted.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblVLANAllocation_Deleted", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colVLAN, Me.colVLAN), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("NoOfConnection", "NoOfConnection"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping(Me.colChargeUnit, Me.colChargeUnit), New System.Data.Common.DataColumnMapping("ConnectionType", "ConnectionType"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping(Me.colChargePerMin, Me.colChargePerMin), New System.Data.Common.DataColumnMapping(Me.colChargePerMB, Me.colChargePerMB), New System.Data.Common.DataColumnMapping(Me.colComplementary, Me.colComplementary), New System.Data.Common.DataColumnMapping(Me.colChargeType, Me.colChargeType), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("AcceptMarkup", "AcceptMarkup"), New System.Data.Common.DataColumnMapping("DeletedTime", "DeletedTime"), New System.Data.Common.DataColumnMapping("Deletedby", "Deletedby")})})
        Me.sdaVLANAllocation_Deleted.UpdateCommand = Me.SqlUpdateCommand159
        '
        'SqlDeleteCommand159
        '
        Me.SqlDeleteCommand159.CommandText = "DELETE FROM tblVLANAllocation_Deleted WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand159.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand159.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand159
        '
        Me.SqlInsertCommand159.CommandText = resources.GetString("SqlInsertCommand159.CommandText")
        Me.SqlInsertCommand159.Connection = Me.SqlConnection1
        Me.SqlInsertCommand159.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, Me.colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ConnectionType", System.Data.SqlDbType.Int, 4, "ConnectionType"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, Me.colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, Me.colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup"), New System.Data.SqlClient.SqlParameter("@DeletedTime", System.Data.SqlDbType.DateTime, 8, "DeletedTime"), New System.Data.SqlClient.SqlParameter("@Deletedby", System.Data.SqlDbType.VarChar, 50, "Deletedby")})
        '
        'SqlSelectCommand177
        '
        Me.SqlSelectCommand177.CommandText = resources.GetString("SqlSelectCommand177.CommandText")
        Me.SqlSelectCommand177.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand159
        '
        Me.SqlUpdateCommand159.CommandText = resources.GetString("SqlUpdateCommand159.CommandText")
        Me.SqlUpdateCommand159.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand159.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, Me.colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ConnectionType", System.Data.SqlDbType.Int, 4, "ConnectionType"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, Me.colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, Me.colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup"), New System.Data.SqlClient.SqlParameter("@DeletedTime", System.Data.SqlDbType.DateTime, 8, "DeletedTime"), New System.Data.SqlClient.SqlParameter("@Deletedby", System.Data.SqlDbType.VarChar, 50, "Deletedby"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskAllocation_Deleted
        '
        Me.sdaHottdeskAllocation_Deleted.DeleteCommand = Me.SqlDeleteCommand160
        Me.sdaHottdeskAllocation_Deleted.InsertCommand = Me.SqlInsertCommand160
        Me.sdaHottdeskAllocation_Deleted.SelectCommand = Me.SqlSelectCommand178
        Me.sdaHottdeskAllocation_Deleted.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblHottdeskAllocation_Deleted", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping(Me.colChargeUnit, Me.colChargeUnit), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("DeletedTime", "DeletedTime"), New System.Data.Common.DataColumnMapping("Deletedby", "Deletedby")})})
        Me.sdaHottdeskAllocation_Deleted.UpdateCommand = Me.SqlUpdateCommand160
        '
        'SqlDeleteCommand160
        '
        Me.SqlDeleteCommand160.CommandText = "DELETE FROM tblHottdeskAllocation_Deleted WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand160.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand160.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand160
        '
        Me.SqlInsertCommand160.CommandText = resources.GetString("SqlInsertCommand160.CommandText")
        Me.SqlInsertCommand160.Connection = Me.SqlConnection1
        Me.SqlInsertCommand160.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@DeletedTime", System.Data.SqlDbType.DateTime, 8, "DeletedTime"), New System.Data.SqlClient.SqlParameter("@Deletedby", System.Data.SqlDbType.VarChar, 50, "Deletedby")})
        '
        'SqlSelectCommand178
        '
        Me.SqlSelectCommand178.CommandText = resources.GetString("SqlSelectCommand178.CommandText")
        Me.SqlSelectCommand178.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand160
        '
        Me.SqlUpdateCommand160.CommandText = resources.GetString("SqlUpdateCommand160.CommandText")
        Me.SqlUpdateCommand160.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand160.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@DeletedTime", System.Data.SqlDbType.DateTime, 8, "DeletedTime"), New System.Data.SqlClient.SqlParameter("@Deletedby", System.Data.SqlDbType.VarChar, 50, "Deletedby"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientTaxNumber
        '
        Me.sdaClientTaxNumber.DeleteCommand = Me.SqlDeleteCommand161
        Me.sdaClientTaxNumber.InsertCommand = Me.SqlInsertCommand161
        Me.sdaClientTaxNumber.SelectCommand = Me.SqlSelectCommand179
        Me.sdaClientTaxNumber.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientTaxNumber, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("TaxFileNumber", "TaxFileNumber"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientTaxNumber.UpdateCommand = Me.SqlUpdateCommand161
        '
        'SqlDeleteCommand161
        '
        Me.SqlDeleteCommand161.CommandText = "DELETE FROM tblClientTaxNumber WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand161.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand161.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand161
        '
        Me.SqlInsertCommand161.CommandText = "INSERT INTO tblClientTaxNumber(ClientID, TaxFileNumber, DateCreated, Createdby, " & _
            "LastUpdated, Updatedby) VALUES (@ClientID, @TaxFileNumber, @DateCreated, @Create" & _
            "dby, @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand161.Connection = Me.SqlConnection1
        Me.SqlInsertCommand161.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@TaxFileNumber", System.Data.SqlDbType.VarChar, 50, "TaxFileNumber"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand179
        '
        Me.SqlSelectCommand179.CommandText = "SELECT ClientID, TaxFileNumber, DateCreated, Createdby, LastUpdated, Updatedby F" & _
            "ROM tblClientTaxNumber"
        Me.SqlSelectCommand179.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand161
        '
        Me.SqlUpdateCommand161.CommandText = resources.GetString("SqlUpdateCommand161.CommandText")
        Me.SqlUpdateCommand161.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand161.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@TaxFileNumber", System.Data.SqlDbType.VarChar, 50, "TaxFileNumber"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaSmartOfficeCount
        '
        Me.sdaSmartOfficeCount.DeleteCommand = Me.SqlDeleteCommand162
        Me.sdaSmartOfficeCount.InsertCommand = Me.SqlInsertCommand162
        Me.sdaSmartOfficeCount.SelectCommand = Me.SqlSelectCommand180
        Me.sdaSmartOfficeCount.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblSmartOfficeCount, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("Qty", "Qty"), New System.Data.Common.DataColumnMapping("Closed", "Closed")})})
        Me.sdaSmartOfficeCount.UpdateCommand = Me.SqlUpdateCommand162
        '
        'SqlDeleteCommand162
        '
        Me.SqlDeleteCommand162.CommandText = "DELETE FROM tblSmartOfficeCount WHERE (ClientID = @Original_ClientID) AND (ItemI" & _
            "D = @Original_ItemID) AND (PeriodCode = @Original_PeriodCode)"
        Me.SqlDeleteCommand162.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand162.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand162
        '
        Me.SqlInsertCommand162.CommandText = "INSERT INTO tblSmartOfficeCount(PeriodCode, ClientID, ItemID, SiteID, Qty, Close" & _
            "d) VALUES (@PeriodCode, @ClientID, @ItemID, @SiteID, @Qty, @Closed)"
        Me.SqlInsertCommand162.Connection = Me.SqlConnection1
        Me.SqlInsertCommand162.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 8, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed")})
        '
        'SqlSelectCommand180
        '
        Me.SqlSelectCommand180.CommandText = "SELECT PeriodCode, ClientID, ItemID, SiteID, Qty, Closed FROM tblSmartOfficeCount"
        Me.SqlSelectCommand180.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand162
        '
        Me.SqlUpdateCommand162.CommandText = resources.GetString("SqlUpdateCommand162.CommandText")
        Me.SqlUpdateCommand162.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand162.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 8, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaView_HottdeskUser
        '
        Me.sdaView_HottdeskUser.SelectCommand = Me.SqlSelectCommand181
        Me.sdaView_HottdeskUser.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "view_HottdeskUser", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("username", "username"), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping("ContactPhone", "ContactPhone"), New System.Data.Common.DataColumnMapping("ContactMobile", "ContactMobile"), New System.Data.Common.DataColumnMapping("ContactEmail", "ContactEmail"), New System.Data.Common.DataColumnMapping("ObretroEmail", "ObretroEmail"), New System.Data.Common.DataColumnMapping(Me.colClientType, Me.colClientType), New System.Data.Common.DataColumnMapping("ClientTypeDesc", "ClientTypeDesc"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("LoyaltyCredit", "LoyaltyCredit"), New System.Data.Common.DataColumnMapping("LanguageCode", "LanguageCode"), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("NameDescending", "NameDescending"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping(Me.colGroupID, Me.colGroupID), New System.Data.Common.DataColumnMapping(Me.colOTIISUSername, Me.colOTIISUSername), New System.Data.Common.DataColumnMapping(Me.colDefaultSite, Me.colDefaultSite), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("PositionTitle", "PositionTitle")})})
        '
        'SqlSelectCommand181
        '
        Me.SqlSelectCommand181.CommandText = resources.GetString("SqlSelectCommand181.CommandText")
        Me.SqlSelectCommand181.Connection = Me.SqlConnection1
        '
        'sdaView_PINCode
        '
        Me.sdaView_PINCode.SelectCommand = Me.SqlSelectCommand182
        Me.sdaView_PINCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.view_PINCode, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("PINCode", "PINCode"), New System.Data.Common.DataColumnMapping("SharedByOther", "SharedByOther"), New System.Data.Common.DataColumnMapping("FaxCode", "FaxCode"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo)})})
        '
        'SqlSelectCommand182
        '
        Me.SqlSelectCommand182.CommandText = "SELECT Username, PINCode, SharedByOther, FaxCode, SiteID, ClientID, ContactNo FRO" & _
            "M view_PINCode"
        Me.SqlSelectCommand182.Connection = Me.SqlConnection1
        '
        'sdaClientInvoiceInfo
        '
        Me.sdaClientInvoiceInfo.DeleteCommand = Me.SqlDeleteCommand163
        Me.sdaClientInvoiceInfo.InsertCommand = Me.SqlInsertCommand163
        Me.sdaClientInvoiceInfo.SelectCommand = Me.SqlSelectCommand183
        Me.sdaClientInvoiceInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientInvoiceInfo, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping("ClientTypeID", "ClientTypeID")})})
        Me.sdaClientInvoiceInfo.UpdateCommand = Me.SqlUpdateCommand163
        '
        'SqlDeleteCommand163
        '
        Me.SqlDeleteCommand163.CommandText = "DELETE FROM tblClientInvoiceInfo WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand163.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand163.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand163
        '
        Me.SqlInsertCommand163.CommandText = "INSERT INTO tblClientInvoiceInfo(InvoiceNo, ClientTypeID) VALUES (@InvoiceNo, @C" & _
            "lientTypeID)"
        Me.SqlInsertCommand163.Connection = Me.SqlConnection1
        Me.SqlInsertCommand163.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 20, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientTypeID", System.Data.SqlDbType.Int, 4, "ClientTypeID")})
        '
        'SqlSelectCommand183
        '
        Me.SqlSelectCommand183.CommandText = "SELECT InvoiceNo, ClientTypeID FROM tblClientInvoiceInfo"
        Me.SqlSelectCommand183.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand163
        '
        Me.SqlUpdateCommand163.CommandText = "UPDATE tblClientInvoiceInfo SET InvoiceNo = @InvoiceNo, ClientTypeID = @ClientTy" & _
            "peID WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlUpdateCommand163.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand163.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 20, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientTypeID", System.Data.SqlDbType.Int, 4, "ClientTypeID"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCommentsOutstandingSnr
        '
        Me.sdaCommentsOutstandingSnr.DeleteCommand = Me.SqlDeleteCommand164
        Me.sdaCommentsOutstandingSnr.InsertCommand = Me.SqlInsertCommand164
        Me.sdaCommentsOutstandingSnr.SelectCommand = Me.SqlSelectCommand184
        Me.sdaCommentsOutstandingSnr.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblCommentsOutstandingSnr, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Closed", "Closed")})})
        Me.sdaCommentsOutstandingSnr.UpdateCommand = Me.SqlUpdateCommand164
        '
        'SqlDeleteCommand164
        '
        Me.SqlDeleteCommand164.CommandText = "DELETE FROM tblCommentsOutstandingSnr WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand164.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand164.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand164
        '
        Me.SqlInsertCommand164.CommandText = resources.GetString("SqlInsertCommand164.CommandText")
        Me.SqlInsertCommand164.Connection = Me.SqlConnection1
        Me.SqlInsertCommand164.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 65535, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed")})
        '
        'SqlSelectCommand184
        '
        Me.SqlSelectCommand184.CommandText = "SELECT InvoiceNo, ClientID, PeriodCode, SiteID, Comments, Createby, DateCreated," & _
            " LastUpdated, Updatedby, Closed FROM tblCommentsOutstandingSnr"
        Me.SqlSelectCommand184.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand164
        '
        Me.SqlUpdateCommand164.CommandText = resources.GetString("SqlUpdateCommand164.CommandText")
        Me.SqlUpdateCommand164.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand164.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 65535, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientPaymentOption
        '
        Me.sdaClientPaymentOption.DeleteCommand = Me.SqlDeleteCommand165
        Me.sdaClientPaymentOption.InsertCommand = Me.SqlInsertCommand165
        Me.sdaClientPaymentOption.SelectCommand = Me.SqlSelectCommand185
        Me.sdaClientPaymentOption.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientPaymentOption, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colPaymentCode, Me.colPaymentCode), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("ProposedAmount", "ProposedAmount"), New System.Data.Common.DataColumnMapping("PayInvoiceAmt", "PayInvoiceAmt"), New System.Data.Common.DataColumnMapping("DebitDay", "DebitDay"), New System.Data.Common.DataColumnMapping("Activated", "Activated"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        Me.sdaClientPaymentOption.UpdateCommand = Me.SqlUpdateCommand165
        '
        'SqlDeleteCommand165
        '
        Me.SqlDeleteCommand165.CommandText = "DELETE FROM tblClientPaymentOption WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand165.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand165.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand165
        '
        Me.SqlInsertCommand165.CommandText = resources.GetString("SqlInsertCommand165.CommandText")
        Me.SqlInsertCommand165.Connection = Me.SqlConnection1
        Me.SqlInsertCommand165.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.VarChar, 2, Me.colPaymentCode), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@ProposedAmount", System.Data.SqlDbType.Money, 8, "ProposedAmount"), New System.Data.SqlClient.SqlParameter("@PayInvoiceAmt", System.Data.SqlDbType.Bit, 1, "PayInvoiceAmt"), New System.Data.SqlClient.SqlParameter("@DebitDay", System.Data.SqlDbType.Int, 4, "DebitDay"), New System.Data.SqlClient.SqlParameter("@Activated", System.Data.SqlDbType.Bit, 1, "Activated"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NVarChar, 500, "Notes")})
        '
        'SqlSelectCommand185
        '
        Me.SqlSelectCommand185.CommandText = "SELECT ClientID, PaymentCode, DateCreated, Createdby, LastUpdated, Updatedby, Pr" & _
            "oposedAmount, PayInvoiceAmt, DebitDay, Activated, Notes FROM tblClientPaymentOp" & _
            "tion"
        Me.SqlSelectCommand185.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand165
        '
        Me.SqlUpdateCommand165.CommandText = resources.GetString("SqlUpdateCommand165.CommandText")
        Me.SqlUpdateCommand165.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand165.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.VarChar, 2, Me.colPaymentCode), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@ProposedAmount", System.Data.SqlDbType.Money, 8, "ProposedAmount"), New System.Data.SqlClient.SqlParameter("@PayInvoiceAmt", System.Data.SqlDbType.Bit, 1, "PayInvoiceAmt"), New System.Data.SqlClient.SqlParameter("@DebitDay", System.Data.SqlDbType.Int, 4, "DebitDay"), New System.Data.SqlClient.SqlParameter("@Activated", System.Data.SqlDbType.Bit, 1, "Activated"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NVarChar, 500, "Notes"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientDepartment
        '
        Me.sdaClientDepartment.DeleteCommand = Me.SqlDeleteCommand166
        Me.sdaClientDepartment.InsertCommand = Me.SqlInsertCommand166
        Me.sdaClientDepartment.SelectCommand = Me.SqlSelectCommand186
        Me.sdaClientDepartment.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientDepartment, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colDepartmentCode, Me.colDepartmentCode), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientDepartment.UpdateCommand = Me.SqlUpdateCommand166
        '
        'SqlDeleteCommand166
        '
        Me.SqlDeleteCommand166.CommandText = "DELETE FROM tblClientDepartment WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand166.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand166.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand166
        '
        Me.SqlInsertCommand166.CommandText = "INSERT INTO tblClientDepartment(ClientID, DepartmentCode, DateCreated, Createdby" & _
            ", LastUpdated, Updatedby) VALUES (@ClientID, @DepartmentCode, @DateCreated, @Cr" & _
            "eatedby, @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand166.Connection = Me.SqlConnection1
        Me.SqlInsertCommand166.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand186
        '
        Me.SqlSelectCommand186.CommandText = "SELECT ClientID, DepartmentCode, DateCreated, Createdby, LastUpdated, Updatedby " & _
            "FROM tblClientDepartment"
        Me.SqlSelectCommand186.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand166
        '
        Me.SqlUpdateCommand166.CommandText = resources.GetString("SqlUpdateCommand166.CommandText")
        Me.SqlUpdateCommand166.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand166.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBookingAfterHourRule
        '
        Me.sdaBookingAfterHourRule.DeleteCommand = Me.SqlDeleteCommand167
        Me.sdaBookingAfterHourRule.InsertCommand = Me.SqlInsertCommand167
        Me.sdaBookingAfterHourRule.SelectCommand = Me.SqlSelectCommand187
        Me.sdaBookingAfterHourRule.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblBookingAfterHourRule, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("AfterHourRule", "AfterHourRule")})})
        Me.sdaBookingAfterHourRule.UpdateCommand = Me.SqlUpdateCommand167
        '
        'SqlDeleteCommand167
        '
        Me.SqlDeleteCommand167.CommandText = "DELETE FROM tblBookingAfterHourRule WHERE (SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand167.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand167.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand167
        '
        Me.SqlInsertCommand167.CommandText = "INSERT INTO tblBookingAfterHourRule(SiteID, AfterHourRule) VALUES (@SiteID, @Aft" & _
            "erHourRule)"
        Me.SqlInsertCommand167.Connection = Me.SqlConnection1
        Me.SqlInsertCommand167.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@AfterHourRule", System.Data.SqlDbType.SmallInt, 2, "AfterHourRule")})
        '
        'SqlSelectCommand187
        '
        Me.SqlSelectCommand187.CommandText = "SELECT SiteID, AfterHourRule FROM tblBookingAfterHourRule"
        Me.SqlSelectCommand187.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand167
        '
        Me.SqlUpdateCommand167.CommandText = "UPDATE tblBookingAfterHourRule SET SiteID = @SiteID, AfterHourRule = @AfterHourRu" & _
            "le WHERE (SiteID = @Original_SiteID)"
        Me.SqlUpdateCommand167.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand167.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@AfterHourRule", System.Data.SqlDbType.SmallInt, 2, "AfterHourRule"), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualOfficePackage
        '
        Me.sdaVirtualOfficePackage.DeleteCommand = Me.SqlDeleteCommand169
        Me.sdaVirtualOfficePackage.InsertCommand = Me.SqlInsertCommand169
        Me.sdaVirtualOfficePackage.SelectCommand = Me.SqlSelectCommand189
        Me.sdaVirtualOfficePackage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblVirtualOfficePackage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID)})})
        Me.sdaVirtualOfficePackage.UpdateCommand = Me.SqlUpdateCommand169
        '
        'SqlDeleteCommand169
        '
        Me.SqlDeleteCommand169.CommandText = "DELETE FROM tblVirtualOfficePackage WHERE (ItemID = @Original_ItemID)"
        Me.SqlDeleteCommand169.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand169.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand169
        '
        Me.SqlInsertCommand169.CommandText = "INSERT INTO tblVirtualOfficePackage(ItemID) VALUES (@ItemID)"
        Me.SqlInsertCommand169.Connection = Me.SqlConnection1
        Me.SqlInsertCommand169.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID)})
        '
        'SqlSelectCommand189
        '
        Me.SqlSelectCommand189.CommandText = "SELECT ItemID FROM tblVirtualOfficePackage"
        Me.SqlSelectCommand189.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand169
        '
        Me.SqlUpdateCommand169.CommandText = "UPDATE tblVirtualOfficePackage SET ItemID = @ItemID WHERE (ItemID = @Original_Ite" & _
            "mID)"
        Me.SqlUpdateCommand169.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand169.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualOfficePackagedItem
        '
        Me.sdaVirtualOfficePackagedItem.DeleteCommand = Me.SqlDeleteCommand170
        Me.sdaVirtualOfficePackagedItem.InsertCommand = Me.SqlInsertCommand170
        Me.sdaVirtualOfficePackagedItem.SelectCommand = Me.SqlSelectCommand190
        Me.sdaVirtualOfficePackagedItem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblVirtualOfficePackagedItem, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colPackageID, Me.colPackageID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID)})})
        Me.sdaVirtualOfficePackagedItem.UpdateCommand = Me.SqlUpdateCommand170
        '
        'SqlDeleteCommand170
        '
        Me.SqlDeleteCommand170.CommandText = "DELETE FROM tblVirtualOfficePackagedItem WHERE (ItemID = @Original_ItemID) AND (" & _
            "PackageID = @Original_PackageID)"
        Me.SqlDeleteCommand170.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand170.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPackageID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand170
        '
        Me.SqlInsertCommand170.CommandText = "INSERT INTO tblVirtualOfficePackagedItem(PackageID, ItemID) VALUES (@PackageID, " & _
            "@ItemID)"
        Me.SqlInsertCommand170.Connection = Me.SqlConnection1
        Me.SqlInsertCommand170.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.VarChar, 10, Me.colPackageID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID)})
        '
        'SqlSelectCommand190
        '
        Me.SqlSelectCommand190.CommandText = "SELECT PackageID, ItemID FROM tblVirtualOfficePackagedItem"
        Me.SqlSelectCommand190.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand170
        '
        Me.SqlUpdateCommand170.CommandText = "UPDATE tblVirtualOfficePackagedItem SET PackageID = @PackageID, ItemID = @ItemID" & _
            " WHERE (ItemID = @Original_ItemID) AND (PackageID = @Original_PackageID)"
        Me.SqlUpdateCommand170.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand170.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.VarChar, 10, Me.colPackageID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPackageID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualOfficePromotion
        '
        Me.sdaVirtualOfficePromotion.DeleteCommand = Me.SqlDeleteCommand171
        Me.sdaVirtualOfficePromotion.InsertCommand = Me.SqlInsertCommand171
        Me.sdaVirtualOfficePromotion.SelectCommand = Me.SqlSelectCommand191
        Me.sdaVirtualOfficePromotion.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblVirtualOfficePromotion, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("DiscountRate", "DiscountRate"), New System.Data.Common.DataColumnMapping("DiscountPeriod", "DiscountPeriod"), New System.Data.Common.DataColumnMapping("Notes", "Notes")})})
        Me.sdaVirtualOfficePromotion.UpdateCommand = Me.SqlUpdateCommand171
        '
        'SqlDeleteCommand171
        '
        Me.SqlDeleteCommand171.CommandText = "DELETE FROM tblVirtualOfficePromotion WHERE (ItemID = @Original_ItemID) AND (Sit" & _
            "eID = @Original_SiteID)"
        Me.SqlDeleteCommand171.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand171.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand171
        '
        Me.SqlInsertCommand171.CommandText = "INSERT INTO tblVirtualOfficePromotion(ItemID, SiteID, DiscountRate, DiscountPerio" & _
            "d, Notes) VALUES (@ItemID, @SiteID, @DiscountRate, @DiscountPeriod, @Notes)"
        Me.SqlInsertCommand171.Connection = Me.SqlConnection1
        Me.SqlInsertCommand171.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@DiscountRate", System.Data.SqlDbType.Money, 8, "DiscountRate"), New System.Data.SqlClient.SqlParameter("@DiscountPeriod", System.Data.SqlDbType.SmallInt, 2, "DiscountPeriod"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes")})
        '
        'SqlSelectCommand191
        '
        Me.SqlSelectCommand191.CommandText = "SELECT ItemID, SiteID, DiscountRate, DiscountPeriod, Notes FROM tblVirtualOfficeP" & _
            "romotion"
        Me.SqlSelectCommand191.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand171
        '
        Me.SqlUpdateCommand171.CommandText = resources.GetString("SqlUpdateCommand171.CommandText")
        Me.SqlUpdateCommand171.Connection = Me.SqlConnection1
    End Sub
End Class
