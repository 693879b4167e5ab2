Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.SqlUpdateCommand171.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@DiscountRate", System.Data.SqlDbType.Money, 8, "DiscountRate"), New System.Data.SqlClient.SqlParameter("@DiscountPeriod", System.Data.SqlDbType.SmallInt, 2, "DiscountPeriod"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.VarChar, 300, "Notes"), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaLocationIBSSetting
        '
        Me.sdaLocationIBSSetting.DeleteCommand = Me.SqlDeleteCommand172
        Me.sdaLocationIBSSetting.InsertCommand = Me.SqlInsertCommand172
        Me.sdaLocationIBSSetting.SelectCommand = Me.SqlSelectCommand192
        Me.sdaLocationIBSSetting.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblLocationIBSSetting, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping("MinMBPerDay", "MinMBPerDay"), New System.Data.Common.DataColumnMapping("DefaultChargePerMin", "DefaultChargePerMin"), New System.Data.Common.DataColumnMapping("DefaultChargePerMB", "DefaultChargePerMB"), New System.Data.Common.DataColumnMapping(Me.colComplementary, Me.colComplementary), New System.Data.Common.DataColumnMapping(Me.colChargeType, Me.colChargeType)})})
        Me.sdaLocationIBSSetting.UpdateCommand = Me.SqlUpdateCommand172
        '
        'SqlDeleteCommand172
        '
        Me.SqlDeleteCommand172.CommandText = "DELETE FROM tblLocationIBSSetting WHERE (LocationCode = @Original_LocationCode)"
        Me.SqlDeleteCommand172.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand172.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand172
        '
        Me.SqlInsertCommand172.CommandText = resources.GetString("SqlInsertCommand172.CommandText")
        Me.SqlInsertCommand172.Connection = Me.SqlConnection1
        Me.SqlInsertCommand172.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@MinMBPerDay", System.Data.SqlDbType.Money, 8, "MinMBPerDay"), New System.Data.SqlClient.SqlParameter("@DefaultChargePerMin", System.Data.SqlDbType.Money, 8, "DefaultChargePerMin"), New System.Data.SqlClient.SqlParameter("@DefaultChargePerMB", System.Data.SqlDbType.Money, 8, "DefaultChargePerMB"), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType)})
        '
        'SqlSelectCommand192
        '
        Me.SqlSelectCommand192.CommandText = "SELECT LocationCode, MinMBPerDay, DefaultChargePerMin, DefaultChargePerMB, Compl" & _
        "ementary, ChargeType FROM tblLocationIBSSetting"
        Me.SqlSelectCommand192.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand172
        '
        Me.SqlUpdateCommand172.CommandText = resources.GetString("SqlUpdateCommand172.CommandText")
        Me.SqlUpdateCommand172.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand172.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@MinMBPerDay", System.Data.SqlDbType.Money, 8, "MinMBPerDay"), New System.Data.SqlClient.SqlParameter("@DefaultChargePerMin", System.Data.SqlDbType.Money, 8, "DefaultChargePerMin"), New System.Data.SqlClient.SqlParameter("@DefaultChargePerMB", System.Data.SqlDbType.Money, 8, "DefaultChargePerMB"), New System.Data.SqlClient.SqlParameter("@Complementary", System.Data.SqlDbType.Int, 4, Me.colComplementary), New System.Data.SqlClient.SqlParameter("@ChargeType", System.Data.SqlDbType.Int, 4, Me.colChargeType), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskClientService
        '
        Me.sdaHottdeskClientService.DeleteCommand = Me.SqlDeleteCommand173
        Me.sdaHottdeskClientService.InsertCommand = Me.SqlInsertCommand173
        Me.sdaHottdeskClientService.SelectCommand = Me.SqlSelectCommand193
        Me.sdaHottdeskClientService.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblHottdeskClientService, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping(Me.colServiceID, Me.colServiceID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("RefNo", "RefNo")})})
        Me.sdaHottdeskClientService.UpdateCommand = Me.SqlUpdateCommand173
        '
        'SqlDeleteCommand173
        '
        Me.SqlDeleteCommand173.CommandText = "DELETE FROM tblHottdeskClientService WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand173.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand173.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand173
        '
        Me.SqlInsertCommand173.CommandText = resources.GetString("SqlInsertCommand173.CommandText")
        Me.SqlInsertCommand173.Connection = Me.SqlConnection1
        Me.SqlInsertCommand173.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated")})
        '
        'SqlSelectCommand193
        '
        Me.SqlSelectCommand193.CommandText = "SELECT Username, ServiceID, StartDate, EndDate, LastDateBilled, ListPrice, Price" & _
        ", DateCreated, AcceptMarkUp, ReverseProrata, Terminated, RefNo FROM tblHottdeskC" & _
        "lientService"
        Me.SqlSelectCommand193.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand173
        '
        Me.SqlUpdateCommand173.CommandText = resources.GetString("SqlUpdateCommand173.CommandText")
        Me.SqlUpdateCommand173.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand173.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaServiceTax
        '
        Me.sdaServiceTax.DeleteCommand = Me.SqlDeleteCommand174
        Me.sdaServiceTax.InsertCommand = Me.SqlInsertCommand174
        Me.sdaServiceTax.SelectCommand = Me.SqlSelectCommand194
        Me.sdaServiceTax.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblServiceTax, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colTaxCode, Me.colTaxCode), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode), New System.Data.Common.DataColumnMapping("TaxLevel", "TaxLevel")})})
        Me.sdaServiceTax.UpdateCommand = Me.SqlUpdateCommand174
        '
        'SqlDeleteCommand174
        '
        Me.SqlDeleteCommand174.CommandText = "DELETE FROM tblServiceTax WHERE (TaxCode = @Original_TaxCode)"
        Me.SqlDeleteCommand174.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand174.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_TaxCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colTaxCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand174
        '
        Me.SqlInsertCommand174.CommandText = resources.GetString("SqlInsertCommand174.CommandText")
        Me.SqlInsertCommand174.Connection = Me.SqlConnection1
        Me.SqlInsertCommand174.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@TaxLevel", System.Data.SqlDbType.Int, 4, "TaxLevel")})
        '
        'SqlSelectCommand194
        '
        Me.SqlSelectCommand194.CommandText = "SELECT TaxCode, Name, Description, CountryCode, TaxLevel FROM tblServiceTax"
        Me.SqlSelectCommand194.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand174
        '
        Me.SqlUpdateCommand174.CommandText = resources.GetString("SqlUpdateCommand174.CommandText")
        Me.SqlUpdateCommand174.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand174.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 200, "Description"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@TaxLevel", System.Data.SqlDbType.Int, 4, "TaxLevel"), New System.Data.SqlClient.SqlParameter("@Original_TaxCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colTaxCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@TaxCode", System.Data.SqlDbType.Int, 4, Me.colTaxCode)})
        '
        'sdaServiceTaxRate
        '
        Me.sdaServiceTaxRate.DeleteCommand = Me.SqlDeleteCommand175
        Me.sdaServiceTaxRate.InsertCommand = Me.SqlInsertCommand175
        Me.sdaServiceTaxRate.SelectCommand = Me.SqlSelectCommand195
        Me.sdaServiceTaxRate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblServiceTaxRate, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colTaxCode, Me.colTaxCode), New System.Data.Common.DataColumnMapping("TaxRateRef", "TaxRateRef"), New System.Data.Common.DataColumnMapping("TaxRate", "TaxRate"), New System.Data.Common.DataColumnMapping("DateEffective", "DateEffective"), New System.Data.Common.DataColumnMapping("DateEnd", "DateEnd"), New System.Data.Common.DataColumnMapping("Mutiphier", "Mutiphier")})})
        Me.sdaServiceTaxRate.UpdateCommand = Me.SqlUpdateCommand175
        '
        'SqlDeleteCommand175
        '
        Me.SqlDeleteCommand175.CommandText = "DELETE FROM tblServiceTaxRate WHERE (TaxCode = @Original_TaxCode) AND (TaxRateRe" & _
        "f = @Original_TaxRateRef)"
        Me.SqlDeleteCommand175.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand175.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_TaxCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colTaxCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TaxRateRef", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TaxRateRef", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand175
        '
        Me.SqlInsertCommand175.CommandText = resources.GetString("SqlInsertCommand175.CommandText")
        Me.SqlInsertCommand175.Connection = Me.SqlConnection1
        Me.SqlInsertCommand175.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@TaxCode", System.Data.SqlDbType.Int, 4, Me.colTaxCode), New System.Data.SqlClient.SqlParameter("@TaxRateRef", System.Data.SqlDbType.Int, 4, "TaxRateRef"), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "TaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DateEffective", System.Data.SqlDbType.DateTime, 8, "DateEffective"), New System.Data.SqlClient.SqlParameter("@DateEnd", System.Data.SqlDbType.DateTime, 8, "DateEnd"), New System.Data.SqlClient.SqlParameter("@Mutiphier", System.Data.SqlDbType.Int, 4, "Mutiphier")})
        '
        'SqlSelectCommand195
        '
        Me.SqlSelectCommand195.CommandText = "SELECT TaxCode, TaxRateRef, TaxRate, DateEffective, DateEnd, Mutiphier FROM tblSe" & _
        "rviceTaxRate"
        Me.SqlSelectCommand195.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand175
        '
        Me.SqlUpdateCommand175.CommandText = resources.GetString("SqlUpdateCommand175.CommandText")
        Me.SqlUpdateCommand175.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand175.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@TaxCode", System.Data.SqlDbType.Int, 4, Me.colTaxCode), New System.Data.SqlClient.SqlParameter("@TaxRateRef", System.Data.SqlDbType.Int, 4, "TaxRateRef"), New System.Data.SqlClient.SqlParameter("@TaxRate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "TaxRate", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@DateEffective", System.Data.SqlDbType.DateTime, 8, "DateEffective"), New System.Data.SqlClient.SqlParameter("@DateEnd", System.Data.SqlDbType.DateTime, 8, "DateEnd"), New System.Data.SqlClient.SqlParameter("@Mutiphier", System.Data.SqlDbType.Int, 4, "Mutiphier"), New System.Data.SqlClient.SqlParameter("@Original_TaxCode", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colTaxCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_TaxRateRef", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TaxRateRef", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskClientServiceActive
        '
        Me.sdaHottdeskClientServiceActive.DeleteCommand = Me.SqlDeleteCommand176
        Me.sdaHottdeskClientServiceActive.InsertCommand = Me.SqlInsertCommand176
        Me.sdaHottdeskClientServiceActive.SelectCommand = Me.SqlSelectCommand196
        Me.sdaHottdeskClientServiceActive.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblHottdeskClientServiceActive, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colServiceID, Me.colServiceID), New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled"), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata")})})
        Me.sdaHottdeskClientServiceActive.UpdateCommand = Me.SqlUpdateCommand176
        '
        'SqlDeleteCommand176
        '
        Me.SqlDeleteCommand176.CommandText = "DELETE FROM tblHottdeskClientServiceActive WHERE (ServiceID = @Original_ServiceI" & _
        "D) AND (Username = @Original_Username)"
        Me.SqlDeleteCommand176.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand176.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colServiceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand176
        '
        Me.SqlInsertCommand176.CommandText = resources.GetString("SqlInsertCommand176.CommandText")
        Me.SqlInsertCommand176.Connection = Me.SqlConnection1
        Me.SqlInsertCommand176.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata")})
        '
        'SqlSelectCommand196
        '
        Me.SqlSelectCommand196.CommandText = "SELECT ServiceID, Username, StartDate, EndDate, LastDateBilled, ListPrice, Price" & _
        ", DateCreated, AcceptMarkUp, ReverseProrata FROM tblHottdeskClientServiceActive"
        Me.SqlSelectCommand196.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand176
        '
        Me.SqlUpdateCommand176.CommandText = resources.GetString("SqlUpdateCommand176.CommandText")
        Me.SqlUpdateCommand176.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand176.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 8, "EndDate"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 1, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colServiceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskServiceView
        '
        Me.sdaHottdeskServiceView.SelectCommand = Me.SqlSelectCommand197
        Me.sdaHottdeskServiceView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.view_HottdeskService, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colServiceID, Me.colServiceID), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping(Me.colCurrencyCode, Me.colCurrencyCode)})})
        '
        'SqlSelectCommand197
        '
        Me.SqlSelectCommand197.CommandText = "SELECT ServiceID, Description, ItemID, SiteID, Price, CurrencyCode FROM view_Hot" & _
        "tdeskService"
        Me.SqlSelectCommand197.Connection = Me.SqlConnection1
        '
        'sdaObretroTeamMessage
        '
        Me.sdaObretroTeamMessage.DeleteCommand = Me.SqlDeleteCommand177
        Me.sdaObretroTeamMessage.InsertCommand = Me.SqlInsertCommand177
        Me.sdaObretroTeamMessage.SelectCommand = Me.SqlSelectCommand198
        Me.sdaObretroTeamMessage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblObretroTeamMessage, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("Message", "Message"), New System.Data.Common.DataColumnMapping("AltMessage", "AltMessage")})})
        Me.sdaObretroTeamMessage.UpdateCommand = Me.SqlUpdateCommand177
        '
        'SqlDeleteCommand177
        '
        Me.SqlDeleteCommand177.CommandText = "DELETE FROM tblObretroTeamMessage WHERE (Username = @Original_Username) AND (Al" & _
        "tMessage = @Original_AltMessage) AND (Message = @Original_Message)"
        Me.SqlDeleteCommand177.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand177.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AltMessage", System.Data.SqlDbType.NVarChar, 1000, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AltMessage", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Message", System.Data.SqlDbType.NVarChar, 1000, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Message", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand177
        '
        Me.SqlInsertCommand177.CommandText = resources.GetString("SqlInsertCommand177.CommandText")
        Me.SqlInsertCommand177.Connection = Me.SqlConnection1
        Me.SqlInsertCommand177.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Message", System.Data.SqlDbType.NVarChar, 1000, "Message"), New System.Data.SqlClient.SqlParameter("@AltMessage", System.Data.SqlDbType.NVarChar, 1000, "AltMessage")})
        '
        'SqlSelectCommand198
        '
        Me.SqlSelectCommand198.CommandText = "SELECT Username, Message, AltMessage FROM tblObretroTeamMessage"
        Me.SqlSelectCommand198.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand177
        '
        Me.SqlUpdateCommand177.CommandText = resources.GetString("SqlUpdateCommand177.CommandText")
        Me.SqlUpdateCommand177.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand177.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Message", System.Data.SqlDbType.NVarChar, 1000, "Message"), New System.Data.SqlClient.SqlParameter("@AltMessage", System.Data.SqlDbType.NVarChar, 1000, "AltMessage"), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_AltMessage", System.Data.SqlDbType.NVarChar, 1000, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AltMessage", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Message", System.Data.SqlDbType.NVarChar, 1000, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Message", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualOfficeProduct
        '
        Me.sdaVirtualOfficeProduct.DeleteCommand = Me.SqlDeleteCommand168
        Me.sdaVirtualOfficeProduct.InsertCommand = Me.SqlInsertCommand168
        Me.sdaVirtualOfficeProduct.SelectCommand = Me.SqlSelectCommand188
        Me.sdaVirtualOfficeProduct.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblVirtualOfficeProduct, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaVirtualOfficeProduct.UpdateCommand = Me.SqlUpdateCommand168
        '
        'SqlDeleteCommand168
        '
        Me.SqlDeleteCommand168.CommandText = "DELETE FROM tblVirtualOfficeProduct WHERE (ItemID = @Original_ItemID)"
        Me.SqlDeleteCommand168.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand168.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand168
        '
        Me.SqlInsertCommand168.CommandText = "INSERT INTO tblVirtualOfficeProduct(ItemID, Description) VALUES (@ItemID, @Descri" & _
        "ption)"
        Me.SqlInsertCommand168.Connection = Me.SqlConnection1
        Me.SqlInsertCommand168.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description")})
        '
        'SqlSelectCommand188
        '
        Me.SqlSelectCommand188.CommandText = "SELECT ItemID, Description FROM tblVirtualOfficeProduct"
        Me.SqlSelectCommand188.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand168
        '
        Me.SqlUpdateCommand168.CommandText = "UPDATE tblVirtualOfficeProduct SET ItemID = @ItemID, Description = @Description " & _
        "WHERE (ItemID = @Original_ItemID)"
        Me.SqlUpdateCommand168.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand168.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskServiceAvailability
        '
        Me.sdaHottdeskServiceAvailability.DeleteCommand = Me.SqlDeleteCommand178
        Me.sdaHottdeskServiceAvailability.InsertCommand = Me.SqlInsertCommand178
        Me.sdaHottdeskServiceAvailability.SelectCommand = Me.SqlSelectCommand199
        Me.sdaHottdeskServiceAvailability.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblHottdeskServiceAvailability, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colServiceID, Me.colServiceID), New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode)})})
        Me.sdaHottdeskServiceAvailability.UpdateCommand = Me.SqlUpdateCommand178
        '
        'SqlDeleteCommand178
        '
        Me.SqlDeleteCommand178.CommandText = "DELETE FROM tblHottdeskServiceAvailability WHERE (CountryCode = @Original_Countr" & _
        "yCode) AND (ServiceID = @Original_ServiceID)"
        Me.SqlDeleteCommand178.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand178.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colServiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand178
        '
        Me.SqlInsertCommand178.CommandText = "INSERT INTO tblHottdeskServiceAvailability(ServiceID, CountryCode) VALUES (@Serv" & _
        "iceID, @CountryCode)"
        Me.SqlInsertCommand178.Connection = Me.SqlConnection1
        Me.SqlInsertCommand178.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, Me.colCountryCode)})
        '
        'SqlSelectCommand199
        '
        Me.SqlSelectCommand199.CommandText = "SELECT ServiceID, CountryCode FROM tblHottdeskServiceAvailability"
        Me.SqlSelectCommand199.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand178
        '
        Me.SqlUpdateCommand178.CommandText = "UPDATE tblHottdeskServiceAvailability SET ServiceID = @ServiceID, CountryCode = " & _
        "@CountryCode WHERE (CountryCode = @Original_CountryCode) AND (ServiceID = @Origi" & _
        "nal_ServiceID)"
        Me.SqlUpdateCommand178.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand178.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ServiceID", System.Data.SqlDbType.Int, 4, Me.colServiceID), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ServiceID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colServiceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaVirtualOfficeClientCreation
        '
        Me.sdaVirtualOfficeClientCreation.DeleteCommand = Me.SqlDeleteCommand179
        Me.sdaVirtualOfficeClientCreation.InsertCommand = Me.SqlInsertCommand179
        Me.sdaVirtualOfficeClientCreation.SelectCommand = Me.SqlSelectCommand200
        Me.sdaVirtualOfficeClientCreation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblVirtualOfficeClientCreation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProspectID", "ProspectID"), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy")})})
        Me.sdaVirtualOfficeClientCreation.UpdateCommand = Me.SqlUpdateCommand179
        '
        'SqlDeleteCommand179
        '
        Me.SqlDeleteCommand179.CommandText = "DELETE FROM tblVirtualOfficeClientCreation WHERE (ProspectID = @Original_Prospect" & _
        "ID)"
        Me.SqlDeleteCommand179.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand179.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ProspectID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProspectID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand179
        '
        Me.SqlInsertCommand179.CommandText = "INSERT INTO tblVirtualOfficeClientCreation(ProspectID, ClientID, DateCreated, Cre" & _
        "atedBy) VALUES (@ProspectID, @ClientID, @DateCreated, @CreatedBy)"
        Me.SqlInsertCommand179.Connection = Me.SqlConnection1
        Me.SqlInsertCommand179.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProspectID", System.Data.SqlDbType.Int, 4, "ProspectID"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy")})
        '
        'SqlSelectCommand200
        '
        Me.SqlSelectCommand200.CommandText = "SELECT ProspectID, ClientID, DateCreated, CreatedBy FROM tblVirtualOfficeClientC" & _
        "reation"
        Me.SqlSelectCommand200.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand179
        '
        Me.SqlUpdateCommand179.CommandText = "UPDATE tblVirtualOfficeClientCreation SET ProspectID = @ProspectID, ClientID = @C" & _
        "lientID, DateCreated = @DateCreated, CreatedBy = @CreatedBy WHERE (ProspectID = " & _
        "@Original_ProspectID)"
        Me.SqlUpdateCommand179.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand179.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ProspectID", System.Data.SqlDbType.Int, 4, "ProspectID"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@Original_ProspectID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProspectID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaExtensionPool
        '
        Me.sdaExtensionPool.DeleteCommand = Me.SqlDeleteCommand180
        Me.sdaExtensionPool.InsertCommand = Me.SqlInsertCommand180
        Me.sdaExtensionPool.SelectCommand = Me.SqlSelectCommand201
        Me.sdaExtensionPool.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblExtensionPool, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colExtensionNo, Me.colExtensionNo), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode)})})
        Me.sdaExtensionPool.UpdateCommand = Me.SqlUpdateCommand180
        '
        'SqlDeleteCommand180
        '
        Me.SqlDeleteCommand180.CommandText = "DELETE FROM [tblExtensionPool] WHERE (([ExtensionNo] = @Original_ExtensionNo) AN" & _
        "D ([LocationCode] = @Original_LocationCode))"
        Me.SqlDeleteCommand180.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand180.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colExtensionNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand180
        '
        Me.SqlInsertCommand180.CommandText = resources.GetString("SqlInsertCommand180.CommandText")
        Me.SqlInsertCommand180.Connection = Me.SqlConnection1
        Me.SqlInsertCommand180.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 0, Me.colExtensionNo), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, Me.colLocationCode)})
        '
        'SqlSelectCommand201
        '
        Me.SqlSelectCommand201.CommandText = "SELECT                  ExtensionNo, LocationCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM                     tblExt" & _
        "ensionPool"
        Me.SqlSelectCommand201.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand180
        '
        Me.SqlUpdateCommand180.CommandText = resources.GetString("SqlUpdateCommand180.CommandText")
        Me.SqlUpdateCommand180.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand180.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 0, Me.colExtensionNo), New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colExtensionNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaWebEnquiry
        '
        Me.sdaWebEnquiry.SelectCommand = Me.SqlSelectCommand202
        Me.sdaWebEnquiry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.view_WebEnquiry, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("PhoneNo", "PhoneNo"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping(Me.colCityCode, Me.colCityCode), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("EnquiryTypeID", "EnquiryTypeID"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("ContactMethod", "ContactMethod"), New System.Data.Common.DataColumnMapping("ContactMethodDesc", "ContactMethodDesc"), New System.Data.Common.DataColumnMapping("DomainCode", "DomainCode"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("MyInterestType", "MyInterestType"), New System.Data.Common.DataColumnMapping("MyInterestTypeDesc", "MyInterestTypeDesc"), New System.Data.Common.DataColumnMapping("TourDate", "TourDate"), New System.Data.Common.DataColumnMapping("TourHour", "TourHour"), New System.Data.Common.DataColumnMapping("TourMin", "TourMin"), New System.Data.Common.DataColumnMapping("TourDateDesc", "TourDateDesc"), New System.Data.Common.DataColumnMapping("TourTimeDesc", "TourTimeDesc"), New System.Data.Common.DataColumnMapping("LocationToTour", "LocationToTour"), New System.Data.Common.DataColumnMapping("Comments", "Comments")})})
        '
        'SqlSelectCommand202
        '
        Me.SqlSelectCommand202.CommandText = resources.GetString("SqlSelectCommand202.CommandText")
        Me.SqlSelectCommand202.Connection = Me.SqlConnection1
        '
        'sdaWebEnquiryMyLocation
        '
        Me.sdaWebEnquiryMyLocation.SelectCommand = Me.SqlSelectCommand203
        Me.sdaWebEnquiryMyLocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.view_WebEnquiryMyLocation, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand203
        '
        Me.SqlSelectCommand203.CommandText = "SELECT RefNo, LocationCode, Description FROM view_WebEnquiryMyLocation"
        Me.SqlSelectCommand203.Connection = Me.SqlConnection1
        '
        'sdaWebEnquiryMyProduct
        '
        Me.sdaWebEnquiryMyProduct.SelectCommand = Me.SqlSelectCommand204
        Me.sdaWebEnquiryMyProduct.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.view_WebEnquiryMyProduct, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("ProductCode", "ProductCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode")})})
        '
        'SqlSelectCommand204
        '
        Me.SqlSelectCommand204.CommandText = "SELECT RefNo, ProductCode, Description, ItemID, ItemCode FROM view_WebEnquiryMyPr" & _
        "oduct"
        Me.SqlSelectCommand204.Connection = Me.SqlConnection1
        '
        'sdaLocationPhoneInfo
        '
        Me.sdaLocationPhoneInfo.DeleteCommand = Me.SqlDeleteCommand181
        Me.sdaLocationPhoneInfo.InsertCommand = Me.SqlInsertCommand181
        Me.sdaLocationPhoneInfo.SelectCommand = Me.SqlSelectCommand205
        Me.sdaLocationPhoneInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblLocationPhoneInfo, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping("CountryPrefix", "CountryPrefix"), New System.Data.Common.DataColumnMapping("AreaPrefix", "AreaPrefix"), New System.Data.Common.DataColumnMapping("ExtensionPrefix", "ExtensionPrefix")})})
        Me.sdaLocationPhoneInfo.UpdateCommand = Me.SqlUpdateCommand181
        '
        'SqlDeleteCommand181
        '
        Me.SqlDeleteCommand181.CommandText = "DELETE FROM tblLocationPhoneInfo WHERE (LocationCode = @Original_LocationCode)"
        Me.SqlDeleteCommand181.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand181.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand181
        '
        Me.SqlInsertCommand181.CommandText = "INSERT INTO tblLocationPhoneInfo(LocationCode, CountryPrefix, AreaPrefix, Extensi" & _
        "onPrefix) VALUES (@LocationCode, @CountryPrefix, @AreaPrefix, @ExtensionPrefix)"
        Me.SqlInsertCommand181.Connection = Me.SqlConnection1
        Me.SqlInsertCommand181.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@CountryPrefix", System.Data.SqlDbType.VarChar, 10, "CountryPrefix"), New System.Data.SqlClient.SqlParameter("@AreaPrefix", System.Data.SqlDbType.VarChar, 10, "AreaPrefix"), New System.Data.SqlClient.SqlParameter("@ExtensionPrefix", System.Data.SqlDbType.VarChar, 10, "ExtensionPrefix")})
        '
        'SqlSelectCommand205
        '
        Me.SqlSelectCommand205.CommandText = "SELECT LocationCode, CountryPrefix, AreaPrefix, ExtensionPrefix FROM tblLocationP" & _
        "honeInfo"
        Me.SqlSelectCommand205.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand181
        '
        Me.SqlUpdateCommand181.CommandText = "UPDATE tblLocationPhoneInfo SET LocationCode = @LocationCode, CountryPrefix = @C" & _
        "ountryPrefix, AreaPrefix = @AreaPrefix, ExtensionPrefix = @ExtensionPrefix WHERE" & _
        " (LocationCode = @Original_LocationCode)"
        Me.SqlUpdateCommand181.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand181.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@CountryPrefix", System.Data.SqlDbType.VarChar, 10, "CountryPrefix"), New System.Data.SqlClient.SqlParameter("@AreaPrefix", System.Data.SqlDbType.VarChar, 10, "AreaPrefix"), New System.Data.SqlClient.SqlParameter("@ExtensionPrefix", System.Data.SqlDbType.VarChar, 10, "ExtensionPrefix"), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaContactIDCheck
        '
        Me.sdaContactIDCheck.DeleteCommand = Me.SqlDeleteCommand182
        Me.sdaContactIDCheck.InsertCommand = Me.SqlInsertCommand182
        Me.sdaContactIDCheck.SelectCommand = Me.SqlSelectCommand206
        Me.sdaContactIDCheck.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblContactIDCheck, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby)})})
        Me.sdaContactIDCheck.UpdateCommand = Me.SqlUpdateCommand182
        '
        'SqlDeleteCommand182
        '
        Me.SqlDeleteCommand182.CommandText = "DELETE FROM tblContactIDCheck WHERE (ClientID = @Original_ClientID) AND (Contact" & _
        "No = @Original_ContactNo)"
        Me.SqlDeleteCommand182.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand182.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand182
        '
        Me.SqlInsertCommand182.CommandText = "INSERT INTO tblContactIDCheck(ClientID, ContactNo, Createdby) VALUES (@ClientID," & _
        " @ContactNo, @Createdby)"
        Me.SqlInsertCommand182.Connection = Me.SqlConnection1
        Me.SqlInsertCommand182.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby)})
        '
        'SqlSelectCommand206
        '
        Me.SqlSelectCommand206.CommandText = "SELECT ClientID, ContactNo, Createdby FROM tblContactIDCheck"
        Me.SqlSelectCommand206.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand182
        '
        Me.SqlUpdateCommand182.CommandText = "UPDATE tblContactIDCheck SET ClientID = @ClientID, ContactNo = @ContactNo, Create" & _
        "dby = @Createdby WHERE (ClientID = @Original_ClientID) AND (ContactNo = @Origina" & _
        "l_ContactNo)"
        Me.SqlUpdateCommand182.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand182.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientPaymentContact
        '
        Me.sdaClientPaymentContact.DeleteCommand = Me.SqlDeleteCommand183
        Me.sdaClientPaymentContact.InsertCommand = Me.SqlInsertCommand183
        Me.sdaClientPaymentContact.SelectCommand = Me.SqlSelectCommand207
        Me.sdaClientPaymentContact.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientPaymentContact, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientPaymentContact.UpdateCommand = Me.SqlUpdateCommand183
        '
        'SqlDeleteCommand183
        '
        Me.SqlDeleteCommand183.CommandText = "DELETE FROM tblClientPaymentContact WHERE (ClientID = @Original_ClientID) AND (Co" & _
        "ntactNo = @Original_ContactNo)"
        Me.SqlDeleteCommand183.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand183.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand183
        '
        Me.SqlInsertCommand183.CommandText = "INSERT INTO tblClientPaymentContact(ClientID, ContactNo, DateCreated, Createdby," & _
        " LastUpdated, Updatedby) VALUES (@ClientID, @ContactNo, @DateCreated, @Createdby" & _
        ", @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand183.Connection = Me.SqlConnection1
        Me.SqlInsertCommand183.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand207
        '
        Me.SqlSelectCommand207.CommandText = "SELECT ClientID, ContactNo, DateCreated, Createdby, LastUpdated, Updatedby FROM " & _
        "tblClientPaymentContact"
        Me.SqlSelectCommand207.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand183
        '
        Me.SqlUpdateCommand183.CommandText = resources.GetString("SqlUpdateCommand183.CommandText")
        Me.SqlUpdateCommand183.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand183.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaSiteEmail
        '
        Me.sdaSiteEmail.DeleteCommand = Me.SqlDeleteCommand184
        Me.sdaSiteEmail.InsertCommand = Me.SqlInsertCommand184
        Me.sdaSiteEmail.SelectCommand = Me.SqlSelectCommand208
        Me.sdaSiteEmail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblSiteEmail, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("ApplicationID", "ApplicationID")})})
        Me.sdaSiteEmail.UpdateCommand = Me.SqlUpdateCommand184
        '
        'SqlDeleteCommand184
        '
        Me.SqlDeleteCommand184.CommandText = "DELETE FROM tblSiteEmail WHERE (ApplicationID = @Original_ApplicationID) AND (Ema" & _
        "il = @Original_Email) AND (SiteID = @Original_SiteID)"
        Me.SqlDeleteCommand184.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand184.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ApplicationID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicationID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Email", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand184
        '
        Me.SqlInsertCommand184.CommandText = "INSERT INTO tblSiteEmail(SiteID, Email, ApplicationID) VALUES (@SiteID, @Email, @" & _
        "ApplicationID)"
        Me.SqlInsertCommand184.Connection = Me.SqlConnection1
        Me.SqlInsertCommand184.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@ApplicationID", System.Data.SqlDbType.Int, 4, "ApplicationID")})
        '
        'SqlSelectCommand208
        '
        Me.SqlSelectCommand208.CommandText = "SELECT SiteID, Email, ApplicationID FROM tblSiteEmail"
        Me.SqlSelectCommand208.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand184
        '
        Me.SqlUpdateCommand184.CommandText = "UPDATE tblSiteEmail SET SiteID = @SiteID, Email = @Email, ApplicationID = @Applica" & _
        "tionID WHERE (ApplicationID = @Original_ApplicationID) AND (Email = @Original_Em" & _
        "ail) AND (SiteID = @Original_SiteID)"
        Me.SqlUpdateCommand184.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand184.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@ApplicationID", System.Data.SqlDbType.Int, 4, "ApplicationID"), New System.Data.SqlClient.SqlParameter("@Original_ApplicationID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ApplicationID", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Email", System.Data.SqlDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaViewInvoiceBalance
        '
        Me.sdaViewInvoiceBalance.SelectCommand = Me.SqlSelectCommand209
    End Sub

End Class
