Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    'Required by the Component Designer
    'Do not modify the following procedure
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        '
        'sdaSecurityGroup
        '
        Me.sdaSecurityGroup.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblSecurityGroup, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colGroupID, Me.colGroupID), New System.Data.Common.DataColumnMapping("GroupName", "GroupName"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("ReportAccessLevel", "ReportAccessLevel")})})
        Me.sdaSecurityGroup.UpdateCommand = Me.SqlUpdateCommand19
        '
        'SqlDeleteCommand19
        '
        Me.SqlDeleteCommand19.CommandText = "DELETE FROM tblSecurityGroup WHERE (GroupID = @Original_GroupID)"
        Me.SqlDeleteCommand19.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand19.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colGroupID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand19
        '
        Me.SqlInsertCommand19.CommandText = resources.GetString("SqlInsertCommand19.CommandText")
        Me.SqlInsertCommand19.Connection = Me.SqlConnection1
        Me.SqlInsertCommand19.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@GroupName", System.Data.SqlDbType.VarChar, 50, "GroupName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 250, "Description"), New System.Data.SqlClient.SqlParameter("@ReportAccessLevel", System.Data.SqlDbType.Int, 4, "ReportAccessLevel")})
        '
        'SqlSelectCommand23
        '
        Me.SqlSelectCommand23.CommandText = "SELECT GroupID, GroupName, Description, ReportAccessLevel FROM tblSecurityGroup"
        Me.SqlSelectCommand23.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand19
        '
        Me.SqlUpdateCommand19.CommandText = resources.GetString("SqlUpdateCommand19.CommandText")
        Me.SqlUpdateCommand19.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand19.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@GroupName", System.Data.SqlDbType.VarChar, 50, "GroupName"), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 250, "Description"), New System.Data.SqlClient.SqlParameter("@ReportAccessLevel", System.Data.SqlDbType.Int, 4, "ReportAccessLevel"), New System.Data.SqlClient.SqlParameter("@Original_GroupID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colGroupID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, Me.colGroupID)})
        '
        'sdaUser
        '
        Me.sdaUser.DeleteCommand = Me.SqlDeleteCommand22
        Me.sdaUser.InsertCommand = Me.SqlInsertCommand22
        Me.sdaUser.SelectCommand = Me.SqlSelectCommand24
        Me.sdaUser.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblUser, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("UserID", "UserID"), New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("AltFirstname", "AltFirstname"), New System.Data.Common.DataColumnMapping("AltLastname", "AltLastname"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("AltTitle", "AltTitle"), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping(Me.colSecurityGroup, Me.colSecurityGroup), New System.Data.Common.DataColumnMapping("Password", "Password"), New System.Data.Common.DataColumnMapping(Me.colDefaultLanguage, Me.colDefaultLanguage), New System.Data.Common.DataColumnMapping(Me.colGroupID, Me.colGroupID), New System.Data.Common.DataColumnMapping("DailyTarget", "DailyTarget"), New System.Data.Common.DataColumnMapping("LastPasswordChange", "LastPasswordChange"), New System.Data.Common.DataColumnMapping("IsAdmin", "IsAdmin"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID)})})
        Me.sdaUser.UpdateCommand = Me.SqlUpdateCommand22
        '
        'SqlDeleteCommand22
        '
        Me.SqlDeleteCommand22.CommandText = "DELETE FROM tblUser WHERE (Username = @Original_Username)"
        Me.SqlDeleteCommand22.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand22.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand22
        '
        Me.SqlInsertCommand22.CommandText = resources.GetString("SqlInsertCommand22.CommandText")
        Me.SqlInsertCommand22.Connection = Me.SqlConnection1
        Me.SqlInsertCommand22.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 50, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 50, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 50, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 50, "AltLastname"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@AltTitle", System.Data.SqlDbType.NVarChar, 50, "AltTitle"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@SecurityGroup", System.Data.SqlDbType.Int, 4, Me.colSecurityGroup), New System.Data.SqlClient.SqlParameter("@Password", System.Data.SqlDbType.VarChar, 100, "Password"), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 4, Me.colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, Me.colGroupID), New System.Data.SqlClient.SqlParameter("@DailyTarget", System.Data.SqlDbType.Money, 8, "DailyTarget"), New System.Data.SqlClient.SqlParameter("@LastPasswordChange", System.Data.SqlDbType.DateTime, 8, "LastPasswordChange"), New System.Data.SqlClient.SqlParameter("@IsAdmin", System.Data.SqlDbType.Bit, 1, "IsAdmin"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID)})
        '
        'SqlSelectCommand24
        '
        Me.SqlSelectCommand24.CommandText = resources.GetString("SqlSelectCommand24.CommandText")
        Me.SqlSelectCommand24.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand22
        '
        Me.SqlUpdateCommand22.CommandText = resources.GetString("SqlUpdateCommand22.CommandText")
        Me.SqlUpdateCommand22.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand22.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 50, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 50, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 50, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 50, "AltLastname"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"), New System.Data.SqlClient.SqlParameter("@AltTitle", System.Data.SqlDbType.NVarChar, 50, "AltTitle"), New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"), New System.Data.SqlClient.SqlParameter("@SecurityGroup", System.Data.SqlDbType.Int, 4, Me.colSecurityGroup), New System.Data.SqlClient.SqlParameter("@Password", System.Data.SqlDbType.VarChar, 100, "Password"), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 4, Me.colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, Me.colGroupID), New System.Data.SqlClient.SqlParameter("@DailyTarget", System.Data.SqlDbType.Money, 8, "DailyTarget"), New System.Data.SqlClient.SqlParameter("@LastPasswordChange", System.Data.SqlDbType.DateTime, 8, "LastPasswordChange"), New System.Data.SqlClient.SqlParameter("@IsAdmin", System.Data.SqlDbType.Bit, 1, "IsAdmin"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaUserOnSite
        '
        Me.sdaUserOnSite.DeleteCommand = Me.SqlDeleteCommand23
        Me.sdaUserOnSite.InsertCommand = Me.SqlInsertCommand23
        Me.sdaUserOnSite.SelectCommand = Me.SqlSelectCommand25
        Me.sdaUserOnSite.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblUserOnSite, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID)})})
        Me.sdaUserOnSite.UpdateCommand = Me.SqlUpdateCommand23
        '
        'SqlDeleteCommand23
        '
        Me.SqlDeleteCommand23.CommandText = "DELETE FROM tblUserOnSite WHERE (SiteID = @Original_SiteID) AND (Username = @Orig" & _
                                            "inal_Username)"
        Me.SqlDeleteCommand23.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand23.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand23
        '
        Me.SqlInsertCommand23.CommandText = "INSERT INTO tblUserOnSite(Username, SiteID) VALUES (@Username, @SiteID)"
        Me.SqlInsertCommand23.Connection = Me.SqlConnection1
        Me.SqlInsertCommand23.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID)})
        '
        'SqlSelectCommand25
        '
        Me.SqlSelectCommand25.CommandText = "SELECT Username, SiteID FROM tblUserOnSite"
        Me.SqlSelectCommand25.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand23
        '
        Me.SqlUpdateCommand23.CommandText = "UPDATE tblUserOnSite SET Username = @Username, SiteID = @SiteID WHERE (SiteID = @" & _
                                            "Original_SiteID) AND (Username = @Original_Username)"
        Me.SqlUpdateCommand23.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand23.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientType
        '
        Me.sdaClientType.DeleteCommand = Me.SqlDeleteCommand24
        Me.sdaClientType.InsertCommand = Me.SqlInsertCommand24
        Me.sdaClientType.SelectCommand = Me.SqlSelectCommand26
        Me.sdaClientType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientType, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientType, Me.colClientType), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaClientType.UpdateCommand = Me.SqlUpdateCommand24
        '
        'SqlDeleteCommand24
        '
        Me.SqlDeleteCommand24.CommandText = "DELETE FROM tblClientType WHERE (ClientType = @Original_ClientType)"
        Me.SqlDeleteCommand24.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand24.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand24
        '
        Me.SqlInsertCommand24.CommandText = "INSERT INTO tblClientType(Description) VALUES (@Description); SELECT ClientType, " & _
                                            "Description FROM tblClientType WHERE (ClientType = @@IDENTITY)"
        Me.SqlInsertCommand24.Connection = Me.SqlConnection1
        Me.SqlInsertCommand24.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description")})
        '
        'SqlSelectCommand26
        '
        Me.SqlSelectCommand26.CommandText = "SELECT ClientType, Description FROM tblClientType"
        Me.SqlSelectCommand26.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand24
        '
        Me.SqlUpdateCommand24.CommandText = "UPDATE tblClientType SET Description = @Description WHERE (ClientType = @Original" & _
                                            "_ClientType); SELECT ClientType, Description FROM tblClientType WHERE (ClientType" & _
                                            " = @ClientType)"
        Me.SqlUpdateCommand24.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand24.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"), New System.Data.SqlClient.SqlParameter("@Original_ClientType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientType, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@ClientType", System.Data.SqlDbType.Int, 4, Me.colClientType)})
        '
        'sdaClient
        '
        Me.sdaClient.DeleteCommand = Me.SqlDeleteCommand25
        Me.sdaClient.InsertCommand = Me.SqlInsertCommand25
        Me.sdaClient.SelectCommand = Me.SqlSelectCommand27
        Me.sdaClient.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClient, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("ClientCode", "ClientCode"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("AltCompanyName", "AltCompanyName"), New System.Data.Common.DataColumnMapping("RegisteredNumber", "RegisteredNumber"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("ContacMobile", "ContacMobile"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("WebAddress", "WebAddress"), New System.Data.Common.DataColumnMapping(Me.colDefaultSite, Me.colDefaultSite), New System.Data.Common.DataColumnMapping(Me.colDefaultLanguage, Me.colDefaultLanguage), New System.Data.Common.DataColumnMapping(Me.colClientType, Me.colClientType), New System.Data.Common.DataColumnMapping("PostCode", "PostCode"), New System.Data.Common.DataColumnMapping("ScratchPad", "ScratchPad"), New System.Data.Common.DataColumnMapping("WorkSmartOrgID", "WorkSmartOrgID"), New System.Data.Common.DataColumnMapping("ExcludeInterest", "ExcludeInterest"), New System.Data.Common.DataColumnMapping("LoyaltyCredit", "LoyaltyCredit"), New System.Data.Common.DataColumnMapping("AffinityRate", "AffinityRate"), New System.Data.Common.DataColumnMapping("WithholdingID", "WithholdingID"), New System.Data.Common.DataColumnMapping("Suspend", "Suspend"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping(Me.colMaxChargeCap, Me.colMaxChargeCap), New System.Data.Common.DataColumnMapping("UsageCap", "UsageCap"), New System.Data.Common.DataColumnMapping("AcceptMarkUp", "AcceptMarkUp"), New System.Data.Common.DataColumnMapping(Me.colCurrentSite, Me.colCurrentSite), New System.Data.Common.DataColumnMapping("TaxExempt", "TaxExempt")})})
        Me.sdaClient.UpdateCommand = Me.SqlUpdateCommand25
        '
        'SqlDeleteCommand25
        '
        Me.SqlDeleteCommand25.CommandText = "DELETE FROM [tblClient] WHERE (([ClientID] = @Original_ClientID))"
        Me.SqlDeleteCommand25.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand25.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand25
        '
        Me.SqlInsertCommand25.CommandText = resources.GetString("SqlInsertCommand25.CommandText")
        Me.SqlInsertCommand25.Connection = Me.SqlConnection1
        Me.SqlInsertCommand25.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.VarChar, 0, "CompanyName"), New System.Data.SqlClient.SqlParameter("@AltCompanyName", System.Data.SqlDbType.NVarChar, 0, "AltCompanyName"), New System.Data.SqlClient.SqlParameter("@RegisteredNumber", System.Data.SqlDbType.VarChar, 0, "RegisteredNumber"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.VarChar, 0, "Phone"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 0, "Fax"), New System.Data.SqlClient.SqlParameter("@ContacMobile", System.Data.SqlDbType.VarChar, 0, "ContacMobile"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 0, "Email"), New System.Data.SqlClient.SqlParameter("@WebAddress", System.Data.SqlDbType.VarChar, 0, "WebAddress"), New System.Data.SqlClient.SqlParameter("@DefaultSite", System.Data.SqlDbType.VarChar, 0, Me.colDefaultSite), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 0, Me.colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@ClientType", System.Data.SqlDbType.Int, 0, Me.colClientType), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 0, "PostCode"), New System.Data.SqlClient.SqlParameter("@ScratchPad", System.Data.SqlDbType.VarChar, 0, "ScratchPad"), New System.Data.SqlClient.SqlParameter("@WorkSmartOrgID", System.Data.SqlDbType.Int, 0, "WorkSmartOrgID"), New System.Data.SqlClient.SqlParameter("@ExcludeInterest", System.Data.SqlDbType.Bit, 0, "ExcludeInterest"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 0, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@AffinityRate", System.Data.SqlDbType.Int, 0, "AffinityRate"), New System.Data.SqlClient.SqlParameter("@WithholdingID", System.Data.SqlDbType.VarChar, 0, "WithholdingID"), New System.Data.SqlClient.SqlParameter("@Suspend", System.Data.SqlDbType.Bit, 0, "Suspend"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 0, "Terminated"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@MaxChargeCap", System.Data.SqlDbType.Money, 0, Me.colMaxChargeCap), New System.Data.SqlClient.SqlParameter("@UsageCap", System.Data.SqlDbType.Int, 0, "UsageCap"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 0, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@CurrentSite", System.Data.SqlDbType.VarChar, 0, Me.colCurrentSite), New System.Data.SqlClient.SqlParameter("@TaxExempt", System.Data.SqlDbType.Bit, 0, "TaxExempt")})
        '
        'SqlSelectCommand27
        '
        Me.SqlSelectCommand27.CommandText = resources.GetString("SqlSelectCommand27.CommandText")
        Me.SqlSelectCommand27.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand25
        '
        Me.SqlUpdateCommand25.CommandText = resources.GetString("SqlUpdateCommand25.CommandText")
        Me.SqlUpdateCommand25.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand25.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.VarChar, 0, "CompanyName"), New System.Data.SqlClient.SqlParameter("@AltCompanyName", System.Data.SqlDbType.NVarChar, 0, "AltCompanyName"), New System.Data.SqlClient.SqlParameter("@RegisteredNumber", System.Data.SqlDbType.VarChar, 0, "RegisteredNumber"), New System.Data.SqlClient.SqlParameter("@Phone", System.Data.SqlDbType.VarChar, 0, "Phone"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 0, "Fax"), New System.Data.SqlClient.SqlParameter("@ContacMobile", System.Data.SqlDbType.VarChar, 0, "ContacMobile"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 0, "Email"), New System.Data.SqlClient.SqlParameter("@WebAddress", System.Data.SqlDbType.VarChar, 0, "WebAddress"), New System.Data.SqlClient.SqlParameter("@DefaultSite", System.Data.SqlDbType.VarChar, 0, Me.colDefaultSite), New System.Data.SqlClient.SqlParameter("@DefaultLanguage", System.Data.SqlDbType.Int, 0, Me.colDefaultLanguage), New System.Data.SqlClient.SqlParameter("@ClientType", System.Data.SqlDbType.Int, 0, Me.colClientType), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 0, "PostCode"), New System.Data.SqlClient.SqlParameter("@ScratchPad", System.Data.SqlDbType.VarChar, 0, "ScratchPad"), New System.Data.SqlClient.SqlParameter("@WorkSmartOrgID", System.Data.SqlDbType.Int, 0, "WorkSmartOrgID"), New System.Data.SqlClient.SqlParameter("@ExcludeInterest", System.Data.SqlDbType.Bit, 0, "ExcludeInterest"), New System.Data.SqlClient.SqlParameter("@LoyaltyCredit", System.Data.SqlDbType.Money, 0, "LoyaltyCredit"), New System.Data.SqlClient.SqlParameter("@AffinityRate", System.Data.SqlDbType.Int, 0, "AffinityRate"), New System.Data.SqlClient.SqlParameter("@WithholdingID", System.Data.SqlDbType.VarChar, 0, "WithholdingID"), New System.Data.SqlClient.SqlParameter("@Suspend", System.Data.SqlDbType.Bit, 0, "Suspend"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 0, "Terminated"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@MaxChargeCap", System.Data.SqlDbType.Money, 0, Me.colMaxChargeCap), New System.Data.SqlClient.SqlParameter("@UsageCap", System.Data.SqlDbType.Int, 0, "UsageCap"), New System.Data.SqlClient.SqlParameter("@AcceptMarkUp", System.Data.SqlDbType.Bit, 0, "AcceptMarkUp"), New System.Data.SqlClient.SqlParameter("@CurrentSite", System.Data.SqlDbType.VarChar, 0, Me.colCurrentSite), New System.Data.SqlClient.SqlParameter("@TaxExempt", System.Data.SqlDbType.Bit, 0, "TaxExempt"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaContact
        '
        Me.sdaContact.DeleteCommand = Me.SqlDeleteCommand26
        Me.sdaContact.InsertCommand = Me.SqlInsertCommand26
        Me.sdaContact.SelectCommand = Me.SqlSelectCommand28
        Me.sdaContact.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblContact, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("AltFirstname", "AltFirstname"), New System.Data.Common.DataColumnMapping("AltLastname", "AltLastname"), New System.Data.Common.DataColumnMapping("ContactPhone", "ContactPhone"), New System.Data.Common.DataColumnMapping("ContactMobile", "ContactMobile"), New System.Data.Common.DataColumnMapping("ContactEmail", "ContactEmail"), New System.Data.Common.DataColumnMapping("HottdeskID", "HottdeskID"), New System.Data.Common.DataColumnMapping("WorkSmartID", "WorkSmartID"), New System.Data.Common.DataColumnMapping("PrimaryContact", "PrimaryContact"), New System.Data.Common.DataColumnMapping(Me.colExtension, Me.colExtension), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("UMS", "UMS"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("PositionTitle", "PositionTitle")})})
        Me.sdaContact.UpdateCommand = Me.SqlUpdateCommand26
        '
        'SqlDeleteCommand26
        '
        Me.SqlDeleteCommand26.CommandText = "DELETE FROM tblContact WHERE (ClientID = @Original_ClientID) AND (ContactNo = @Ori" & _
                                            "ginal_ContactNo)"
        Me.SqlDeleteCommand26.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand26.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand26
        '
        Me.SqlInsertCommand26.CommandText = resources.GetString("SqlInsertCommand26.CommandText")
        Me.SqlInsertCommand26.Connection = Me.SqlConnection1
        Me.SqlInsertCommand26.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 50, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 50, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 50, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 50, "AltLastname"), New System.Data.SqlClient.SqlParameter("@ContactPhone", System.Data.SqlDbType.VarChar, 20, "ContactPhone"), New System.Data.SqlClient.SqlParameter("@ContactMobile", System.Data.SqlDbType.VarChar, 20, "ContactMobile"), New System.Data.SqlClient.SqlParameter("@ContactEmail", System.Data.SqlDbType.VarChar, 100, "ContactEmail"), New System.Data.SqlClient.SqlParameter("@HottdeskID", System.Data.SqlDbType.VarChar, 100, "HottdeskID"), New System.Data.SqlClient.SqlParameter("@WorkSmartID", System.Data.SqlDbType.Int, 4, "WorkSmartID"), New System.Data.SqlClient.SqlParameter("@PrimaryContact", System.Data.SqlDbType.Bit, 1, "PrimaryContact"), New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 4, Me.colExtension), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"), New System.Data.SqlClient.SqlParameter("@UMS", System.Data.SqlDbType.VarChar, 50, "UMS"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 20, "Title"), New System.Data.SqlClient.SqlParameter("@PositionTitle", System.Data.SqlDbType.NVarChar, 50, "PositionTitle")})
        '
        'SqlSelectCommand28
        '
        Me.SqlSelectCommand28.CommandText = resources.GetString("SqlSelectCommand28.CommandText")
        Me.SqlSelectCommand28.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand26
        '
        Me.SqlUpdateCommand26.CommandText = resources.GetString("SqlUpdateCommand26.CommandText")
        Me.SqlUpdateCommand26.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand26.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.VarChar, 50, "Firstname"), New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.VarChar, 50, "Lastname"), New System.Data.SqlClient.SqlParameter("@AltFirstname", System.Data.SqlDbType.NVarChar, 50, "AltFirstname"), New System.Data.SqlClient.SqlParameter("@AltLastname", System.Data.SqlDbType.NVarChar, 50, "AltLastname"), New System.Data.SqlClient.SqlParameter("@ContactPhone", System.Data.SqlDbType.VarChar, 20, "ContactPhone"), New System.Data.SqlClient.SqlParameter("@ContactMobile", System.Data.SqlDbType.VarChar, 20, "ContactMobile"), New System.Data.SqlClient.SqlParameter("@ContactEmail", System.Data.SqlDbType.VarChar, 100, "ContactEmail"), New System.Data.SqlClient.SqlParameter("@HottdeskID", System.Data.SqlDbType.VarChar, 100, "HottdeskID"), New System.Data.SqlClient.SqlParameter("@WorkSmartID", System.Data.SqlDbType.Int, 4, "WorkSmartID"), New System.Data.SqlClient.SqlParameter("@PrimaryContact", System.Data.SqlDbType.Bit, 1, "PrimaryContact"), New System.Data.SqlClient.SqlParameter("@Extension", System.Data.SqlDbType.VarChar, 4, Me.colExtension), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"), New System.Data.SqlClient.SqlParameter("@UMS", System.Data.SqlDbType.VarChar, 50, "UMS"), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 20, "Title"), New System.Data.SqlClient.SqlParameter("@PositionTitle", System.Data.SqlDbType.NVarChar, 50, "PositionTitle"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaAddress
        '
        Me.sdaAddress.DeleteCommand = Me.SqlDeleteCommand13
        Me.sdaAddress.InsertCommand = Me.SqlInsertCommand13
        Me.sdaAddress.SelectCommand = Me.SqlSelectCommand29
        Me.sdaAddress.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblAddress, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("AddressNo", "AddressNo"), New System.Data.Common.DataColumnMapping("AddressLine1", "AddressLine1"), New System.Data.Common.DataColumnMapping("AddressLine2", "AddressLine2"), New System.Data.Common.DataColumnMapping("AddressLine3", "AddressLine3"), New System.Data.Common.DataColumnMapping("AltAddressLine1", "AltAddressLine1"), New System.Data.Common.DataColumnMapping("AltAddressLine2", "AltAddressLine2"), New System.Data.Common.DataColumnMapping("AltAddressLine3", "AltAddressLine3"), New System.Data.Common.DataColumnMapping("PostCode", "PostCode"), New System.Data.Common.DataColumnMapping("AddressType", "AddressType"), New System.Data.Common.DataColumnMapping("IsPrimary", "IsPrimary"), New System.Data.Common.DataColumnMapping("ContactName", "ContactName"), New System.Data.Common.DataColumnMapping("AltContactName", "AltContactName"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("Email", "Email")})})
        Me.sdaAddress.UpdateCommand = Me.SqlUpdateCommand13
        '
        'SqlDeleteCommand13
        '
        Me.SqlDeleteCommand13.CommandText = "DELETE FROM tblAddress WHERE (AddressNo = @Original_AddressNo) AND (ClientID = @O" & _
                                            "riginal_ClientID)"
        Me.SqlDeleteCommand13.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand13.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_AddressNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AddressNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand13
        '
        Me.SqlInsertCommand13.CommandText = resources.GetString("SqlInsertCommand13.CommandText")
        Me.SqlInsertCommand13.Connection = Me.SqlConnection1
        Me.SqlInsertCommand13.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@AddressNo", System.Data.SqlDbType.Int, 4, "AddressNo"), New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.VarChar, 100, "AddressLine1"), New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.VarChar, 100, "AddressLine2"), New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.VarChar, 100, "AddressLine3"), New System.Data.SqlClient.SqlParameter("@AltAddressLine1", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine1"), New System.Data.SqlClient.SqlParameter("@AltAddressLine2", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine2"), New System.Data.SqlClient.SqlParameter("@AltAddressLine3", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine3"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 10, "PostCode"), New System.Data.SqlClient.SqlParameter("@AddressType", System.Data.SqlDbType.Int, 4, "AddressType"), New System.Data.SqlClient.SqlParameter("@IsPrimary", System.Data.SqlDbType.Bit, 1, "IsPrimary"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@AltContactName", System.Data.SqlDbType.NVarChar, 100, "AltContactName"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 20, "Fax"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email")})
        '
        'SqlSelectCommand29
        '
        Me.SqlSelectCommand29.CommandText = resources.GetString("SqlSelectCommand29.CommandText")
        Me.SqlSelectCommand29.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand13
        '
        Me.SqlUpdateCommand13.CommandText = resources.GetString("SqlUpdateCommand13.CommandText")
        Me.SqlUpdateCommand13.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand13.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@AddressNo", System.Data.SqlDbType.Int, 4, "AddressNo"), New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.VarChar, 100, "AddressLine1"), New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.VarChar, 100, "AddressLine2"), New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.VarChar, 100, "AddressLine3"), New System.Data.SqlClient.SqlParameter("@AltAddressLine1", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine1"), New System.Data.SqlClient.SqlParameter("@AltAddressLine2", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine2"), New System.Data.SqlClient.SqlParameter("@AltAddressLine3", System.Data.SqlDbType.NVarChar, 100, "AltAddressLine3"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 10, "PostCode"), New System.Data.SqlClient.SqlParameter("@AddressType", System.Data.SqlDbType.Int, 4, "AddressType"), New System.Data.SqlClient.SqlParameter("@IsPrimary", System.Data.SqlDbType.Bit, 1, "IsPrimary"), New System.Data.SqlClient.SqlParameter("@ContactName", System.Data.SqlDbType.NVarChar, 100, "ContactName"), New System.Data.SqlClient.SqlParameter("@AltContactName", System.Data.SqlDbType.NVarChar, 100, "AltContactName"), New System.Data.SqlClient.SqlParameter("@Fax", System.Data.SqlDbType.VarChar, 20, "Fax"), New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"), New System.Data.SqlClient.SqlParameter("@Original_AddressNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AddressNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaEnquiryType
        '
        Me.sdaEnquiryType.DeleteCommand = Me.SqlDeleteCommand125
        Me.sdaEnquiryType.InsertCommand = Me.SqlInsertCommand
        Me.sdaEnquiryType.SelectCommand = Me.SqlSelectCommand30
        Me.sdaEnquiryType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiryType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colEnquiryType, Me.colEnquiryType), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaEnquiryType.UpdateCommand = Me.SqlUpdateCommand125
        '
        'SqlDeleteCommand125
        '
        Me.SqlDeleteCommand125.CommandText = "DELETE FROM [tblEnquiryType] WHERE (([EnquiryType] = @Original_EnquiryType))"
        Me.SqlDeleteCommand125.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand125.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquiryType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquiryType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand
        '
        Me.SqlInsertCommand.CommandText = "INSERT INTO [tblEnquiryType] ([EnquiryType], [Description]) VALUES (@EnquiryType," & _
                                           " @Description)"
        Me.SqlInsertCommand.Connection = Me.SqlConnection1
        Me.SqlInsertCommand.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 0, Me.colEnquiryType), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description")})
        '
        'SqlSelectCommand30
        '
        Me.SqlSelectCommand30.CommandText = "SELECT EnquiryType, Description FROM tblEnquiryType"
        Me.SqlSelectCommand30.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand125
        '
        Me.SqlUpdateCommand125.CommandText = "UPDATE [tblEnquiryType] SET [EnquiryType] = @EnquiryType, [Description] = @Descri" & _
                                             "ption WHERE (([EnquiryType] = @Original_EnquiryType))"
        Me.SqlUpdateCommand125.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand125.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 0, Me.colEnquiryType), New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 0, "Description"), New System.Data.SqlClient.SqlParameter("@Original_EnquiryType", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquiryType, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaLease
        '
        Me.sdaLease.DeleteCommand = Me.SqlDeleteCommand27
        Me.sdaLease.InsertCommand = Me.SqlInsertCommand27
        Me.sdaLease.SelectCommand = Me.SqlSelectCommand31
        Me.sdaLease.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblLease, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping(Me.colSuiteNo, Me.colSuiteNo), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice"), New System.Data.Common.DataColumnMapping("Price", "Price"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Enddate", "Enddate"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping(Me.colChargeUnit, Me.colChargeUnit), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("ReverseProrata", "ReverseProrata"), New System.Data.Common.DataColumnMapping("ProrataPaid", "ProrataPaid"), New System.Data.Common.DataColumnMapping("Terminated", "Terminated"), New System.Data.Common.DataColumnMapping("LastDateBilled", "LastDateBilled")})})
        Me.sdaLease.UpdateCommand = Me.SqlUpdateCommand27
        '
        'SqlDeleteCommand27
        '
        Me.SqlDeleteCommand27.CommandText = "DELETE FROM tblLease WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand27.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand27.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand27
        '
        Me.SqlInsertCommand27.CommandText = resources.GetString("SqlInsertCommand27.CommandText")
        Me.SqlInsertCommand27.Connection = Me.SqlConnection1
        Me.SqlInsertCommand27.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 10, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 10, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled")})
        '
        'SqlSelectCommand31
        '
        Me.SqlSelectCommand31.CommandText = resources.GetString("SqlSelectCommand31.CommandText")
        Me.SqlSelectCommand31.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand27
        '
        Me.SqlUpdateCommand27.CommandText = resources.GetString("SqlUpdateCommand27.CommandText")
        Me.SqlUpdateCommand27.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand27.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"), New System.Data.SqlClient.SqlParameter("@Price", System.Data.SqlDbType.Money, 8, "Price"), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"), New System.Data.SqlClient.SqlParameter("@Enddate", System.Data.SqlDbType.DateTime, 8, "Enddate"), New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 200, "Note"), New System.Data.SqlClient.SqlParameter("@ChargeUnit", System.Data.SqlDbType.Int, 4, Me.colChargeUnit), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 10, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 10, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@ReverseProrata", System.Data.SqlDbType.Bit, 1, "ReverseProrata"), New System.Data.SqlClient.SqlParameter("@ProrataPaid", System.Data.SqlDbType.Bit, 1, "ProrataPaid"), New System.Data.SqlClient.SqlParameter("@Terminated", System.Data.SqlDbType.Bit, 1, "Terminated"), New System.Data.SqlClient.SqlParameter("@LastDateBilled", System.Data.SqlDbType.DateTime, 8, "LastDateBilled"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaEnquiryBook
        '
        Me.sdaEnquiryBook.DeleteCommand = Me.SqlDeleteCommand21
        Me.sdaEnquiryBook.InsertCommand = Me.SqlInsertCommand21
        Me.sdaEnquiryBook.SelectCommand = Me.SqlSelectCommand32
        Me.sdaEnquiryBook.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblEnquiryBook, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colEnquiryRefNo, Me.colEnquiryRefNo), New System.Data.Common.DataColumnMapping("EnquiryDate", "EnquiryDate"), New System.Data.Common.DataColumnMapping("FirstName", "FirstName"), New System.Data.Common.DataColumnMapping("LastName", "LastName"), New System.Data.Common.DataColumnMapping("AltFirstname", "AltFirstname"), New System.Data.Common.DataColumnMapping("AltLastname", "AltLastname"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("PositionTitle", "PositionTitle"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("Mobile", "Mobile"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("WebAddress", "WebAddress"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping(Me.colEnquirySource, Me.colEnquirySource), New System.Data.Common.DataColumnMapping(Me.colEnquiryType, Me.colEnquiryType), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("ApproxStartDate", "ApproxStartDate"), New System.Data.Common.DataColumnMapping("NoOfPeople", "NoOfPeople"), New System.Data.Common.DataColumnMapping("TypeOfBusiness", "TypeOfBusiness"), New System.Data.Common.DataColumnMapping("ReferredBy", "ReferredBy"), New System.Data.Common.DataColumnMapping("Agent", "Agent"), New System.Data.Common.DataColumnMapping("Ad", "Ad"), New System.Data.Common.DataColumnMapping("AltCompanyName", "AltCompanyName"), New System.Data.Common.DataColumnMapping("AddressLine1", "AddressLine1"), New System.Data.Common.DataColumnMapping("AddressLine2", "AddressLine2"), New System.Data.Common.DataColumnMapping("AddressLine3", "AddressLine3"), New System.Data.Common.DataColumnMapping("AltAddressLine1", "AltAddressLine1"), New System.Data.Common.DataColumnMapping("AltAddressLine2", "AltAddressLine2"), New System.Data.Common.DataColumnMapping("AltAddressLine3", "AltAddressLine3"), New System.Data.Common.DataColumnMapping("PostCode", "PostCode"), New System.Data.Common.DataColumnMapping(Me.colEnquiryStatus, Me.colEnquiryStatus), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Description1", "Description1"), New System.Data.Common.DataColumnMapping("Description2", "Description2"), New System.Data.Common.DataColumnMapping("GuarantorName", "GuarantorName"), New System.Data.Common.DataColumnMapping("AltGuarantorName", "AltGuarantorName"), New System.Data.Common.DataColumnMapping("GuarantorContactNo", "GuarantorContactNo"), New System.Data.Common.DataColumnMapping("GuarantorAddress", "GuarantorAddress"), New System.Data.Common.DataColumnMapping("AltGuarantorAddress", "AltGuarantorAddress"), New System.Data.Common.DataColumnMapping("PassportNo", "PassportNo"), New System.Data.Common.DataColumnMapping("DriverLicenceNo", "DriverLicenceNo"), New System.Data.Common.DataColumnMapping("DLIssueDate", "DLIssueDate"), New System.Data.Common.DataColumnMapping("DLIssuePlace", "DLIssuePlace"), New System.Data.Common.DataColumnMapping("PPIssueDate", "PPIssueDate"), New System.Data.Common.DataColumnMapping("PPIssuePlace", "PPIssuePlace"), New System.Data.Common.DataColumnMapping("EnquiryNo", "EnquiryNo")})})
        Me.sdaEnquiryBook.UpdateCommand = Me.SqlUpdateCommand21
        '
        'SqlDeleteCommand21
        '
        Me.SqlDeleteCommand21.CommandText = "DELETE FROM tblEnquiryBook WHERE (EnquiryRefNo = @Original_EnquiryRefNo)"
        Me.SqlDeleteCommand21.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand21.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquiryRefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquiryRefNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand21
        '
        Me.SqlInsertCommand21.CommandText = resources.GetString("SqlInsertCommand21.CommandText")
        Me.SqlInsertCommand21.Connection = Me.SqlConnection1

    End Sub
End Class
