Option Strict Off
Option Explicit On

Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports ElmeZo.Exceptions
Imports Microsoft.Win32


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        '
        'sdaComments
        '
        Me.sdaComments.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblComments, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Closed", "Closed"), New System.Data.Common.DataColumnMapping("SnrComments", "SnrComments")})})
        Me.sdaComments.UpdateCommand = Me.SqlUpdateCommand106
        '
        'SqlDeleteCommand106
        '
        Me.SqlDeleteCommand106.CommandText = "DELETE FROM tblComments WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand106.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand106.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand106
        '
        Me.SqlInsertCommand106.CommandText = resources.GetString("SqlInsertCommand106.CommandText")
        Me.SqlInsertCommand106.Connection = Me.SqlConnection1
        Me.SqlInsertCommand106.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 255, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments")})
        '
        'SqlSelectCommand119
        '
        Me.SqlSelectCommand119.CommandText = "SELECT InvoiceNo, ClientID, PeriodCode, SiteID, Comments, Createby, DateCreated, " & _
        "LastUpdated, Updatedby, Closed, SnrComments FROM tblComments"
        Me.SqlSelectCommand119.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand106
        '
        Me.SqlUpdateCommand106.CommandText = resources.GetString("SqlUpdateCommand106.CommandText")
        Me.SqlUpdateCommand106.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand106.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 255, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCommentsVariation
        '
        Me.sdaCommentsVariation.DeleteCommand = Me.SqlDeleteCommand107
        Me.sdaCommentsVariation.InsertCommand = Me.SqlInsertCommand107
        Me.sdaCommentsVariation.SelectCommand = Me.SqlSelectCommand120
        Me.sdaCommentsVariation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCommentsVariation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colActivityID, colActivityID), New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("Closed", "Closed"), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("SnrComments", "SnrComments")})})
        Me.sdaCommentsVariation.UpdateCommand = Me.SqlUpdateCommand107
        '
        'SqlDeleteCommand107
        '
        Me.SqlDeleteCommand107.CommandText = "DELETE FROM tblCommentsVariation WHERE (ActivityID = @Original_ActivityID) AND (I" & _
        "nvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand107.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand107.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand107
        '
        Me.SqlInsertCommand107.CommandText = resources.GetString("SqlInsertCommand107.CommandText")
        Me.SqlInsertCommand107.Connection = Me.SqlConnection1
        Me.SqlInsertCommand107.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 255, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments")})
        '
        'SqlSelectCommand120
        '
        Me.SqlSelectCommand120.CommandText = "SELECT InvoiceNo, ActivityID, ClientID, PeriodCode, SiteID, Closed, Comments, Cre" & _
        "ateby, DateCreated, LastUpdated, Updatedby, SnrComments FROM tblCommentsVariatio" & _
        "n"
        Me.SqlSelectCommand120.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand107
        '
        Me.SqlUpdateCommand107.CommandText = resources.GetString("SqlUpdateCommand107.CommandText")
        Me.SqlUpdateCommand107.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand107.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 255, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSClient
        '
        Me.sdaCBSClient.DeleteCommand = Me.SqlDeleteCommand103
        Me.sdaCBSClient.InsertCommand = Me.SqlInsertCommand103
        Me.sdaCBSClient.SelectCommand = Me.SqlSelectCommand116
        Me.sdaCBSClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCBSClient, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colDepartmentCode, colDepartmentCode), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping(colContactNo, colContactNo), New System.Data.Common.DataColumnMapping(colCBSCode, colCBSCode), New System.Data.Common.DataColumnMapping("OrgName", "OrgName")})})
        Me.sdaCBSClient.UpdateCommand = Me.SqlUpdateCommand103
        '
        'SqlDeleteCommand103
        '
        Me.SqlDeleteCommand103.CommandText = "DELETE FROM tblCBSClient WHERE (CBSCode = @Original_CBSCode) AND (SiteID = @Origi" & _
        "nal_SiteID)"
        Me.SqlDeleteCommand103.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand103.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CBSCode", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCBSCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand103
        '
        Me.SqlInsertCommand103.CommandText = resources.GetString("SqlInsertCommand103.CommandText")
        Me.SqlInsertCommand103.Connection = Me.SqlConnection1
        Me.SqlInsertCommand103.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, colDepartmentCode), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 5, colCBSCode), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName")})
        '
        'SqlSelectCommand116
        '
        Me.SqlSelectCommand116.CommandText = "SELECT DepartmentCode, StartDate, SiteID, ContactNo, CBSCode, OrgName FROM tblCB" & _
        "SClient"
        Me.SqlSelectCommand116.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand103
        '
        Me.SqlUpdateCommand103.CommandText = resources.GetString("SqlUpdateCommand103.CommandText")
        Me.SqlUpdateCommand103.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand103.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, colDepartmentCode), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 5, colCBSCode), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName"), New System.Data.SqlClient.SqlParameter("@Original_CBSCode", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCBSCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSBillCode
        '
        Me.sdaCBSBillCode.DeleteCommand = Me.SqlDeleteCommand108
        Me.sdaCBSBillCode.InsertCommand = Me.SqlInsertCommand108
        Me.sdaCBSBillCode.SelectCommand = Me.SqlSelectCommand121
        Me.sdaCBSBillCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCBSBillCode, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CBSBillCode", "CBSBillCode"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaCBSBillCode.UpdateCommand = Me.SqlUpdateCommand108
        '
        'SqlDeleteCommand108
        '
        Me.SqlDeleteCommand108.CommandText = "DELETE FROM tblCBSBillCode WHERE (CBSBillCode = @Original_CBSBillCode)"
        Me.SqlDeleteCommand108.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand108.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CBSBillCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSBillCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand108
        '
        Me.SqlInsertCommand108.CommandText = "INSERT INTO tblCBSBillCode(CBSBillCode, Description) VALUES (@CBSBillCode, @Descr" & _
        "iption)"
        Me.SqlInsertCommand108.Connection = Me.SqlConnection1
        Me.SqlInsertCommand108.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description")})
        '
        'SqlSelectCommand121
        '
        Me.SqlSelectCommand121.CommandText = "SELECT CBSBillCode, Description FROM tblCBSBillCode"
        Me.SqlSelectCommand121.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand108
        '
        Me.SqlUpdateCommand108.CommandText = "UPDATE tblCBSBillCode SET CBSBillCode = @CBSBillCode, Description = @Description " & _
        "WHERE (CBSBillCode = @Original_CBSBillCode)"
        Me.SqlUpdateCommand108.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand108.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_CBSBillCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSBillCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSVariationData
        '
        Me.sdaCBSVariationData.DeleteCommand = Me.SqlDeleteCommand109
        Me.sdaCBSVariationData.InsertCommand = Me.SqlInsertCommand109
        Me.sdaCBSVariationData.SelectCommand = Me.SqlSelectCommand122
        Me.sdaCBSVariationData.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblCBSVariationData, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode), New System.Data.Common.DataColumnMapping("CBSBillCode", "CBSBillCode")})})
        Me.sdaCBSVariationData.UpdateCommand = Me.SqlUpdateCommand109
        '
        'SqlDeleteCommand109
        '
        Me.SqlDeleteCommand109.CommandText = "DELETE FROM tblCBSVariationData WHERE (ClientID = @Original_ClientID) AND (Period" & _
        "Code = @Original_PeriodCode)"
        Me.SqlDeleteCommand109.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand109.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand109
        '
        Me.SqlInsertCommand109.CommandText = "INSERT INTO tblCBSVariationData(ClientID, PeriodCode, CBSBillCode) VALUES (@Clie" & _
        "ntID, @PeriodCode, @CBSBillCode)"
        Me.SqlInsertCommand109.Connection = Me.SqlConnection1
        Me.SqlInsertCommand109.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode")})
        '
        'SqlSelectCommand122
        '
        Me.SqlSelectCommand122.CommandText = "SELECT ClientID, PeriodCode, CBSBillCode FROM tblCBSVariationData"
        Me.SqlSelectCommand122.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand109
        '
        Me.SqlUpdateCommand109.CommandText = "UPDATE tblCBSVariationData SET ClientID = @ClientID, PeriodCode = @PeriodCode, CB" & _
        "SBillCode = @CBSBillCode WHERE (ClientID = @Original_ClientID) AND (PeriodCode =" & _
        " @Original_PeriodCode)"
        Me.SqlUpdateCommand109.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand109.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode), New System.Data.SqlClient.SqlParameter("@CBSBillCode", System.Data.SqlDbType.Int, 4, "CBSBillCode"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaReportCollection
        '
        Me.sdaReportCollection.DeleteCommand = Me.SqlDeleteCommand111
        Me.sdaReportCollection.InsertCommand = Me.SqlInsertCommand111
        Me.sdaReportCollection.SelectCommand = Me.SqlSelectCommand124
        Me.sdaReportCollection.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblReportCollection, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCollectionID, colCollectionID), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaReportCollection.UpdateCommand = Me.SqlUpdateCommand111
        '
        'SqlDeleteCommand111
        '
        Me.SqlDeleteCommand111.CommandText = "DELETE FROM tblReportCollection WHERE (CollectionID = @Original_CollectionID)"
        Me.SqlDeleteCommand111.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand111.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CollectionID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCollectionID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand111
        '
        Me.SqlInsertCommand111.CommandText = "INSERT INTO tblReportCollection(Description) VALUES (@Description); SELECT Collec" & _
        "tionID, Description FROM tblReportCollection WHERE (CollectionID = @@IDENTITY)"
        Me.SqlInsertCommand111.Connection = Me.SqlConnection1
        Me.SqlInsertCommand111.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description")})
        '
        'SqlSelectCommand124
        '
        Me.SqlSelectCommand124.CommandText = "SELECT CollectionID, Description FROM tblReportCollection"
        Me.SqlSelectCommand124.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand111
        '
        Me.SqlUpdateCommand111.CommandText = "UPDATE tblReportCollection SET Description = @Description WHERE (CollectionID = @" & _
        "Original_CollectionID); SELECT CollectionID, Description FROM tblReportCollecti" & _
        "on WHERE (CollectionID = @CollectionID)"
        Me.SqlUpdateCommand111.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand111.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_CollectionID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCollectionID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@CollectionID", System.Data.SqlDbType.Int, 4, colCollectionID)})
        '
        'sdaReportSecurityMatrix
        '
        Me.sdaReportSecurityMatrix.DeleteCommand = Me.SqlDeleteCommand112
        Me.sdaReportSecurityMatrix.InsertCommand = Me.SqlInsertCommand112
        Me.sdaReportSecurityMatrix.SelectCommand = Me.SqlSelectCommand125
        Me.sdaReportSecurityMatrix.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblReportSecurityMatrix, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colCollectionID, colCollectionID), New System.Data.Common.DataColumnMapping(colGroupID, colGroupID)})})
        Me.sdaReportSecurityMatrix.UpdateCommand = Me.SqlUpdateCommand112
        '
        'SqlDeleteCommand112
        '
        Me.SqlDeleteCommand112.CommandText = "DELETE FROM tblReportSecurityMatrix WHERE (CollectionID = @Original_CollectionID" & _
        ") AND (GroupID = @Original_GroupID)"
        Me.SqlDeleteCommand112.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand112.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CollectionID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCollectionID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand112
        '
        Me.SqlInsertCommand112.CommandText = resources.GetString("SqlInsertCommand112.CommandText")
        Me.SqlInsertCommand112.Connection = Me.SqlConnection1
        Me.SqlInsertCommand112.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CollectionID", System.Data.SqlDbType.Int, 4, colCollectionID), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID)})
        '
        'SqlSelectCommand125
        '
        Me.SqlSelectCommand125.CommandText = "SELECT CollectionID, GroupID FROM tblReportSecurityMatrix"
        Me.SqlSelectCommand125.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand112
        '
        Me.SqlUpdateCommand112.CommandText = resources.GetString("SqlUpdateCommand112.CommandText")
        Me.SqlUpdateCommand112.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand112.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CollectionID", System.Data.SqlDbType.Int, 4, colCollectionID), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID), New System.Data.SqlClient.SqlParameter("@Original_CollectionID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCollectionID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClosedDepositJournal
        '
        Me.sdaClosedDepositJournal.DeleteCommand = Me.SqlDeleteCommand110
        Me.sdaClosedDepositJournal.InsertCommand = Me.SqlInsertCommand110
        Me.sdaClosedDepositJournal.SelectCommand = Me.SqlSelectCommand123
        Me.sdaClosedDepositJournal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblClosedDepositJournal", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colJournalNo, colJournalNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime")})})
        Me.sdaClosedDepositJournal.UpdateCommand = Me.SqlUpdateCommand110
        '
        'SqlDeleteCommand110
        '
        Me.SqlDeleteCommand110.CommandText = "DELETE FROM tblClosedDepositJournal WHERE (DepositNo = @Original_DepositNo) AND " & _
        "(JournalNo = @Original_JournalNo)"
        Me.SqlDeleteCommand110.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand110.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand110
        '
        Me.SqlInsertCommand110.CommandText = resources.GetString("SqlInsertCommand110.CommandText")
        Me.SqlInsertCommand110.Connection = Me.SqlConnection1
        Me.SqlInsertCommand110.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime")})
        '
        'SqlSelectCommand123
        '
        Me.SqlSelectCommand123.CommandText = "SELECT JournalNo, AllocatedAmt, InvoiceNo, DepositNo, Closedby, ClosedTime FROM " & _
        "tblClosedDepositJournal"
        Me.SqlSelectCommand123.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand110
        '
        Me.SqlUpdateCommand110.CommandText = resources.GetString("SqlUpdateCommand110.CommandText")
        Me.SqlUpdateCommand110.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand110.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDepositJournal
        '
        Me.sdaDepositJournal.DeleteCommand = Me.SqlDeleteCommand113
        Me.sdaDepositJournal.InsertCommand = Me.SqlInsertCommand113
        Me.sdaDepositJournal.SelectCommand = Me.SqlSelectCommand126
        Me.sdaDepositJournal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblDepositJournal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colJournalNo, colJournalNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(colInvoiceNo, colInvoiceNo), New System.Data.Common.DataColumnMapping(colDepositNo, colDepositNo)})})
        Me.sdaDepositJournal.UpdateCommand = Me.SqlUpdateCommand113
        '
        'SqlDeleteCommand113
        '
        Me.SqlDeleteCommand113.CommandText = "DELETE FROM tblDepositJournal WHERE (DepositNo = @Original_DepositNo) AND (Journ" & _
        "alNo = @Original_JournalNo)"
        Me.SqlDeleteCommand113.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand113.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand113
        '
        Me.SqlInsertCommand113.CommandText = resources.GetString("SqlInsertCommand113.CommandText")
        Me.SqlInsertCommand113.Connection = Me.SqlConnection1
        Me.SqlInsertCommand113.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo)})
        '
        'SqlSelectCommand126
        '
        Me.SqlSelectCommand126.CommandText = "SELECT JournalNo, AllocatedAmt, InvoiceNo, DepositNo FROM tblDepositJournal"
        Me.SqlSelectCommand126.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand113
        '
        Me.SqlUpdateCommand113.CommandText = resources.GetString("SqlUpdateCommand113.CommandText")
        Me.SqlUpdateCommand113.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand113.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, colInvoiceNo), New System.Data.SqlClient.SqlParameter("@DepositNo", System.Data.SqlDbType.Int, 4, colDepositNo), New System.Data.SqlClient.SqlParameter("@Original_DepositNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colDepositNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaResourceType
        '
        Me.sdaResourceType.DeleteCommand = Me.SqlDeleteCommand114
        Me.sdaResourceType.InsertCommand = Me.SqlInsertCommand114
        Me.sdaResourceType.SelectCommand = Me.SqlSelectCommand127
        Me.sdaResourceType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblResourceType, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colResourceTypeID, colResourceTypeID), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SecretaryService", "SecretaryService")})})
        Me.sdaResourceType.UpdateCommand = Me.SqlUpdateCommand114
        '
        'SqlDeleteCommand114
        '
        Me.SqlDeleteCommand114.CommandText = "DELETE FROM tblResourceType WHERE (ResourceTypeID = @Original_ResourceTypeID)"
        Me.SqlDeleteCommand114.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand114.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ResourceTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceTypeID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand114
        '
        Me.SqlInsertCommand114.CommandText = "INSERT INTO tblResourceType(ResourceTypeID, Description, SecretaryService) VALUE" & _
        "S (@ResourceTypeID, @Description, @SecretaryService)"
        Me.SqlInsertCommand114.Connection = Me.SqlConnection1
        Me.SqlInsertCommand114.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ResourceTypeID", System.Data.SqlDbType.Int, 4, colResourceTypeID), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@SecretaryService", System.Data.SqlDbType.Bit, 1, "SecretaryService")})
        '
        'SqlSelectCommand127
        '
        Me.SqlSelectCommand127.CommandText = "SELECT ResourceTypeID, Description, SecretaryService FROM tblResourceType"
        Me.SqlSelectCommand127.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand114
        '
        Me.SqlUpdateCommand114.CommandText = "UPDATE tblResourceType SET ResourceTypeID = @ResourceTypeID, Description = @Desc" & _
        "ription, SecretaryService = @SecretaryService WHERE (ResourceTypeID = @Original_" & _
        "ResourceTypeID)"
        Me.SqlUpdateCommand114.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand114.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ResourceTypeID", System.Data.SqlDbType.Int, 4, colResourceTypeID), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@SecretaryService", System.Data.SqlDbType.Bit, 1, "SecretaryService"), New System.Data.SqlClient.SqlParameter("@Original_ResourceTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceTypeID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBookingWeeklyRule
        '
        Me.sdaBookingWeeklyRule.DeleteCommand = Me.SqlDeleteCommand116
        Me.sdaBookingWeeklyRule.InsertCommand = Me.SqlInsertCommand116
        Me.sdaBookingWeeklyRule.SelectCommand = Me.SqlSelectCommand129
        Me.sdaBookingWeeklyRule.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblBookingWeeklyRule, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("DayOfWeek", "DayOfWeek"), New System.Data.Common.DataColumnMapping("OpenHour", "OpenHour"), New System.Data.Common.DataColumnMapping("OpenMinute", "OpenMinute"), New System.Data.Common.DataColumnMapping("AfterHour", "AfterHour"), New System.Data.Common.DataColumnMapping("AfterMinute", "AfterMinute"), New System.Data.Common.DataColumnMapping("CloseHour", "CloseHour"), New System.Data.Common.DataColumnMapping("CloseMinute", "CloseMinute"), New System.Data.Common.DataColumnMapping("CloseAllDay", "CloseAllDay")})})
        Me.sdaBookingWeeklyRule.UpdateCommand = Me.SqlUpdateCommand116
        '
        'SqlDeleteCommand116
        '
        Me.SqlDeleteCommand116.CommandText = "DELETE FROM tblBookingWeeklyRule WHERE (DayOfWeek = @Original_DayOfWeek) AND (Si" & _
        "teID = @Original_SiteID)"
        Me.SqlDeleteCommand116.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand116.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DayOfWeek", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayOfWeek", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand116
        '
        Me.SqlInsertCommand116.CommandText = resources.GetString("SqlInsertCommand116.CommandText")
        Me.SqlInsertCommand116.Connection = Me.SqlConnection1
        Me.SqlInsertCommand116.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@DayOfWeek", System.Data.SqlDbType.SmallInt, 2, "DayOfWeek"), New System.Data.SqlClient.SqlParameter("@OpenHour", System.Data.SqlDbType.SmallInt, 2, "OpenHour"), New System.Data.SqlClient.SqlParameter("@OpenMinute", System.Data.SqlDbType.SmallInt, 2, "OpenMinute"), New System.Data.SqlClient.SqlParameter("@AfterHour", System.Data.SqlDbType.SmallInt, 2, "AfterHour"), New System.Data.SqlClient.SqlParameter("@AfterMinute", System.Data.SqlDbType.SmallInt, 2, "AfterMinute"), New System.Data.SqlClient.SqlParameter("@CloseHour", System.Data.SqlDbType.SmallInt, 2, "CloseHour"), New System.Data.SqlClient.SqlParameter("@CloseMinute", System.Data.SqlDbType.SmallInt, 2, "CloseMinute"), New System.Data.SqlClient.SqlParameter("@CloseAllDay", System.Data.SqlDbType.Bit, 1, "CloseAllDay")})
        '
        'SqlSelectCommand129
        '
        Me.SqlSelectCommand129.CommandText = "SELECT SiteID, DayOfWeek, OpenHour, OpenMinute, AfterHour, AfterMinute, CloseHour" & _
        ", CloseMinute, CloseAllDay FROM tblBookingWeeklyRule"
        Me.SqlSelectCommand129.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand116
        '
        Me.SqlUpdateCommand116.CommandText = resources.GetString("SqlUpdateCommand116.CommandText")
        Me.SqlUpdateCommand116.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand116.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@DayOfWeek", System.Data.SqlDbType.SmallInt, 2, "DayOfWeek"), New System.Data.SqlClient.SqlParameter("@OpenHour", System.Data.SqlDbType.SmallInt, 2, "OpenHour"), New System.Data.SqlClient.SqlParameter("@OpenMinute", System.Data.SqlDbType.SmallInt, 2, "OpenMinute"), New System.Data.SqlClient.SqlParameter("@AfterHour", System.Data.SqlDbType.SmallInt, 2, "AfterHour"), New System.Data.SqlClient.SqlParameter("@AfterMinute", System.Data.SqlDbType.SmallInt, 2, "AfterMinute"), New System.Data.SqlClient.SqlParameter("@CloseHour", System.Data.SqlDbType.SmallInt, 2, "CloseHour"), New System.Data.SqlClient.SqlParameter("@CloseMinute", System.Data.SqlDbType.SmallInt, 2, "CloseMinute"), New System.Data.SqlClient.SqlParameter("@CloseAllDay", System.Data.SqlDbType.Bit, 1, "CloseAllDay"), New System.Data.SqlClient.SqlParameter("@Original_DayOfWeek", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayOfWeek", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBookingHolidayRule
        '
        Me.sdaBookingHolidayRule.DeleteCommand = Me.SqlDeleteCommand115
        Me.sdaBookingHolidayRule.InsertCommand = Me.SqlInsertCommand115
        Me.sdaBookingHolidayRule.SelectCommand = Me.SqlSelectCommand128
        Me.sdaBookingHolidayRule.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblBookingHolidayRule, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("CloseYear", "CloseYear"), New System.Data.Common.DataColumnMapping("CloseMonth", "CloseMonth"), New System.Data.Common.DataColumnMapping("CloseDay", "CloseDay"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("OpenHour", "OpenHour"), New System.Data.Common.DataColumnMapping("OpenMinute", "OpenMinute"), New System.Data.Common.DataColumnMapping("CloseHour", "CloseHour"), New System.Data.Common.DataColumnMapping("CloseMinute", "CloseMinute"), New System.Data.Common.DataColumnMapping("CloseAllDay", "CloseAllDay")})})
        Me.sdaBookingHolidayRule.UpdateCommand = Me.SqlUpdateCommand115
        '
        'SqlDeleteCommand115
        '
        Me.SqlDeleteCommand115.CommandText = "DELETE FROM tblBookingHolidayRule WHERE (CloseDay = @Original_CloseDay) AND (Clos" & _
        "eMonth = @Original_CloseMonth) AND (CloseYear = @Original_CloseYear) AND (SiteID" & _
        " = @Original_SiteID)"
        Me.SqlDeleteCommand115.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand115.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CloseDay", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseDay", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CloseMonth", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseMonth", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CloseYear", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseYear", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand115
        '
        Me.SqlInsertCommand115.CommandText = resources.GetString("SqlInsertCommand115.CommandText")
        Me.SqlInsertCommand115.Connection = Me.SqlConnection1
        Me.SqlInsertCommand115.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@CloseYear", System.Data.SqlDbType.SmallInt, 2, "CloseYear"), New System.Data.SqlClient.SqlParameter("@CloseMonth", System.Data.SqlDbType.SmallInt, 2, "CloseMonth"), New System.Data.SqlClient.SqlParameter("@CloseDay", System.Data.SqlDbType.SmallInt, 2, "CloseDay"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 50, "Note"), New System.Data.SqlClient.SqlParameter("@OpenHour", System.Data.SqlDbType.SmallInt, 2, "OpenHour"), New System.Data.SqlClient.SqlParameter("@OpenMinute", System.Data.SqlDbType.SmallInt, 2, "OpenMinute"), New System.Data.SqlClient.SqlParameter("@CloseHour", System.Data.SqlDbType.SmallInt, 2, "CloseHour"), New System.Data.SqlClient.SqlParameter("@CloseMinute", System.Data.SqlDbType.SmallInt, 2, "CloseMinute"), New System.Data.SqlClient.SqlParameter("@CloseAllDay", System.Data.SqlDbType.Bit, 1, "CloseAllDay")})
        '
        'SqlSelectCommand128
        '
        Me.SqlSelectCommand128.CommandText = "SELECT SiteID, CloseYear, CloseMonth, CloseDay, Note, OpenHour, OpenMinute, Clos" & _
        "eHour, CloseMinute, CloseAllDay FROM tblBookingHolidayRule"
        Me.SqlSelectCommand128.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand115
        '
        Me.SqlUpdateCommand115.CommandText = resources.GetString("SqlUpdateCommand115.CommandText")
        Me.SqlUpdateCommand115.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand115.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@CloseYear", System.Data.SqlDbType.SmallInt, 2, "CloseYear"), New System.Data.SqlClient.SqlParameter("@CloseMonth", System.Data.SqlDbType.SmallInt, 2, "CloseMonth"), New System.Data.SqlClient.SqlParameter("@CloseDay", System.Data.SqlDbType.SmallInt, 2, "CloseDay"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 50, "Note"), New System.Data.SqlClient.SqlParameter("@OpenHour", System.Data.SqlDbType.SmallInt, 2, "OpenHour"), New System.Data.SqlClient.SqlParameter("@OpenMinute", System.Data.SqlDbType.SmallInt, 2, "OpenMinute"), New System.Data.SqlClient.SqlParameter("@CloseHour", System.Data.SqlDbType.SmallInt, 2, "CloseHour"), New System.Data.SqlClient.SqlParameter("@CloseMinute", System.Data.SqlDbType.SmallInt, 2, "CloseMinute"), New System.Data.SqlClient.SqlParameter("@CloseAllDay", System.Data.SqlDbType.Bit, 1, "CloseAllDay"), New System.Data.SqlClient.SqlParameter("@Original_CloseDay", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseDay", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CloseMonth", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseMonth", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CloseYear", System.Data.SqlDbType.SmallInt, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CloseYear", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaPINCode
        '
        Me.sdaPINCode.DeleteCommand = Me.SqlDeleteCommand117
        Me.sdaPINCode.InsertCommand = Me.SqlInsertCommand117
        Me.sdaPINCode.SelectCommand = Me.SqlSelectCommand130
        Me.sdaPINCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblPINCode, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colClientID, colClientID), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("PINCode", "PINCode"), New System.Data.Common.DataColumnMapping(colContactNo, colContactNo), New System.Data.Common.DataColumnMapping("SharedByOther", "SharedByOther"), New System.Data.Common.DataColumnMapping("FAXCode", "FAXCode")})})
        Me.sdaPINCode.UpdateCommand = Me.SqlUpdateCommand117
        '
        'SqlDeleteCommand117
        '
        Me.SqlDeleteCommand117.CommandText = "DELETE FROM tblPINCode WHERE (ClientID = @Original_ClientID) AND (ContactNo = @Or" & _
        "iginal_ContactNo) AND (SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand117.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand117.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colContactNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand117
        '
        Me.SqlInsertCommand117.CommandText = "INSERT INTO tblPINCode(ClientID, SiteID, PINCode, ContactNo, SharedByOther, FAXCo" & _
        "de) VALUES (@ClientID, @SiteID, @PINCode, @ContactNo, @SharedByOther, @FAXCode)"
        Me.SqlInsertCommand117.Connection = Me.SqlConnection1
        Me.SqlInsertCommand117.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@PINCode", System.Data.SqlDbType.VarChar, 10, "PINCode"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo), New System.Data.SqlClient.SqlParameter("@SharedByOther", System.Data.SqlDbType.Bit, 1, "SharedByOther"), New System.Data.SqlClient.SqlParameter("@FAXCode", System.Data.SqlDbType.VarChar, 10, "FAXCode")})
        '
        'SqlSelectCommand130
        '
        Me.SqlSelectCommand130.CommandText = "SELECT ClientID, SiteID, PINCode, ContactNo, SharedByOther, FAXCode FROM tblPINC" & _
        "ode"
        Me.SqlSelectCommand130.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand117
        '
        Me.SqlUpdateCommand117.CommandText = resources.GetString("SqlUpdateCommand117.CommandText")
        Me.SqlUpdateCommand117.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand117.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@PINCode", System.Data.SqlDbType.VarChar, 10, "PINCode"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo), New System.Data.SqlClient.SqlParameter("@SharedByOther", System.Data.SqlDbType.Bit, 1, "SharedByOther"), New System.Data.SqlClient.SqlParameter("@FAXCode", System.Data.SqlDbType.VarChar, 10, "FAXCode"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colContactNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaResource
        '
        Me.sdaResource.DeleteCommand = Me.SqlDeleteCommand118
        Me.sdaResource.InsertCommand = Me.SqlInsertCommand118
        Me.sdaResource.SelectCommand = Me.SqlSelectCommand131
        Me.sdaResource.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", tblResource, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(colResourceID, colResourceID), New System.Data.Common.DataColumnMapping("ResourceName", "ResourceName"), New System.Data.Common.DataColumnMapping("Complimentable", "Complimentable"), New System.Data.Common.DataColumnMapping(colResourceTypeID, colResourceTypeID), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping(colSiteID, colSiteID), New System.Data.Common.DataColumnMapping("ItemIDUnit", "ItemIDUnit"), New System.Data.Common.DataColumnMapping("ItemIDFlatRate", "ItemIDFlatRate"), New System.Data.Common.DataColumnMapping("ItemIDWeekEnd", "ItemIDWeekEnd"), New System.Data.Common.DataColumnMapping(colUsername, colUsername), New System.Data.Common.DataColumnMapping(colGroupID, colGroupID), New System.Data.Common.DataColumnMapping("ItemIDComp", "ItemIDComp"), New System.Data.Common.DataColumnMapping("ItemIDAfterHour", "ItemIDAfterHour"), New System.Data.Common.DataColumnMapping("ItemIDAfterMin", "ItemIDAfterMin")})})
        Me.sdaResource.UpdateCommand = Me.SqlUpdateCommand118
        '
        'SqlDeleteCommand118
        '
        Me.SqlDeleteCommand118.CommandText = "DELETE FROM tblResource WHERE (ResourceID = @Original_ResourceID)"
        Me.SqlDeleteCommand118.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand118.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ResourceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand118
        '
        Me.SqlInsertCommand118.CommandText = resources.GetString("SqlInsertCommand118.CommandText")
        Me.SqlInsertCommand118.Connection = Me.SqlConnection1
        Me.SqlInsertCommand118.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ResourceName", System.Data.SqlDbType.VarChar, 100, "ResourceName"), New System.Data.SqlClient.SqlParameter("@Complimentable", System.Data.SqlDbType.Bit, 1, "Complimentable"), New System.Data.SqlClient.SqlParameter("@ResourceTypeID", System.Data.SqlDbType.Int, 4, colResourceTypeID), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemIDUnit", System.Data.SqlDbType.VarChar, 10, "ItemIDUnit"), New System.Data.SqlClient.SqlParameter("@ItemIDFlatRate", System.Data.SqlDbType.VarChar, 10, "ItemIDFlatRate"), New System.Data.SqlClient.SqlParameter("@ItemIDWeekEnd", System.Data.SqlDbType.VarChar, 10, "ItemIDWeekEnd"), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID), New System.Data.SqlClient.SqlParameter("@ItemIDComp", System.Data.SqlDbType.VarChar, 10, "ItemIDComp"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterHour", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterHour"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterMin", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterMin")})
        '
        'SqlSelectCommand131
        '
        Me.SqlSelectCommand131.CommandText = resources.GetString("SqlSelectCommand131.CommandText")
        Me.SqlSelectCommand131.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand118
        '
        Me.SqlUpdateCommand118.CommandText = resources.GetString("SqlUpdateCommand118.CommandText")
        Me.SqlUpdateCommand118.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand118.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ResourceName", System.Data.SqlDbType.VarChar, 100, "ResourceName"), New System.Data.SqlClient.SqlParameter("@Complimentable", System.Data.SqlDbType.Bit, 1, "Complimentable"), New System.Data.SqlClient.SqlParameter("@ResourceTypeID", System.Data.SqlDbType.Int, 4, colResourceTypeID), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID), New System.Data.SqlClient.SqlParameter("@ItemIDUnit", System.Data.SqlDbType.VarChar, 10, "ItemIDUnit"), New System.Data.SqlClient.SqlParameter("@ItemIDFlatRate", System.Data.SqlDbType.VarChar, 10, "ItemIDFlatRate"), New System.Data.SqlClient.SqlParameter("@ItemIDWeekEnd", System.Data.SqlDbType.VarChar, 10, "ItemIDWeekEnd"), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID), New System.Data.SqlClient.SqlParameter("@ItemIDComp", System.Data.SqlDbType.VarChar, 10, "ItemIDComp"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterHour", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterHour"), New System.Data.SqlClient.SqlParameter("@ItemIDAfterMin", System.Data.SqlDbType.VarChar, 10, "ItemIDAfterMin"), New System.Data.SqlClient.SqlParameter("@Original_ResourceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colResourceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, colResourceID)})
        '
        'sdaBookingItemMaster
        '
        Me.sdaBookingItemMaster.DeleteCommand = Me.SqlDeleteCommand119
        Me.sdaBookingItemMaster.InsertCommand = Me.SqlInsertCommand119
        Me.sdaBookingItemMaster.SelectCommand = Me.SqlSelectCommand132
    End Sub

#End Region

End Class
