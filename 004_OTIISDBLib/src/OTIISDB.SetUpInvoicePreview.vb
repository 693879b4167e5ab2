Imports ElmeZo
Imports System.Data.SqlClient
Imports valbeRel
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.SqlDeleteCommand86.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ZoneCode", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZoneCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand86
        '
        Me.SqlInsertCommand86.CommandText = resources.GetString("SqlInsertCommand86.CommandText")
        Me.SqlInsertCommand86.Connection = Me.SqlConnection1
        Me.SqlInsertCommand86.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, Me.colCourierCode), New System.Data.SqlClient.SqlParameter("@ZoneCode", System.Data.SqlDbType.VarChar, 10, "ZoneCode"), New System.Data.SqlClient.SqlParameter("@Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@StreetPrice", System.Data.SqlDbType.Money, 8, "StreetPrice")})
        '
        'SqlSelectCommand96
        '
        Me.SqlSelectCommand96.CommandText = "SELECT CourierCode, ZoneCode, Weight, StreetPrice FROM tblCourierPrice"
        Me.SqlSelectCommand96.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand86
        '
        Me.SqlUpdateCommand86.CommandText = resources.GetString("SqlUpdateCommand86.CommandText")
        Me.SqlUpdateCommand86.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand86.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CourierCode", System.Data.SqlDbType.Int, 4, Me.colCourierCode), New System.Data.SqlClient.SqlParameter("@ZoneCode", System.Data.SqlDbType.VarChar, 10, "ZoneCode"), New System.Data.SqlClient.SqlParameter("@Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@StreetPrice", System.Data.SqlDbType.Money, 8, "StreetPrice"), New System.Data.SqlClient.SqlParameter("@Original_CourierCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCourierCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Weight", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Weight", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ZoneCode", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZoneCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaAffinityRate
        '
        Me.sdaAffinityRate.SelectCommand = Me.SqlSelectCommand100
        Me.sdaAffinityRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblAffinityRate, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("AffinityCode", "AffinityCode"), New System.Data.Common.DataColumnMapping("AffinityRate", "AffinityRate")})})
        '
        'SqlSelectCommand100
        '
        Me.SqlSelectCommand100.CommandText = "SELECT AffinityCode, AffinityRate FROM tblAffinityRate"
        Me.SqlSelectCommand100.Connection = Me.SqlConnection1
        '
        'sdaAccountPeriod
        '
        Me.sdaAccountPeriod.DeleteCommand = Me.SqlDeleteCommand14
        Me.sdaAccountPeriod.InsertCommand = Me.SqlInsertCommand14
        Me.sdaAccountPeriod.SelectCommand = Me.SqlSelectCommand14
        Me.sdaAccountPeriod.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblAccountPeriod, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("TransStartDate", "TransStartDate"), New System.Data.Common.DataColumnMapping("TransCloseDate", "TransCloseDate"), New System.Data.Common.DataColumnMapping("RecStartDate", "RecStartDate"), New System.Data.Common.DataColumnMapping("RecEndDate", "RecEndDate"), New System.Data.Common.DataColumnMapping(Me.colPeriodStatus, Me.colPeriodStatus), New System.Data.Common.DataColumnMapping("TaxCalculateDay", "TaxCalculateDay"), New System.Data.Common.DataColumnMapping("Processed", "Processed")})})
        Me.sdaAccountPeriod.UpdateCommand = Me.SqlUpdateCommand14
        '
        'SqlDeleteCommand14
        '
        Me.SqlDeleteCommand14.CommandText = "DELETE FROM tblAccountPeriod WHERE (PeriodCode = @Original_PeriodCode) AND (Site" & _
            "ID = @Original_SiteID)"
        Me.SqlDeleteCommand14.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand14.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand14
        '
        Me.SqlInsertCommand14.CommandText = resources.GetString("SqlInsertCommand14.CommandText")
        Me.SqlInsertCommand14.Connection = Me.SqlConnection1
        Me.SqlInsertCommand14.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@TransStartDate", System.Data.SqlDbType.DateTime, 8, "TransStartDate"), New System.Data.SqlClient.SqlParameter("@TransCloseDate", System.Data.SqlDbType.DateTime, 8, "TransCloseDate"), New System.Data.SqlClient.SqlParameter("@RecStartDate", System.Data.SqlDbType.DateTime, 8, "RecStartDate"), New System.Data.SqlClient.SqlParameter("@RecEndDate", System.Data.SqlDbType.DateTime, 8, "RecEndDate"), New System.Data.SqlClient.SqlParameter("@PeriodStatus", System.Data.SqlDbType.Int, 4, Me.colPeriodStatus), New System.Data.SqlClient.SqlParameter("@TaxCalculateDay", System.Data.SqlDbType.DateTime, 8, "TaxCalculateDay"), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed")})
        '
        'SqlSelectCommand14
        '
        Me.SqlSelectCommand14.CommandText = "SELECT PeriodCode, SiteID, StartDate, EndDate, TransStartDate, TransCloseDate, Re" & _
            "cStartDate, RecEndDate, PeriodStatus, TaxCalculateDay, Processed FROM tblAccount" & _
            "Period"
        Me.SqlSelectCommand14.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand14
        '
        Me.SqlUpdateCommand14.CommandText = resources.GetString("SqlUpdateCommand14.CommandText")
        Me.SqlUpdateCommand14.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand14.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@TransCloseDate", System.Data.SqlDbType.DateTime, 8, "TransCloseDate"), New System.Data.SqlClient.SqlParameter("@PeriodStatus", System.Data.SqlDbType.Int, 4, Me.colPeriodStatus), New System.Data.SqlClient.SqlParameter("@Processed", System.Data.SqlDbType.Bit, 1, "Processed"), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaExternalTransaction
        '
        Me.sdaExternalTransaction.DeleteCommand = Me.SqlDeleteCommand90
        Me.sdaExternalTransaction.InsertCommand = Me.SqlInsertCommand90
        Me.sdaExternalTransaction.SelectCommand = Me.SqlSelectCommand101
        Me.sdaExternalTransaction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblExternalTransaction, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("ChargeAmount", "ChargeAmount"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated")})})
        Me.sdaExternalTransaction.UpdateCommand = Me.SqlUpdateCommand90
        '
        'SqlDeleteCommand90
        '
        Me.SqlDeleteCommand90.CommandText = "DELETE FROM tblExternalTransaction WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand90.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand90.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand90
        '
        Me.SqlInsertCommand90.CommandText = resources.GetString("SqlInsertCommand90.CommandText")
        Me.SqlInsertCommand90.Connection = Me.SqlConnection1
        Me.SqlInsertCommand90.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated")})
        '
        'SqlSelectCommand101
        '
        Me.SqlSelectCommand101.CommandText = "SELECT RefNo, ClientID, ClientCode, SiteID, ItemID, ItemCode, TransDate, ChargeAm" & _
            "ount, Tax, Description, Createdby, DateEntered, Updatedby, LastUpdated FROM tblE" & _
            "xternalTransaction"
        Me.SqlSelectCommand101.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand90
        '
        Me.SqlUpdateCommand90.CommandText = resources.GetString("SqlUpdateCommand90.CommandText")
        Me.SqlUpdateCommand90.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand90.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaClosedExternalTransaction
        '
        Me.sdaClosedExternalTransaction.DeleteCommand = Me.SqlDeleteCommand84
        Me.sdaClosedExternalTransaction.InsertCommand = Me.SqlInsertCommand84
        Me.sdaClosedExternalTransaction.SelectCommand = Me.SqlSelectCommand94
        Me.sdaClosedExternalTransaction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClosedExternalTransaction, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping("ChargeAmount", "ChargeAmount"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Closedby", "Closedby"), New System.Data.Common.DataColumnMapping("DateClosed", "DateClosed")})})
        Me.sdaClosedExternalTransaction.UpdateCommand = Me.SqlUpdateCommand84
        '
        'SqlDeleteCommand84
        '
        Me.SqlDeleteCommand84.CommandText = "DELETE FROM tblClosedExternalTransaction WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand84.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand84.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand84
        '
        Me.SqlInsertCommand84.CommandText = resources.GetString("SqlInsertCommand84.CommandText")
        Me.SqlInsertCommand84.Connection = Me.SqlConnection1
        Me.SqlInsertCommand84.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@DateClosed", System.Data.SqlDbType.DateTime, 8, "DateClosed")})
        '
        'SqlSelectCommand94
        '
        Me.SqlSelectCommand94.CommandText = resources.GetString("SqlSelectCommand94.CommandText")
        Me.SqlSelectCommand94.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand84
        '
        Me.SqlUpdateCommand84.CommandText = resources.GetString("SqlUpdateCommand84.CommandText")
        Me.SqlUpdateCommand84.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand84.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 8, "TransDate"), New System.Data.SqlClient.SqlParameter("@ChargeAmount", System.Data.SqlDbType.Money, 8, "ChargeAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 300, "Description"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 8, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"), New System.Data.SqlClient.SqlParameter("@DateClosed", System.Data.SqlDbType.DateTime, 8, "DateClosed"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaExchangeRate
        '
        Me.sdaExchangeRate.DeleteCommand = Me.SqlDeleteCommand92
        Me.sdaExchangeRate.InsertCommand = Me.SqlInsertCommand92
        Me.sdaExchangeRate.SelectCommand = Me.SqlSelectCommand103
        Me.sdaExchangeRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblExchangeRate, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colCurrencyCode, Me.colCurrencyCode), New System.Data.Common.DataColumnMapping("CurrencyToConv", "CurrencyToConv"), New System.Data.Common.DataColumnMapping("ExchangeRate", "ExchangeRate"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated")})})
        Me.sdaExchangeRate.UpdateCommand = Me.SqlUpdateCommand92
        '
        'SqlDeleteCommand92
        '
        Me.SqlDeleteCommand92.CommandText = "DELETE FROM tblExchangeRate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (CurrencyCode = @Original_CurrencyCode) AND (CurrencyToConv = " & _
            "@Original_CurrencyToConv)"
        Me.SqlDeleteCommand92.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand92.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyToConv", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CurrencyToConv", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand92
        '
        Me.SqlInsertCommand92.CommandText = resources.GetString("SqlInsertCommand92.CommandText")
        Me.SqlInsertCommand92.Connection = Me.SqlConnection1
        Me.SqlInsertCommand92.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.Char, 0, Me.colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CurrencyToConv", System.Data.SqlDbType.Char, 0, "CurrencyToConv"), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated")})
        '
        'SqlSelectCommand103
        '
        Me.SqlSelectCommand103.CommandText = "SELECT CurrencyCode, CurrencyToConv, ExchangeRate, UpdatedBy, LastUpdated FROM tb" & _
            "lExchangeRate"
        Me.SqlSelectCommand103.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand92
        '
        Me.SqlUpdateCommand92.CommandText = resources.GetString("SqlUpdateCommand92.CommandText")
        Me.SqlUpdateCommand92.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand92.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CurrencyCode", System.Data.SqlDbType.Char, 3, Me.colCurrencyCode), New System.Data.SqlClient.SqlParameter("@CurrencyToConv", System.Data.SqlDbType.Char, 3, "CurrencyToConv"), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Original_CurrencyCode", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCurrencyCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CurrencyToConv", System.Data.SqlDbType.Char, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CurrencyToConv", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskAllocation
        '
        Me.sdaHottdeskAllocation.DeleteCommand = Me.SqlDeleteCommand89
        Me.sdaHottdeskAllocation.InsertCommand = Me.SqlInsertCommand89
        Me.sdaHottdeskAllocation.SelectCommand = Me.SqlSelectCommand99
        Me.sdaHottdeskAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblHottdeskAllocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping(Me.colChargeUnit, Me.colChargeUnit), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("AcceptMarkup", "AcceptMarkup")})})
        Me.sdaHottdeskAllocation.UpdateCommand = Me.SqlUpdateCommand89
        '
        'SqlDeleteCommand89
        '
        Me.SqlDeleteCommand89.CommandText = "DELETE FROM tblHottdeskAllocation WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand89.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand89.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand89
        '
        Me.SqlInsertCommand89.CommandText = resources.GetString("SqlInsertCommand89.CommandText")
        Me.SqlInsertCommand89.Connection = Me.SqlConnection1
        Me.SqlInsertCommand89.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup")})
        '
        'SqlSelectCommand99
        '
        Me.SqlSelectCommand99.CommandText = resources.GetString("SqlSelectCommand99.CommandText")
        Me.SqlSelectCommand99.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand89
        '
        Me.SqlUpdateCommand89.CommandText = resources.GetString("SqlUpdateCommand89.CommandText")
        Me.SqlUpdateCommand89.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand89.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@AcceptMarkup", System.Data.SqlDbType.Bit, 1, "AcceptMarkup"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaActiveExtensionView
        '
        Me.sdaActiveExtensionView.SelectCommand = Me.SqlSelectCommand102
        Me.sdaActiveExtensionView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "sp_GetClientExtension", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colExtensionNo, Me.colExtensionNo), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"), New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername)})})
        '
        'SqlSelectCommand102
        '
        Me.SqlSelectCommand102.CommandText = "[sp_GetClientExtension]"
        Me.SqlSelectCommand102.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand102.Connection = Me.SqlConnection1
        Me.SqlSelectCommand102.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@userName", System.Data.SqlDbType.VarChar, 100)})
        '
        'sdaDepartment
        '
        Me.sdaDepartment.DeleteCommand = Me.SqlDeleteCommand91
        Me.sdaDepartment.InsertCommand = Me.SqlInsertCommand91
        Me.sdaDepartment.SelectCommand = Me.SqlSelectCommand104
        Me.sdaDepartment.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblDepartment, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colDepartmentCode, Me.colDepartmentCode), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("IsDefault", "IsDefault")})})
        Me.sdaDepartment.UpdateCommand = Me.SqlUpdateCommand91
        '
        'SqlDeleteCommand91
        '
        Me.SqlDeleteCommand91.CommandText = "DELETE FROM tblDepartment WHERE (DepartmentCode = @Original_DepartmentCode)"
        Me.SqlDeleteCommand91.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand91.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DepartmentCode", System.Data.SqlDbType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colDepartmentCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand91
        '
        Me.SqlInsertCommand91.CommandText = "INSERT INTO tblDepartment(DepartmentCode, Description, IsDefault) VALUES (@Depart" & _
            "mentCode, @Description, @IsDefault)"
        Me.SqlInsertCommand91.Connection = Me.SqlConnection1
        Me.SqlInsertCommand91.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@IsDefault", System.Data.SqlDbType.Bit, 1, "IsDefault")})
        '
        'SqlSelectCommand104
        '
        Me.SqlSelectCommand104.CommandText = "SELECT DepartmentCode, Description, IsDefault FROM tblDepartment"
        Me.SqlSelectCommand104.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand91
        '
        Me.SqlUpdateCommand91.CommandText = "UPDATE tblDepartment SET DepartmentCode = @DepartmentCode, Description = @Descrip" & _
            "tion, IsDefault = @IsDefault WHERE (DepartmentCode = @Original_DepartmentCode)"
        Me.SqlUpdateCommand91.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand91.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DepartmentCode", System.Data.SqlDbType.VarChar, 9, Me.colDepartmentCode), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"), New System.Data.SqlClient.SqlParameter("@IsDefault", System.Data.SqlDbType.Bit, 1, "IsDefault"), New System.Data.SqlClient.SqlParameter("@Original_DepartmentCode", System.Data.SqlDbType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colDepartmentCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaInvoicePreview
        '
        Me.sdaInvoicePreview.DeleteCommand = Me.SqlDeleteCommand100
        Me.sdaInvoicePreview.InsertCommand = Me.SqlInsertCommand55
        Me.sdaInvoicePreview.SelectCommand = Me.SqlSelectCommand63
        Me.sdaInvoicePreview.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblInvoicePreview, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("SubTotal", "SubTotal"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("GrandTotal", "GrandTotal"), New System.Data.Common.DataColumnMapping("BalanceRemaining", "BalanceRemaining"), New System.Data.Common.DataColumnMapping("LoyaltyCredit", "LoyaltyCredit"), New System.Data.Common.DataColumnMapping("BalanceForwarded", "BalanceForwarded"), New System.Data.Common.DataColumnMapping("LessReceipt", "LessReceipt"), New System.Data.Common.DataColumnMapping("InvoiceDate", "InvoiceDate"), New System.Data.Common.DataColumnMapping("BalanceForwardTo", "BalanceForwardTo"), New System.Data.Common.DataColumnMapping("WithHeldTax", "WithHeldTax"), New System.Data.Common.DataColumnMapping("DepositBilled", "DepositBilled"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Journal", "Journal"), New System.Data.Common.DataColumnMapping("DepositRepaid", "DepositRepaid"), New System.Data.Common.DataColumnMapping("ReceiptFromDeposit", "ReceiptFromDeposit"), New System.Data.Common.DataColumnMapping("AgingBalance", "AgingBalance"), New System.Data.Common.DataColumnMapping("AgingBalance60", "AgingBalance60"), New System.Data.Common.DataColumnMapping("AgingBalance90", "AgingBalance90"), New System.Data.Common.DataColumnMapping("DepositHeld", "DepositHeld"), New System.Data.Common.DataColumnMapping("DepositOutstanding", "DepositOutstanding"), New System.Data.Common.DataColumnMapping("ServiceTax", "ServiceTax")})})
        Me.sdaInvoicePreview.UpdateCommand = Me.SqlUpdateCommand100
        '
        'SqlDeleteCommand100
        '
        Me.SqlDeleteCommand100.CommandText = "DELETE FROM tblInvoicePreview WHERE (InvoiceNo = @Original_InvoiceNo)"
        Me.SqlDeleteCommand100.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand100.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand55
        '
        Me.SqlInsertCommand55.CommandText = resources.GetString("SqlInsertCommand55.CommandText")
        Me.SqlInsertCommand55.Connection = Me.SqlConnection1
        Me.SqlInsertCommand55.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@SubTotal", System.Data.SqlDbType.Money, 8, "SubTotal"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Money, 8, "Tax"), New System.Data.SqlClient.SqlParameter("@GrandTotal", System.Data.SqlDbType.Money, 8, "GrandTotal"), New System.Data.SqlClient.SqlParameter("@BalanceRemaining", System.Data.SqlDbType.Money, 8, "BalanceRemaining"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 8, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@BalanceForwarded", System.Data.SqlDbType.Money, 8, "BalanceForwarded"), New System.Data.SqlClient.SqlParameter("@LessReceipt", System.Data.SqlDbType.Money, 8, "LessReceipt"), New System.Data.SqlClient.SqlParameter("@InvoiceDate", System.Data.SqlDbType.DateTime, 8, "InvoiceDate"), New System.Data.SqlClient.SqlParameter("@BalanceForwardTo", System.Data.SqlDbType.Money, 8, "BalanceForwardTo"), New System.Data.SqlClient.SqlParameter("@WithHeldTax", System.Data.SqlDbType.Money, 8, "WithHeldTax"), New System.Data.SqlClient.SqlParameter("@DepositBilled", System.Data.SqlDbType.Money, 8, "DepositBilled"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Journal", System.Data.SqlDbType.Money, 8, "Journal"), New System.Data.SqlClient.SqlParameter("@DepositRepaid", System.Data.SqlDbType.Money, 8, "DepositRepaid"), New System.Data.SqlClient.SqlParameter("@ReceiptFromDeposit", System.Data.SqlDbType.Money, 8, "ReceiptFromDeposit"), New System.Data.SqlClient.SqlParameter("@AgingBalance", System.Data.SqlDbType.Money, 8, "AgingBalance"), New System.Data.SqlClient.SqlParameter("@AgingBalance60", System.Data.SqlDbType.Money, 8, "AgingBalance60"), New System.Data.SqlClient.SqlParameter("@AgingBalance90", System.Data.SqlDbType.Money, 8, "AgingBalance90"), New System.Data.SqlClient.SqlParameter("@DepositHeld", System.Data.SqlDbType.Money, 8, "DepositHeld"), New System.Data.SqlClient.SqlParameter("@DepositOutstanding", System.Data.SqlDbType.Money, 8, "DepositOutstanding"), New System.Data.SqlClient.SqlParameter("@ServiceTax", System.Data.SqlDbType.Money, 8, "ServiceTax")})
        '
        'SqlSelectCommand63
        '
        Me.SqlSelectCommand63.CommandText = resources.GetString("SqlSelectCommand63.CommandText")
        Me.SqlSelectCommand63.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand100
        '
        Me.SqlUpdateCommand100.CommandText = resources.GetString("SqlUpdateCommand100.CommandText")
        Me.SqlUpdateCommand100.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand100.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 18, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@SubTotal", System.Data.SqlDbType.Money, 8, "SubTotal"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Money, 8, "Tax"), New System.Data.SqlClient.SqlParameter("@GrandTotal", System.Data.SqlDbType.Money, 8, "GrandTotal"), New System.Data.SqlClient.SqlParameter("@BalanceRemaining", System.Data.SqlDbType.Money, 8, "BalanceRemaining"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 8, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@BalanceForwarded", System.Data.SqlDbType.Money, 8, "BalanceForwarded"), New System.Data.SqlClient.SqlParameter("@LessReceipt", System.Data.SqlDbType.Money, 8, "LessReceipt"), New System.Data.SqlClient.SqlParameter("@InvoiceDate", System.Data.SqlDbType.DateTime, 8, "InvoiceDate"), New System.Data.SqlClient.SqlParameter("@BalanceForwardTo", System.Data.SqlDbType.Money, 8, "BalanceForwardTo"), New System.Data.SqlClient.SqlParameter("@WithHeldTax", System.Data.SqlDbType.Money, 8, "WithHeldTax"), New System.Data.SqlClient.SqlParameter("@DepositBilled", System.Data.SqlDbType.Money, 8, "DepositBilled"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Journal", System.Data.SqlDbType.Money, 8, "Journal"), New System.Data.SqlClient.SqlParameter("@DepositRepaid", System.Data.SqlDbType.Money, 8, "DepositRepaid"), New System.Data.SqlClient.SqlParameter("@ReceiptFromDeposit", System.Data.SqlDbType.Money, 8, "ReceiptFromDeposit"), New System.Data.SqlClient.SqlParameter("@AgingBalance", System.Data.SqlDbType.Money, 8, "AgingBalance"), New System.Data.SqlClient.SqlParameter("@AgingBalance60", System.Data.SqlDbType.Money, 8, "AgingBalance60"), New System.Data.SqlClient.SqlParameter("@AgingBalance90", System.Data.SqlDbType.Money, 8, "AgingBalance90"), New System.Data.SqlClient.SqlParameter("@DepositHeld", System.Data.SqlDbType.Money, 8, "DepositHeld"), New System.Data.SqlClient.SqlParameter("@DepositOutstanding", System.Data.SqlDbType.Money, 8, "DepositOutstanding"), New System.Data.SqlClient.SqlParameter("@ServiceTax", System.Data.SqlDbType.Money, 8, "ServiceTax"), New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaInvoiceLinePreview
        '
        Me.sdaInvoiceLinePreview.DeleteCommand = Me.SqlDeleteCommand94
        Me.sdaInvoiceLinePreview.InsertCommand = Me.SqlInsertCommand94
        Me.sdaInvoiceLinePreview.SelectCommand = Me.SqlSelectCommand106
        Me.sdaInvoiceLinePreview.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblInvoiceLinePreview, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colInvoiceNo, Me.colInvoiceNo), New System.Data.Common.DataColumnMapping("InvoiceLineNo", "InvoiceLineNo"), New System.Data.Common.DataColumnMapping(Me.colActivityID, Me.colActivityID), New System.Data.Common.DataColumnMapping("ActivityCode", "ActivityCode"), New System.Data.Common.DataColumnMapping(Me.colInvoiceID, Me.colInvoiceID), New System.Data.Common.DataColumnMapping("InvoiceCode", "InvoiceCode"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("TransDate", "TransDate"), New System.Data.Common.DataColumnMapping(Me.colPeriodCode, Me.colPeriodCode), New System.Data.Common.DataColumnMapping("UnitQty", "UnitQty"), New System.Data.Common.DataColumnMapping("UnitCharge", "UnitCharge"), New System.Data.Common.DataColumnMapping("BillingAmount", "BillingAmount"), New System.Data.Common.DataColumnMapping("Tax", "Tax"), New System.Data.Common.DataColumnMapping("WithheldTax", "WithheldTax"), New System.Data.Common.DataColumnMapping("TaxRate", "TaxRate"), New System.Data.Common.DataColumnMapping("WithHeldTaxRate", "WithHeldTaxRate"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SubClientCode", "SubClientCode"), New System.Data.Common.DataColumnMapping("SubClientName", "SubClientName"), New System.Data.Common.DataColumnMapping(Me.colTravellingSiteID, Me.colTravellingSiteID), New System.Data.Common.DataColumnMapping("HomeCurrency", "HomeCurrency"), New System.Data.Common.DataColumnMapping("trvCurrency", "trvCurrency"), New System.Data.Common.DataColumnMapping("trvUnitCharge", "trvUnitCharge"), New System.Data.Common.DataColumnMapping("trvBillingAmount", "trvBillingAmount"), New System.Data.Common.DataColumnMapping("trvTax", "trvTax"), New System.Data.Common.DataColumnMapping("trvTaxRate", "trvTaxRate"), New System.Data.Common.DataColumnMapping("ExchangeRate", "ExchangeRate"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("DateEntered", "DateEntered"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("TransactionNo", "TransactionNo"), New System.Data.Common.DataColumnMapping("TransactionType", "TransactionType"), New System.Data.Common.DataColumnMapping("ServiceTax", "ServiceTax"), New System.Data.Common.DataColumnMapping("ServiceTaxRate", "ServiceTaxRate"), New System.Data.Common.DataColumnMapping("trvServiceTax", "trvServiceTax"), New System.Data.Common.DataColumnMapping("trvServiceTaxRate", "trvServiceTaxRate")})})
        Me.sdaInvoiceLinePreview.UpdateCommand = Me.SqlUpdateCommand94
        '
        'SqlDeleteCommand94
        '
        Me.SqlDeleteCommand94.CommandText = "DELETE FROM tblInvoiceLinePreview" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE " & _
            "(InvoiceNo = @Original_InvoiceNo) AND (InvoiceLineNo = @Original_InvoiceLineNo)"
        Me.SqlDeleteCommand94.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand94.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_InvoiceNo", System.Data.SqlDbType.VarChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colInvoiceNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_InvoiceLineNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InvoiceLineNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand94
        '
        Me.SqlInsertCommand94.CommandText = resources.GetString("SqlInsertCommand94.CommandText")
        Me.SqlInsertCommand94.Connection = Me.SqlConnection1
        Me.SqlInsertCommand94.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@InvoiceNo", System.Data.SqlDbType.VarChar, 0, Me.colInvoiceNo), New System.Data.SqlClient.SqlParameter("@InvoiceLineNo", System.Data.SqlDbType.Int, 0, "InvoiceLineNo"), New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 0, Me.colActivityID), New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 0, "ActivityCode"), New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 0, Me.colInvoiceID), New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 0, "InvoiceCode"), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 0, Me.colItemID), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 0, "TransDate"), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@UnitQty", System.Data.SqlDbType.Int, 0, "UnitQty"), New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 0, "UnitCharge"), New System.Data.SqlClient.SqlParameter("@BillingAmount", System.Data.SqlDbType.Money, 0, "BillingAmount"), New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithheldTax", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(19, Byte), CType(2, Byte), "WithheldTax", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(3, Byte), "TaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@WithHeldTaxRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "WithHeldTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 0, "Description"), New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 0, "SubClientCode"), New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 0, "SubClientName"), New System.Data.SqlClient.SqlParameter("@TravellingSiteID", System.Data.SqlDbType.VarChar, 0, Me.colTravellingSiteID), New System.Data.SqlClient.SqlParameter("@HomeCurrency", System.Data.SqlDbType.Char, 0, "HomeCurrency"), New System.Data.SqlClient.SqlParameter("@trvCurrency", System.Data.SqlDbType.Char, 0, "trvCurrency"), New System.Data.SqlClient.SqlParameter("@trvUnitCharge", System.Data.SqlDbType.Money, 0, "trvUnitCharge"), New System.Data.SqlClient.SqlParameter("@trvBillingAmount", System.Data.SqlDbType.Money, 0, "trvBillingAmount"), New System.Data.SqlClient.SqlParameter("@trvTax", System.Data.SqlDbType.Money, 0, "trvTax"), New System.Data.SqlClient.SqlParameter("@trvTaxRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(3, Byte), "trvTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@ExchangeRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(6, Byte), "ExchangeRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateEntered", System.Data.SqlDbType.DateTime, 0, "DateEntered"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@TransactionNo", System.Data.SqlDbType.Int, 0, "TransactionNo"), New System.Data.SqlClient.SqlParameter("@TransactionType", System.Data.SqlDbType.Int, 0, "TransactionType"), New System.Data.SqlClient.SqlParameter("@ServiceTax", System.Data.SqlDbType.Int, 0, "ServiceTax"), New System.Data.SqlClient.SqlParameter("@ServiceTaxRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ServiceTaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@trvServiceTax", System.Data.SqlDbType.Int, 0, "trvServiceTax"), New System.Data.SqlClient.SqlParameter("@trvServiceTaxRate", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "trvServiceTaxRate", System.Data.DataRowVersion.Current, Nothing)})
        '
        'SqlSelectCommand106
        '
        Me.SqlSelectCommand106.CommandText = resources.GetString("SqlSelectCommand106.CommandText")
        Me.SqlSelectCommand106.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand94
        '
        Me.SqlUpdateCommand94.CommandText = resources.GetString("SqlUpdateCommand94.CommandText")
        Me.SqlUpdateCommand94.Connection = Me.SqlConnection1

    End Sub

#End Region

End Class
