Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports ValbeRel
Imports ElmeZo


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.SqlUpdateCommand94.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@InvoiceLineNo", System.Data.SqlDbType.Int, 4, "InvoiceLineNo"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, Me.colActivityID), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 50, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, Me.colInvoiceID), New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 50, "InvoiceCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@UnitQty", System.Data.SqlDbType.Int, 4, "UnitQty"), New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 8, "UnitCharge"), New System.Data.SqlClient.SqlParameter("@BillingAmount", System.Data.SqlDbType.Money, 8, "BillingAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithheldTax", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(19, Byte), CType(2, Byte), "WithheldTax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(3, Byte), "TaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithHeldTaxRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "WithHeldTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 6, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"), New System.Data.SqlClient.SqlParameter("@TravellingSiteID", System.Data.SqlDbType.VarChar, 5, Me.colTravellingSiteID), New System.Data.SqlClient.SqlParameter("@HomeCurrency", System.Data.SqlDbType.[Char], 3, "HomeCurrency"), New System.Data.SqlClient.SqlParameter("@trvCurrency", System.Data.SqlDbType.[Char], 3, "trvCurrency"), New System.Data.SqlClient.SqlParameter("@trvUnitCharge", System.Data.SqlDbType.Money, 8, "trvUnitCharge"), New System.Data.SqlClient.SqlParameter("@trvBillingAmount", System.Data.SqlDbType.Money, 8, "trvBillingAmount"), New System.Data.SqlClient.SqlParameter("@trvTax", System.Data.SqlDbType.Money, 8, "trvTax"), New System.Data.SqlClient.SqlParameter("@trvTaxRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(3, Byte), "trvTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@TransactionNo", System.Data.SqlDbType.Int, 4, "TransactionNo"), New System.Data.SqlClient.SqlParameter("@TransactionType", System.Data.SqlDbType.Int, 4, "TransactionType"), New System.Data.SqlClient.SqlParameter("@ServiceTax", System.Data.SqlDbType.Int, 4, "ServiceTax"), New System.Data.SqlClient.SqlParameter("@ServiceTaxRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ServiceTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@trvServiceTax", System.Data.SqlDbType.Int, 4, "trvServiceTax"), New System.Data.SqlClient.SqlParameter("@trvServiceTaxRate", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "trvServiceTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceLineNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InvoiceLineNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClosedLease
        '
        Me.sdaClosedLease.DeleteCommand = Me.SqlDeleteCommand96
        Me.sdaClosedLease.InsertCommand = Me.SqlInsertCommand96
        Me.sdaClosedLease.SelectCommand = Me.SqlSelectCommand108
        Me.sdaClosedLease.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblClosedLease", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colSuiteNo, Me.colSuiteNo), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping(Me.colChargeUnit, Me.colChargeUnit), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime")})})
        Me.sdaClosedLease.UpdateCommand = Me.SqlUpdateCommand96
        '
        'SqlDeleteCommand96
        '
        Me.SqlDeleteCommand96.CommandText = "DELETE FROM tblClosedLease WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand96.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand96.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand96
        '
        Me.SqlInsertCommand96.CommandText = resources.GetString("SqlInsertCommand96.CommandText")
        Me.SqlInsertCommand96.Connection = Me.SqlConnection1
        Me.SqlInsertCommand96.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 10, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 10, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime")})
        '
        'SqlSelectCommand108
        '
        Me.SqlSelectCommand108.CommandText = resources.GetString("SqlSelectCommand108.CommandText")
        Me.SqlSelectCommand108.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand96
        '
        Me.SqlUpdateCommand96.CommandText = resources.GetString("SqlUpdateCommand96.CommandText")
        Me.SqlUpdateCommand96.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand96.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 10, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 10, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDeliveryMethod
        '
        Me.sdaDeliveryMethod.SelectCommand = Me.SqlSelectCommand109
        Me.sdaDeliveryMethod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblDeliveryMethod, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DeliveryCode", "DeliveryCode"), New System.Data.Common.DataColumnMapping("Name", "Name")})})
        '
        'SqlSelectCommand109
        '
        Me.SqlSelectCommand109.CommandText = "SELECT DeliveryCode, Name FROM tblDeliveryMethod"
        Me.SqlSelectCommand109.Connection = Me.SqlConnection1
        '
        'sdaDeliveryOption
        '
        Me.sdaDeliveryOption.DeleteCommand = Me.SqlDeleteCommand95
        Me.sdaDeliveryOption.InsertCommand = Me.SqlInsertCommand95
        Me.sdaDeliveryOption.SelectCommand = Me.SqlSelectCommand107
        Me.sdaDeliveryOption.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblDeliveryOption, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("DeliveryCode", "DeliveryCode"), New System.Data.Common.DataColumnMapping("Itemised", "Itemised")})})
        Me.sdaDeliveryOption.UpdateCommand = Me.SqlUpdateCommand95
        '
        'SqlDeleteCommand95
        '
        Me.SqlDeleteCommand95.CommandText = "DELETE FROM tblDeliveryOption WHERE (ClientID = @Original_ClientID) AND (Delivery" & _
        "Code = @Original_DeliveryCode) AND (Itemised = @Original_Itemised)"
        Me.SqlDeleteCommand95.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand95.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_DeliveryCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DeliveryCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Itemised", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Itemised", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand95
        '
        Me.SqlInsertCommand95.CommandText = resources.GetString("SqlInsertCommand95.CommandText")
        Me.SqlInsertCommand95.Connection = Me.SqlConnection1
        Me.SqlInsertCommand95.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DeliveryCode", System.Data.SqlDbType.Int, 4, "DeliveryCode"), New System.Data.SqlClient.SqlParameter("@Itemised", System.Data.SqlDbType.Bit, 1, "Itemised")})
        '
        'SqlSelectCommand107
        '
        Me.SqlSelectCommand107.CommandText = "SELECT ClientID, DeliveryCode, Itemised FROM tblDeliveryOption"
        Me.SqlSelectCommand107.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand95
        '
        Me.SqlUpdateCommand95.CommandText = resources.GetString("SqlUpdateCommand95.CommandText")
        Me.SqlUpdateCommand95.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand95.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DeliveryCode", System.Data.SqlDbType.Int, 4, "DeliveryCode"), New System.Data.SqlClient.SqlParameter("@Itemised", System.Data.SqlDbType.Bit, 1, "Itemised"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_DeliveryCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DeliveryCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Itemised", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Itemised", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaJournal
        '
        Me.sdaJournal.DeleteCommand = Me.SqlDeleteCommand55
        Me.sdaJournal.InsertCommand = Me.SqlInsertCommand93
        Me.sdaJournal.SelectCommand = Me.SqlSelectCommand105
        Me.sdaJournal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblJournal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colJournalNo, Me.colJournalNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping("ReceiptDate", "ReceiptDate"), New System.Data.Common.DataColumnMapping("AmountPaid", "AmountPaid"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("JournalType", "JournalType")})})
        Me.sdaJournal.UpdateCommand = Me.SqlUpdateCommand55
        '
        'SqlDeleteCommand55
        '
        Me.SqlDeleteCommand55.CommandText = "DELETE FROM tblJournal WHERE (JournalNo = @Original_JournalNo)"
        Me.SqlDeleteCommand55.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand55.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand93
        '
        Me.SqlInsertCommand93.CommandText = resources.GetString("SqlInsertCommand93.CommandText")
        Me.SqlInsertCommand93.Connection = Me.SqlConnection1
        Me.SqlInsertCommand93.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ReceiptDate", System.Data.SqlDbType.DateTime, 8, "ReceiptDate"), New System.Data.SqlClient.SqlParameter("@AmountPaid", System.Data.SqlDbType.Money, 8, "AmountPaid"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@JournalType", System.Data.SqlDbType.Int, 4, "JournalType")})
        '
        'SqlSelectCommand105
        '
        Me.SqlSelectCommand105.CommandText = "SELECT JournalNo, ClientID, ClientCode, SiteID, PeriodCode, ReceiptDate, AmountPa" & _
        "id, Notes, Createdby, DateCreated, UpdatedBy, LastUpdated, JournalType FROM tblJo" & _
        "urnal"
        Me.SqlSelectCommand105.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand55
        '
        Me.SqlUpdateCommand55.CommandText = resources.GetString("SqlUpdateCommand55.CommandText")
        Me.SqlUpdateCommand55.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand55.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ReceiptDate", System.Data.SqlDbType.DateTime, 8, "ReceiptDate"), New System.Data.SqlClient.SqlParameter("@AmountPaid", System.Data.SqlDbType.Money, 8, "AmountPaid"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@JournalType", System.Data.SqlDbType.Int, 4, "JournalType"), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo)})
        '
        'sdaJournalAllocation
        '
        Me.sdaJournalAllocation.DeleteCommand = Me.SqlDeleteCommand93
        Me.sdaJournalAllocation.InsertCommand = Me.SqlInsertCommand97
        Me.sdaJournalAllocation.SelectCommand = Me.SqlSelectCommand110
        Me.sdaJournalAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblJournalAllocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colJournalNo, Me.colJournalNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode)})})
        Me.sdaJournalAllocation.UpdateCommand = Me.SqlUpdateCommand93
        '
        'SqlDeleteCommand93
        '
        Me.SqlDeleteCommand93.CommandText = resources.GetString("SqlDeleteCommand93.CommandText")
        Me.SqlDeleteCommand93.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand93.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand97
        '
        Me.SqlInsertCommand97.CommandText = resources.GetString("SqlInsertCommand97.CommandText")
        Me.SqlInsertCommand97.Connection = Me.SqlConnection1
        Me.SqlInsertCommand97.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode)})
        '
        'SqlSelectCommand110
        '
        Me.SqlSelectCommand110.CommandText = "SELECT JournalNo, AllocatedAmt, InvoiceNo, PeriodCode FROM tblJournalAllocation"
        Me.SqlSelectCommand110.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand93
        '
        Me.SqlUpdateCommand93.CommandText = resources.GetString("SqlUpdateCommand93.CommandText")
        Me.SqlUpdateCommand93.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand93.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AllocatedAmt", System.Data.SqlDbType.Money, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AllocatedAmt", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClosedJournal
        '
        Me.sdaClosedJournal.DeleteCommand = Me.SqlDeleteCommand97
        Me.sdaClosedJournal.InsertCommand = Me.SqlInsertCommand98
        Me.sdaClosedJournal.SelectCommand = Me.SqlSelectCommand111
        Me.sdaClosedJournal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClosedJournal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colJournalNo, Me.colJournalNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping("ReceiptDate", "ReceiptDate"), New System.Data.Common.DataColumnMapping("AmountPaid", "AmountPaid"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime"), New System.Data.Common.DataColumnMapping("JournalType", "JournalType")})})
        Me.sdaClosedJournal.UpdateCommand = Me.SqlUpdateCommand97
        '
        'SqlDeleteCommand97
        '
        Me.SqlDeleteCommand97.CommandText = "DELETE FROM tblClosedJournal WHERE (JournalNo = @Original_JournalNo)"
        Me.SqlDeleteCommand97.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand97.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand98
        '
        Me.SqlInsertCommand98.CommandText = resources.GetString("SqlInsertCommand98.CommandText")
        Me.SqlInsertCommand98.Connection = Me.SqlConnection1
        Me.SqlInsertCommand98.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ReceiptDate", System.Data.SqlDbType.DateTime, 8, "ReceiptDate"), New System.Data.SqlClient.SqlParameter("@AmountPaid", System.Data.SqlDbType.Money, 8, "AmountPaid"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@JournalType", System.Data.SqlDbType.Int, 4, "JournalType")})
        '
        'SqlSelectCommand111
        '
        Me.SqlSelectCommand111.CommandText = "SELECT JournalNo, ClientID, ClientCode, SiteID, PeriodCode, ReceiptDate, AmountPa" & _
        "id, Notes, Createdby, DateCreated, UpdatedBy, LastUpdated, Closedby, ClosedTime," & _
        " JournalType FROM tblClosedJournal"
        Me.SqlSelectCommand111.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand97
        '
        Me.SqlUpdateCommand97.CommandText = resources.GetString("SqlUpdateCommand97.CommandText")
        Me.SqlUpdateCommand97.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand97.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@ReceiptDate", System.Data.SqlDbType.DateTime, 8, "ReceiptDate"), New System.Data.SqlClient.SqlParameter("@AmountPaid", System.Data.SqlDbType.Money, 8, "AmountPaid"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@JournalType", System.Data.SqlDbType.Int, 4, "JournalType"), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClosedJournalAllocation
        '
        Me.sdaClosedJournalAllocation.DeleteCommand = Me.SqlDeleteCommand98
        Me.sdaClosedJournalAllocation.InsertCommand = Me.SqlInsertCommand99
        Me.sdaClosedJournalAllocation.SelectCommand = Me.SqlSelectCommand112
        Me.sdaClosedJournalAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClosedJournalAllocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colJournalNo, Me.colJournalNo), New System.Data.Common.DataColumnMapping("AllocatedAmt", "AllocatedAmt"), New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode)})})
        Me.sdaClosedJournalAllocation.UpdateCommand = Me.SqlUpdateCommand98
        '
        'SqlDeleteCommand98
        '
        Me.SqlDeleteCommand98.CommandText = "DELETE FROM tblClosedJournalAllocation WHERE (JournalNo = @Original_JournalNo) A" & _
        "ND (PeriodCode = @Original_PeriodCode)"
        Me.SqlDeleteCommand98.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand98.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand99
        '
        Me.SqlInsertCommand99.CommandText = "INSERT INTO tblClosedJournalAllocation(JournalNo, AllocatedAmt, InvoiceNo, Perio" & _
        "dCode) VALUES (@JournalNo, @AllocatedAmt, @InvoiceNo, @PeriodCode)"
        Me.SqlInsertCommand99.Connection = Me.SqlConnection1
        Me.SqlInsertCommand99.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode)})
        '
        'SqlSelectCommand112
        '
        Me.SqlSelectCommand112.CommandText = "SELECT JournalNo, AllocatedAmt, InvoiceNo, PeriodCode FROM tblClosedJournalAlloc" & _
        "ation"
        Me.SqlSelectCommand112.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand98
        '
        Me.SqlUpdateCommand98.CommandText = resources.GetString("SqlUpdateCommand98.CommandText")
        Me.SqlUpdateCommand98.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand98.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 4, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@AllocatedAmt", System.Data.SqlDbType.Money, 8, "AllocatedAmt"), New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaJournalType
        '
        Me.sdaJournalType.DeleteCommand = Me.SqlDeleteCommand99
        Me.sdaJournalType.InsertCommand = Me.SqlInsertCommand100
        Me.sdaJournalType.SelectCommand = Me.SqlSelectCommand113
        Me.sdaJournalType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblJournalType, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("JournalTypeID", "JournalTypeID"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaJournalType.UpdateCommand = Me.SqlUpdateCommand99
        '
        'SqlDeleteCommand99
        '
        Me.SqlDeleteCommand99.CommandText = "DELETE FROM tblJournalType WHERE (JournalTypeID = @Original_JournalTypeID)"
        Me.SqlDeleteCommand99.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand99.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "JournalTypeID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand100
        '
        Me.SqlInsertCommand100.CommandText = "INSERT INTO tblJournalType(JournalTypeID, Description) VALUES (@JournalTypeID, @D" & _
        "escription)"
        Me.SqlInsertCommand100.Connection = Me.SqlConnection1
        Me.SqlInsertCommand100.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalTypeID", System.Data.SqlDbType.Int, 4, "JournalTypeID"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description")})
        '
        'SqlSelectCommand113
        '
        Me.SqlSelectCommand113.CommandText = "SELECT JournalTypeID, Description FROM tblJournalType"
        Me.SqlSelectCommand113.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand99
        '
        Me.SqlUpdateCommand99.CommandText = "UPDATE tblJournalType SET JournalTypeID = @JournalTypeID, Description = @Descript" & _
        "ion WHERE (JournalTypeID = @Original_JournalTypeID)"
        Me.SqlUpdateCommand99.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand99.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalTypeID", System.Data.SqlDbType.Int, 4, "JournalTypeID"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@Original_JournalTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "JournalTypeID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaNetbillingInfo
        '
        Me.sdaNetbillingInfo.DeleteCommand = Me.SqlDeleteCommand101
        Me.sdaNetbillingInfo.InsertCommand = Me.SqlInsertCommand101
        Me.sdaNetbillingInfo.SelectCommand = Me.SqlSelectCommand114
        Me.sdaNetbillingInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblNetBillingInfo, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("VLANNo", "VLANNo"), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("NoOfConnection", "NoOfConnection"), New System.Data.Common.DataColumnMapping(Me.colChargePerMin, Me.colChargePerMin), New System.Data.Common.DataColumnMapping(Me.colChargePerMB, Me.colChargePerMB), New System.Data.Common.DataColumnMapping(Me.colComplementary, Me.colComplementary), New System.Data.Common.DataColumnMapping(Me.colChargeType, Me.colChargeType), New System.Data.Common.DataColumnMapping(Me.colVPNConnection, Me.colVPNConnection), New System.Data.Common.DataColumnMapping("DateTerminated", "DateTerminated")})})
        Me.sdaNetbillingInfo.UpdateCommand = Me.SqlUpdateCommand101
        '
        'SqlDeleteCommand101
        '
        Me.SqlDeleteCommand101.CommandText = "DELETE FROM tblNetbillingInfo WHERE (ClientID = @Original_ClientID) AND (Locatio" & _
        "nCode = @Original_LocationCode) AND (VLANNo = @Original_VLANNo)"
        Me.SqlDeleteCommand101.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand101.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLANNo", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VLANNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand101
        '
        Me.SqlInsertCommand101.CommandText = resources.GetString("SqlInsertCommand101.CommandText")
        Me.SqlInsertCommand101.Connection = Me.SqlConnection1
        Me.SqlInsertCommand101.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLANNo", System.Data.SqlDbType.VarChar, 3, "VLANNo"), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, Me.colClientID), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, Me.colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, Me.colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType), New System.Data.SqlClient.SqlParameter("@VPNConnection", System.Data.SqlDbType.Int, 4, Me.colVPNConnection), New System.Data.SqlClient.SqlParameter("@DateTerminated", System.Data.SqlDbType.DateTime, 8, "DateTerminated")})
        '
        'SqlSelectCommand114
        '
        Me.SqlSelectCommand114.CommandText = "SELECT VLANNo, LocationCode, SiteID, ClientID, NoOfConnection, ChargePerMin, Cha" & _
        "rgePerMB, Complementary, ChargeType, VPNConnection, DateTerminated FROM tblNetbi" & _
        "llingInfo"
        Me.SqlSelectCommand114.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand101
        '
        Me.SqlUpdateCommand101.CommandText = resources.GetString("SqlUpdateCommand101.CommandText")
        Me.SqlUpdateCommand101.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand101.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@VLANNo", System.Data.SqlDbType.VarChar, 3, "VLANNo"), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, Me.colClientID), New System.Data.SqlClient.SqlParameter("@NoOfConnection", System.Data.SqlDbType.Int, 4, "NoOfConnection"), New System.Data.SqlClient.SqlParameter("@ChargePerMin", System.Data.SqlDbType.Money, 8, Me.colChargePerMin), New System.Data.SqlClient.SqlParameter("@ChargePerMB", System.Data.SqlDbType.Money, 8, Me.colChargePerMB), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType), New System.Data.SqlClient.SqlParameter("@VPNConnection", System.Data.SqlDbType.Int, 4, Me.colVPNConnection), New System.Data.SqlClient.SqlParameter("@DateTerminated", System.Data.SqlDbType.DateTime, 8, "DateTerminated"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_VLANNo", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VLANNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBillingPeriod
        '
        Me.sdaBillingPeriod.DeleteCommand = Me.SqlDeleteCommand102
        Me.sdaBillingPeriod.InsertCommand = Me.SqlInsertCommand102
        Me.sdaBillingPeriod.SelectCommand = Me.SqlSelectCommand115
        Me.sdaBillingPeriod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblBillingPeriod, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping("Approved", "Approved"), New System.Data.Common.DataColumnMapping("Posted", "Posted"), New System.Data.Common.DataColumnMapping("TimeMarkup", "TimeMarkup"), New System.Data.Common.DataColumnMapping("MegMarkup", "MegMarkup"), New System.Data.Common.DataColumnMapping("DateFrom", "DateFrom"), New System.Data.Common.DataColumnMapping("DateTo", "DateTo")})})
        Me.sdaBillingPeriod.UpdateCommand = Me.SqlUpdateCommand102
        '
        'SqlDeleteCommand102
        '
        Me.SqlDeleteCommand102.CommandText = "DELETE FROM tblBillingPeriod WHERE (LocationCode = @Original_LocationCode) AND (" & _
        "PeriodCode = @Original_PeriodCode)"
        Me.SqlDeleteCommand102.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand102.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand102
        '
        Me.SqlInsertCommand102.CommandText = resources.GetString("SqlInsertCommand102.CommandText")
        Me.SqlInsertCommand102.Connection = Me.SqlConnection1
        Me.SqlInsertCommand102.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@Approved", System.Data.SqlDbType.Bit, 1, "Approved"), New System.Data.SqlClient.SqlParameter("@Posted", System.Data.SqlDbType.Bit, 1, "Posted"), New System.Data.SqlClient.SqlParameter("@TimeMarkup", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "TimeMarkup", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@MegMarkup", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "MegMarkup", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DateFrom", System.Data.SqlDbType.DateTime, 8, "DateFrom"), New System.Data.SqlClient.SqlParameter("@DateTo", System.Data.SqlDbType.DateTime, 8, "DateTo")})
        '
        'SqlSelectCommand115
        '
        Me.SqlSelectCommand115.CommandText = "SELECT PeriodCode, LocationCode, Approved, Posted, TimeMarkup, MegMarkup, DateFro" & _
        "m, DateTo FROM tblBillingPeriod"
        Me.SqlSelectCommand115.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand102
        '
        Me.SqlUpdateCommand102.CommandText = resources.GetString("SqlUpdateCommand102.CommandText")
        Me.SqlUpdateCommand102.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand102.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@Approved", System.Data.SqlDbType.Bit, 1, "Approved"), New System.Data.SqlClient.SqlParameter("@Posted", System.Data.SqlDbType.Bit, 1, "Posted"), New System.Data.SqlClient.SqlParameter("@TimeMarkup", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "TimeMarkup", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@MegMarkup", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "MegMarkup", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DateFrom", System.Data.SqlDbType.DateTime, 8, "DateFrom"), New System.Data.SqlClient.SqlParameter("@DateTo", System.Data.SqlDbType.DateTime, 8, "DateTo"), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCBSTeamAllocation
        '
        Me.sdaCBSTeamAllocation.DeleteCommand = Me.SqlDeleteCommand104
        Me.sdaCBSTeamAllocation.InsertCommand = Me.SqlInsertCommand104
        Me.sdaCBSTeamAllocation.SelectCommand = Me.SqlSelectCommand117
        Me.sdaCBSTeamAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblCBSTeamAllocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping(Me.colExtensionNo, Me.colExtensionNo), New System.Data.Common.DataColumnMapping(Me.colCBSCode, Me.colCBSCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colDepartmentCode, Me.colDepartmentCode), New System.Data.Common.DataColumnMapping("ContactName", "ContactName"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo)})})
        Me.sdaCBSTeamAllocation.UpdateCommand = Me.SqlUpdateCommand104
        '
        'SqlDeleteCommand104
        '
        Me.SqlDeleteCommand104.CommandText = "DELETE FROM tblCBSTeamAllocation WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand104.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand104.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand104
        '
        Me.SqlInsertCommand104.CommandText = resources.GetString("SqlInsertCommand104.CommandText")
        Me.SqlInsertCommand104.Connection = Me.SqlConnection1
        Me.SqlInsertCommand104.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 5, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, Me.colExtensionNo), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 8, Me.colCBSCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.VarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo)})
        '
        'SqlSelectCommand117
        '
        Me.SqlSelectCommand117.CommandText = "SELECT RefNo, LocationCode, ExtensionNo, CBSCode, SiteID, DepartmentCode, Contact" & _
        "Name, StartDate, EndDate, ContactNo FROM tblCBSTeamAllocation"
        Me.SqlSelectCommand117.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand104
        '
        Me.SqlUpdateCommand104.CommandText = resources.GetString("SqlUpdateCommand104.CommandText")
        Me.SqlUpdateCommand104.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand104.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 5, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, Me.colExtensionNo), New System.Data.SqlClient.SqlParameter("@CBSCode", System.Data.SqlDbType.VarChar, 8, Me.colCBSCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.VarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaCBSTeamMaster
        '
        Me.sdaCBSTeamMaster.DeleteCommand = Me.SqlDeleteCommand105
        Me.sdaCBSTeamMaster.InsertCommand = Me.SqlInsertCommand105
        Me.sdaCBSTeamMaster.SelectCommand = Me.SqlSelectCommand118
        Me.sdaCBSTeamMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblCBSTeamMaster, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CBSTeamID", "CBSTeamID"), New System.Data.Common.DataColumnMapping(Me.colDepartmentCode, Me.colDepartmentCode), New System.Data.Common.DataColumnMapping("OrgName", "OrgName")})})
        Me.sdaCBSTeamMaster.UpdateCommand = Me.SqlUpdateCommand105
        '
        'SqlDeleteCommand105
        '
        Me.SqlDeleteCommand105.CommandText = "DELETE FROM tblCBSTeamMaster WHERE (CBSTeamID = @Original_CBSTeamID)"
        Me.SqlDeleteCommand105.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand105.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CBSTeamID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSTeamID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand105
        '
        Me.SqlInsertCommand105.CommandText = "INSERT INTO tblCBSTeamMaster(CBSTeamID, DepartmentCode, OrgName) VALUES (@CBSTeam" & _
        "ID, @DepartmentCode, @OrgName)"
        Me.SqlInsertCommand105.Connection = Me.SqlConnection1
        Me.SqlInsertCommand105.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSTeamID", System.Data.SqlDbType.VarChar, 5, "CBSTeamID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName")})
        '
        'SqlSelectCommand118
        '
        Me.SqlSelectCommand118.CommandText = "SELECT CBSTeamID, DepartmentCode, OrgName FROM tblCBSTeamMaster"
        Me.SqlSelectCommand118.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand105
        '
        Me.SqlUpdateCommand105.CommandText = "UPDATE tblCBSTeamMaster SET CBSTeamID = @CBSTeamID, DepartmentCode = @DepartmentC" & _
        "ode, OrgName = @OrgName WHERE (CBSTeamID = @Original_CBSTeamID)"
        Me.SqlUpdateCommand105.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand105.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CBSTeamID", System.Data.SqlDbType.VarChar, 5, "CBSTeamID"), New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@OrgName", System.Data.SqlDbType.VarChar, 100, "OrgName"), New System.Data.SqlClient.SqlParameter("@Original_CBSTeamID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CBSTeamID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaComments
        '
        Me.sdaComments.DeleteCommand = Me.SqlDeleteCommand106
        Me.sdaComments.InsertCommand = Me.SqlInsertCommand106
        Me.sdaComments.SelectCommand = Me.SqlSelectCommand119
    End Sub

#End Region

End Class
