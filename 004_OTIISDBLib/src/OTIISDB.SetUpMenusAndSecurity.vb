Imports System.Text
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Security.AccessControl
Imports ValbeRel

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        '
        'tblMenuList1
        '
        SqlDeleteCommand64.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuName", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MenuName", System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand64.CommandText = "INSERT INTO tblMenuList1(MenuName, MenuList1Index) VALUES (@MenuName, @MenuList1Index)"
        SqlInsertCommand64.Connection = SqlConnection1
        SqlInsertCommand64.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@MenuName", System.Data.SqlDbType.VarChar, 50, "MenuName"),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index)})
        SqlSelectCommand69.CommandText = "SELECT MenuName, MenuList1Index FROM tblMenuList1"
        SqlSelectCommand69.Connection = SqlConnection1
        SqlUpdateCommand64.CommandText = "UPDATE tblMenuList1 SET MenuName = @MenuName, MenuList1Index = @MenuList1Index WHERE (MenuList1Index = @Original_MenuList1Index) AND (MenuName = @Original_MenuName)"
        SqlUpdateCommand64.Connection = SqlConnection1
        SqlUpdateCommand64.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@MenuName", System.Data.SqlDbType.VarChar, 50, "MenuName"),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuName", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MenuName", System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblMenuList2
        '
        sdaMenuList2.SelectCommand = SqlSelectCommand70
        sdaMenuList2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblMenuList2, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index),
                New System.Data.Common.DataColumnMapping(colMenuList2Index, colMenuList2Index),
                New System.Data.Common.DataColumnMapping("MenuName", "MenuName"),
                New System.Data.Common.DataColumnMapping("TagOnToolBar", "TagOnToolBar")})})
        SqlSelectCommand70.CommandText = "SELECT MenuList1Index, MenuList2Index, MenuName, TagOnToolBar FROM tblMenuList2"
        SqlSelectCommand70.Connection = SqlConnection1
        '
        'tblMenuList3
        '
        sdaMenuList3.SelectCommand = SqlSelectCommand71
        sdaMenuList3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblMenuList3, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index),
                New System.Data.Common.DataColumnMapping(colMenuList2Index, colMenuList2Index),
                New System.Data.Common.DataColumnMapping("MenuList3Index", "MenuList3Index"),
                New System.Data.Common.DataColumnMapping("MenuName", "MenuName"),
                New System.Data.Common.DataColumnMapping("TagOnToolBar", "TagOnToolBar")})})
        SqlSelectCommand71.CommandText = "SELECT MenuList1Index, MenuList2Index, MenuList3Index, MenuName, TagOnToolBar FROM tblMenuList3"
        SqlSelectCommand71.Connection = SqlConnection1
        '
        'tblSecurityMatrix1
        '
        sdaSecurityMatrix1.DeleteCommand = SqlDeleteCommand61
        sdaSecurityMatrix1.InsertCommand = SqlInsertCommand61
        sdaSecurityMatrix1.SelectCommand = SqlSelectCommand72
        sdaSecurityMatrix1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblSecurityMatrix1, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colGroupID, colGroupID),
                New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index)})})
        sdaSecurityMatrix1.UpdateCommand = SqlUpdateCommand61
        SqlDeleteCommand61.CommandText = "DELETE FROM tblSecurityMatrix1 WHERE (GroupID = @Original_GroupID) AND (MenuList1Index = @Original_MenuList1Index)"
        SqlDeleteCommand61.Connection = SqlConnection1
        SqlDeleteCommand61.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand61.CommandText = "INSERT INTO tblSecurityMatrix1(GroupID, MenuList1Index) VALUES (@GroupID, @MenuList1Index)"
        SqlInsertCommand61.Connection = SqlConnection1
        SqlInsertCommand61.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index)})
        SqlSelectCommand72.CommandText = "SELECT GroupID, MenuList1Index FROM tblSecurityMatrix1"
        SqlSelectCommand72.Connection = SqlConnection1
        SqlUpdateCommand61.CommandText = "UPDATE tblSecurityMatrix1 SET GroupID = @GroupID, MenuList1Index = @MenuList1Index WHERE (GroupID = @Original_GroupID) AND (MenuList1Index = @Original_MenuList1Index)"
        SqlUpdateCommand61.Connection = SqlConnection1
        SqlUpdateCommand61.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblSecurityMatrix2
        '
        sdaSecurityMatrix2.DeleteCommand = SqlDeleteCommand62
        sdaSecurityMatrix2.InsertCommand = SqlInsertCommand62
        sdaSecurityMatrix2.SelectCommand = SqlSelectCommand73
        sdaSecurityMatrix2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblSecurityMatrix2, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colGroupID, colGroupID),
                New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index),
                New System.Data.Common.DataColumnMapping(colMenuList2Index, colMenuList2Index),
                New System.Data.Common.DataColumnMapping("TagOnToolBar", "TagOnToolBar")})})
        sdaSecurityMatrix2.UpdateCommand = SqlUpdateCommand62
        SqlDeleteCommand62.CommandText = "DELETE FROM tblSecurityMatrix2 WHERE (GroupID = @Original_GroupID) AND (MenuList1Index = @Original_MenuList1Index) AND (MenuList2Index = @Original_MenuList2Index)"
        SqlDeleteCommand62.Connection = SqlConnection1
        SqlDeleteCommand62.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList2Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList2Index, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand62.CommandText = "INSERT INTO tblSecurityMatrix2(GroupID, MenuList1Index, MenuList2Index, TagOnToolBar) VALUES (@GroupID, @MenuList1Index, @MenuList2Index, @TagOnToolBar)"
        SqlInsertCommand62.Connection = SqlConnection1
        SqlInsertCommand62.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@MenuList2Index", System.Data.SqlDbType.Int, 4, colMenuList2Index),
            New System.Data.SqlClient.SqlParameter("@TagOnToolBar", System.Data.SqlDbType.VarChar, 20, "TagOnToolBar")})
        SqlSelectCommand73.CommandText = "SELECT GroupID, MenuList1Index, MenuList2Index, TagOnToolBar FROM tblSecurityMatrix2"
        SqlSelectCommand73.Connection = SqlConnection1
        SqlUpdateCommand62.CommandText = resources.GetString("SqlUpdateCommand62.CommandText")
        SqlUpdateCommand62.Connection = SqlConnection1
        SqlUpdateCommand62.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@MenuList2Index", System.Data.SqlDbType.Int, 4, colMenuList2Index),
            New System.Data.SqlClient.SqlParameter("@TagOnToolBar", System.Data.SqlDbType.VarChar, 20, "TagOnToolBar"),
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList2Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList2Index, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblSecurityMatrix3
        '
        sdaSecurityMatrix3.DeleteCommand = SqlDeleteCommand63
        sdaSecurityMatrix3.InsertCommand = SqlInsertCommand63
        sdaSecurityMatrix3.SelectCommand = SqlSelectCommand74
        sdaSecurityMatrix3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblSecurityMatrix3, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colGroupID, colGroupID),
                New System.Data.Common.DataColumnMapping(colMenuList1Index, colMenuList1Index),
                New System.Data.Common.DataColumnMapping(colMenuList2Index, colMenuList2Index),
                New System.Data.Common.DataColumnMapping("MenuList3Index", "MenuList3Index"),
                New System.Data.Common.DataColumnMapping("TagOnToolBar", "TagOnToolBar")})})
        sdaSecurityMatrix3.UpdateCommand = SqlUpdateCommand63
        SqlDeleteCommand63.CommandText = resources.GetString("SqlDeleteCommand63.CommandText")
        SqlDeleteCommand63.Connection = SqlConnection1
        SqlDeleteCommand63.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList2Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList2Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList3Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MenuList3Index", System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand63.CommandText = "INSERT INTO tblSecurityMatrix3(GroupID, MenuList1Index, MenuList2Index, MenuList3Index, TagOnToolBar) VALUES (@GroupID, @MenuList1Index, @MenuList2Index, @MenuList3Index, @TagOnToolBar)"
        SqlInsertCommand63.Connection = SqlConnection1
        SqlInsertCommand63.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@MenuList2Index", System.Data.SqlDbType.Int, 4, colMenuList2Index),
            New System.Data.SqlClient.SqlParameter("@MenuList3Index", System.Data.SqlDbType.Int, 4, "MenuList3Index"),
            New System.Data.SqlClient.SqlParameter("@TagOnToolBar", System.Data.SqlDbType.VarChar, 20, "TagOnToolBar")})
        SqlSelectCommand74.CommandText = "SELECT GroupID, MenuList1Index, MenuList2Index, MenuList3Index, TagOnToolBar FROM tblSecurityMatrix3"
        SqlSelectCommand74.Connection = SqlConnection1
        SqlUpdateCommand63.CommandText = resources.GetString("SqlUpdateCommand63.CommandText")
        SqlUpdateCommand63.Connection = SqlConnection1
        SqlUpdateCommand63.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, colGroupID),
            New System.Data.SqlClient.SqlParameter("@MenuList1Index", System.Data.SqlDbType.Int, 4, colMenuList1Index),
            New System.Data.SqlClient.SqlParameter("@MenuList2Index", System.Data.SqlDbType.Int, 4, colMenuList2Index),
            New System.Data.SqlClient.SqlParameter("@MenuList3Index", System.Data.SqlDbType.Int, 4, "MenuList3Index"),
            New System.Data.SqlClient.SqlParameter("@TagOnToolBar", System.Data.SqlDbType.VarChar, 20, "TagOnToolBar"),
            New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colGroupID, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList1Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList1Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList2Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colMenuList2Index, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_MenuList3Index", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MenuList3Index", System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblStandardCode
        '
        sdaStandardCode.DeleteCommand = SqlDeleteCommand65
        sdaStandardCode.InsertCommand = SqlInsertCommand65
        sdaStandardCode.SelectCommand = SqlSelectCommand75
        sdaStandardCode.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblStandardCode, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colStandardCode, colStandardCode)})})
        sdaStandardCode.UpdateCommand = SqlUpdateCommand65
        SqlDeleteCommand65.CommandText = "DELETE FROM tblStandardCode WHERE (StandardCode = @Original_StandardCode)"
        SqlDeleteCommand65.Connection = SqlConnection1
        SqlDeleteCommand65.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_StandardCode", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colStandardCode, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand65.CommandText = "INSERT INTO tblStandardCode(StandardCode) VALUES (@StandardCode)"
        SqlInsertCommand65.Connection = SqlConnection1
        SqlInsertCommand65.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@StandardCode", System.Data.SqlDbType.VarChar, 20, colStandardCode)})
        SqlSelectCommand75.CommandText = "SELECT StandardCode FROM tblStandardCode"
        SqlSelectCommand75.Connection = SqlConnection1
        SqlUpdateCommand65.CommandText = "UPDATE tblStandardCode SET StandardCode = @StandardCode WHERE (StandardCode = @Original_StandardCode)"
        SqlUpdateCommand65.Connection = SqlConnection1
        SqlUpdateCommand65.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@StandardCode", System.Data.SqlDbType.VarChar, 20, colStandardCode),
            New System.Data.SqlClient.SqlParameter("@Original_StandardCode", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colStandardCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblStandardDescription
        '
        sdaStandardDescription.DeleteCommand = SqlDeleteCommand66
        sdaStandardDescription.InsertCommand = SqlInsertCommand66
        sdaStandardDescription.SelectCommand = SqlSelectCommand76
        sdaStandardDescription.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblStandardDescription, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colStandardCode, colStandardCode),
                New System.Data.Common.DataColumnMapping("StandardDesc", "StandardDesc"),
                New System.Data.Common.DataColumnMapping(colLanguageID, colLanguageID),
                New System.Data.Common.DataColumnMapping("DescriptionNo", "DescriptionNo"),
                New System.Data.Common.DataColumnMapping("RecommendedUnit", "RecommendedUnit"),
                New System.Data.Common.DataColumnMapping(colCountryCode, colCountryCode)})})
        sdaStandardDescription.UpdateCommand = SqlUpdateCommand66
        SqlDeleteCommand66.CommandText = "DELETE FROM tblStandardDescription WHERE (DescriptionNo = @Original_DescriptionNo) AND (StandardCode = @Original_StandardCode)"
        SqlDeleteCommand66.Connection = SqlConnection1
        SqlDeleteCommand66.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_DescriptionNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DescriptionNo", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_StandardCode", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colStandardCode, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand66.CommandText = resources.GetString("SqlInsertCommand66.CommandText")
        SqlInsertCommand66.Connection = SqlConnection1
        SqlInsertCommand66.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@StandardCode", System.Data.SqlDbType.VarChar, 20, colStandardCode),
            New System.Data.SqlClient.SqlParameter("@StandardDesc", System.Data.SqlDbType.NVarChar, 400, "StandardDesc"),
            New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID),
            New System.Data.SqlClient.SqlParameter("@DescriptionNo", System.Data.SqlDbType.Int, 4, "DescriptionNo"),
            New System.Data.SqlClient.SqlParameter("@RecommendedUnit", System.Data.SqlDbType.Int, 4, "RecommendedUnit"),
            New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode)})
        SqlSelectCommand76.CommandText = "SELECT StandardCode, StandardDesc, LanguageID, DescriptionNo, RecommendedUnit, CountryCode FROM tblStandardDescription"
        SqlSelectCommand76.Connection = SqlConnection1
        SqlUpdateCommand66.CommandText = resources.GetString("SqlUpdateCommand66.CommandText")
        SqlUpdateCommand66.Connection = SqlConnection1
        SqlUpdateCommand66.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@StandardCode", System.Data.SqlDbType.VarChar, 20, colStandardCode),
            New System.Data.SqlClient.SqlParameter("@StandardDesc", System.Data.SqlDbType.NVarChar, 400, "StandardDesc"),
            New System.Data.SqlClient.SqlParameter("@LanguageID", System.Data.SqlDbType.Int, 4, colLanguageID),
            New System.Data.SqlClient.SqlParameter("@DescriptionNo", System.Data.SqlDbType.Int, 4, "DescriptionNo"),
            New System.Data.SqlClient.SqlParameter("@RecommendedUnit", System.Data.SqlDbType.Int, 4, "RecommendedUnit"),
            New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 2, colCountryCode),
            New System.Data.SqlClient.SqlParameter("@Original_DescriptionNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DescriptionNo", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_StandardCode", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colStandardCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblClosedTaskRecord
        '
        sdaClosedTaskRecord.DeleteCommand = SqlDeleteCommand67
        sdaClosedTaskRecord.InsertCommand = SqlInsertCommand67
        sdaClosedTaskRecord.SelectCommand = SqlSelectCommand77
        sdaClosedTaskRecord.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblClosedTaskRecord, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colTaskRecordID, colTaskRecordID),
                New System.Data.Common.DataColumnMapping(colUsername, colUsername),
                New System.Data.Common.DataColumnMapping(colItemID, colItemID),
                New System.Data.Common.DataColumnMapping("ItemCode", "ItemCode"),
                New System.Data.Common.DataColumnMapping(colActivityID, colActivityID),
                New System.Data.Common.DataColumnMapping("ActivityCode", "ActivityCode"),
                New System.Data.Common.DataColumnMapping("InvoiceCode", "InvoiceCode"),
                New System.Data.Common.DataColumnMapping(colInvoiceID, colInvoiceID),
                New System.Data.Common.DataColumnMapping(colClientID, colClientID),
                New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"),
                New System.Data.Common.DataColumnMapping(colSiteID, colSiteID),
                New System.Data.Common.DataColumnMapping("Duration", "Duration"),
                New System.Data.Common.DataColumnMapping("OriginalUnit", "OriginalUnit"),
                New System.Data.Common.DataColumnMapping("Unit", "Unit"),
                New System.Data.Common.DataColumnMapping("UnitCharge", "UnitCharge"),
                New System.Data.Common.DataColumnMapping("Tax", "Tax"),
                New System.Data.Common.DataColumnMapping("BillingAmt", "BillingAmt"),
                New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"),
                New System.Data.Common.DataColumnMapping("Status", "Status"),
                New System.Data.Common.DataColumnMapping("Description", "Description"),
                New System.Data.Common.DataColumnMapping("SubClientCode", "SubClientCode"),
                New System.Data.Common.DataColumnMapping("SubClientName", "SubClientName"),
                New System.Data.Common.DataColumnMapping("Closed", "Closed"),
                New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime"),
                New System.Data.Common.DataColumnMapping("Closedby", "Closedby"),
                New System.Data.Common.DataColumnMapping(colPeriodCode, colPeriodCode)})})
        sdaClosedTaskRecord.UpdateCommand = SqlUpdateCommand67
        SqlDeleteCommand67.CommandText = "DELETE FROM tblClosedTaskRecord WHERE (TaskRecordID = @Original_TaskRecordID)"
        SqlDeleteCommand67.Connection = SqlConnection1
        SqlDeleteCommand67.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_TaskRecordID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colTaskRecordID, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand67.CommandText = resources.GetString("SqlInsertCommand67.CommandText")
        SqlInsertCommand67.Connection = SqlConnection1
        SqlInsertCommand67.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@TaskRecordID", System.Data.SqlDbType.Int, 4, colTaskRecordID),
            New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername),
            New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID),
            New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"),
            New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID),
            New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 50, "ActivityCode"),
            New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 50, "InvoiceCode"),
            New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID),
            New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Int, 4, "Duration"),
            New System.Data.SqlClient.SqlParameter("@OriginalUnit", System.Data.SqlDbType.Int, 4, "OriginalUnit"),
            New System.Data.SqlClient.SqlParameter("@Unit", System.Data.SqlDbType.Int, 4, "Unit"),
            New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 8, "UnitCharge"),
            New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@BillingAmt", System.Data.SqlDbType.Money, 8, "BillingAmt"),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"),
            New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 250, "Description"),
            New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 50, "SubClientCode"),
            New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"),
            New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"),
            New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"),
            New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"),
            New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode)})
        SqlSelectCommand77.CommandText = resources.GetString("SqlSelectCommand77.CommandText")
        SqlSelectCommand77.Connection = SqlConnection1
        SqlUpdateCommand67.CommandText = resources.GetString("SqlUpdateCommand67.CommandText")
        SqlUpdateCommand67.Connection = SqlConnection1
        SqlUpdateCommand67.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@TaskRecordID", System.Data.SqlDbType.Int, 4, colTaskRecordID),
            New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, colUsername),
            New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 8, colItemID),
            New System.Data.SqlClient.SqlParameter("@ItemCode", System.Data.SqlDbType.VarChar, 50, "ItemCode"),
            New System.Data.SqlClient.SqlParameter("@ActivityID", System.Data.SqlDbType.VarChar, 5, colActivityID),
            New System.Data.SqlClient.SqlParameter("@ActivityCode", System.Data.SqlDbType.VarChar, 50, "ActivityCode"),
            New System.Data.SqlClient.SqlParameter("@InvoiceCode", System.Data.SqlDbType.VarChar, 50, "InvoiceCode"),
            New System.Data.SqlClient.SqlParameter("@InvoiceID", System.Data.SqlDbType.VarChar, 5, colInvoiceID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 18, colClientID),
            New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 50, "ClientCode"),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@Duration", System.Data.SqlDbType.Int, 4, "Duration"),
            New System.Data.SqlClient.SqlParameter("@OriginalUnit", System.Data.SqlDbType.Int, 4, "OriginalUnit"),
            New System.Data.SqlClient.SqlParameter("@Unit", System.Data.SqlDbType.Int, 4, "Unit"),
            New System.Data.SqlClient.SqlParameter("@UnitCharge", System.Data.SqlDbType.Money, 8, "UnitCharge"),
            New System.Data.SqlClient.SqlParameter("@Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(0, Byte), "Tax", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@BillingAmt", System.Data.SqlDbType.Money, 8, "BillingAmt"),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"),
            New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.NVarChar, 250, "Description"),
            New System.Data.SqlClient.SqlParameter("@SubClientCode", System.Data.SqlDbType.VarChar, 50, "SubClientCode"),
            New System.Data.SqlClient.SqlParameter("@SubClientName", System.Data.SqlDbType.VarChar, 100, "SubClientName"),
            New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"),
            New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"),
            New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"),
            New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 6, colPeriodCode),
            New System.Data.SqlClient.SqlParameter("@Original_TaskRecordID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colTaskRecordID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblActiveExtension
        '
        sdaActiveExtension.DeleteCommand = SqlDeleteCommand68
        sdaActiveExtension.InsertCommand = SqlInsertCommand68
        sdaActiveExtension.SelectCommand = SqlSelectCommand78
        sdaActiveExtension.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblActiveExtension, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colExtensionNo, colExtensionNo),
                New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode),
                New System.Data.Common.DataColumnMapping(colClientID, colClientID),
                New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"),
                New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby),
                New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"),
                New System.Data.Common.DataColumnMapping(colSiteID, colSiteID),
                New System.Data.Common.DataColumnMapping(colContactNo, colContactNo),
                New System.Data.Common.DataColumnMapping("VOProspectID", "VOProspectID")})})
        sdaActiveExtension.UpdateCommand = SqlUpdateCommand68
        SqlDeleteCommand68.CommandText = "DELETE FROM [tblActiveExtension] WHERE (([ExtensionNo] = @Original_ExtensionNo) AND ([LocationCode] = @Original_LocationCode))"
        SqlDeleteCommand68.Connection = SqlConnection1
        SqlDeleteCommand68.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colExtensionNo, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand68.CommandText = resources.GetString("SqlInsertCommand68.CommandText")
        SqlInsertCommand68.Connection = SqlConnection1
        SqlInsertCommand68.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 0, colExtensionNo),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, colClientID),
            New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, colCreatedby),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 0, colContactNo),
            New System.Data.SqlClient.SqlParameter("@VOProspectID", System.Data.SqlDbType.Int, 0, "VOProspectID")})
        SqlSelectCommand78.CommandText = "SELECT ExtensionNo, LocationCode, ClientID, ExtensionRefNo, Createdby, DateCreated, SiteID, ContactNo, VOProspectID FROM tblActiveExtension"
        SqlSelectCommand78.Connection = SqlConnection1
        SqlUpdateCommand68.CommandText = resources.GetString("SqlUpdateCommand68.CommandText")
        SqlUpdateCommand68.Connection = SqlConnection1
        SqlUpdateCommand68.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 0, colExtensionNo),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 0, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, colClientID),
            New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, colCreatedby),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 0, colContactNo),
            New System.Data.SqlClient.SqlParameter("@VOProspectID", System.Data.SqlDbType.Int, 0, "VOProspectID"),
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionNo", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colExtensionNo, System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblClosedExtensionAllocation
        '
        sdaClosedExtensionAllocation.DeleteCommand = SqlDeleteCommand69
        sdaClosedExtensionAllocation.InsertCommand = SqlInsertCommand69
        sdaClosedExtensionAllocation.SelectCommand = SqlSelectCommand79
        sdaClosedExtensionAllocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblClosedExtensionAllocation, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colExtension, colExtension),
                New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode),
                New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"),
                New System.Data.Common.DataColumnMapping(colContactNo, colContactNo),
                New System.Data.Common.DataColumnMapping(colSiteID, colSiteID),
                New System.Data.Common.DataColumnMapping(colClientID, colClientID),
                New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"),
                New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"),
                New System.Data.Common.DataColumnMapping("Price", "Price"),
                New System.Data.Common.DataColumnMapping("StartDate", "StartDate"),
                New System.Data.Common.DataColumnMapping("Enddate", "Enddate"),
                New System.Data.Common.DataColumnMapping("IsIntercept", "IsIntercept"),
                New System.Data.Common.DataColumnMapping("OrgID", "OrgID"),
                New System.Data.Common.DataColumnMapping(colChargeUnit, colChargeUnit),
                New System.Data.Common.DataColumnMapping("Note", "Note"),
                New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"),
                New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"),
                New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"),
                New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"),
                New System.Data.Common.DataColumnMapping("Closedby", "Closedby"),
                New System.Data.Common.DataColumnMapping("ClosedTime", "ClosedTime")})})
        sdaClosedExtensionAllocation.UpdateCommand = SqlUpdateCommand69
        SqlDeleteCommand69.CommandText = "DELETE FROM tblClosedExtensionAllocation WHERE (ExtensionRefNo = @Original_ExtensionRefNo)"
        SqlDeleteCommand69.Connection = SqlConnection1
        SqlDeleteCommand69.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ExtensionRefNo", System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand69.CommandText = resources.GetString("SqlInsertCommand69.CommandText")
        SqlInsertCommand69.Connection = SqlConnection1
        SqlInsertCommand69.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 4, colExtension),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@ExtensionRefNo", System.Data.SqlDbType.Int, 4, "ExtensionRefNo"),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"),
            New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"),
            New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"),
            New System.Data.SqlClient.SqlParameter("@IsIntercept", System.Data.SqlDbType.Bit, 1, "IsIntercept"),
            New System.Data.SqlClient.SqlParameter("@OrgID", System.Data.SqlDbType.Int, 4, "OrgID"),
            New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, colChargeUnit),
            New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"),
            New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"),
            New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"),
            New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"),
            New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime")})
        SqlSelectCommand79.CommandText = resources.GetString("SqlSelectCommand79.CommandText")
        SqlSelectCommand79.Connection = SqlConnection1
        SqlUpdateCommand69.CommandText = resources.GetString("SqlUpdateCommand69.CommandText")
        SqlUpdateCommand69.Connection = SqlConnection1
        SqlUpdateCommand69.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 4, colExtension),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@ExtensionRefNo", System.Data.SqlDbType.Int, 4, "ExtensionRefNo"),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 6, "ClientCode"),
            New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "ListPrice", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "Price", System.Data.DataRowVersion.Current, Nothing),
            New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"),
            New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"),
            New System.Data.SqlClient.SqlParameter("@IsIntercept", System.Data.SqlDbType.Bit, 1, "IsIntercept"),
            New System.Data.SqlClient.SqlParameter("@OrgID", System.Data.SqlDbType.Int, 4, "OrgID"),
            New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, colChargeUnit),
            New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"),
            New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 50, "CreatedBy"),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 50, "UpdatedBy"),
            New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"),
            New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 50, "Closedby"),
            New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 8, "ClosedTime"),
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ExtensionRefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblExtensionDivert
        '
        sdaExtensionDivert.DeleteCommand = SqlDeleteCommand70
        sdaExtensionDivert.InsertCommand = SqlInsertCommand70
        sdaExtensionDivert.SelectCommand = SqlSelectCommand80
        sdaExtensionDivert.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblExtensionDivert, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping("ExtensionRefNo", "ExtensionRefNo"),
                New System.Data.Common.DataColumnMapping("DivertNumber", "DivertNumber"),
                New System.Data.Common.DataColumnMapping(colExtensionNo, colExtensionNo),
                New System.Data.Common.DataColumnMapping(colLocationCode, colLocationCode),
                New System.Data.Common.DataColumnMapping(colSiteID, colSiteID),
                New System.Data.Common.DataColumnMapping(colClientID, colClientID),
                New System.Data.Common.DataColumnMapping(colContactNo, colContactNo),
                New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"),
                New System.Data.Common.DataColumnMapping(colCreatedby, colCreatedby),
                New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"),
                New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        sdaExtensionDivert.UpdateCommand = SqlUpdateCommand70
        SqlDeleteCommand70.CommandText = "DELETE FROM tblExtensionDivert WHERE (DivertNumber = @Original_DivertNumber) AND (ExtensionRefNo = @Original_ExtensionRefNo)"
        SqlDeleteCommand70.Connection = SqlConnection1
        SqlDeleteCommand70.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_DivertNumber", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DivertNumber", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ExtensionRefNo", System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand70.CommandText = resources.GetString("SqlInsertCommand70.CommandText")
        SqlInsertCommand70.Connection = SqlConnection1
        SqlInsertCommand70.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ExtensionRefNo", System.Data.SqlDbType.Int, 4, "ExtensionRefNo"),
            New System.Data.SqlClient.SqlParameter("@DivertNumber", System.Data.SqlDbType.VarChar, 20, "DivertNumber"),
            New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, colExtensionNo),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby),
            New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"),
            New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        SqlSelectCommand80.CommandText = "SELECT ExtensionRefNo, DivertNumber, ExtensionNo, LocationCode, SiteID, ClientID, ContactNo, DateCreated, Createdby, LastUpdated, Updatedby FROM tblExtensionDivert"
        SqlSelectCommand80.Connection = SqlConnection1
        SqlUpdateCommand70.CommandText = resources.GetString("SqlUpdateCommand70.CommandText")
        SqlUpdateCommand70.Connection = SqlConnection1
        SqlUpdateCommand70.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ExtensionRefNo", System.Data.SqlDbType.Int, 4, "ExtensionRefNo"),
            New System.Data.SqlClient.SqlParameter("@DivertNumber", System.Data.SqlDbType.VarChar, 20, "DivertNumber"),
            New System.Data.SqlClient.SqlParameter("@ExtensionNo", System.Data.SqlDbType.VarChar, 4, colExtensionNo),
            New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, colLocationCode),
            New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, colSiteID),
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, colContactNo),
            New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"),
            New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, colCreatedby),
            New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"),
            New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"),
            New System.Data.SqlClient.SqlParameter("@Original_DivertNumber", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DivertNumber", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.SqlClient.SqlParameter("@Original_ExtensionRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ExtensionRefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblImage
        '
        sdaImage.DeleteCommand = SqlDeleteCommand72
        sdaImage.InsertCommand = SqlInsertCommand72
        sdaImage.SelectCommand = SqlSelectCommand82
        sdaImage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", "tblImage", New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colClientID, colClientID),
                New System.Data.Common.DataColumnMapping("CompanyLogo", "CompanyLogo")})})
        sdaImage.UpdateCommand = SqlUpdateCommand72
        SqlDeleteCommand72.CommandText = "DELETE FROM tblImage WHERE (ClientID = @Original_ClientID)"
        SqlDeleteCommand72.Connection = SqlConnection1
        SqlDeleteCommand72.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand72.CommandText = "INSERT INTO tblImage(ClientID, CompanyLogo) VALUES (@ClientID, @CompanyLogo)"
        SqlInsertCommand72.Connection = SqlConnection1
        SqlInsertCommand72.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@CompanyLogo", System.Data.SqlDbType.VarBinary, Integer.MaxValue, "CompanyLogo")})
        SqlSelectCommand82.CommandText = "SELECT ClientID, CompanyLogo FROM tblImage"
        SqlSelectCommand82.Connection = SqlConnection1
        SqlUpdateCommand72.CommandText = "UPDATE tblImage SET ClientID = @ClientID, CompanyLogo = @CompanyLogo WHERE (ClientID = @Original_ClientID)"
        SqlUpdateCommand72.Connection = SqlConnection1
        SqlUpdateCommand72.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, colClientID),
            New System.Data.SqlClient.SqlParameter("@CompanyLogo", System.Data.SqlDbType.VarBinary, Integer.MaxValue, "CompanyLogo"),
            New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblEnquiryImage
        '
        sdaEnquiryImage.DeleteCommand = SqlDeleteCommand73
        sdaEnquiryImage.InsertCommand = SqlInsertCommand73
        sdaEnquiryImage.SelectCommand = SqlSelectCommand83
        sdaEnquiryImage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", "tblEnquiryImage", New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colEnquiryRefNo, colEnquiryRefNo),
                New System.Data.Common.DataColumnMapping("CompanyLogo", "CompanyLogo")})})
        sdaEnquiryImage.UpdateCommand = SqlUpdateCommand73
        SqlDeleteCommand73.CommandText = "DELETE FROM tblEnquiryImage WHERE (EnquiryRefNo = @Original_EnquiryRefNo)"
        SqlDeleteCommand73.Connection = SqlConnection1
        SqlDeleteCommand73.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand73.CommandText = "INSERT INTO tblEnquiryImage(EnquiryRefNo, CompanyLogo) VALUES (@EnquiryRefNo, @CompanyLogo)"
        SqlInsertCommand73.Connection = SqlConnection1
        SqlInsertCommand73.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo),
            New System.Data.SqlClient.SqlParameter("@CompanyLogo", System.Data.SqlDbType.VarBinary, Integer.MaxValue, "CompanyLogo")})
        SqlSelectCommand83.CommandText = "SELECT EnquiryRefNo, CompanyLogo FROM tblEnquiryImage"
        SqlSelectCommand83.Connection = SqlConnection1
        SqlUpdateCommand73.CommandText = "UPDATE tblEnquiryImage SET EnquiryRefNo = @EnquiryRefNo, CompanyLogo = @CompanyLogo WHERE (EnquiryRefNo = @Original_EnquiryRefNo)"
        SqlUpdateCommand73.Connection = SqlConnection1
        SqlUpdateCommand73.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@EnquiryRefNo", System.Data.SqlDbType.Int, 4, colEnquiryRefNo),
            New System.Data.SqlClient.SqlParameter("@CompanyLogo", System.Data.SqlDbType.VarBinary, Integer.MaxValue, "CompanyLogo"),
            New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblCreditCard
        '
        sdaCreditCard.DeleteCommand = SqlDeleteCommand74
        sdaCreditCard.InsertCommand = SqlInsertCommand74
        sdaCreditCard.SelectCommand = SqlSelectCommand84
        sdaCreditCard.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {
            New System.Data.Common.DataTableMapping("Table", tblCreditCard, New System.Data.Common.DataColumnMapping() {
                New System.Data.Common.DataColumnMapping(colCardTypeID, colCardTypeID),
                New System.Data.Common.DataColumnMapping("Name", "Name")})})
        sdaCreditCard.UpdateCommand = SqlUpdateCommand74
        SqlDeleteCommand74.CommandText = "DELETE FROM tblCreditCard WHERE (CardTypeID = @Original_CardTypeID)"
        SqlDeleteCommand74.Connection = SqlConnection1
        SqlDeleteCommand74.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@Original_CardTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCardTypeID, System.Data.DataRowVersion.Original, Nothing)})
        SqlInsertCommand74.CommandText = "INSERT INTO tblCreditCard(CardTypeID, Name) VALUES (@CardTypeID, @Name)"
        SqlInsertCommand74.Connection = SqlConnection1
        SqlInsertCommand74.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@CardTypeID", System.Data.SqlDbType.Int, 4, colCardTypeID),
            New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name")})
        SqlSelectCommand84.CommandText = "SELECT CardTypeID, Name FROM tblCreditCard"
        SqlSelectCommand84.Connection = SqlConnection1
        SqlUpdateCommand74.CommandText = "UPDATE tblCreditCard SET CardTypeID = @CardTypeID, Name = @Name WHERE (CardTypeID = @Original_CardTypeID)"
        SqlUpdateCommand74.Connection = SqlConnection1
        SqlUpdateCommand74.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {
            New System.Data.SqlClient.SqlParameter("@CardTypeID", System.Data.SqlDbType.Int, 4, colCardTypeID),
            New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.VarChar, 50, "Name"),
            New System.Data.SqlClient.SqlParameter("@Original_CardTypeID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), colCardTypeID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'tblPaymentType
        '
        sdaPaymentType.DeleteCommand = SqlDeleteCommand75
        sdaPaymentType.InsertCommand = SqlInsertCommand75
        sdaPaymentType.SelectCommand = SqlSelectCommand85
    End Sub
End Class
