Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports ValbeRel.DBUtil
Imports ElmeZo
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
    '
    'sdaPaymentType
    '
    Me.sdaPaymentType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblPaymentType, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colPaymentCode, colPaymentCode), New System.Data.Common.DataColumnMapping("Description", "Description")})})
    Me.sdaPaymentType.UpdateCommand = Me.SqlUpdateCommand75
    '
    'SqlDeleteCommand75
    '
    Me.SqlDeleteCommand75.CommandText = "DELETE FROM tblPaymentType WHERE (PaymentCode = @Original_PaymentCode)"
    Me.SqlDeleteCommand75.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand75.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PaymentCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPaymentCode, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand75
    '
    Me.SqlInsertCommand75.CommandText = "INSERT INTO tblPaymentType(PaymentCode, Description) VALUES (@PaymentCode, @Descr" & _
    "iption)"
    Me.SqlInsertCommand75.Connection = Me.SqlConnection1
    Me.SqlInsertCommand75.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.VarChar, 2, colPaymentCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description")})
    '
    'SqlSelectCommand85
    '
    Me.SqlSelectCommand85.CommandText = "SELECT PaymentCode, Description FROM tblPaymentType"
    Me.SqlSelectCommand85.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand75
    '
    Me.SqlUpdateCommand75.CommandText = "UPDATE tblPaymentType SET PaymentCode = @PaymentCode, Description = @Description" & _
    " WHERE (PaymentCode = @Original_PaymentCode)"
    Me.SqlUpdateCommand75.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand75.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PaymentCode", System.Data.SqlDbType.VarChar, 2, colPaymentCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@Original_PaymentCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPaymentCode, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaCallBillingTransaction
    '
    Me.sdaCallBillingTransaction.DeleteCommand = Me.SqlDeleteCommand77
    Me.sdaCallBillingTransaction.InsertCommand = Me.SqlInsertCommand77
    Me.sdaCallBillingTransaction.SelectCommand = Me.SqlSelectCommand87
    Me.sdaCallBillingTransaction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCallBillingTransaction, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("ChargeAmount", "ChargeAmount"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Department", "Department")})})
    Me.sdaCallBillingTransaction.UpdateCommand = Me.SqlUpdateCommand77
    '
    'SqlDeleteCommand77
    '
    Me.SqlDeleteCommand77.CommandText = "DELETE FROM tblCallBillingTransaction WHERE (RefNo = @Original_RefNo)"
    Me.SqlDeleteCommand77.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand77.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand77
    '
    Me.SqlInsertCommand77.CommandText = resources.GetString("SqlInsertCommand77.CommandText")
    Me.SqlInsertCommand77.Connection = Me.SqlConnection1
    Me.SqlInsertCommand77.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department")})
    '
    'SqlSelectCommand87
    '
    Me.SqlSelectCommand87.CommandText = "SELECT RefNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeA" & _
    "mount, Description, Createdby, DateEntered, Updatedby, LastUpdated, Department F" & _
    "ROM tblCallBillingTransaction"
    Me.SqlSelectCommand87.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand77
    '
    Me.SqlUpdateCommand77.CommandText = resources.GetString("SqlUpdateCommand77.CommandText")
    Me.SqlUpdateCommand77.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand77.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
    '
    'sdaActiveVLAN
    '
    Me.sdaActiveVLAN.DeleteCommand = Me.SqlDeleteCommand79
    Me.sdaActiveVLAN.InsertCommand = Me.SqlInsertCommand79
    Me.sdaActiveVLAN.SelectCommand = Me.SqlSelectCommand88
    Me.sdaActiveVLAN.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblActiveVLAN, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colVLAN, colVLAN), New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("VLANRefNo", "VLANRefNo"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("NoOfConnection", "NoOfConnection"), New System.Data.Common.DataColumnMapping(colVPNConnection, colVPNConnection)})})
    Me.sdaActiveVLAN.UpdateCommand = Me.SqlUpdateCommand79
    '
    'SqlDeleteCommand79
    '
    Me.SqlDeleteCommand79.CommandText = "DELETE FROM tblActiveVLAN WHERE (LocationCode = @Original_LocationCode) AND (VLA" & _
    "N = @Original_VLAN)"
    Me.SqlDeleteCommand79.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand79.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLAN", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colVLAN, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand79
    '
    Me.SqlInsertCommand79.CommandText = resources.GetString("SqlInsertCommand79.CommandText")
    Me.SqlInsertCommand79.Connection = Me.SqlConnection1
    Me.SqlInsertCommand79.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 4, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@VPNConnection", System.Data.SqlDbType.Int, 4, colVPNConnection)})
    '
    'SqlSelectCommand88
    '
    Me.SqlSelectCommand88.CommandText = "SELECT VLAN, LocationCode, SiteID, ClientID, VLANRefNo, Createdby, DateCreated, " & _
    "NoOfConnection, VPNConnection FROM tblActiveVLAN"
    Me.SqlSelectCommand88.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand79
    '
    Me.SqlUpdateCommand79.CommandText = resources.GetString("SqlUpdateCommand79.CommandText")
    Me.SqlUpdateCommand79.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand79.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 4, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@VPNConnection", System.Data.SqlDbType.Int, 4, colVPNConnection), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLAN", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colVLAN, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaVLAN
    '
    Me.sdaVLAN.DeleteCommand = Me.SqlDeleteCommand80
    Me.sdaVLAN.InsertCommand = Me.SqlInsertCommand80
    Me.sdaVLAN.SelectCommand = Me.SqlSelectCommand89
    Me.sdaVLAN.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVLAN, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colVLAN, colVLAN), New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode), New System.Data.Common.DataColumnMapping("AllocatedTo", "AllocatedTo")})})
    Me.sdaVLAN.UpdateCommand = Me.SqlUpdateCommand80
    '
    'SqlDeleteCommand80
    '
    Me.SqlDeleteCommand80.CommandText = "DELETE FROM tblVLAN WHERE (LocationCode = @Original_LocationCode) AND (VLAN = @Or" & _
    "iginal_VLAN)"
    Me.SqlDeleteCommand80.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand80.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLAN", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colVLAN, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand80
    '
    Me.SqlInsertCommand80.CommandText = "INSERT INTO tblVLAN(VLAN, LocationCode, AllocatedTo) VALUES (@VLAN, @LocationCode" & _
    ", @AllocatedTo)"
    Me.SqlInsertCommand80.Connection = Me.SqlConnection1
    Me.SqlInsertCommand80.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@AllocatedTo", System.Data.SqlDbType.VarChar, 20, "AllocatedTo")})
    '
    'SqlSelectCommand89
    '
    Me.SqlSelectCommand89.CommandText = "SELECT VLAN, LocationCode, AllocatedTo FROM tblVLAN"
    Me.SqlSelectCommand89.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand80
    '
    Me.SqlUpdateCommand80.CommandText = "UPDATE tblVLAN SET VLAN = @VLAN, LocationCode = @LocationCode, AllocatedTo = @All" & _
    "ocatedTo WHERE (LocationCode = @Original_LocationCode) AND (VLAN = @Original_VLA" & _
    "N)"
    Me.SqlUpdateCommand80.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand80.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@AllocatedTo", System.Data.SqlDbType.VarChar, 20, "AllocatedTo"), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLAN", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colVLAN, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaVLANAllocation
    '
    Me.sdaVLANAllocation.DeleteCommand = Me.SqlDeleteCommand71
    Me.sdaVLANAllocation.InsertCommand = Me.SqlInsertCommand71
    Me.sdaVLANAllocation.SelectCommand = Me.SqlSelectCommand81
    Me.sdaVLANAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblVLANAllocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colVLAN, colVLAN), New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("NoOfConnection", "NoOfConnection"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping(colChargeUnit, colChargeUnit), New System.Data.Common.DataColumnMapping("ConnectionType", "ConnectionType"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping(colChargePerMin, colChargePerMin), New System.Data.Common.DataColumnMapping(colChargePerMB, colChargePerMB), New System.Data.Common.DataColumnMapping(colComplementary, colComplementary), New System.Data.Common.DataColumnMapping(colChargeType, colChargeType), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("AcceptMarkup", "AcceptMarkup")})})
    Me.sdaVLANAllocation.UpdateCommand = Me.SqlUpdateCommand71
    '
    'SqlDeleteCommand71
    '
    Me.SqlDeleteCommand71.CommandText = "DELETE FROM tblVLANAllocation WHERE (RefNo = @Original_RefNo)"
    Me.SqlDeleteCommand71.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand71.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand71
    '
    Me.SqlInsertCommand71.CommandText = resources.GetString("SqlInsertCommand71.CommandText")
    Me.SqlInsertCommand71.Connection = Me.SqlConnection1
    Me.SqlInsertCommand71.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, colChargeUnit), New System.Data.SqlClient.SqlParameter("@ConnectionType", System.Data.SqlDbType.Int, 4, "ConnectionType"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, colChargeType), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup")})
    '
    'SqlSelectCommand81
    '
    Me.SqlSelectCommand81.CommandText = resources.GetString("SqlSelectCommand81.CommandText")
    Me.SqlSelectCommand81.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand71
    '
    Me.SqlUpdateCommand71.CommandText = resources.GetString("SqlUpdateCommand71.CommandText")
    Me.SqlUpdateCommand71.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand71.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLAN", System.Data.SqlDbType.VarChar, 3, colVLAN), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, colChargeUnit), New System.Data.SqlClient.SqlParameter("@ConnectionType", System.Data.SqlDbType.Int, 4, "ConnectionType"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, colChargeType), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
    '
    'sdaDictionary
    '
    Me.sdaDictionary.DeleteCommand = Me.SqlDeleteCommand78
    Me.sdaDictionary.InsertCommand = Me.SqlInsertCommand78
    Me.sdaDictionary.SelectCommand = Me.SqlSelectCommand90
    Me.sdaDictionary.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDictionary, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colLanguageID, colLanguageID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("AltDescription", "AltDescription")})})
    Me.sdaDictionary.UpdateCommand = Me.SqlUpdateCommand78
    '
    'SqlDeleteCommand78
    '
    Me.SqlDeleteCommand78.CommandText = "DELETE FROM tblDictionary WHERE (ItemID = @Original_ItemID) AND (LanguageID = @O" & _
    "riginal_LanguageID)"
    Me.SqlDeleteCommand78.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand78.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand78
    '
    Me.SqlInsertCommand78.CommandText = "INSERT INTO tblDictionary(LanguageID, ItemID, AltDescription) VALUES (@LanguageI" & _
    "D, @ItemID, @AltDescription)"
    Me.SqlInsertCommand78.Connection = Me.SqlConnection1
    Me.SqlInsertCommand78.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription")})
    '
    'SqlSelectCommand90
    '
    Me.SqlSelectCommand90.CommandText = "SELECT LanguageID, ItemID, AltDescription FROM tblDictionary"
    Me.SqlSelectCommand90.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand78
    '
    Me.SqlUpdateCommand78.CommandText = "UPDATE tblDictionary SET LanguageID = @LanguageID, ItemID = @ItemID, AltDescripti" & _
    "on = @AltDescription WHERE (ItemID = @Original_ItemID) AND (LanguageID = @Origin" & _
    "al_LanguageID)"
    Me.SqlUpdateCommand78.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand78.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription"), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaDictionary_Activity
    '
    Me.sdaDictionary_Activity.DeleteCommand = Me.SqlDeleteCommand81
    Me.sdaDictionary_Activity.InsertCommand = Me.SqlInsertCommand81
    Me.sdaDictionary_Activity.SelectCommand = Me.SqlSelectCommand91
    Me.sdaDictionary_Activity.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDictionary_Activity, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colActivityID, colActivityID), New System.Data.Common.DataColumnMapping(colLanguageID, colLanguageID), New System.Data.Common.DataColumnMapping("AltDescription", "AltDescription")})})
    Me.sdaDictionary_Activity.UpdateCommand = Me.SqlUpdateCommand81
    '
    'SqlDeleteCommand81
    '
    Me.SqlDeleteCommand81.CommandText = "DELETE FROM tblDictionary_Activity WHERE (ActivityID = @Original_ActivityID) AND" & _
    " (LanguageID = @Original_LanguageID)"
    Me.SqlDeleteCommand81.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand81.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand81
    '
    Me.SqlInsertCommand81.CommandText = "INSERT INTO tblDictionary_Activity(ActivityID, LanguageID, AltDescription) VALUE" & _
    "S (@ActivityID, @LanguageID, @AltDescription)"
    Me.SqlInsertCommand81.Connection = Me.SqlConnection1
    Me.SqlInsertCommand81.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription")})
    '
    'SqlSelectCommand91
    '
    Me.SqlSelectCommand91.CommandText = "SELECT ActivityID, LanguageID, AltDescription FROM tblDictionary_Activity"
    Me.SqlSelectCommand91.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand81
    '
    Me.SqlUpdateCommand81.CommandText = "UPDATE tblDictionary_Activity SET ActivityID = @ActivityID, LanguageID = @Langua" & _
    "geID, AltDescription = @AltDescription WHERE (ActivityID = @Original_ActivityID)" & _
    " AND (LanguageID = @Original_LanguageID)"
    Me.SqlUpdateCommand81.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand81.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription"), New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaDictionary_Invoice
    '
    Me.sdaDictionary_Invoice.DeleteCommand = Me.SqlDeleteCommand82
    Me.sdaDictionary_Invoice.InsertCommand = Me.SqlInsertCommand82
    Me.sdaDictionary_Invoice.SelectCommand = Me.SqlSelectCommand92
    Me.sdaDictionary_Invoice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDictionary_Invoice, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colInvoiceID, colInvoiceID), New System.Data.Common.DataColumnMapping(colLanguageID, colLanguageID), New System.Data.Common.DataColumnMapping("AltDescription", "AltDescription")})})
    Me.sdaDictionary_Invoice.UpdateCommand = Me.SqlUpdateCommand82
    '
    'SqlDeleteCommand82
    '
    Me.SqlDeleteCommand82.CommandText = "DELETE FROM tblDictionary_Invoice WHERE (InvoiceID = @Original_InvoiceID) AND (L" & _
    "anguageID = @Original_LanguageID)"
    Me.SqlDeleteCommand82.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand82.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand82
    '
    Me.SqlInsertCommand82.CommandText = "INSERT INTO tblDictionary_Invoice(InvoiceID, LanguageID, AltDescription) VALUES " & _
    "(@InvoiceID, @LanguageID, @AltDescription)"
    Me.SqlInsertCommand82.Connection = Me.SqlConnection1
    Me.SqlInsertCommand82.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription")})
    '
    'SqlSelectCommand92
    '
    Me.SqlSelectCommand92.CommandText = "SELECT InvoiceID, LanguageID, AltDescription FROM tblDictionary_Invoice"
    Me.SqlSelectCommand92.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand82
    '
    Me.SqlUpdateCommand82.CommandText = "UPDATE tblDictionary_Invoice SET InvoiceID = @InvoiceID, LanguageID = @LanguageID" & _
    ", AltDescription = @AltDescription WHERE (InvoiceID = @Original_InvoiceID) AND (L" & _
    "anguageID = @Original_LanguageID)"
    Me.SqlUpdateCommand82.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand82.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID), New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID), New System.Data.SqlClient.SqlParameter("@AltDescription", System.Data.SqlDbType.NVarChar, 200, "AltDescription"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LanguageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLanguageID, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaActiveSuite
    '
    Me.sdaActiveSuite.DeleteCommand = Me.SqlDeleteCommand83
    Me.sdaActiveSuite.InsertCommand = Me.SqlInsertCommand83
    Me.sdaActiveSuite.SelectCommand = Me.SqlSelectCommand93
    Me.sdaActiveSuite.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblActiveSuite, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSuiteNo, colSuiteNo), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("DateToReview", "DateToReview"), New System.Data.Common.DataColumnMapping("ReviewCount", "ReviewCount")})})
    Me.sdaActiveSuite.UpdateCommand = Me.SqlUpdateCommand83
    '
    'SqlDeleteCommand83
    '
    Me.SqlDeleteCommand83.CommandText = "DELETE FROM tblActiveSuite WHERE (SiteID = @Original_SiteID) AND (SuiteNo = @Ori" & _
    "ginal_SuiteNo)"
    Me.SqlDeleteCommand83.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand83.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSuiteNo, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand83
    '
    Me.SqlInsertCommand83.CommandText = "INSERT INTO tblActiveSuite(SuiteNo, SiteID, ClientID, Createdby, DateCreated, Da" & _
    "teToReview, ReviewCount) VALUES (@SuiteNo, @SiteID, @ClientID, @Createdby, @Date" & _
    "Created, @DateToReview, @ReviewCount)"
    Me.SqlInsertCommand83.Connection = Me.SqlConnection1
    Me.SqlInsertCommand83.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@DateToReview", System.Data.SqlDbType.DateTime, 8, "DateToReview"), New System.Data.SqlClient.SqlParameter("@ReviewCount", System.Data.SqlDbType.Int, 4, "ReviewCount")})
    '
    'SqlSelectCommand93
    '
    Me.SqlSelectCommand93.CommandText = "SELECT SuiteNo, SiteID, ClientID, RefNo, Createdby, DateCreated, DateToReview, R" & _
    "eviewCount FROM tblActiveSuite"
    Me.SqlSelectCommand93.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand83
    '
    Me.SqlUpdateCommand83.CommandText = resources.GetString("SqlUpdateCommand83.CommandText")
    Me.SqlUpdateCommand83.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand83.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@DateToReview", System.Data.SqlDbType.DateTime, 8, "DateToReview"), New System.Data.SqlClient.SqlParameter("@ReviewCount", System.Data.SqlDbType.Int, 4, "ReviewCount"), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSuiteNo, System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaClosedCallBillingTransaction
    '
    Me.sdaClosedCallBillingTransaction.DeleteCommand = Me.SqlDeleteCommand76
    Me.sdaClosedCallBillingTransaction.InsertCommand = Me.SqlInsertCommand76
    Me.sdaClosedCallBillingTransaction.SelectCommand = Me.SqlSelectCommand86
    Me.sdaClosedCallBillingTransaction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblClosedCallBillingTransaction, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colItemID, colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("ChargeAmount", "ChargeAmount"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("DateClosed", "DateClosed"), New System.Data.Common.DataColumnMapping("Department", "Department")})})
    Me.sdaClosedCallBillingTransaction.UpdateCommand = Me.SqlUpdateCommand76
    '
    'SqlDeleteCommand76
    '
    Me.SqlDeleteCommand76.CommandText = "DELETE FROM tblClosedCallBillingTransaction WHERE (RefNo = @Original_RefNo)"
    Me.SqlDeleteCommand76.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand76.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand76
    '
    Me.SqlInsertCommand76.CommandText = resources.GetString("SqlInsertCommand76.CommandText")
    Me.SqlInsertCommand76.Connection = Me.SqlConnection1
    Me.SqlInsertCommand76.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@DateClosed", System.Data.SqlDbType.DateTime, 8, "DateClosed"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department")})
    '
    'SqlSelectCommand86
    '
    Me.SqlSelectCommand86.CommandText = resources.GetString("SqlSelectCommand86.CommandText")
    Me.SqlSelectCommand86.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand76
    '
    Me.SqlUpdateCommand76.CommandText = resources.GetString("SqlUpdateCommand76.CommandText")
    Me.SqlUpdateCommand76.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand76.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@DateClosed", System.Data.SqlDbType.DateTime, 8, "DateClosed"), New System.Data.SqlClient.SqlParameter("@Department", System.Data.SqlDbType.VarChar, 9, "Department"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
    '
    'sdaCourier
    '
    Me.sdaCourier.DeleteCommand = Me.SqlDeleteCommand85
    Me.sdaCourier.InsertCommand = Me.SqlInsertCommand85
    Me.sdaCourier.SelectCommand = Me.SqlSelectCommand95
    Me.sdaCourier.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCourier, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCourierCode, colCourierCode), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode), New System.Data.Common.DataColumnMapping("ChargeOffset", "ChargeOffset")})})
    Me.sdaCourier.UpdateCommand = Me.SqlUpdateCommand85
    '
    'SqlDeleteCommand85
    '
    Me.SqlDeleteCommand85.CommandText = "DELETE FROM tblCourier WHERE (CourierCode = @Original_CourierCode)"
    Me.SqlDeleteCommand85.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand85.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand85
    '
    Me.SqlInsertCommand85.CommandText = resources.GetString("SqlInsertCommand85.CommandText")
    Me.SqlInsertCommand85.Connection = Me.SqlConnection1
    Me.SqlInsertCommand85.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 100, "Name"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode), New System.Data.SqlClient.SqlParameter("@ChargeOffset", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ChargeOffset", System.Data.DataRowVersion.Current, Nothing)})
    '
    'SqlSelectCommand95
    '
    Me.SqlSelectCommand95.CommandText = "SELECT CourierCode, Name, CountryCode, ChargeOffset FROM tblCourier"
    Me.SqlSelectCommand95.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand85
    '
    Me.SqlUpdateCommand85.CommandText = resources.GetString("SqlUpdateCommand85.CommandText")
    Me.SqlUpdateCommand85.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand85.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 100, "Name"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode), New System.Data.SqlClient.SqlParameter("@ChargeOffset", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ChargeOffset", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, colCourierCode)})
    '
    'sdaCourierWeight
    '
    Me.sdaCourierWeight.DeleteCommand = Me.SqlDeleteCommand87
    Me.sdaCourierWeight.InsertCommand = Me.SqlInsertCommand87
    Me.sdaCourierWeight.SelectCommand = Me.SqlSelectCommand97
    Me.sdaCourierWeight.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCourierWeight, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCourierCode, colCourierCode), New System.Data.Common.DataColumnMapping("Weight", "Weight"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
    Me.sdaCourierWeight.UpdateCommand = Me.SqlUpdateCommand87
    '
    'SqlDeleteCommand87
    '
    Me.SqlDeleteCommand87.CommandText = "DELETE FROM tblCourierWeight WHERE (CourierCode = @Original_CourierCode) AND (We" & _
    "ight = @Original_Weight)"
    Me.SqlDeleteCommand87.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand87.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand87
    '
    Me.SqlInsertCommand87.CommandText = resources.GetString("SqlInsertCommand87.CommandText")
    Me.SqlInsertCommand87.Connection = Me.SqlConnection1
    Me.SqlInsertCommand87.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, colCourierCode), New System.Data.SqlClient.SqlParameter("@Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 50, "Description")})
    '
    'SqlSelectCommand97
    '
    Me.SqlSelectCommand97.CommandText = "SELECT CourierCode, Weight, Description FROM tblCourierWeight"
    Me.SqlSelectCommand97.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand87
    '
    Me.SqlUpdateCommand87.CommandText = resources.GetString("SqlUpdateCommand87.CommandText")
    Me.SqlUpdateCommand87.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand87.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, colCourierCode), New System.Data.SqlClient.SqlParameter("@Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaCourierZone
    '
    Me.sdaCourierZone.DeleteCommand = Me.SqlDeleteCommand88
    Me.sdaCourierZone.InsertCommand = Me.SqlInsertCommand88
    Me.sdaCourierZone.SelectCommand = Me.SqlSelectCommand98
    Me.sdaCourierZone.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCourierZone, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCourierCode, colCourierCode), New System.Data.Common.DataColumnMapping("ZoneCode", "ZoneCode"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
    Me.sdaCourierZone.UpdateCommand = Me.SqlUpdateCommand88
    '
    'SqlDeleteCommand88
    '
    Me.SqlDeleteCommand88.CommandText = "DELETE FROM tblCourierZone WHERE (CourierCode = @Original_CourierCode) AND (Zone" & _
    "Code = @Original_ZoneCode)"
    Me.SqlDeleteCommand88.Connection = Me.SqlConnection1
    Me.SqlDeleteCommand88.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ZoneCode", System.Data.SqlDbType.VarChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZoneCode", System.Data.DataRowVersion.Original, Nothing)})
    '
    'SqlInsertCommand88
    '
    Me.SqlInsertCommand88.CommandText = "INSERT INTO tblCourierZone(CourierCode, ZoneCode, Description) VALUES (@CourierC" & _
    "ode, @ZoneCode, @Description)"
    Me.SqlInsertCommand88.Connection = Me.SqlConnection1
    Me.SqlInsertCommand88.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, colCourierCode), New System.Data.SqlClient.SqlParameter("@ZoneCode", System.Data.SqlDbType.VarChar, 1, "ZoneCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 100, "Description")})
    '
    'SqlSelectCommand98
    '
    Me.SqlSelectCommand98.CommandText = "SELECT CourierCode, ZoneCode, Description FROM tblCourierZone"
    Me.SqlSelectCommand98.Connection = Me.SqlConnection1
    '
    'SqlUpdateCommand88
    '
    Me.SqlUpdateCommand88.CommandText = "UPDATE tblCourierZone SET CourierCode = @CourierCode, ZoneCode = @ZoneCode, Descr" & _
    "iption = @Description WHERE (CourierCode = @Original_CourierCode) AND (ZoneCode " & _
    "= @Original_ZoneCode)"
    Me.SqlUpdateCommand88.Connection = Me.SqlConnection1
    Me.SqlUpdateCommand88.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, colCourierCode), New System.Data.SqlClient.SqlParameter("@ZoneCode", System.Data.SqlDbType.VarChar, 1, "ZoneCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ZoneCode", System.Data.SqlDbType.VarChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZoneCode", System.Data.DataRowVersion.Original, Nothing)})
    '
    'sdaCourierPrice
    '
    Me.sdaCourierPrice.DeleteCommand = Me.SqlDeleteCommand86
    Me.sdaCourierPrice.InsertCommand = Me.SqlInsertCommand86
    Me.sdaCourierPrice.SelectCommand = Me.SqlSelectCommand96
    Me.sdaCourierPrice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCourierPrice, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCourierCode, colCourierCode), New System.Data.Common.DataColumnMapping("ZoneCode", "ZoneCode"), New System.Data.Common.DataColumnMapping("Weight", "Weight"), New System.Data.Common.DataColumnMapping("StreetPrice", "StreetPrice")})})
    Me.sdaCourierPrice.UpdateCommand = Me.SqlUpdateCommand86
    '
    'SqlDeleteCommand86
    '
    Me.SqlDeleteCommand86.CommandText = "DELETE FROM tblCourierPrice WHERE (CourierCode = @Original_CourierCode) AND (Wei" & _
    "ght = @Original_Weight) AND (ZoneCode = @Original_ZoneCode)"
    Me.SqlDeleteCommand86.Connection = Me.SqlConnection1

    End Sub
End Class
