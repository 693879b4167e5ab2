Option Strict Off
Option Explicit On 
Imports System
Imports System.data
Imports System.data.SqlClient
Imports System.Data.OleDb
Imports System.reflection
Imports System.Text


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OTIISDB))
        '
        'SqlCommand67
        '
        Me.SqlCommand67.CommandText = resources.GetString("SqlCommand67.CommandText")
        Me.SqlCommand67.Connection = Me.SqlConnection1
        Me.SqlCommand67.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@ClientCode", System.Data.SqlDbType.VarChar, 0, "ClientCode"), New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 0, Me.colSiteID), New System.Data.SqlClient.SqlParameter("@PeriodCode", System.Data.SqlDbType.VarChar, 0, Me.colPeriodCode), New System.Data.SqlClient.SqlParameter("@TransDate", System.Data.SqlDbType.DateTime, 0, "TransDate"), New System.Data.SqlClient.SqlParameter("@Amount", System.Data.SqlDbType.Money, 0, "Amount"), New System.Data.SqlClient.SqlParameter("@Notes", System.Data.SqlDbType.NVarChar, 0, "Notes"), New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 0, Me.colCreatedby), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@Closedby", System.Data.SqlDbType.VarChar, 0, "Closedby"), New System.Data.SqlClient.SqlParameter("@ClosedTime", System.Data.SqlDbType.DateTime, 0, "ClosedTime"), New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo")})
        '
        'sdaISOCountry
        '
        Me.sdaISOCountry.DeleteCommand = Me.SqlCommand68
        Me.sdaISOCountry.InsertCommand = Me.SqlCommand69
        Me.sdaISOCountry.SelectCommand = Me.SqlCommand70
        Me.sdaISOCountry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblISOCountry, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode), New System.Data.Common.DataColumnMapping("CountryName", "CountryName")})})
        Me.sdaISOCountry.UpdateCommand = Me.SqlCommand71
        '
        'SqlCommand68
        '
        Me.SqlCommand68.CommandText = "DELETE FROM [tblISOCountry] WHERE (([CountryCode] = @Original_CountryCode))"
        Me.SqlCommand68.Connection = Me.SqlConnection1
        Me.SqlCommand68.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand69
        '
        Me.SqlCommand69.CommandText = "INSERT INTO [tblISOCountry] ([CountryCode], [CountryName]) VALUES (@CountryCode, " & _
            "@CountryName)"
        Me.SqlCommand69.Connection = Me.SqlConnection1
        Me.SqlCommand69.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@CountryName", System.Data.SqlDbType.VarChar, 0, "CountryName")})
        '
        'SqlCommand70
        '
        Me.SqlCommand70.CommandText = "SELECT     tblISOCountry.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblISOCountry"
        Me.SqlCommand70.Connection = Me.SqlConnection1
        '
        'SqlCommand71
        '
        Me.SqlCommand71.CommandText = "UPDATE [tblISOCountry] SET [CountryCode] = @CountryCode, [CountryName] = @Country" & _
            "Name WHERE (([CountryCode] = @Original_CountryCode))"
        Me.SqlCommand71.Connection = Me.SqlConnection1
        Me.SqlCommand71.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@CountryName", System.Data.SqlDbType.VarChar, 0, "CountryName"), New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaState
        '
        Me.sdaState.DeleteCommand = Me.SqlCommand72
        Me.sdaState.InsertCommand = Me.SqlCommand73
        Me.sdaState.SelectCommand = Me.SqlCommand74
        Me.sdaState.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblState, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode), New System.Data.Common.DataColumnMapping("StateCode", "StateCode"), New System.Data.Common.DataColumnMapping("StateName", "StateName")})})
        Me.sdaState.UpdateCommand = Me.SqlCommand75
        '
        'SqlCommand72
        '
        Me.SqlCommand72.CommandText = "DELETE FROM [tblState] WHERE (([CountryCode] = @Original_CountryCode) AND ([State" & _
            "Code] = @Original_StateCode))"
        Me.SqlCommand72.Connection = Me.SqlConnection1
        Me.SqlCommand72.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_StateCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StateCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand73
        '
        Me.SqlCommand73.CommandText = "INSERT INTO [tblState] ([CountryCode], [StateCode], [StateName]) VALUES (@Country" & _
            "Code, @StateCode, @StateName)"
        Me.SqlCommand73.Connection = Me.SqlConnection1
        Me.SqlCommand73.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@StateCode", System.Data.SqlDbType.VarChar, 0, "StateCode"), New System.Data.SqlClient.SqlParameter("@StateName", System.Data.SqlDbType.VarChar, 0, "StateName")})
        '
        'SqlCommand74
        '
        Me.SqlCommand74.CommandText = "SELECT     tblState.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblState"
        Me.SqlCommand74.Connection = Me.SqlConnection1
        '
        'SqlCommand75
        '
        Me.SqlCommand75.CommandText = "UPDATE [tblState] SET [CountryCode] = @CountryCode, [StateCode] = @StateCode, [St" & _
            "ateName] = @StateName WHERE (([CountryCode] = @Original_CountryCode) AND ([State" & _
            "Code] = @Original_StateCode))"
        Me.SqlCommand75.Connection = Me.SqlConnection1
        Me.SqlCommand75.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.VarChar, 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@StateCode", System.Data.SqlDbType.VarChar, 0, "StateCode"), New System.Data.SqlClient.SqlParameter("@StateName", System.Data.SqlDbType.VarChar, 0, "StateName"), New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_StateCode", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "StateCode", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientCreditCardToken
        '
        Me.sdaClientCreditCardToken.DeleteCommand = Me.SqlCommand76
        Me.sdaClientCreditCardToken.InsertCommand = Me.SqlCommand77
        Me.sdaClientCreditCardToken.SelectCommand = Me.SqlCommand78
        Me.sdaClientCreditCardToken.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientCreditCardToken, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("Token", "Token"), New System.Data.Common.DataColumnMapping("CardExpDate", "CardExpDate")})})
        Me.sdaClientCreditCardToken.UpdateCommand = Me.SqlCommand79
        '
        'SqlCommand76
        '
        Me.SqlCommand76.CommandText = "DELETE FROM [tblClientCreditCardToken] WHERE (([ClientID] = @Original_ClientID))"
        Me.SqlCommand76.Connection = Me.SqlConnection1
        Me.SqlCommand76.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand77
        '
        Me.SqlCommand77.CommandText = "INSERT INTO [tblClientCreditCardToken] ([ClientID], [Token], [CardExpDate]) VALUE" & _
            "S (@ClientID, @Token, @CardExpDate)"
        Me.SqlCommand77.Connection = Me.SqlConnection1
        Me.SqlCommand77.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Token", System.Data.SqlDbType.[Char], 0, "Token"), New System.Data.SqlClient.SqlParameter("@CardExpDate", System.Data.SqlDbType.[Char], 0, "CardExpDate")})
        '
        'SqlCommand78
        '
        Me.SqlCommand78.CommandText = "SELECT                  ClientID, Token, CardExpDate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM                     tblClientCreditCardToken"
        Me.SqlCommand78.Connection = Me.SqlConnection1
        '
        'SqlCommand79
        '
        Me.SqlCommand79.CommandText = "UPDATE [tblClientCreditCardToken] SET [ClientID] = @ClientID, [Token] = @Token, [" & _
            "CardExpDate] = @CardExpDate WHERE (([ClientID] = @Original_ClientID))"
        Me.SqlCommand79.Connection = Me.SqlConnection1
        Me.SqlCommand79.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Token", System.Data.SqlDbType.[Char], 0, "Token"), New System.Data.SqlClient.SqlParameter("@CardExpDate", System.Data.SqlDbType.[Char], 0, "CardExpDate"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaNonPCICountry
        '
        Me.sdaNonPCICountry.DeleteCommand = Me.SqlCommand80
        Me.sdaNonPCICountry.InsertCommand = Me.SqlCommand81
        Me.sdaNonPCICountry.SelectCommand = Me.SqlCommand82
        Me.sdaNonPCICountry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblNonPCICountry, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colCountryCode, Me.colCountryCode)})})
        Me.sdaNonPCICountry.UpdateCommand = Me.SqlCommand83
        '
        'SqlCommand80
        '
        Me.SqlCommand80.CommandText = "DELETE FROM [tblNonPCICountry] WHERE (([CountryCode] = @Original_CountryCode))"
        Me.SqlCommand80.Connection = Me.SqlConnection1
        Me.SqlCommand80.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand81
        '
        Me.SqlCommand81.CommandText = "INSERT INTO [tblNonPCICountry] ([CountryCode]) VALUES (@CountryCode)"
        Me.SqlCommand81.Connection = Me.SqlConnection1
        Me.SqlCommand81.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.[Char], 0, Me.colCountryCode)})
        '
        'SqlCommand82
        '
        Me.SqlCommand82.CommandText = "SELECT     tblNonPCICountry.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblNonPCICountry"
        Me.SqlCommand82.Connection = Me.SqlConnection1
        '
        'SqlCommand83
        '
        Me.SqlCommand83.CommandText = "UPDATE [tblNonPCICountry] SET [CountryCode] = @CountryCode WHERE (([CountryCode] " & _
            "= @Original_CountryCode))"
        Me.SqlCommand83.Connection = Me.SqlConnection1
        Me.SqlCommand83.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@CountryCode", System.Data.SqlDbType.[Char], 0, Me.colCountryCode), New System.Data.SqlClient.SqlParameter("@Original_CountryCode", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCountryCode, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaProspectEnquirySource
        '
        Me.sdaProspectEnquirySource.DeleteCommand = Me.SqlCommand84
        Me.sdaProspectEnquirySource.InsertCommand = Me.SqlCommand85
        Me.sdaProspectEnquirySource.SelectCommand = Me.SqlCommand86
        Me.sdaProspectEnquirySource.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblProspectEnquirySource, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colEnquirySourceID, Me.colEnquirySourceID), New System.Data.Common.DataColumnMapping("EnquirySourceDescription", "EnquirySourceDescription")})})
        Me.sdaProspectEnquirySource.UpdateCommand = Me.SqlCommand87
        '
        'SqlCommand84
        '
        Me.SqlCommand84.CommandText = "DELETE FROM [tblProspectEnquirySource] WHERE (([EnquirySourceID] = @Original_Enqu" & _
            "irySourceID))"
        Me.SqlCommand84.Connection = Me.SqlConnection1
        Me.SqlCommand84.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquirySourceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand85
        '
        Me.SqlCommand85.CommandText = "INSERT INTO [tblProspectEnquirySource] ([EnquirySourceID], [EnquirySourceDescript" & _
            "ion]) VALUES (@EnquirySourceID, @EnquirySourceDescription)"
        Me.SqlCommand85.Connection = Me.SqlConnection1
        Me.SqlCommand85.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquirySourceID", System.Data.SqlDbType.Int, 0, Me.colEnquirySourceID), New System.Data.SqlClient.SqlParameter("@EnquirySourceDescription", System.Data.SqlDbType.VarChar, 0, "EnquirySourceDescription")})
        '
        'SqlCommand86
        '
        Me.SqlCommand86.CommandText = "SELECT        tblProspectEnquirySource.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblProspectEnquirySource"
        Me.SqlCommand86.Connection = Me.SqlConnection1
        '
        'SqlCommand87
        '
        Me.SqlCommand87.CommandText = "UPDATE [tblProspectEnquirySource] SET [EnquirySourceID] = @EnquirySourceID, [Enqu" & _
            "irySourceDescription] = @EnquirySourceDescription WHERE (([EnquirySourceID] = @O" & _
            "riginal_EnquirySourceID))"
        Me.SqlCommand87.Connection = Me.SqlConnection1
        Me.SqlCommand87.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquirySourceID", System.Data.SqlDbType.Int, 0, Me.colEnquirySourceID), New System.Data.SqlClient.SqlParameter("@EnquirySourceDescription", System.Data.SqlDbType.VarChar, 0, "EnquirySourceDescription"), New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquirySourceID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaProspectEnquirySourceDetail
        '
        Me.sdaProspectEnquirySourceDetail.DeleteCommand = Me.SqlCommand88
        Me.sdaProspectEnquirySourceDetail.InsertCommand = Me.SqlCommand89
        Me.sdaProspectEnquirySourceDetail.SelectCommand = Me.SqlCommand90
        Me.sdaProspectEnquirySourceDetail.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblProspectEnquirySourceDetail, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colEnquirySourceID, Me.colEnquirySourceID), New System.Data.Common.DataColumnMapping("EnquirySourceDetailID", "EnquirySourceDetailID"), New System.Data.Common.DataColumnMapping("EnquirySourceDescription", "EnquirySourceDescription"), New System.Data.Common.DataColumnMapping("DetailAvailable", "DetailAvailable"), New System.Data.Common.DataColumnMapping("DetailRequired", "DetailRequired")})})
        Me.sdaProspectEnquirySourceDetail.UpdateCommand = Me.SqlCommand91
        '
        'SqlCommand88
        '
        Me.SqlCommand88.CommandText = "DELETE FROM [tblProspectEnquirySourceDetail] WHERE (([EnquirySourceID] = @Origina" & _
            "l_EnquirySourceID) AND ([EnquirySourceDetailID] = @Original_EnquirySourceDetailI" & _
            "D))"
        Me.SqlCommand88.Connection = Me.SqlConnection1
        Me.SqlCommand88.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquirySourceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceDetailID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquirySourceDetailID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand89
        '
        Me.SqlCommand89.CommandText = resources.GetString("SqlCommand89.CommandText")
        Me.SqlCommand89.Connection = Me.SqlConnection1
        Me.SqlCommand89.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquirySourceID", System.Data.SqlDbType.Int, 0, Me.colEnquirySourceID), New System.Data.SqlClient.SqlParameter("@EnquirySourceDetailID", System.Data.SqlDbType.Int, 0, "EnquirySourceDetailID"), New System.Data.SqlClient.SqlParameter("@EnquirySourceDescription", System.Data.SqlDbType.NVarChar, 0, "EnquirySourceDescription"), New System.Data.SqlClient.SqlParameter("@DetailAvailable", System.Data.SqlDbType.Bit, 0, "DetailAvailable"), New System.Data.SqlClient.SqlParameter("@DetailRequired", System.Data.SqlDbType.Bit, 0, "DetailRequired")})
        '
        'SqlCommand90
        '
        Me.SqlCommand90.CommandText = "SELECT        EnquirySourceID, EnquirySourceDetailID, EnquirySourceDescription, " & _
            "DetailAvailable, DetailRequired" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblProspectEnquirySourceDetail"
        Me.SqlCommand90.Connection = Me.SqlConnection1
        '
        'SqlCommand91
        '
        Me.SqlCommand91.CommandText = resources.GetString("SqlCommand91.CommandText")
        Me.SqlCommand91.Connection = Me.SqlConnection1
        Me.SqlCommand91.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@EnquirySourceID", System.Data.SqlDbType.Int, 0, Me.colEnquirySourceID), New System.Data.SqlClient.SqlParameter("@EnquirySourceDetailID", System.Data.SqlDbType.Int, 0, "EnquirySourceDetailID"), New System.Data.SqlClient.SqlParameter("@EnquirySourceDescription", System.Data.SqlDbType.NVarChar, 0, "EnquirySourceDescription"), New System.Data.SqlClient.SqlParameter("@DetailAvailable", System.Data.SqlDbType.Bit, 0, "DetailAvailable"), New System.Data.SqlClient.SqlParameter("@DetailRequired", System.Data.SqlDbType.Bit, 0, "DetailRequired"), New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colEnquirySourceID, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_EnquirySourceDetailID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquirySourceDetailID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaCreditNoteJournal
        '
        Me.sdaCreditNoteJournal.DeleteCommand = Me.SqlCommand92
        Me.sdaCreditNoteJournal.InsertCommand = Me.SqlCommand93
        Me.sdaCreditNoteJournal.SelectCommand = Me.SqlCommand94
        Me.sdaCreditNoteJournal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblCreditNoteJournal, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colJournalNo, Me.colJournalNo), New System.Data.Common.DataColumnMapping(Me.colCreditNoteID, Me.colCreditNoteID)})})
        Me.sdaCreditNoteJournal.UpdateCommand = Me.SqlCommand95
        '
        'SqlCommand92
        '
        Me.SqlCommand92.CommandText = "DELETE FROM [tblCreditNoteJournal] WHERE (([JournalNo] = @Original_JournalNo) AND" & _
            " ([CreditNoteID] = @Original_CreditNoteID))"
        Me.SqlCommand92.Connection = Me.SqlConnection1
        Me.SqlCommand92.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCreditNoteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand93
        '
        Me.SqlCommand93.CommandText = resources.GetString("SqlCommand93.CommandText")
        Me.SqlCommand93.Connection = Me.SqlConnection1
        Me.SqlCommand93.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 0, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@CreditNoteID", System.Data.SqlDbType.Int, 0, Me.colCreditNoteID)})
        '
        'SqlCommand94
        '
        Me.SqlCommand94.CommandText = "SELECT        tblCreditNoteJournal.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblCreditNoteJournal"
        Me.SqlCommand94.Connection = Me.SqlConnection1
        '
        'SqlCommand95
        '
        Me.SqlCommand95.CommandText = resources.GetString("SqlCommand95.CommandText")
        Me.SqlCommand95.Connection = Me.SqlConnection1
        Me.SqlCommand95.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@JournalNo", System.Data.SqlDbType.Int, 0, Me.colJournalNo), New System.Data.SqlClient.SqlParameter("@CreditNoteID", System.Data.SqlDbType.Int, 0, Me.colCreditNoteID), New System.Data.SqlClient.SqlParameter("@Original_JournalNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colJournalNo, System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_CreditNoteID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colCreditNoteID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaTenancyAgreementSigned
        '
        Me.sdaTenancyAgreementSigned.DeleteCommand = Me.SqlCommand96
        Me.sdaTenancyAgreementSigned.InsertCommand = Me.SqlCommand97
        Me.sdaTenancyAgreementSigned.SelectCommand = Me.SqlCommand98
        Me.sdaTenancyAgreementSigned.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblTenancyAgreementSigned, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("TenancyProposalNo", "TenancyProposalNo"), New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("EndDate", "EndDate"), New System.Data.Common.DataColumnMapping("SignedDate", "SignedDate"), New System.Data.Common.DataColumnMapping("ReviewDate", "ReviewDate"), New System.Data.Common.DataColumnMapping("InitialTerm", "InitialTerm")})})
        Me.sdaTenancyAgreementSigned.UpdateCommand = Me.SqlCommand99
        '
        'SqlCommand96
        '
        Me.SqlCommand96.CommandText = "DELETE FROM [tblTenancyAgreementSigned] WHERE (([TenancyProposalNo] = @Original_" & _
            "TenancyProposalNo))"
        Me.SqlCommand96.Connection = Me.SqlConnection1
        Me.SqlCommand96.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_TenancyProposalNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TenancyProposalNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand97
        '
        Me.SqlCommand97.CommandText = resources.GetString("SqlCommand97.CommandText")
        Me.SqlCommand97.Connection = Me.SqlConnection1
        Me.SqlCommand97.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@TenancyProposalNo", System.Data.SqlDbType.Int, 0, "TenancyProposalNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 0, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 0, "EndDate"), New System.Data.SqlClient.SqlParameter("@SignedDate", System.Data.SqlDbType.DateTime, 0, "SignedDate"), New System.Data.SqlClient.SqlParameter("@ReviewDate", System.Data.SqlDbType.DateTime, 0, "ReviewDate"), New System.Data.SqlClient.SqlParameter("@InitialTerm", System.Data.SqlDbType.Int, 0, "InitialTerm")})
        '
        'SqlCommand98
        '
        Me.SqlCommand98.CommandText = "SELECT        tblTenancyAgreementSigned.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblTenancyAgreementSigned"
        Me.SqlCommand98.Connection = Me.SqlConnection1
        '
        'SqlCommand99
        '
        Me.SqlCommand99.CommandText = resources.GetString("SqlCommand99.CommandText")
        Me.SqlCommand99.Connection = Me.SqlConnection1
        Me.SqlCommand99.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@TenancyProposalNo", System.Data.SqlDbType.Int, 0, "TenancyProposalNo"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 0, "StartDate"), New System.Data.SqlClient.SqlParameter("@EndDate", System.Data.SqlDbType.DateTime, 0, "EndDate"), New System.Data.SqlClient.SqlParameter("@SignedDate", System.Data.SqlDbType.DateTime, 0, "SignedDate"), New System.Data.SqlClient.SqlParameter("@ReviewDate", System.Data.SqlDbType.DateTime, 0, "ReviewDate"), New System.Data.SqlClient.SqlParameter("@InitialTerm", System.Data.SqlDbType.Int, 0, "InitialTerm"), New System.Data.SqlClient.SqlParameter("@Original_TenancyProposalNo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TenancyProposalNo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaOfficeClientSeller
        '
        Me.sdaOfficeClientSeller.DeleteCommand = Me.SqlCommand100
        Me.sdaOfficeClientSeller.InsertCommand = Me.SqlCommand101
        Me.sdaOfficeClientSeller.SelectCommand = Me.SqlCommand102
        Me.sdaOfficeClientSeller.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblOfficeClientSeller", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping(Me.colUsername, Me.colUsername), New System.Data.Common.DataColumnMapping("DateOfSale", "DateOfSale"), New System.Data.Common.DataColumnMapping("TypeOfSale", "TypeOfSale"), New System.Data.Common.DataColumnMapping("CommissionAmount", "CommissionAmount"), New System.Data.Common.DataColumnMapping("CommissionPaidTo", "CommissionPaidTo")})})
        Me.sdaOfficeClientSeller.UpdateCommand = Me.SqlCommand103
        '
        'SqlCommand100
        '
        Me.SqlCommand100.CommandText = "DELETE FROM [tblOfficeClientSeller] WHERE (([ClientID] = @Original_ClientID))"
        Me.SqlCommand100.Connection = Me.SqlConnection1
        Me.SqlCommand100.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand101
        '
        Me.SqlCommand101.CommandText = resources.GetString("SqlCommand101.CommandText")
        Me.SqlCommand101.Connection = Me.SqlConnection1
        Me.SqlCommand101.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 0, Me.colUsername), New System.Data.SqlClient.SqlParameter("@DateOfSale", System.Data.SqlDbType.DateTime, 0, "DateOfSale"), New System.Data.SqlClient.SqlParameter("@TypeOfSale", System.Data.SqlDbType.Int, 0, "TypeOfSale"), New System.Data.SqlClient.SqlParameter("@CommissionAmount", System.Data.SqlDbType.Money, 0, "CommissionAmount"), New System.Data.SqlClient.SqlParameter("@CommissionPaidTo", System.Data.SqlDbType.NVarChar, 0, "CommissionPaidTo")})
        '
        'SqlCommand102
        '
        Me.SqlCommand102.CommandText = "SELECT        tblOfficeClientSeller.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblOfficeClientSeller"
        Me.SqlCommand102.Connection = Me.SqlConnection1
        '
        'SqlCommand103
        '
        Me.SqlCommand103.CommandText = resources.GetString("SqlCommand103.CommandText")
        Me.SqlCommand103.Connection = Me.SqlConnection1
        Me.SqlCommand103.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar, 0, Me.colUsername), New System.Data.SqlClient.SqlParameter("@DateOfSale", System.Data.SqlDbType.DateTime, 0, "DateOfSale"), New System.Data.SqlClient.SqlParameter("@TypeOfSale", System.Data.SqlDbType.Int, 0, "TypeOfSale"), New System.Data.SqlClient.SqlParameter("@CommissionAmount", System.Data.SqlDbType.Money, 0, "CommissionAmount"), New System.Data.SqlClient.SqlParameter("@CommissionPaidTo", System.Data.SqlDbType.NVarChar, 0, "CommissionPaidTo"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaWorkStationPackage
        '
        Me.sdaWorkStationPackage.DeleteCommand = Me.SqlDeleteCommandWorkStationPackage
        Me.sdaWorkStationPackage.InsertCommand = Me.SqlInsertCommandWorkStationPackage
        Me.sdaWorkStationPackage.SelectCommand = Me.SqlSelectCommandWorkStationPackage
        Me.sdaWorkStationPackage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientWorkstationPackagesEnrollment, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("WorkstationPackagesEnabled", "WorkstationPackagesEnabled"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("CreatedBy", "CreatedBy"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("UpdatedBy", "UpdatedBy")})})
        Me.sdaWorkStationPackage.UpdateCommand = Me.SqlUpdateCommandWorkStationPackage
        '
        'SqlDeleteCommandWorkStationPackage
        '
        Me.SqlDeleteCommandWorkStationPackage.CommandText = "DELETE FROM [tblClientWorkstationPackagesEnrollment] WHERE (([ClientID] = @Origin" & _
            "al_ClientID))"
        Me.SqlDeleteCommandWorkStationPackage.Connection = Me.SqlConnection1
        Me.SqlDeleteCommandWorkStationPackage.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlInsertCommandWorkStationPackage
        '
        Me.SqlInsertCommandWorkStationPackage.CommandText = resources.GetString("SqlInsertCommandWorkStationPackage.CommandText")
        Me.SqlInsertCommandWorkStationPackage.Connection = Me.SqlConnection1
        Me.SqlInsertCommandWorkStationPackage.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, Me.colClientID), New System.Data.SqlClient.SqlParameter("@WorkstationPackagesEnabled", System.Data.SqlDbType.Bit, 0, "WorkstationPackagesEnabled"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 0, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy")})
        '
        'SqlSelectCommandWorkStationPackage
        '
        Me.SqlSelectCommandWorkStationPackage.CommandText = "SELECT ClientID, WorkstationPackagesEnabled, DateCreated, CreatedBy, LastUpdated," & _
            " UpdatedBy FROM [tblClientWorkstationPackagesEnrollment]"
        Me.SqlSelectCommandWorkStationPackage.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommandWorkStationPackage
        '
        Me.SqlUpdateCommandWorkStationPackage.CommandText = resources.GetString("SqlUpdateCommandWorkStationPackage.CommandText")
        Me.SqlUpdateCommandWorkStationPackage.Connection = Me.SqlConnection1
        Me.SqlUpdateCommandWorkStationPackage.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@WorkstationPackagesEnabled", System.Data.SqlDbType.Bit, 0, "WorkstationPackagesEnabled"), New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 0, "DateCreated"), New System.Data.SqlClient.SqlParameter("@CreatedBy", System.Data.SqlDbType.VarChar, 0, "CreatedBy"), New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 0, "LastUpdated"), New System.Data.SqlClient.SqlParameter("@UpdatedBy", System.Data.SqlDbType.VarChar, 0, "UpdatedBy"), New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlUpdateCommandClientBenefit
        '
        Me.SqlUpdateCommandClientBenefit.CommandText = "UPDATE       tblClientBenefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET                BenefitCode = @BenefitCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (ClientID" & _
            " = @ClientID)"
        Me.SqlUpdateCommandClientBenefit.Connection = Me.SqlConnection1
        Me.SqlUpdateCommandClientBenefit.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@BenefitCode", System.Data.SqlDbType.VarChar, 20, "BenefitCode"), New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlSelectCommandClientBenefit
        '
        Me.SqlSelectCommandClientBenefit.CommandText = "SELECT        BenefitCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblClientBenefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (ClientID = @ClientID)"
        Me.SqlSelectCommandClientBenefit.Connection = Me.SqlConnection1
        Me.SqlSelectCommandClientBenefit.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID)})
        '
        'SqlInsertCommandClientBenefit
        '
        Me.SqlInsertCommandClientBenefit.CommandText = "INSERT INTO tblClientBenefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (ClientID, BenefitCode)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES        (@C" & _
            "lientID,@BenefitCode)"
        Me.SqlInsertCommandClientBenefit.Connection = Me.SqlConnection1
        Me.SqlInsertCommandClientBenefit.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 20, Me.colClientID), New System.Data.SqlClient.SqlParameter("@BenefitCode", System.Data.SqlDbType.VarChar, 20, "BenefitCode")})
        '
        'SqlDeleteCommandClientBenefit
        '
        Me.SqlDeleteCommandClientBenefit.CommandText = "DELETE FROM tblClientBenefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (ClientID = @ClientID)"
        Me.SqlDeleteCommandClientBenefit.Connection = Me.SqlConnection1
        Me.SqlDeleteCommandClientBenefit.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), Me.colClientID, System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaClientBenefit
        '
        Me.sdaClientBenefit.DeleteCommand = Me.SqlDeleteCommandClientBenefit
        Me.sdaClientBenefit.InsertCommand = Me.SqlInsertCommandClientBenefit
        Me.sdaClientBenefit.SelectCommand = Me.SqlSelectCommandClientBenefit
        Me.sdaClientBenefit.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblClientBenefit, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping(Me.colClientID, Me.colClientID), New System.Data.Common.DataColumnMapping("BenefitCode", "BenefitCode")})})
        Me.sdaClientBenefit.UpdateCommand = Me.SqlUpdateCommandClientBenefit
        '
        'SqlSelectCommand219
        '
        Me.SqlSelectCommand219.CommandText = "SELECT        SpaceMeasurementName, SpaceMeasuremenUnit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tblSpaceMeasurement"
        Me.SqlSelectCommand219.Connection = Me.SqlConnection1
        '
        'SqlInsertCommand125
        '
        Me.SqlInsertCommand125.CommandText = resources.GetString("SqlInsertCommand125.CommandText")
        Me.SqlInsertCommand125.Connection = Me.SqlConnection1
        Me.SqlInsertCommand125.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SpaceMeasurementName", System.Data.SqlDbType.VarChar, 0, "SpaceMeasurementName"), New System.Data.SqlClient.SqlParameter("@SpaceMeasuremenUnit", System.Data.SqlDbType.VarChar, 0, "SpaceMeasuremenUnit")})
        '
        'SqlUpdateCommand193
        '
        Me.SqlUpdateCommand193.CommandText = resources.GetString("SqlUpdateCommand193.CommandText")
        Me.SqlUpdateCommand193.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand193.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@SpaceMeasurementName", System.Data.SqlDbType.VarChar, 0, "SpaceMeasurementName"), New System.Data.SqlClient.SqlParameter("@SpaceMeasuremenUnit", System.Data.SqlDbType.VarChar, 0, "SpaceMeasuremenUnit"), New System.Data.SqlClient.SqlParameter("@Original_SpaceMeasurementName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpaceMeasurementName", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SpaceMeasuremenUnit", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpaceMeasuremenUnit", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlDeleteCommand193
        '
        Me.SqlDeleteCommand193.CommandText = "DELETE FROM [tblSpaceMeasurement] WHERE (([SpaceMeasurementName] = @Original_Spac" & _
            "eMeasurementName) AND ([SpaceMeasuremenUnit] = @Original_SpaceMeasuremenUnit))"
        Me.SqlDeleteCommand193.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand193.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_SpaceMeasurementName", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpaceMeasurementName", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@Original_SpaceMeasuremenUnit", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SpaceMeasuremenUnit", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaSpaceMeasurement
        '
        Me.sdaSpaceMeasurement.DeleteCommand = Me.SqlDeleteCommand193
        Me.sdaSpaceMeasurement.InsertCommand = Me.SqlInsertCommand125
        Me.sdaSpaceMeasurement.SelectCommand = Me.SqlSelectCommand219
        Me.sdaSpaceMeasurement.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", Me.tblSpaceMeasurement, New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SpaceMeasurementName", "SpaceMeasurementName"), New System.Data.Common.DataColumnMapping("SpaceMeasuremenUnit", "SpaceMeasuremenUnit")})})
        Me.sdaSpaceMeasurement.UpdateCommand = Me.SqlUpdateCommand193
    End Sub

End Class
