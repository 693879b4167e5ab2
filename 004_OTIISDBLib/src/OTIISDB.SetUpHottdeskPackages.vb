Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.EventArgs
Imports System.Text
Imports ElmeZo.OTIISException

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        '
        'SqlInsertCommand132
        '
        Me.SqlInsertCommand132.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, OTIISDB.colUsername), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, OTIISDB.colResourceID), New System.Data.SqlClient.SqlParameter("@BookingDate", System.Data.SqlDbType.VarChar, 8, "BookingDate"), New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.VarChar, 4, "StartTime"), New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.VarChar, 4, "EndTime"), New System.Data.SqlClient.SqlParameter("@TotalUnit", System.Data.SqlDbType.Int, 4, "TotalUnit"), New System.Data.SqlClient.SqlParameter("@AfterHourUnit", System.Data.SqlDbType.Int, 4, "AfterHourUnit"), New System.Data.SqlClient.SqlParameter("@NormalHourUnit", System.Data.SqlDbType.Int, 4, "NormalHourUnit"), New System.Data.SqlClient.SqlParameter("@ComplimentUnit", System.Data.SqlDbType.Int, 4, "ComplimentUnit"), New System.Data.SqlClient.SqlParameter("@WeekEnd", System.Data.SqlDbType.Bit, 1, "WeekEnd"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, OTIISDB.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@CancelDurationMin", System.Data.SqlDbType.Int, 4, "CancelDurationMin"), New System.Data.SqlClient.SqlParameter("@Canceledby", System.Data.SqlDbType.VarChar, 50, "Canceledby"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@AfterHourPrice", System.Data.SqlDbType.Money, 8, "AfterHourPrice"), New System.Data.SqlClient.SqlParameter("@FlatRatePrice", System.Data.SqlDbType.Money, 8, "FlatRatePrice"), New System.Data.SqlClient.SqlParameter("@WeekEndPrice", System.Data.SqlDbType.Money, 8, "WeekEndPrice"), New System.Data.SqlClient.SqlParameter("@UnitItemID", System.Data.SqlDbType.VarChar, 10, "UnitItemID"), New System.Data.SqlClient.SqlParameter("@AfterHourItemID", System.Data.SqlDbType.VarChar, 10, "AfterHourItemID"), New System.Data.SqlClient.SqlParameter("@FlatRateItemID", System.Data.SqlDbType.VarChar, 10, "FlatRateItemID"), New System.Data.SqlClient.SqlParameter("@WeekEndItemID", System.Data.SqlDbType.VarChar, 10, "WeekEndItemID"), New System.Data.SqlClient.SqlParameter("@CompItemID", System.Data.SqlDbType.VarChar, 50, "CompItemID"), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@AfterMinPrice", System.Data.SqlDbType.Money, 8, "AfterMinPrice"), New System.Data.SqlClient.SqlParameter("@AfterMinItemID", System.Data.SqlDbType.VarChar, 10, "AfterMinItemID")})
        '
        'SqlSelectCommand144
        '
        Me.SqlSelectCommand144.CommandText = resources.GetString("SqlSelectCommand144.CommandText")
        Me.SqlSelectCommand144.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand132
        '
        Me.SqlUpdateCommand132.CommandText = resources.GetString("SqlUpdateCommand132.CommandText")
        Me.SqlUpdateCommand132.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand132.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, OTIISDB.colUsername), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, OTIISDB.colResourceID), New System.Data.SqlClient.SqlParameter("@BookingDate", System.Data.SqlDbType.VarChar, 8, "BookingDate"), New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.VarChar, 4, "StartTime"), New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.VarChar, 4, "EndTime"), New System.Data.SqlClient.SqlParameter("@TotalUnit", System.Data.SqlDbType.Int, 4, "TotalUnit"), New System.Data.SqlClient.SqlParameter("@AfterHourUnit", System.Data.SqlDbType.Int, 4, "AfterHourUnit"), New System.Data.SqlClient.SqlParameter("@NormalHourUnit", System.Data.SqlDbType.Int, 4, "NormalHourUnit"), New System.Data.SqlClient.SqlParameter("@ComplimentUnit", System.Data.SqlDbType.Int, 4, "ComplimentUnit"), New System.Data.SqlClient.SqlParameter("@WeekEnd", System.Data.SqlDbType.Bit, 1, "WeekEnd"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, OTIISDB.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@CancelDurationMin", System.Data.SqlDbType.Int, 4, "CancelDurationMin"), New System.Data.SqlClient.SqlParameter("@Canceledby", System.Data.SqlDbType.VarChar, 50, "Canceledby"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@AfterHourPrice", System.Data.SqlDbType.Money, 8, "AfterHourPrice"), New System.Data.SqlClient.SqlParameter("@FlatRatePrice", System.Data.SqlDbType.Money, 8, "FlatRatePrice"), New System.Data.SqlClient.SqlParameter("@WeekEndPrice", System.Data.SqlDbType.Money, 8, "WeekEndPrice"), New System.Data.SqlClient.SqlParameter("@UnitItemID", System.Data.SqlDbType.VarChar, 10, "UnitItemID"), New System.Data.SqlClient.SqlParameter("@AfterHourItemID", System.Data.SqlDbType.VarChar, 10, "AfterHourItemID"), New System.Data.SqlClient.SqlParameter("@FlatRateItemID", System.Data.SqlDbType.VarChar, 10, "FlatRateItemID"), New System.Data.SqlClient.SqlParameter("@WeekEndItemID", System.Data.SqlDbType.VarChar, 10, "WeekEndItemID"), New System.Data.SqlClient.SqlParameter("@CompItemID", System.Data.SqlDbType.VarChar, 50, "CompItemID"), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@AfterMinPrice", System.Data.SqlDbType.Money, 8, "AfterMinPrice"), New System.Data.SqlClient.SqlParameter("@AfterMinItemID", System.Data.SqlDbType.VarChar, 10, "AfterMinItemID"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBookingItemSummary
        '
        Me.sdaBookingItemSummary.DeleteCommand = Me.SqlDeleteCommand133
        Me.sdaBookingItemSummary.InsertCommand = Me.SqlInsertCommand133
        Me.sdaBookingItemSummary.SelectCommand = Me.SqlSelectCommand145
        Me.sdaBookingItemSummary.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblBookingItemSummary, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping(OTIISDB.colUsername, OTIISDB.colUsername), New System.Data.Common.DataColumnMapping(OTIISDB.colResourceID, OTIISDB.colResourceID), New System.Data.Common.DataColumnMapping(OTIISDB.colBookingItemID, OTIISDB.colBookingItemID), New System.Data.Common.DataColumnMapping("BookingDate", "BookingDate"), New System.Data.Common.DataColumnMapping("StartTime", "StartTime"), New System.Data.Common.DataColumnMapping("EndTime", "EndTime"), New System.Data.Common.DataColumnMapping("TotalUnit", "TotalUnit"), New System.Data.Common.DataColumnMapping("AfterHourUnit", "AfterHourUnit"), New System.Data.Common.DataColumnMapping("NormalHourUnit", "NormalHourUnit"), New System.Data.Common.DataColumnMapping("ComplimentUnit", "ComplimentUnit"), New System.Data.Common.DataColumnMapping("WeekEnd", "WeekEnd"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(OTIISDB.colCreatedby, OTIISDB.colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("CancelDurationMin", "CancelDurationMin"), New System.Data.Common.DataColumnMapping("Canceledby", "Canceledby"), New System.Data.Common.DataColumnMapping("FlatRate", "FlatRate"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("AfterHourPrice", "AfterHourPrice"), New System.Data.Common.DataColumnMapping("FlatRatePrice", "FlatRatePrice"), New System.Data.Common.DataColumnMapping("WeekEndPrice", "WeekEndPrice"), New System.Data.Common.DataColumnMapping("UnitItemID", "UnitItemID"), New System.Data.Common.DataColumnMapping("AfterHourItemID", "AfterHourItemID"), New System.Data.Common.DataColumnMapping("FlatRateItemID", "FlatRateItemID"), New System.Data.Common.DataColumnMapping("WeekEndItemID", "WeekEndItemID"), New System.Data.Common.DataColumnMapping("CompItemID", "CompItemID"), New System.Data.Common.DataColumnMapping("Processed", "Processed")})})
        Me.sdaBookingItemSummary.UpdateCommand = Me.SqlUpdateCommand133
        '
        'SqlDeleteCommand133
        '
        Me.SqlDeleteCommand133.CommandText = "DELETE FROM tblBookingItemSummary WHERE (BookingItemID = @Original_BookingItemID" & _
            ") AND (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand133.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand133.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colBookingItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand133
        '
        Me.SqlInsertCommand133.CommandText = resources.GetString("SqlInsertCommand133.CommandText")
        Me.SqlInsertCommand133.Connection = Me.SqlConnection1
        Me.SqlInsertCommand133.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, OTIISDB.colUsername), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, OTIISDB.colResourceID), New System.Data.SqlClient.SqlParameter("@BookingItemID", System.Data.SqlDbType.Int, 4, OTIISDB.colBookingItemID), New System.Data.SqlClient.SqlParameter("@BookingDate", System.Data.SqlDbType.DateTime, 8, "BookingDate"), New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.DateTime, 8, "StartTime"), New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.DateTime, 8, "EndTime"), New System.Data.SqlClient.SqlParameter("@TotalUnit", System.Data.SqlDbType.Int, 4, "TotalUnit"), New System.Data.SqlClient.SqlParameter("@AfterHourUnit", System.Data.SqlDbType.Int, 4, "AfterHourUnit"), New System.Data.SqlClient.SqlParameter("@NormalHourUnit", System.Data.SqlDbType.Int, 4, "NormalHourUnit"), New System.Data.SqlClient.SqlParameter("@ComplimentUnit", System.Data.SqlDbType.Int, 4, "ComplimentUnit"), New System.Data.SqlClient.SqlParameter("@WeekEnd", System.Data.SqlDbType.Bit, 1, "WeekEnd"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, OTIISDB.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@CancelDurationMin", System.Data.SqlDbType.Int, 4, "CancelDurationMin"), New System.Data.SqlClient.SqlParameter("@Canceledby", System.Data.SqlDbType.VarChar, 50, "Canceledby"), New System.Data.SqlClient.SqlParameter("@FlatRate", System.Data.SqlDbType.Bit, 1, "FlatRate"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@AfterHourPrice", System.Data.SqlDbType.Money, 8, "AfterHourPrice"), New System.Data.SqlClient.SqlParameter("@FlatRatePrice", System.Data.SqlDbType.Money, 8, "FlatRatePrice"), New System.Data.SqlClient.SqlParameter("@WeekEndPrice", System.Data.SqlDbType.Money, 8, "WeekEndPrice"), New System.Data.SqlClient.SqlParameter("@UnitItemID", System.Data.SqlDbType.VarChar, 10, "UnitItemID"), New System.Data.SqlClient.SqlParameter("@AfterHourItemID", System.Data.SqlDbType.VarChar, 10, "AfterHourItemID"), New System.Data.SqlClient.SqlParameter("@FlatRateItemID", System.Data.SqlDbType.VarChar, 10, "FlatRateItemID"), New System.Data.SqlClient.SqlParameter("@WeekEndItemID", System.Data.SqlDbType.VarChar, 10, "WeekEndItemID"), New System.Data.SqlClient.SqlParameter("@CompItemID", System.Data.SqlDbType.VarChar, 10, "CompItemID"), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed")})
        '
        'SqlSelectCommand145
        '
        Me.SqlSelectCommand145.CommandText = resources.GetString("SqlSelectCommand145.CommandText")
        Me.SqlSelectCommand145.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand133
        '
        Me.SqlUpdateCommand133.CommandText = resources.GetString("SqlUpdateCommand133.CommandText")
        Me.SqlUpdateCommand133.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand133.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, OTIISDB.colUsername), New System.Data.SqlClient.SqlParameter("@ResourceID", System.Data.SqlDbType.Int, 4, OTIISDB.colResourceID), New System.Data.SqlClient.SqlParameter("@BookingItemID", System.Data.SqlDbType.Int, 4, OTIISDB.colBookingItemID), New System.Data.SqlClient.SqlParameter("@BookingDate", System.Data.SqlDbType.DateTime, 8, "BookingDate"), New System.Data.SqlClient.SqlParameter("@StartTime", System.Data.SqlDbType.DateTime, 8, "StartTime"), New System.Data.SqlClient.SqlParameter("@EndTime", System.Data.SqlDbType.DateTime, 8, "EndTime"), New System.Data.SqlClient.SqlParameter("@TotalUnit", System.Data.SqlDbType.Int, 4, "TotalUnit"), New System.Data.SqlClient.SqlParameter("@AfterHourUnit", System.Data.SqlDbType.Int, 4, "AfterHourUnit"), New System.Data.SqlClient.SqlParameter("@NormalHourUnit", System.Data.SqlDbType.Int, 4, "NormalHourUnit"), New System.Data.SqlClient.SqlParameter("@ComplimentUnit", System.Data.SqlDbType.Int, 4, "ComplimentUnit"), New System.Data.SqlClient.SqlParameter("@WeekEnd", System.Data.SqlDbType.Bit, 1, "WeekEnd"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, OTIISDB.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@CancelDurationMin", System.Data.SqlDbType.Int, 4, "CancelDurationMin"), New System.Data.SqlClient.SqlParameter("@Canceledby", System.Data.SqlDbType.VarChar, 50, "Canceledby"), New System.Data.SqlClient.SqlParameter("@FlatRate", System.Data.SqlDbType.Bit, 1, "FlatRate"), New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 8, "UnitPrice"), New System.Data.SqlClient.SqlParameter("@AfterHourPrice", System.Data.SqlDbType.Money, 8, "AfterHourPrice"), New System.Data.SqlClient.SqlParameter("@FlatRatePrice", System.Data.SqlDbType.Money, 8, "FlatRatePrice"), New System.Data.SqlClient.SqlParameter("@WeekEndPrice", System.Data.SqlDbType.Money, 8, "WeekEndPrice"), New System.Data.SqlClient.SqlParameter("@UnitItemID", System.Data.SqlDbType.VarChar, 10, "UnitItemID"), New System.Data.SqlClient.SqlParameter("@AfterHourItemID", System.Data.SqlDbType.VarChar, 10, "AfterHourItemID"), New System.Data.SqlClient.SqlParameter("@FlatRateItemID", System.Data.SqlDbType.VarChar, 10, "FlatRateItemID"), New System.Data.SqlClient.SqlParameter("@WeekEndItemID", System.Data.SqlDbType.VarChar, 10, "WeekEndItemID"), New System.Data.SqlClient.SqlParameter("@CompItemID", System.Data.SqlDbType.VarChar, 10, "CompItemID"), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed"), New System.Data.SqlClient.SqlParameter("@Original_BookingItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colBookingItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualTerminationCode
        '
        Me.sdaVirtualTerminationCode.SelectCommand = Me.SqlSelectCommand148
        Me.sdaVirtualTerminationCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblVirtualTerminationCode, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand148
        '
        Me.SqlSelectCommand148.CommandText = "SELECT Code, Description FROM tblVirtualTerminationCode"
        Me.SqlSelectCommand148.Connection = Me.SqlConnection1
        '
        'sdaCommentsSnr
        '
        Me.sdaCommentsSnr.DeleteCommand = Me.SqlDeleteCommand136
        Me.sdaCommentsSnr.InsertCommand = Me.SqlInsertCommand136
        Me.sdaCommentsSnr.SelectCommand = Me.SqlSelectCommand149
        Me.sdaCommentsSnr.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblCommentsSnr, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colInvoiceNo, OTIISDB.colInvoiceNo), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colPeriodCode, OTIISDB.colPeriodCode), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping("SnrComments", "SnrComments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Closed", "Closed")})})
        Me.sdaCommentsSnr.UpdateCommand = Me.SqlUpdateCommand136
        '
        'SqlDeleteCommand136
        '
        Me.SqlDeleteCommand136.CommandText = "DELETE FROM tblCommentsSnr WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand136.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand136.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand136
        '
        Me.SqlInsertCommand136.CommandText = resources.GetString("SqlInsertCommand136.CommandText")
        Me.SqlInsertCommand136.Connection = Me.SqlConnection1
        Me.SqlInsertCommand136.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed")})
        '
        'SqlSelectCommand149
        '
        Me.SqlSelectCommand149.CommandText = "SELECT InvoiceNo, ClientID, PeriodCode, SiteID, SnrComments, Createby, DateCreate" & _
            "d, LastUpdated, Updatedby, Closed FROM tblCommentsSnr"
        Me.SqlSelectCommand149.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand136
        '
        Me.SqlUpdateCommand136.CommandText = resources.GetString("SqlUpdateCommand136.CommandText")
        Me.SqlUpdateCommand136.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand136.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCommentsVariationSnr
        '
        Me.sdaCommentsVariationSnr.DeleteCommand = Me.SqlDeleteCommand137
        Me.sdaCommentsVariationSnr.InsertCommand = Me.SqlInsertCommand137
        Me.sdaCommentsVariationSnr.SelectCommand = Me.SqlSelectCommand150
        Me.sdaCommentsVariationSnr.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblCommentsVariationSnr, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colInvoiceNo, OTIISDB.colInvoiceNo), New System.Data.Common.DataColumnMapping(OTIISDB.colActivityID, OTIISDB.colActivityID), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colPeriodCode, OTIISDB.colPeriodCode), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping("Closed", "Closed"), New System.Data.Common.DataColumnMapping("SnrComments", "SnrComments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaCommentsVariationSnr.UpdateCommand = Me.SqlUpdateCommand137
        '
        'SqlDeleteCommand137
        '
        Me.SqlDeleteCommand137.CommandText = "DELETE FROM tblCommentsVariationSnr WHERE (ActivityID = @Original_ActivityID) AND" & _
            " (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand137.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand137.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand137
        '
        Me.SqlInsertCommand137.CommandText = resources.GetString("SqlInsertCommand137.CommandText")
        Me.SqlInsertCommand137.Connection = Me.SqlConnection1
        Me.SqlInsertCommand137.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colActivityID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand150
        '
        Me.SqlSelectCommand150.CommandText = "SELECT InvoiceNo, ActivityID, ClientID, PeriodCode, SiteID, Closed, SnrComments," & _
            " Createby, DateCreated, LastUpdated, Updatedby FROM tblCommentsVariationSnr"
        Me.SqlSelectCommand150.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand137
        '
        Me.SqlUpdateCommand137.CommandText = resources.GetString("SqlUpdateCommand137.CommandText")
        Me.SqlUpdateCommand137.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand137.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colActivityID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SnrComments", System.Data.SqlDbType.NVarChar, 255, "SnrComments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ActivityID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colActivityID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaExchangeRateHistory
        '
        Me.sdaExchangeRateHistory.DeleteCommand = Me.SqlDeleteCommand140
        Me.sdaExchangeRateHistory.InsertCommand = Me.SqlInsertCommand140
        Me.sdaExchangeRateHistory.SelectCommand = Me.SqlSelectCommand153
        Me.sdaExchangeRateHistory.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblExchangeRateHistory, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colPeriodCode, OTIISDB.colPeriodCode), New System.Data.Common.DataColumnMapping(OTIISDB.colCurrencyCode, OTIISDB.colCurrencyCode), New System.Data.Common.DataColumnMapping("CurrencyToConv", "CurrencyToConv"), New System.Data.Common.DataColumnMapping("ExchangeRate", "ExchangeRate"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated")})})
        Me.sdaExchangeRateHistory.UpdateCommand = Me.SqlUpdateCommand140
        '
        'SqlDeleteCommand140
        '
        Me.SqlDeleteCommand140.CommandText = "DELETE FROM tblExchangeRateHistory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (PeriodCode = @Original_PeriodCode) AND (CurrencyCode = @Origina" & _
            "l_CurrencyCode) AND (CurrencyToConv = @Original_CurrencyToConv)"
        Me.SqlDeleteCommand140.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand140.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyToConv", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CurrencyToConv", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand140
        '
        Me.SqlInsertCommand140.CommandText = resources.GetString("SqlInsertCommand140.CommandText")
        Me.SqlInsertCommand140.Connection = Me.SqlConnection1
        Me.SqlInsertCommand140.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.Char, 0, OTIISDB.colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CurrencyToConv", System.Data.SqlDbType.Char, 0, "CurrencyToConv"), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated")})
        '
        'SqlSelectCommand153
        '
        Me.SqlSelectCommand153.CommandText = "SELECT PeriodCode, CurrencyCode, CurrencyToConv, ExchangeRate, UpdatedBy, LastUp" & _
            "dated FROM tblExchangeRateHistory"
        Me.SqlSelectCommand153.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand140
        '
        Me.SqlUpdateCommand140.CommandText = resources.GetString("SqlUpdateCommand140.CommandText")
        Me.SqlUpdateCommand140.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand140.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.Char, 3, OTIISDB.colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CurrencyToConv", System.Data.SqlDbType.Char, 3, "CurrencyToConv"), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyToConv", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CurrencyToConv", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskClientPackageActive
        '
        Me.sdaHottdeskClientPackageActive.DeleteCommand = Me.SqlDeleteCommand139
        Me.sdaHottdeskClientPackageActive.InsertCommand = Me.SqlInsertCommand139
        Me.sdaHottdeskClientPackageActive.SelectCommand = Me.SqlSelectCommand152
        Me.sdaHottdeskClientPackageActive.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblHottdeskClientPackageActive, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("HottdeskUsername", "HottdeskUsername"), New System.Data.Common.DataColumnMapping(OTIISDB.colPackageID, OTIISDB.colPackageID), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colContactNo, OTIISDB.colContactNo), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping(OTIISDB.colItemID, OTIISDB.colItemID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("OverridePrice", "OverridePrice"), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("DateRegistered", "DateRegistered"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate")})})
        Me.sdaHottdeskClientPackageActive.UpdateCommand = Me.SqlUpdateCommand139
        '
        'SqlDeleteCommand139
        '
        Me.SqlDeleteCommand139.CommandText = "DELETE FROM tblHottdeskClientPackageActive WHERE (HottdeskUsername = @Original_Ho" & _
            "ttdeskUsername) AND (PackageID = @Original_PackageID)"
        Me.SqlDeleteCommand139.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand139.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_HottdeskUsername", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HottdeskUsername", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colPackageID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand139
        '
        Me.SqlInsertCommand139.CommandText = resources.GetString("SqlInsertCommand139.CommandText")
        Me.SqlInsertCommand139.Connection = Me.SqlConnection1
        Me.SqlInsertCommand139.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@HottdeskUsername", System.Data.SqlDbType.VarChar, 50, "HottdeskUsername"), New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, OTIISDB.colPackageID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, OTIISDB.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, OTIISDB.colItemID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@OverridePrice", System.Data.SqlDbType.Bit, 1, "OverridePrice"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateRegistered", System.Data.SqlDbType.DateTime, 8, "DateRegistered"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate")})
        '
        'SqlSelectCommand152
        '
        Me.SqlSelectCommand152.CommandText = resources.GetString("SqlSelectCommand152.CommandText")
        Me.SqlSelectCommand152.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand139
        '
        Me.SqlUpdateCommand139.CommandText = resources.GetString("SqlUpdateCommand139.CommandText")
        Me.SqlUpdateCommand139.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand139.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@HottdeskUsername", System.Data.SqlDbType.VarChar, 50, "HottdeskUsername"), New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, OTIISDB.colPackageID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, OTIISDB.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, OTIISDB.colItemID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@OverridePrice", System.Data.SqlDbType.Bit, 1, "OverridePrice"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateRegistered", System.Data.SqlDbType.DateTime, 8, "DateRegistered"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@Original_HottdeskUsername", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HottdeskUsername", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PackageID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colPackageID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskClientPackage
        '
        Me.sdaHottdeskClientPackage.DeleteCommand = Me.SqlDeleteCommand138
        Me.sdaHottdeskClientPackage.InsertCommand = Me.SqlInsertCommand138
        Me.sdaHottdeskClientPackage.SelectCommand = Me.SqlSelectCommand151
        Me.sdaHottdeskClientPackage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblHottdeskClientPackage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("HottdeskUsername", "HottdeskUsername"), New System.Data.Common.DataColumnMapping(OTIISDB.colPackageID, OTIISDB.colPackageID), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colContactNo, OTIISDB.colContactNo), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping(OTIISDB.colItemID, OTIISDB.colItemID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("OverridePrice", "OverridePrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("DateRegistered", "DateRegistered"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata")})})
        Me.sdaHottdeskClientPackage.UpdateCommand = Me.SqlUpdateCommand138
        '
        'SqlDeleteCommand138
        '
        Me.SqlDeleteCommand138.CommandText = "DELETE FROM tblHottdeskClientPackage WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand138.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand138.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand138
        '
        Me.SqlInsertCommand138.CommandText = resources.GetString("SqlInsertCommand138.CommandText")
        Me.SqlInsertCommand138.Connection = Me.SqlConnection1
        Me.SqlInsertCommand138.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@HottdeskUsername", System.Data.SqlDbType.VarChar, 50, "HottdeskUsername"), New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, OTIISDB.colPackageID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, OTIISDB.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, OTIISDB.colItemID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@OverridePrice", System.Data.SqlDbType.Bit, 1, "OverridePrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@DateRegistered", System.Data.SqlDbType.DateTime, 8, "DateRegistered"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata")})
        '
        'SqlSelectCommand151
        '
        Me.SqlSelectCommand151.CommandText = resources.GetString("SqlSelectCommand151.CommandText")
        Me.SqlSelectCommand151.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand138
        '
        Me.SqlUpdateCommand138.CommandText = resources.GetString("SqlUpdateCommand138.CommandText")
        Me.SqlUpdateCommand138.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand138.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@HottdeskUsername", System.Data.SqlDbType.VarChar, 50, "HottdeskUsername"), New System.Data.SqlClient.SqlParameter("@PackageID", System.Data.SqlDbType.Int, 4, OTIISDB.colPackageID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, OTIISDB.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, OTIISDB.colItemID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@OverridePrice", System.Data.SqlDbType.Bit, 1, "OverridePrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@DateRegistered", System.Data.SqlDbType.DateTime, 8, "DateRegistered"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaHottdeskPackageView
        '
        Me.sdaHottdeskPackageView.SelectCommand = Me.SqlSelectCommand156
        Me.sdaHottdeskPackageView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.view_HottdeskPackage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colPackageID, OTIISDB.colPackageID), New System.Data.Common.DataColumnMapping(OTIISDB.colItemID, OTIISDB.colItemID), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping("Price", "Price")})})
        '
        'SqlSelectCommand156
        '
        Me.SqlSelectCommand156.CommandText = "SELECT PackageID, ItemID, SiteID, Price FROM view_HottdeskPackage"
        Me.SqlSelectCommand156.Connection = Me.SqlConnection1
        '
        'sdaOfficePortal
        '
        Me.sdaOfficePortal.SelectCommand = Me.SqlSelectCommand157
        Me.sdaOfficePortal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblOfficePortal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("PortalCode", "PortalCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("OfficeURL", "OfficeURL"), New System.Data.Common.DataColumnMapping("FTPURL", "FTPURL")})})
        '
        'SqlSelectCommand157
        '
        Me.SqlSelectCommand157.CommandText = "SELECT PortalCode, Description, OfficeURL, FTPURL FROM tblOfficePortal"
        Me.SqlSelectCommand157.Connection = Me.SqlConnection1
        '
        'sdaCommentsOutstanding
        '
        Me.sdaCommentsOutstanding.DeleteCommand = Me.SqlDeleteCommand143
        Me.sdaCommentsOutstanding.InsertCommand = Me.SqlInsertCommand143
        Me.sdaCommentsOutstanding.SelectCommand = Me.SqlSelectCommand158
        Me.sdaCommentsOutstanding.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblCommentsOutstanding, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colInvoiceNo, OTIISDB.colInvoiceNo), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colPeriodCode, OTIISDB.colPeriodCode), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID), New System.Data.Common.DataColumnMapping("Comments", "Comments"), New System.Data.Common.DataColumnMapping("Createby", "Createby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Closed", "Closed")})})
        Me.sdaCommentsOutstanding.UpdateCommand = Me.SqlUpdateCommand143
        '
        'SqlDeleteCommand143
        '
        Me.SqlDeleteCommand143.CommandText = "DELETE FROM tblCommentsOutstanding WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand143.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand143.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand143
        '
        Me.SqlInsertCommand143.CommandText = resources.GetString("SqlInsertCommand143.CommandText")
        Me.SqlInsertCommand143.Connection = Me.SqlConnection1
        Me.SqlInsertCommand143.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 65535, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed")})
        '
        'SqlSelectCommand158
        '
        Me.SqlSelectCommand158.CommandText = "SELECT InvoiceNo, ClientID, PeriodCode, SiteID, Comments, Createby, DateCreated, " & _
            "LastUpdated, Updatedby, Closed FROM tblCommentsOutstanding"
        Me.SqlSelectCommand158.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand143
        '
        Me.SqlUpdateCommand143.CommandText = resources.GetString("SqlUpdateCommand143.CommandText")
        Me.SqlUpdateCommand143.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand143.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, OTIISDB.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID), New System.Data.SqlClient.SqlParameter("@Comments", System.Data.SqlDbType.NVarChar, 65535, "Comments"), New System.Data.SqlClient.SqlParameter("@Createby", System.Data.SqlDbType.VarChar, 50, "Createby"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualPackageCount
        '
        Me.sdaVirtualPackageCount.DeleteCommand = Me.SqlDeleteCommand144
        Me.sdaVirtualPackageCount.InsertCommand = Me.SqlInsertCommand144
        Me.sdaVirtualPackageCount.SelectCommand = Me.SqlSelectCommand159
        Me.sdaVirtualPackageCount.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", OTIISDB.tblVirtualPackageCount, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(OTIISDB.colPeriodCode, OTIISDB.colPeriodCode), New System.Data.Common.DataColumnMapping(OTIISDB.colClientID, OTIISDB.colClientID), New System.Data.Common.DataColumnMapping(OTIISDB.colItemID, OTIISDB.colItemID), New System.Data.Common.DataColumnMapping("Qty", "Qty"), New System.Data.Common.DataColumnMapping("Closed", "Closed"), New System.Data.Common.DataColumnMapping(OTIISDB.colSiteID, OTIISDB.colSiteID)})})
        Me.sdaVirtualPackageCount.UpdateCommand = Me.SqlUpdateCommand144
        '
        'SqlDeleteCommand144
        '
        Me.SqlDeleteCommand144.CommandText = "DELETE FROM tblVirtualPackageCount WHERE (ClientID = @Original_ClientID) AND (Ite" & _
            "mID = @Original_ItemID) AND (PeriodCode = @Original_PeriodCode)"
        Me.SqlDeleteCommand144.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand144.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), OTIISDB.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand144
        '
        Me.SqlInsertCommand144.CommandText = "INSERT INTO tblVirtualPackageCount(PeriodCode, ClientID, ItemID, Qty, Closed, Sit" & _
            "eID) VALUES (@PeriodCode, @ClientID, @ItemID, @Qty, @Closed, @SiteID)"
        Me.SqlInsertCommand144.Connection = Me.SqlConnection1
        Me.SqlInsertCommand144.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 8, OTIISDB.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, OTIISDB.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, OTIISDB.colItemID), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, OTIISDB.colSiteID)})
        '
        'SqlSelectCommand159
        '
        Me.SqlSelectCommand159.CommandText = "SELECT PeriodCode, ClientID, ItemID, Qty, Closed, SiteID FROM tblVirtualPackageC" & _
            "ount"
        Me.SqlSelectCommand159.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand144
        '
        Me.SqlUpdateCommand144.CommandText = resources.GetString("SqlUpdateCommand144.CommandText")
        Me.SqlUpdateCommand144.Connection = Me.SqlConnection1

    End Sub

#End Region

End Class
