Imports System
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        Me.SqlUpdateCommand144.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 8, Me.ColPeriodCode), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"), New System.Data.SqlClient.SqlParameter("@Closed", System.Data.SqlDbType.Bit, 1, "Closed"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ItemID", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_PeriodCode", System.Data.SqlDbType.VarChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colPeriodCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientOnTravel
        '
        Me.sdaClientOnTravel.DeleteCommand = Me.SqlDeleteCommand141
        Me.sdaClientOnTravel.InsertCommand = Me.SqlInsertCommand141
        Me.sdaClientOnTravel.SelectCommand = Me.SqlSelectCommand154
        Me.sdaClientOnTravel.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientOnTravel, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("UpdateTime", "UpdateTime")})})
        Me.sdaClientOnTravel.UpdateCommand = Me.SqlUpdateCommand141
        '
        'SqlDeleteCommand141
        '
        Me.SqlDeleteCommand141.CommandText = "DELETE FROM tblClientOnTravel WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand141.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand141.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand141
        '
        Me.SqlInsertCommand141.CommandText = "INSERT INTO tblClientOnTravel (ClientID, SiteID, LastUpdated, Updatedby) VALUES (" & _
        "@ClientID, @SiteID, @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand141.Connection = Me.SqlConnection1
        Me.SqlInsertCommand141.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand154
        '
        Me.SqlSelectCommand154.CommandText = "SELECT ClientID, SiteID, LastUpdated, Updatedby FROM tblClientOnTravel"
        Me.SqlSelectCommand154.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand141
        '
        Me.SqlUpdateCommand141.CommandText = "UPDATE tblClientOnTravel SET ClientID = @ClientID, SiteID = @SiteID, LastUpdated " & _
        "= @LastUpdated, Updatedby = @Updatedby WHERE (ClientID = @Original_ClientID) AND" & _
        " (SiteID = @Original_SiteID)"
        Me.SqlUpdateCommand141.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand141.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientCreditCard
        '
        Me.sdaClientCreditCard.DeleteCommand = Me.SqlDeleteCommand142
        Me.sdaClientCreditCard.InsertCommand = Me.SqlInsertCommand142
        Me.sdaClientCreditCard.SelectCommand = Me.SqlSelectCommand155
        Me.sdaClientCreditCard.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientCreditCard, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.ColCardTypeID, Me.ColCardTypeID), New System.Data.Common.DataColumnMapping("CardNumber", "CardNumber"), New System.Data.Common.DataColumnMapping("CardID", "CardID"), New System.Data.Common.DataColumnMapping("CardHolder", "CardHolder"), New System.Data.Common.DataColumnMapping("ExpiryDate", "ExpiryDate"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode), New System.Data.Common.DataColumnMapping("StateCode", "StateCode"), New System.Data.Common.DataColumnMapping("PostCode", "PostCode")})})
        Me.sdaClientCreditCard.UpdateCommand = Me.SqlUpdateCommand142
        '
        'SqlDeleteCommand142
        '
        Me.SqlDeleteCommand142.CommandText = "DELETE FROM [tblClientCreditCard] WHERE (([ClientID] = @Original_ClientID))"
        Me.SqlDeleteCommand142.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand142.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand142
        '
        Me.SqlInsertCommand142.CommandText = resources.GetString("SqlInsertCommand142.CommandText")
        Me.SqlInsertCommand142.Connection = Me.SqlConnection1
        Me.SqlInsertCommand142.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@CardTypeID", System.Data.SqlDbType.Int, 0, Me.ColCardTypeID), New System.Data.SqlClient.SqlParameter("@CardNumber", System.Data.SqlDbType.VarChar, 0, "CardNumber"), New System.Data.SqlClient.SqlParameter("@CardID", System.Data.SqlDbType.VarChar, 0, "CardID"), New System.Data.SqlClient.SqlParameter("@CardHolder", System.Data.SqlDbType.NVarChar, 0, "CardHolder"), New System.Data.SqlClient.SqlParameter("@ExpiryDate", System.Data.SqlDbType.VarChar, 0, "ExpiryDate"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@StateCode", System.Data.SqlDbType.VarChar, 0, "StateCode"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 0, "PostCode")})
        '
        'SqlSelectCommand155
        '
        Me.SqlSelectCommand155.CommandText = "SELECT     ClientID, CardTypeID, CardNumber, CardID, CardHolder, ExpiryDate, L" & _
        "astUpdated, Updatedby, CountryCode, StateCode, PostCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblClientCreditCard"
        Me.SqlSelectCommand155.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand142
        '
        Me.SqlUpdateCommand142.CommandText = resources.GetString("SqlUpdateCommand142.CommandText")
        Me.SqlUpdateCommand142.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand142.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@CardTypeID", System.Data.SqlDbType.Int, 0, Me.ColCardTypeID), New System.Data.SqlClient.SqlParameter("@CardNumber", System.Data.SqlDbType.VarChar, 0, "CardNumber"), New System.Data.SqlClient.SqlParameter("@CardID", System.Data.SqlDbType.VarChar, 0, "CardID"), New System.Data.SqlClient.SqlParameter("@CardHolder", System.Data.SqlDbType.NVarChar, 0, "CardHolder"), New System.Data.SqlClient.SqlParameter("@ExpiryDate", System.Data.SqlDbType.VarChar, 0, "ExpiryDate"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 0, "Updatedby"), New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@StateCode", System.Data.SqlDbType.VarChar, 0, "StateCode"), New System.Data.SqlClient.SqlParameter("@PostCode", System.Data.SqlDbType.VarChar, 0, "PostCode"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientBankAccount
        '
        Me.sdaClientBankAccount.DeleteCommand = Me.SqlDeleteCommand145
        Me.sdaClientBankAccount.InsertCommand = Me.SqlInsertCommand145
        Me.sdaClientBankAccount.SelectCommand = Me.SqlSelectCommand160
        Me.sdaClientBankAccount.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientBankAccount, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("BankName", "BankName"), New System.Data.Common.DataColumnMapping("BankAccountNo", "BankAccountNo"), New System.Data.Common.DataColumnMapping("BankBSB", "BankBSB"), New System.Data.Common.DataColumnMapping("AccountName", "AccountName"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("Guichet", "Guichet")})})
        Me.sdaClientBankAccount.UpdateCommand = Me.SqlUpdateCommand145
        '
        'SqlDeleteCommand145
        '
        Me.SqlDeleteCommand145.CommandText = "DELETE FROM tblClientBankAccount WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand145.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand145.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand145
        '
        Me.SqlInsertCommand145.CommandText = resources.GetString("SqlInsertCommand145.CommandText")
        Me.SqlInsertCommand145.Connection = Me.SqlConnection1
        Me.SqlInsertCommand145.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@BankName", System.Data.SqlDbType.VarChar, 50, "BankName"), New System.Data.SqlClient.SqlParameter("@BankAccountNo", System.Data.SqlDbType.VarChar, 50, "BankAccountNo"), New System.Data.SqlClient.SqlParameter("@BankBSB", System.Data.SqlDbType.VarChar, 10, "BankBSB"), New System.Data.SqlClient.SqlParameter("@AccountName", System.Data.SqlDbType.VarChar, 50, "AccountName"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Guichet", System.Data.SqlDbType.VarChar, 6, "Guichet")})
        '
        'SqlSelectCommand160
        '
        Me.SqlSelectCommand160.CommandText = "SELECT ClientID, BankName, BankAccountNo, BankBSB, AccountName, DateCreated, Crea" & _
        "tedby, LastUpdated, Updatedby, Guichet FROM tblClientBankAccount"
        Me.SqlSelectCommand160.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand145
        '
        Me.SqlUpdateCommand145.CommandText = resources.GetString("SqlUpdateCommand145.CommandText")
        Me.SqlUpdateCommand145.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand145.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@BankName", System.Data.SqlDbType.VarChar, 50, "BankName"), New System.Data.SqlClient.SqlParameter("@BankAccountNo", System.Data.SqlDbType.VarChar, 50, "BankAccountNo"), New System.Data.SqlClient.SqlParameter("@BankBSB", System.Data.SqlDbType.VarChar, 10, "BankBSB"), New System.Data.SqlClient.SqlParameter("@AccountName", System.Data.SqlDbType.VarChar, 50, "AccountName"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Guichet", System.Data.SqlDbType.VarChar, 6, "Guichet"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientGuarantor
        '
        Me.sdaClientGuarantor.DeleteCommand = Me.SqlDeleteCommand146
        Me.sdaClientGuarantor.InsertCommand = Me.SqlInsertCommand146
        Me.sdaClientGuarantor.SelectCommand = Me.SqlSelectCommand161
        Me.sdaClientGuarantor.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientGuarantor, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("GuarantorName", "GuarantorName"), New System.Data.Common.DataColumnMapping("AltGuarantorName", "AltGuarantorName"), New System.Data.Common.DataColumnMapping("GuarantorContactNo", "GuarantorContactNo"), New System.Data.Common.DataColumnMapping("GuarantorAddress", "GuarantorAddress"), New System.Data.Common.DataColumnMapping("AltGuarantorAddress", "AltGuarantorAddress"), New System.Data.Common.DataColumnMapping("PassportNo", "PassportNo"), New System.Data.Common.DataColumnMapping("DriverLicenseNo", "DriverLicenseNo"), New System.Data.Common.DataColumnMapping("DLIssueDate", "DLIssueDate"), New System.Data.Common.DataColumnMapping("DLIssuePlace", "DLIssuePlace"), New System.Data.Common.DataColumnMapping("PPIssueDate", "PPIssueDate"), New System.Data.Common.DataColumnMapping("PPIssuePlace", "PPIssuePlace"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientGuarantor.UpdateCommand = Me.SqlUpdateCommand146
        '
        'SqlDeleteCommand146
        '
        Me.SqlDeleteCommand146.CommandText = "DELETE FROM tblClientGuarantor WHERE (ClientID = @Original_ClientID)"
        Me.SqlDeleteCommand146.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand146.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand146
        '
        Me.SqlInsertCommand146.CommandText = resources.GetString("SqlInsertCommand146.CommandText")
        Me.SqlInsertCommand146.Connection = Me.SqlConnection1
        Me.SqlInsertCommand146.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@GuarantorName", System.Data.SqlDbType.VarChar, 100, "GuarantorName"), New System.Data.SqlClient.SqlParameter("@AltGuarantorName", System.Data.SqlDbType.NVarChar, 100, "AltGuarantorName"), New System.Data.SqlClient.SqlParameter("@GuarantorContactNo", System.Data.SqlDbType.NVarChar, 50, "GuarantorContactNo"), New System.Data.SqlClient.SqlParameter("@GuarantorAddress", System.Data.SqlDbType.VarChar, 300, "GuarantorAddress"), New System.Data.SqlClient.SqlParameter("@AltGuarantorAddress", System.Data.SqlDbType.NVarChar, 300, "AltGuarantorAddress"), New System.Data.SqlClient.SqlParameter("@PassportNo", System.Data.SqlDbType.NVarChar, 50, "PassportNo"), New System.Data.SqlClient.SqlParameter("@DriverLicenseNo", System.Data.SqlDbType.NVarChar, 50, "DriverLicenseNo"), New System.Data.SqlClient.SqlParameter("@DLIssueDate", System.Data.SqlDbType.DateTime, 50, "DLIssueDate"), New System.Data.SqlClient.SqlParameter("@DLIssuePlace", System.Data.SqlDbType.NVarChar, 50, "DLIssuePlace"), New System.Data.SqlClient.SqlParameter("@PPIssueDate", System.Data.SqlDbType.DateTime, 50, "PPIssueDate"), New System.Data.SqlClient.SqlParameter("@PPIssuePlace", System.Data.SqlDbType.NVarChar, 50, "PPIssuePlace"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand161
        '
        Me.SqlSelectCommand161.CommandText = resources.GetString("SqlSelectCommand161.CommandText")
        Me.SqlSelectCommand161.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand146
        '
        Me.SqlUpdateCommand146.CommandText = resources.GetString("SqlUpdateCommand146.CommandText")
        Me.SqlUpdateCommand146.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand146.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@GuarantorName", System.Data.SqlDbType.VarChar, 100, "GuarantorName"), New System.Data.SqlClient.SqlParameter("@AltGuarantorName", System.Data.SqlDbType.NVarChar, 100, "AltGuarantorName"), New System.Data.SqlClient.SqlParameter("@GuarantorContactNo", System.Data.SqlDbType.NVarChar, 50, "GuarantorContactNo"), New System.Data.SqlClient.SqlParameter("@GuarantorAddress", System.Data.SqlDbType.VarChar, 300, "GuarantorAddress"), New System.Data.SqlClient.SqlParameter("@AltGuarantorAddress", System.Data.SqlDbType.NVarChar, 300, "AltGuarantorAddress"), New System.Data.SqlClient.SqlParameter("@PassportNo", System.Data.SqlDbType.NVarChar, 50, "PassportNo"), New System.Data.SqlClient.SqlParameter("@DriverLicenseNo", System.Data.SqlDbType.NVarChar, 50, "DriverLicenseNo"), New System.Data.SqlClient.SqlParameter("@DLIssueDate", System.Data.SqlDbType.DateTime, 50, "DLIssueDate"), New System.Data.SqlClient.SqlParameter("@DLIssuePlace", System.Data.SqlDbType.NVarChar, 50, "DLIssuePlace"), New System.Data.SqlClient.SqlParameter("@PPIssueDate", System.Data.SqlDbType.DateTime, 50, "PPIssueDate"), New System.Data.SqlClient.SqlParameter("@PPIssuePlace", System.Data.SqlDbType.NVarChar, 50, "PPIssuePlace"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientPrimaryContact
        '
        Me.sdaClientPrimaryContact.DeleteCommand = Me.SqlDeleteCommand147
        Me.sdaClientPrimaryContact.InsertCommand = Me.SqlInsertCommand147
        Me.sdaClientPrimaryContact.SelectCommand = Me.SqlSelectCommand162
        Me.sdaClientPrimaryContact.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientPrimaryContact, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientPrimaryContact.UpdateCommand = Me.SqlUpdateCommand147
        '
        'SqlDeleteCommand147
        '
        Me.SqlDeleteCommand147.CommandText = "DELETE FROM tblClientPrimaryContact WHERE (ClientID = @Original_ClientID) AND (Co" & _
        "ntactNo = @Original_ContactNo)"
        Me.SqlDeleteCommand147.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand147.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand147
        '
        Me.SqlInsertCommand147.CommandText = "INSERT INTO tblClientPrimaryContact(ClientID, ContactNo, DateCreated, Createdby, " & _
        "LastUpdated, Updatedby) VALUES (@ClientID, @ContactNo, @DateCreated, @Createdby," & _
        " @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand147.Connection = Me.SqlConnection1
        Me.SqlInsertCommand147.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand162
        '
        Me.SqlSelectCommand162.CommandText = "SELECT ClientID, ContactNo, DateCreated, Createdby, LastUpdated, Updatedby FROM t" & _
        "blClientPrimaryContact"
        Me.SqlSelectCommand162.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand147
        '
        Me.SqlUpdateCommand147.CommandText = resources.GetString("SqlUpdateCommand147.CommandText")
        Me.SqlUpdateCommand147.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand147.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaOfficeMarket
        '
        Me.sdaOfficeMarket.DeleteCommand = Me.SqlDeleteCommand134
        Me.sdaOfficeMarket.InsertCommand = Me.SqlInsertCommand134
        Me.sdaOfficeMarket.SelectCommand = Me.SqlSelectCommand146
        Me.sdaOfficeMarket.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblOfficeMarket, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colLocationCode, Me.colLocationCode), New System.Data.Common.DataColumnMapping("LeaseRisk", "LeaseRisk"), New System.Data.Common.DataColumnMapping("SecurityDeposit", "SecurityDeposit"), New System.Data.Common.DataColumnMapping("OfficeFitOut", "OfficeFitOut"), New System.Data.Common.DataColumnMapping("SecretarySalary", "SecretarySalary"), New System.Data.Common.DataColumnMapping("ReceptionistSalary", "ReceptionistSalary"), New System.Data.Common.DataColumnMapping("PhonePrice", "PhonePrice"), New System.Data.Common.DataColumnMapping("InternetPrice", "InternetPrice"), New System.Data.Common.DataColumnMapping("MinOfficeSize", "MinOfficeSize"), New System.Data.Common.DataColumnMapping("MonthlyRent", "MonthlyRent"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaOfficeMarket.UpdateCommand = Me.SqlUpdateCommand134
        '
        'SqlDeleteCommand134
        '
        Me.SqlDeleteCommand134.CommandText = "DELETE FROM tblOfficeMarket WHERE (LocationCode = @Original_LocationCode)"
        Me.SqlDeleteCommand134.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand134.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand134
        '
        Me.SqlInsertCommand134.CommandText = resources.GetString("SqlInsertCommand134.CommandText")
        Me.SqlInsertCommand134.Connection = Me.SqlConnection1
        Me.SqlInsertCommand134.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@LeaseRisk", System.Data.SqlDbType.NVarChar, 50, "LeaseRisk"), New System.Data.SqlClient.SqlParameter("@SecurityDeposit", System.Data.SqlDbType.Money, 8, "SecurityDeposit"), New System.Data.SqlClient.SqlParameter("@OfficeFitOut", System.Data.SqlDbType.Money, 8, "OfficeFitOut"), New System.Data.SqlClient.SqlParameter("@SecretarySalary", System.Data.SqlDbType.Money, 8, "SecretarySalary"), New System.Data.SqlClient.SqlParameter("@ReceptionistSalary", System.Data.SqlDbType.Money, 8, "ReceptionistSalary"), New System.Data.SqlClient.SqlParameter("@PhonePrice", System.Data.SqlDbType.Money, 8, "PhonePrice"), New System.Data.SqlClient.SqlParameter("@InternetPrice", System.Data.SqlDbType.Money, 8, "InternetPrice"), New System.Data.SqlClient.SqlParameter("@MinOfficeSize", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "MinOfficeSize", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@MonthlyRent", System.Data.SqlDbType.Money, 8, "MonthlyRent"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand146
        '
        Me.SqlSelectCommand146.CommandText = resources.GetString("SqlSelectCommand146.CommandText")
        Me.SqlSelectCommand146.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand134
        '
        Me.SqlUpdateCommand134.CommandText = resources.GetString("SqlUpdateCommand134.CommandText")
        Me.SqlUpdateCommand134.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand134.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, Me.colLocationCode), New System.Data.SqlClient.SqlParameter("@LeaseRisk", System.Data.SqlDbType.NVarChar, 50, "LeaseRisk"), New System.Data.SqlClient.SqlParameter("@SecurityDeposit", System.Data.SqlDbType.Money, 8, "SecurityDeposit"), New System.Data.SqlClient.SqlParameter("@OfficeFitOut", System.Data.SqlDbType.Money, 8, "OfficeFitOut"), New System.Data.SqlClient.SqlParameter("@SecretarySalary", System.Data.SqlDbType.Money, 8, "SecretarySalary"), New System.Data.SqlClient.SqlParameter("@ReceptionistSalary", System.Data.SqlDbType.Money, 8, "ReceptionistSalary"), New System.Data.SqlClient.SqlParameter("@PhonePrice", System.Data.SqlDbType.Money, 8, "PhonePrice"), New System.Data.SqlClient.SqlParameter("@InternetPrice", System.Data.SqlDbType.Money, 8, "InternetPrice"), New System.Data.SqlClient.SqlParameter("@MinOfficeSize", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "MinOfficeSize", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@MonthlyRent", System.Data.SqlDbType.Money, 8, "MonthlyRent"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_LocationCode", System.Data.SqlDbType.VarChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colLocationCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDTManualItem
        '
        Me.sdaDTManualItem.DeleteCommand = Me.SqlDeleteCommand135
        Me.sdaDTManualItem.InsertCommand = Me.SqlInsertCommand135
        Me.sdaDTManualItem.SelectCommand = Me.SqlSelectCommand147
        Me.sdaDTManualItem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblDTManualItem, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colDTItemID, Me.colDTItemID), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colItemID, Me.colItemID), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping(Me.colGroupID, Me.colGroupID), New System.Data.Common.DataColumnMapping("CalcFactor", "CalcFactor")})})
        Me.sdaDTManualItem.UpdateCommand = Me.SqlUpdateCommand135
        '
        'SqlDeleteCommand135
        '
        Me.SqlDeleteCommand135.CommandText = "DELETE FROM tblDTManualItem WHERE (DTItemID = @Original_DTItemID) AND (SiteID = @" & _
        "Original_SiteID)"
        Me.SqlDeleteCommand135.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand135.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_DTItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colDTItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand135
        '
        Me.SqlInsertCommand135.CommandText = resources.GetString("SqlInsertCommand135.CommandText")
        Me.SqlInsertCommand135.Connection = Me.SqlConnection1
        Me.SqlInsertCommand135.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DTItemID", System.Data.SqlDbType.Int, 4, Me.colDTItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, Me.colGroupID), New System.Data.SqlClient.SqlParameter("@CalcFactor", System.Data.SqlDbType.Int, 4, "CalcFactor")})
        '
        'SqlSelectCommand147
        '
        Me.SqlSelectCommand147.CommandText = "SELECT DTItemID, SiteID, ItemID, Createdby, LastUpdated, Updatedby, GroupID, Calc" & _
        "Factor FROM tblDTManualItem"
        Me.SqlSelectCommand147.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand135
        '
        Me.SqlUpdateCommand135.CommandText = resources.GetString("SqlUpdateCommand135.CommandText")
        Me.SqlUpdateCommand135.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand135.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@DTItemID", System.Data.SqlDbType.Int, 4, Me.colDTItemID), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@ItemID", System.Data.SqlDbType.VarChar, 10, Me.colItemID), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@GroupID", System.Data.SqlDbType.Int, 4, Me.colGroupID), New System.Data.SqlClient.SqlParameter("@CalcFactor", System.Data.SqlDbType.Int, 4, "CalcFactor"), New System.Data.SqlClient.SqlParameter("@Original_DTItemID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colDTItemID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaDTManualItemMaster
        '
        Me.sdaDTManualItemMaster.SelectCommand = Me.SqlSelectCommand163
        Me.sdaDTManualItemMaster.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblDTManualItemMaster, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colDTItemID, Me.colDTItemID), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand163
        '
        Me.SqlSelectCommand163.CommandText = "SELECT DTItemID, Description FROM tblDTManualItemMaster"
        Me.SqlSelectCommand163.Connection = Me.SqlConnection1
        '
        'sdaWirelessUser
        '
        Me.sdaWirelessUser.DeleteCommand = Me.SqlDeleteCommand148
        Me.sdaWirelessUser.InsertCommand = Me.SqlInsertCommand148
        Me.sdaWirelessUser.SelectCommand = Me.SqlSelectCommand164
        Me.sdaWirelessUser.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblWirelessUser, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping("ServiceType", "ServiceType"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaWirelessUser.UpdateCommand = Me.SqlUpdateCommand148
        '
        'SqlDeleteCommand148
        '
        Me.SqlDeleteCommand148.CommandText = "DELETE FROM tblWirelessUser WHERE (ClientID = @Original_ClientID) AND (ContactNo " & _
        "= @Original_ContactNo)"
        Me.SqlDeleteCommand148.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand148.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand148
        '
        Me.SqlInsertCommand148.CommandText = resources.GetString("SqlInsertCommand148.CommandText")
        Me.SqlInsertCommand148.Connection = Me.SqlConnection1
        Me.SqlInsertCommand148.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@ServiceType", System.Data.SqlDbType.Int, 4, "ServiceType"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand164
        '
        Me.SqlSelectCommand164.CommandText = "SELECT ClientID, ContactNo, ServiceType, DateCreated, Createdby, LastUpdated, Upd" & _
        "atedby FROM tblWirelessUser"
        Me.SqlSelectCommand164.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand148
        '
        Me.SqlUpdateCommand148.CommandText = resources.GetString("SqlUpdateCommand148.CommandText")
        Me.SqlUpdateCommand148.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand148.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@ServiceType", System.Data.SqlDbType.Int, 4, "ServiceType"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaHottdeskUserView
        '
        Me.sdaHottdeskUserView.SelectCommand = Me.SqlSelectCommand165
        Me.sdaHottdeskUserView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "view_HottdeskV2User", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("Password", "Password"), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("Active", "Active"), New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID)})})
        '
        'SqlSelectCommand165
        '
        Me.SqlSelectCommand165.CommandText = "SELECT Username, Password, ContactNo, ClientID, Active, SiteID FROM view_Hottdesk" & _
        "V2User"
        Me.SqlSelectCommand165.Connection = Me.SqlConnection1
        '
        'sdaWallPort
        '
        Me.sdaWallPort.DeleteCommand = Me.SqlDeleteCommand149
        Me.sdaWallPort.InsertCommand = Me.SqlInsertCommand149
        Me.sdaWallPort.SelectCommand = Me.SqlSelectCommand166
        Me.sdaWallPort.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblWallPort, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colSiteID, Me.colSiteID), New System.Data.Common.DataColumnMapping(Me.colSuiteNo, Me.colSuiteNo), New System.Data.Common.DataColumnMapping("WallPortNo", "WallPortNo"), New System.Data.Common.DataColumnMapping("DeviceName", "DeviceName"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaWallPort.UpdateCommand = Me.SqlUpdateCommand149
        '
        'SqlDeleteCommand149
        '
        Me.SqlDeleteCommand149.CommandText = "DELETE FROM tblWallPort WHERE (SiteID = @Original_SiteID) AND (WallPortNo = @Orig" & _
        "inal_WallPortNo)"
        Me.SqlDeleteCommand149.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand149.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_WallPortNo", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallPortNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand149
        '
        Me.SqlInsertCommand149.CommandText = resources.GetString("SqlInsertCommand149.CommandText")
        Me.SqlInsertCommand149.Connection = Me.SqlConnection1
        Me.SqlInsertCommand149.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@WallPortNo", System.Data.SqlDbType.VarChar, 10, "WallPortNo"), New System.Data.SqlClient.SqlParameter("@DeviceName", System.Data.SqlDbType.VarChar, 20, "DeviceName"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand166
        '
        Me.SqlSelectCommand166.CommandText = "SELECT SiteID, SuiteNo, WallPortNo, DeviceName, DateCreated, Createdby, LastUpdat" & _
        "ed, Updatedby FROM tblWallPort"
        Me.SqlSelectCommand166.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand149
        '
        Me.SqlUpdateCommand149.CommandText = resources.GetString("SqlUpdateCommand149.CommandText")
        Me.SqlUpdateCommand149.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand149.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 5, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, Me.colSuiteNo), New System.Data.SqlClient.SqlParameter("@WallPortNo", System.Data.SqlDbType.VarChar, 10, "WallPortNo"), New System.Data.SqlClient.SqlParameter("@DeviceName", System.Data.SqlDbType.VarChar, 20, "DeviceName"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colSiteID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_WallPortNo", System.Data.SqlDbType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WallPortNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaPersonalCredential
        '
        Me.sdaPersonalCredential.DeleteCommand = Me.SqlDeleteCommand150
        Me.sdaPersonalCredential.InsertCommand = Me.SqlInsertCommand150
        Me.sdaPersonalCredential.SelectCommand = Me.SqlSelectCommand167
        Me.sdaPersonalCredential.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblPersonalCredential, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("Password", "Password"), New System.Data.Common.DataColumnMapping("Active", "Active"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaPersonalCredential.UpdateCommand = Me.SqlUpdateCommand150
        '
        'SqlDeleteCommand150
        '
        Me.SqlDeleteCommand150.CommandText = "DELETE FROM tblPersonalCredential WHERE (Username = @Original_Username)"
        Me.SqlDeleteCommand150.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand150.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand150
        '
        Me.SqlInsertCommand150.CommandText = "INSERT INTO tblPersonalCredential(Username, Password, Active, DateCreated, Create" & _
        "dby, LastUpdated, Updatedby) VALUES (@Username, @Password, @Active, @DateCreated" & _
        ", @Createdby, @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand150.Connection = Me.SqlConnection1
        Me.SqlInsertCommand150.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Password", System.Data.SqlDbType.VarChar, 300, "Password"), New System.Data.SqlClient.SqlParameter("@Active", System.Data.SqlDbType.Bit, 1, "Active"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand167
        '
        Me.SqlSelectCommand167.CommandText = "SELECT Username, Password, Active, DateCreated, Createdby, LastUpdated, Updatedby" & _
        " FROM tblPersonalCredential"
        Me.SqlSelectCommand167.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand150
        '
        Me.SqlUpdateCommand150.CommandText = resources.GetString("SqlUpdateCommand150.CommandText")
        Me.SqlUpdateCommand150.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand150.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@Password", System.Data.SqlDbType.VarChar, 300, "Password"), New System.Data.SqlClient.SqlParameter("@Active", System.Data.SqlDbType.Bit, 1, "Active"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_Username", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colUsername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientCredential
        '
        Me.sdaClientCredential.DeleteCommand = Me.SqlDeleteCommand151
        Me.sdaClientCredential.InsertCommand = Me.SqlInsertCommand151
        Me.sdaClientCredential.SelectCommand = Me.SqlSelectCommand168
        Me.sdaClientCredential.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientCredential, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colContactNo, Me.colContactNo), New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaClientCredential.UpdateCommand = Me.SqlUpdateCommand151
        '
        'SqlDeleteCommand151
        '
        Me.SqlDeleteCommand151.CommandText = "DELETE FROM tblClientCredential WHERE (ClientID = @Original_ClientID) AND (Contac" & _
        "tNo = @Original_ContactNo)"
        Me.SqlDeleteCommand151.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand151.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand151
        '
        Me.SqlInsertCommand151.CommandText = resources.GetString("SqlInsertCommand151.CommandText")
        Me.SqlInsertCommand151.Connection = Me.SqlConnection1
        Me.SqlInsertCommand151.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand168
        '
        Me.SqlSelectCommand168.CommandText = "SELECT ClientID, ContactNo, Username, DateCreated, Createdby, LastUpdated, Update" & _
        "dby FROM tblClientCredential"
        Me.SqlSelectCommand168.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand151
        '
        Me.SqlUpdateCommand151.CommandText = resources.GetString("SqlUpdateCommand151.CommandText")
        Me.SqlUpdateCommand151.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand151.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ContactNo", System.Data.SqlDbType.Int, 4, Me.colContactNo), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_ContactNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colContactNo, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaObretroCredential
        '
        Me.sdaObretroCredential.DeleteCommand = Me.SqlDeleteCommand152
        Me.sdaObretroCredential.InsertCommand = Me.SqlInsertCommand152
        Me.sdaObretroCredential.SelectCommand = Me.SqlSelectCommand169
        Me.sdaObretroCredential.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblObretroCredential, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping(Me.colOTIISUSername, Me.colOTIISUSername), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping(Me.colCreatedby, Me.colCreatedby), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        Me.sdaObretroCredential.UpdateCommand = Me.SqlUpdateCommand152
        '
        'SqlDeleteCommand152
        '
        Me.SqlDeleteCommand152.CommandText = "DELETE FROM tblObretroCredential WHERE (OTIISUsername = @Original_OTIISUsername" & _
        ")"
        Me.SqlDeleteCommand152.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand152.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_OTIISUsername", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colOTIISUSername, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommand152
        '
        Me.SqlInsertCommand152.CommandText = "INSERT INTO tblObretroCredential(Username, OTIISUsername, DateCreated, Createdby" & _
        ", LastUpdated, Updatedby) VALUES (@Username, @OTIISUsername, @DateCreated, @Crea" & _
        "tedby, @LastUpdated, @Updatedby)"
        Me.SqlInsertCommand152.Connection = Me.SqlConnection1
        Me.SqlInsertCommand152.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 50, Me.colUsername), New System.Data.SqlClient.SqlParameter("@OTIISUsername", System.Data.SqlDbType.VarChar, 50, Me.colOTIISUSername), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby")})
        '
        'SqlSelectCommand169
        '
        Me.SqlSelectCommand169.CommandText = "SELECT Username, OTIISUsername, DateCreated, Createdby, LastUpdated, Updatedby FR" & _
        "OM tblObretroCredential"
        Me.SqlSelectCommand169.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand152
        '
        Me.SqlUpdateCommand152.CommandText = resources.GetString("SqlUpdateCommand152.CommandText")
        Me.SqlUpdateCommand152.Connection = Me.SqlConnection1

    End Sub

End Class
