' Reads and updates SQL Server data for extension reservations, extension free-trial records,
' default hotdesk services and online product listings, and returns the results as untyped or
' typed DataSets. All of these methods share the component's SqlConnection1, except the
' online-product readers, which use MyConnection. Methods that call Open directly expect that
' connection to be closed when they start, and each closes it in Finally before returning. Lookups
' that go through data adapters leave opening and closing to the adapter. Failures are rethrown to
' the caller, and a few methods log the exception text first.
Imports System
Imports System.Data
Imports System.Linq
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.EnterpriseServices
Imports System.Web.HttpContext
Imports OTIISDBLib.OTIISDB.ClientDataSet
Imports OTIISDBLib.OTIISDB.ProspectDataSet
Imports OTIISDBLib.OTIISDB.PSOCriteriaDataSet
Imports OTIISDBLib.OTIISDB.PSOCriteriaDataSet.tblPSOCriteriaRow
Imports OTIISDBLib.OTIISDB.LookupDataSet
Imports OTIISDBLib.OTIISDB.IPAddressChartDataSet
Imports OTIISDBLib.OTIISDB.IPAddressChartDataSet.cure_instanceRow
Imports OTIISDBLib.OTIISDB.ChangelogDataSet
Imports OTIISDBLib.OTIISDB.RMTrakDataSet
Imports OTIISDBLib.OTIISDB.ContactHistoryTypeDataSet
Imports OTIISDBLib.OTIISDB.ContactHistoryDataSet
Imports OTIISDBLib.OTIISDB.ProspectDataSet.tblProspectClientRow
Imports OTIISDBLib.OTIISDB.ActionItemDataSet
Imports OTIISDBLib.OTIISDB.ActionItemDataSet.view_EventResponseDetailRow
Imports OTIISDBLib.OTIISDB.InvoiceDataSet
Imports OTIISDBLib.OTIISDB.InvoiceDataSet.tblInvoiceDetailRow
Imports OTIISDBLib.OTIISDB.ClientsServicesDataSet
Imports OTIISDBLib.OTIISDB.ClientsServicesDataSet.view_ClientServiceRow
Imports System.ComponentModel
Imports System.Data.Common

Partial Public Class OTIISDB
	Inherits System.ComponentModel.Component

	''' <summary>
	''' Stored procedure names used as command text by UpdateExtensionFreeTrialStatusToClient and
	''' ValidateExtensionFreeTrialUser.
	''' </summary>
	Const stp_UpdateExtensionFreeTrialStatusToClient As String = "stp_UpdateExtensionFreeTrialStatusToClient"
	Const stp_ValidateExtensionFreeTrialUser As String = "stp_ValidateExtensionFreeTrialUser"

	'ACTIVE EXTENSION


	'---------------------------------------------------------------
	' VO PREAPPROVED CODE
	'---------------------------------------------------------------
	Friend Const tblOfficePreApproval As String = "tblOfficePreApproval"

	'---------------------------------------------------------------
	' SESSION CREDENTIAL
	'---------------------------------------------------------------
	Friend Const tblPersonalCredential As String = "tblPersonalCredential"

	''' <summary>
	''' GetHottdeskServiceView gives its result table this name so that a later Merge into
	''' HottdeskDataSet lands in the typed view_HottdeskService table.
	''' </summary>
	Const view_HottdeskService As String = "view_HottdeskService"

	'EXTENSION FREETRIAL
	Const view_ExtensionFreeTrialActive As String = "view_ExtensionFreeTrialActive"

	''' <summary>
	''' Procedure names for the three online listing readers below, each run with a 180-second
	''' command timeout.
	''' </summary>
	Const sp_GetOnlineVirtualOfficeProductsBySite As String = "sp_GetOnlineVirtualOfficeProductsBySite"
	Const sp_GetOnlineCoworkingProductsBySite As String = "sp_GetOnlineCoworkingProductsBySite"
	Const sp_GetOnlineVOLocations As String = "sp_GetOnlineVOLocations"


	''' <summary>
	''' Returns the tblActiveExtension rows for the prospect that have no ClientID yet. If there are
	''' none, the table is still created, with zero rows.
	''' </summary>
	Function GetReservedActiveExtension(ByVal ProspectID As Integer) As System.Data.DataSet
		Dim ds As New System.Data.DataSet
		Dim cmd As New SqlCommand("SELECT * FROM tblActiveExtension WHERE VOProspectID=@ProspectID AND ClientID IS NULL", Me.SqlConnection1)
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", ProspectID))
		Dim oAdapter As SqlClient.SqlDataAdapter

		oAdapter = New SqlDataAdapter(cmd)
		' The adapter opens SqlConnection1 itself if it is closed and closes it again, so no
		' explicit Open or Close is needed here.
		oAdapter.Fill(ds, tblActiveExtension)

		Return ds
	End Function

	''' <summary>
	''' Same query as GetReservedActiveExtension but with no ClientID filter, so rows already tied
	''' to a client are included.
	''' </summary>
	Function GetActiveExtension(ByVal ProspectID As Integer) As System.Data.DataSet
		Dim ds As New System.Data.DataSet
		Dim cmd As New SqlCommand("SELECT * FROM tblActiveExtension WHERE VOProspectID=@ProspectID", Me.SqlConnection1)
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", ProspectID))
		Dim oAdapter As SqlClient.SqlDataAdapter

		oAdapter = New SqlDataAdapter(cmd)
		oAdapter.Fill(ds, tblActiveExtension)

		Return ds
	End Function

	Public Function ReserveExtensionBySite(ByVal SiteID As String, ByVal voPropectID As Integer) As String
		Dim cmd As New SqlCommand("stp_VirtualOfficeReserveExtensionBySite")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			' The site ID goes as a fixed Char(5), so a longer value is truncated by the parameter
			' and a shorter one is padded.
			cmd.Parameters.Add(New SqlParameter("@siteID", SqlDbType.Char, 5)).Value = SiteID
			cmd.Parameters.Add(New SqlParameter("@prospectID", SqlDbType.Int)).Value = voPropectID
			cmd.Parameters.Add(New SqlParameter("@ext", SqlDbType.VarChar, 20)).Direction = ParameterDirection.Output
			cmd.ExecuteNonQuery()
			' A NULL output means the procedure found nothing to reserve. That case becomes an
			' ExtensionNotFoundException instead of an empty string.
			If cmd.Parameters("@ext").Value Is DBNull.Value Then
				Throw New ElmeZo.ExtensionNotFoundException
			End If

			Return CType(cmd.Parameters("@ext").Value, String)
		Catch ex As Exception
			Throw ex
		Finally
			' The explicit Open above means the connection must be closed again on every path,
			' including the exception thrown for a NULL extension.
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function


	''' <summary>
	''' Reserves a specific extension for a client. It returns True only when the procedure reports
	''' exactly one affected row.
	''' </summary>
	Public Function ReserveExtensionForClient(ByVal SiteID As String, ByVal ClientId As String, ByVal ExtensionNumber As String) As Boolean
		Dim cmd As New SqlCommand("stp_VirtualOfficeReserveExtensionForClient")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			cmd.Parameters.Add(New SqlParameter("@siteID", SqlDbType.Char, 5)).Value = SiteID
			cmd.Parameters.Add(New SqlParameter("@clientID", SqlDbType.Char, 20)).Value = ClientId
			cmd.Parameters.Add(New SqlParameter("@extensionNumber", SqlDbType.Char, 10)).Value = ExtensionNumber

			' ExecuteNonQuery returns the affected row count. A count of 0, a count above 1, and
			' the -1 reported when the procedure suppresses row counts all produce False.
			If cmd.ExecuteNonQuery = 1 Then
				Return True
			Else
				Return False
			End If

		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function
	''' <summary>
	''' Returns True only when the procedure's RETURN value is 1. Any other integer returns False.
	''' </summary>
	Public Function CheckProspectClientRequireExtension(ByVal voPropectID As Integer) As Boolean
		Dim cmd As New SqlCommand("stp_CheckProspectClientRequireExtensionProvision")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			cmd.Parameters.Add(New SqlParameter("@prospectID", SqlDbType.Int)).Value = voPropectID
			' A ReturnValue-direction parameter captures the procedure's RETURN statement. It is
			' read after ExecuteNonQuery completes.
			cmd.Parameters.Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()
			If CInt(cmd.Parameters("@RETURN_VALUE").Value) = 1 Then
				Return True
			Else
				Return False
			End If
		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function

	''' <summary>
	''' Same return-value convention as CheckProspectClientRequireExtension, with the extension
	''' number as an extra parameter.
	''' </summary>
	Public Function CheckProspectClientHasExtensionProvision(ByVal voPropectID As Integer, ByVal ext As String) As Boolean
		Dim cmd As New SqlCommand("stp_ProspectClientHasExtensionProvision")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			cmd.Parameters.Add(New SqlParameter("@prospectID", SqlDbType.Int)).Value = voPropectID
			cmd.Parameters.Add(New SqlParameter("@ext", SqlDbType.VarChar, 10)).Value = ext
			cmd.Parameters.Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()
			If CInt(cmd.Parameters("@RETURN_VALUE").Value) = 1 Then
				Return True
			Else
				Return False
			End If
		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function

	''' <summary>
	''' Marks the prospect's extension as activated. The result is True whenever the call does not
	''' throw, so failures reach the caller only as exceptions, never as False.
	''' </summary>
	Public Function SetProspectClientExtensionProvision(ByVal voPropectID As Integer, ByVal ext As String) As Boolean
		Dim cmd As New SqlCommand("stp_SetVirtualOfficeProspectClientExtActivated")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			cmd.Parameters.Add(New SqlParameter("@prospectID", SqlDbType.Int)).Value = voPropectID
			cmd.Parameters.Add(New SqlParameter("@ext", SqlDbType.VarChar, 10)).Value = ext
			cmd.ExecuteNonQuery()
			Return True
		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function

#Region " Default Hotdesk Services "
	''' <summary>
	''' Looks up the username stored for the prospect. It returns an empty string when no row
	''' matches.
	''' </summary>
	Private Function GetProspectHottdeskUsername(ByVal ProspectID As Integer) As String
		Dim cmd As New SqlCommand("SELECT Username FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE ProspectID=@ProspectID")

		Try
			' This helper opens the connection only if it is not already open, yet the Finally
			' still closes it either way.
			If Me.SqlConnection1.State <> ConnectionState.Open Then
				Me.SqlConnection1.Open()
			End If
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			' ExecuteScalar returns Nothing when no row matches, and the next line turns that into
			' String.Empty.
			Dim username As String = CType(cmd.ExecuteScalar(), String)
			If username Is Nothing Then Return String.Empty
			Return username
		Catch ex As Exception
			LogErr(ex.ToString())
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function
	''' <summary>
	''' Looks up the prospect's site ID. It opens the connection without checking its state, so it
	''' relies on a closed connection on entry. AddDefaultHottdeskServices meets this because the
	''' username lookup closes the connection in its Finally first.
	''' </summary>
	Private Function GetProspectSiteID(ByVal ProspectID As Integer) As String
		Dim cmd As New SqlCommand("SELECT SiteID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			Dim SiteID As String = CType(cmd.ExecuteScalar(), String)
			If SiteID Is Nothing Then Return String.Empty
			Return SiteID
		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function
	''' <summary>
	''' Loads every view_HottdeskService row for one site. Fill opens and closes the shared
	''' connection itself.
	''' </summary>
	Private Function GetHottdeskServiceView(ByVal SiteID As String) As System.Data.DataSet
		Dim cmd As New SqlCommand("SELECT * FROM view_HottdeskService WHERE SiteID=@SiteID", Me.SqlConnection1)
		Dim ds As New System.Data.DataSet
		Dim oAdapter As SqlClient.SqlDataAdapter

		Try
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SiteID", SiteID))
			oAdapter = New SqlDataAdapter(cmd)
			oAdapter.Fill(ds)
			' Fill names its first table "Table". Renaming it makes Merge match the typed table by
			' name; without the rename the typed table would stay empty and the loop in
			' AddDefaultHottdeskServices would find no rows.
			ds.Tables(0).TableName = view_HottdeskService

			Return ds
		Catch ex As Exception
			Throw ex
		Finally
			If Me.SqlConnection1.State <> ConnectionState.Closed Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Function
	''' <summary>
	''' Adds every zero-priced hotdesk service at the prospect's site to the prospect's username.
	''' Nothing is added when the prospect has no username.
	''' </summary>
	Public Sub AddDefaultHottdeskServices(ByVal ProspectID As Integer)
		Dim Username As String = GetProspectHottdeskUsername(ProspectID)
		Dim siteID As String = Me.GetProspectSiteID(ProspectID)

		' A String length converts to Boolean as nonzero is True, so an empty username skips the
		' whole block.
		If Username.Length Then
			Dim ds As DataSet = Me.GetHottdeskServiceView(siteID)
			Dim ids As New OTIISDBLib.HottdeskDataSet
			' Merging the untyped result into the typed dataset exposes the rows with typed
			' SiteID, Price and ServiceID properties.
			ids.Merge(ds)
			For Each row As OTIISDBLib.HottdeskDataSet.view_HottdeskServiceRow In ids.view_HottdeskService.Rows
				' Only free services are added. For example, if the site has services priced 0, 0
				' and 25, AddHottdeskService runs twice, with today's date and a price of 0 in
				' both price arguments.
				If row.SiteID = siteID And row.Price = 0 Then
					AddHottdeskService(Username, row.ServiceID, Today.Date, row.Price, row.Price)
				End If
			Next
		End If
	End Sub
#End Region
	''' <summary>
	''' Runs the online virtual-office product procedure for one site and returns its first result
	''' set, renamed OnlineVirtualOfficeProducts.
	''' </summary>
	Public Function GetOnlineVirtualOfficeProductsBySite(ByVal SiteId As String) As System.Data.DataSet
		Dim ds As New System.Data.DataSet

		Dim cmd As New SqlCommand(sp_GetOnlineVirtualOfficeProductsBySite, MyConnection)
		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.Parameters.Add(New SqlParameter("@SiteId", SiteId))
		cmd.CommandTimeout = 180
		Try

			Dim oAdapter As SqlClient.SqlDataAdapter
			oAdapter = New SqlDataAdapter(cmd)
			oAdapter.Fill(ds)
			' If the procedure returns no result set, Tables(0) throws, and the exception passes
			' through the Catch to the caller.
			ds.Tables(0).TableName = "OnlineVirtualOfficeProducts"

			' AcceptChanges leaves every row Unchanged, so passing the DataSet to an update later
			' would send nothing back.
			ds.AcceptChanges()
			Return ds

		Catch ex As Exception
			Throw ex
		Finally
			' The Finally closes the command's own connection, which is MyConnection rather than
			' SqlConnection1.
			cmd.Connection.Close()
		End Try
	End Function

	''' <summary>
	''' Coworking counterpart of GetOnlineVirtualOfficeProductsBySite, with the table renamed
	''' OnlineCoworkingProducts.
	''' </summary>
	Public Function GetOnlineCoworkingProductsBySite(ByVal SiteId As String) As System.Data.DataSet
		Dim ds As New System.Data.DataSet

		Dim cmd As New SqlCommand(sp_GetOnlineCoworkingProductsBySite, MyConnection)
		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.Parameters.Add(New SqlParameter("@SiteId", SiteId))
		cmd.CommandTimeout = 180
		Try

			Dim oAdapter As SqlClient.SqlDataAdapter
			oAdapter = New SqlDataAdapter(cmd)
			oAdapter.Fill(ds)
			ds.Tables(0).TableName = "OnlineCoworkingProducts"

			ds.AcceptChanges()
			Return ds

		Catch ex As Exception
			Throw ex

		Finally
			cmd.Connection.Close()
		End Try
	End Function

	''' <summary>
	''' Returns a new DataSet filled by ReadtblExchangeRate.
	''' </summary>
	Public Function GetExchangeRateDataSet() As System.Data.DataSet
		Dim ds As New DataSet
		ReadtblExchangeRate(ds)
		Return ds
	End Function

	''' <summary>
	''' Same pattern as the product readers, but with no site filter, and the table is renamed
	''' OnlineVOLocations.
	''' </summary>
	Public Function GetOnlineSaleVOLocations() As System.Data.DataSet
		Dim ds As New System.Data.DataSet

		Dim cmd As New SqlCommand(sp_GetOnlineVOLocations, MyConnection)
		cmd.CommandType = System.Data.CommandType.StoredProcedure
		cmd.CommandTimeout = 180
		Try

			Dim oAdapter As SqlClient.SqlDataAdapter
			oAdapter = New SqlDataAdapter(cmd)
			oAdapter.Fill(ds)
			ds.Tables(0).TableName = "OnlineVOLocations"

			ds.AcceptChanges()
			Return ds

		Catch ex As Exception
			Throw ex
		Finally
			cmd.Connection.Close()
		End Try
	End Function

	''' <summary>
	''' Passes the credentials to the validation procedure and returns True only when its first
	''' scalar value reads as 1.
	''' </summary>
	Public Function ValidateExtensionFreeTrialUser(ByVal Username As String, ByVal Password As String) As Boolean
		Dim cmd As New SqlCommand(stp_ValidateExtensionFreeTrialUser)
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Username", System.Data.SqlDbType.VarChar)).Value = Username
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Password", System.Data.SqlDbType.VarChar)).Value = Password
		cmd.Connection = SqlConnection1
		cmd.CommandType = System.Data.CommandType.StoredProcedure

		Try
			SqlConnection1.Open()
			' The scalar is converted to a string, so an integer 1 from the procedure becomes "1"
			' before the CInt comparison.
			Dim result As String = CType(cmd.ExecuteScalar(), String)
			' No row means ExecuteScalar returns Nothing, which gives False. A non-numeric value
			' would instead make CInt throw.
			If String.IsNullOrEmpty(result) Then Return False
			Return CInt(result) = 1
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (SqlConnection1.State = ConnectionState.Closed) Then
				SqlConnection1.Close()
			End If


		End Try
	End Function
	''' <summary>
	''' Sets the password on every tblPersonalCredential row whose Username belongs to the prospect.
	''' If the prospect has no row, the subquery is empty and nothing changes, with no error.
	''' </summary>
	Public Sub UpdateExtensionFreeTrialPassword(ByVal ProspectID As Integer, ByVal Password As String)
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_OTIIS].dbo.tblPersonalCredential SET password = @Password WHERE Username in (Select Username from [TELTELIN_WEB].dbo.tblProspectClient WHERE ProspectID=@ProspectID)")
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Password", SqlDbType.VarChar)).Value = Password
		cmd.Connection = Me.SqlConnection1
		cmd.CommandType = CommandType.Text

		Try
			Me.SqlConnection1.Open()
			cmd.ExecuteNonQuery()

		Catch ex As System.Exception
			' The exception is logged with a prefix naming the operation and then rethrown.
			Globals.LogErr("UPDATE FREETRIAL Password:" + ex.ToString)
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Sub

	''' <summary>
	''' Fills four tables of one ExtensionFreeTrialSiteDataSet, the cities, sites, city content and
	''' site content visible to the username.
	''' </summary>
	Public Function GetAllSitesByUserAccess(ByVal Username As String) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialSiteDataSet
		Dim cityTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialCityTableAdapter
		Dim siteTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialSiteTableAdapter
		Dim cityContentTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_CityContentTableAdapter
		Dim siteContentTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_SiteContentTableAdapter
		' All four adapters share SqlConnection1. Each generated Fill method opens the connection
		' and closes it again when it finds it closed.
		cityTableAdapter.Connection = Me.SqlConnection1
		siteTableAdapter.Connection = Me.SqlConnection1
		cityContentTableAdapter.Connection = Me.SqlConnection1
		siteContentTableAdapter.Connection = Me.SqlConnection1
		cityTableAdapter.FillByUsername(ds.view_ExtensionFreeTrialCity, Username)
		siteTableAdapter.FillByUsername(ds.view_ExtensionFreeTrialSite, Username)
		cityContentTableAdapter.FillByUsername(ds.view_CityContent, Username)
		siteContentTableAdapter.FillByUsername(ds.view_SiteContent, Username)

		Return ds
	End Function
	''' <summary>
	''' Fills only the city and site tables for one site ID. The two content tables in the returned
	''' dataset stay empty.
	''' </summary>
	Public Function GetFreeTrialSite(ByVal SiteID As String) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialSiteDataSet
		Dim cityTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialCityTableAdapter
		Dim siteTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialSiteTableAdapter
		cityTableAdapter.Connection = Me.SqlConnection1
		siteTableAdapter.Connection = Me.SqlConnection1
		cityTableAdapter.FillBySiteID(ds.view_ExtensionFreeTrialCity, SiteID)
		siteTableAdapter.FillBySiteID(ds.view_ExtensionFreeTrialSite, SiteID)
		Return ds
	End Function
	''' <summary>
	''' Unfiltered version of GetAllSitesByUserAccess that loads all four tables in full.
	''' </summary>
	Public Function GetAllFreeTrialSites() As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialSiteDataSet
		Dim cityTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialCityTableAdapter
		Dim siteTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_ExtensionFreeTrialSiteTableAdapter
		Dim cityContentTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_CityContentTableAdapter
		Dim siteContentTableAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_SiteContentTableAdapter
		cityTableAdapter.Connection = Me.SqlConnection1
		siteTableAdapter.Connection = Me.SqlConnection1
		cityContentTableAdapter.Connection = Me.SqlConnection1
		siteContentTableAdapter.Connection = Me.SqlConnection1
		cityTableAdapter.Fill(ds.view_ExtensionFreeTrialCity)
		siteTableAdapter.Fill(ds.view_ExtensionFreeTrialSite)
		cityContentTableAdapter.Fill(ds.view_CityContent)
		siteContentTableAdapter.Fill(ds.view_SiteContent)
		Return ds
	End Function

	''' <summary>
	''' Returns the tblOfficePreApproval rows matching the site and authorization code. An empty
	''' table means no match.
	''' </summary>
	Public Function GetOfficePreApprovalCode(ByVal SiteID As String, ByVal AuthCode As String) As System.Data.DataSet

		Dim ds As New ExtensionFreeTrialSiteDataSet
		Dim AuthCodeAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.tblOfficePreApprovalTableAdapter
		AuthCodeAdapter.Connection = Me.SqlConnection1
		' The adapter method takes AuthCode before SiteID, the reverse of this method's own
		' parameter order, so the arguments must stay in this order.
		AuthCodeAdapter.FillBySiteIDAndAuthCode(ds.tblOfficePreApproval, AuthCode, SiteID)

		Return ds
	End Function

	''' <summary>
	''' Loads view_CurrentSuiteStatus rows for one site.
	''' </summary>
	Public Function GetFreeTrialSuiteList(ByVal SiteID As String) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialSiteDataSet
		Dim SuiteListAdapter As New OTIISDBLib.ExtensionFreeTrialSiteDataSetTableAdapters.view_CurrentSuiteStatusTableAdapter
		SuiteListAdapter.Connection = Me.SqlConnection1
		SuiteListAdapter.FillBySiteID(ds.view_CurrentSuiteStatus, SiteID)
		Return ds
	End Function

	''' <summary>
	''' Three overloads fill view_ExtensionFreeTrialActive. This one filters by site, the next by
	''' site and date range, and the third by an expiry date, each through its own adapter query.
	''' </summary>
	Public Function GetAllExtensionFreeTrials(ByVal SiteID As String) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialDataSet
		Dim ExtensionFreeTrialAdapter As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_ExtensionFreeTrialActiveTableAdapter
		ExtensionFreeTrialAdapter.Connection = Me.SqlConnection1
		ExtensionFreeTrialAdapter.FillBySiteID(ds.view_ExtensionFreeTrialActive, SiteID)
		Return ds
	End Function
	Public Function GetAllExtensionFreeTrials(ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialDataSet
		Dim ExtensionFreeTrialAdapter As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_ExtensionFreeTrialActiveTableAdapter
		ExtensionFreeTrialAdapter.Connection = Me.SqlConnection1
		ExtensionFreeTrialAdapter.FillByDateRangeAndSiteID(ds.view_ExtensionFreeTrialActive, DateFrom, DateTo, SiteID)
		Return ds
	End Function

	Public Function GetAllExtensionFreeTrials(ByVal DateExpired As Date) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialDataSet
		Dim ExtensionFreeTrialAdapter As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_ExtensionFreeTrialActiveTableAdapter
		ExtensionFreeTrialAdapter.Connection = Me.SqlConnection1
		ExtensionFreeTrialAdapter.FillByDateExpired(ds.view_ExtensionFreeTrialActive, DateExpired)
		Return ds
	End Function

	''' <summary>
	''' Turns a warning window in hours into an absolute cutoff and reuses the expiry-date query.
	''' For example, 48 at noon on a Monday gives noon on Wednesday. A negative value moves the
	''' cutoff into the past.
	''' </summary>
	Public Function GetAllExtensionFreeTrialsDueExpire(ByVal ExpireWarningPeriodInHour As Integer) As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialDataSet
		Dim ExtensionFreeTrialAdapter As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_ExtensionFreeTrialActiveTableAdapter
		Dim DateExpired As New Date
		DateExpired = Now.AddHours(ExpireWarningPeriodInHour)
		ExtensionFreeTrialAdapter.Connection = Me.SqlConnection1
		ExtensionFreeTrialAdapter.FillByDateExpired(ds.view_ExtensionFreeTrialActive, DateExpired)
		Return ds
	End Function

	''' <summary>
	''' Loads the rows chosen by the adapter's FillByExpired query, which takes no argument.
	''' </summary>
	Public Function GetAllExtensionFreeTrialsToExpire() As System.Data.DataSet
		Dim ds As New ExtensionFreeTrialDataSet
		Dim ExtensionFreeTrialAdapter As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_ExtensionFreeTrialActiveTableAdapter
		ExtensionFreeTrialAdapter.Connection = Me.SqlConnection1
		ExtensionFreeTrialAdapter.FillByExpired(ds.view_ExtensionFreeTrialActive)
		Return ds
	End Function

	''' <summary>
	''' Sets StatusID on every tblExtensionFreeTrialClient row for the prospect, whatever its
	''' current value. If there is no matching row, nothing changes and no error is raised.
	''' </summary>
	Public Sub UpdateExtensionFreeTrialStatus(ByVal ProspectID As Integer, ByVal StatusID As Integer)
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_WEB].[dbo].tblExtensionFreeTrialClient Set StatusID=@StatusID WHERE ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()

			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StatusID", SqlDbType.Int)).Value = StatusID
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()

		Catch ex As System.Exception
			' The error is logged before rethrowing, unlike the increment overload below.
			Globals.LogErr(ex.ToString)
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Sub

	''' <summary>
	''' Increments StatusID by one but never past 3. For example, status 1 becomes 2, 2 becomes 3,
	''' and rows already at 3 or higher are not touched.
	''' </summary>
	Public Sub UpdateExtensionFreeTrialStatus(ByVal ProspectID As Integer)
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_WEB].[dbo].tblExtensionFreeTrialClient Set StatusID=StatusID+1 WHERE StatusID < 3 AND ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Sub
	''' <summary>
	''' Calls the status procedure with the given identifier and returns its scalar result as an
	''' integer, or -1 when it returns no value or an empty one.
	''' </summary>
	Public Function UpdateExtensionFreeTrialStatusToClient(ByVal Guid As String) As Integer
		Dim cmd As New SqlCommand(stp_UpdateExtensionFreeTrialStatusToClient)
		' The value is sent under the parameter name @GuiID, which the procedure has to declare
		' under that exact name.
		cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@GuiID", SqlDbType.VarChar)).Value = Guid
		cmd.Connection = Me.SqlConnection1
		cmd.CommandType = CommandType.StoredProcedure

		Try
			Me.SqlConnection1.Open()
			Dim result As String = CType(cmd.ExecuteScalar(), String)
			If String.IsNullOrEmpty(result) Then Return -1
			Return CInt(result)
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If


		End Try
	End Function

	''' <summary>
	''' Moves the expiry forward from the stored DateExpired rather than from now, and also sets
	''' StatusID back to 1. For example, a trial expiring on the 10th with Days = 7 now expires on
	''' the 17th, and a negative Days moves it earlier.
	''' </summary>
	Public Sub ExtendExtensionFreeTrial(ByVal ProspectID As Integer, ByVal Days As Integer)
		' DATEADD on a NULL DateExpired gives NULL, so a row without an expiry stays without one
		' even though its status is reset.
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_WEB].[dbo].tblExtensionFreeTrialClient SET StatusID=1, DateExpired=DATEADD(dd, @DaysToExtend, DateExpired) WHERE ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()

			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DaysToExtend", SqlDbType.Int)).Value = Days
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If


		End Try
	End Sub

	''' <summary>
	''' Same date shift as ExtendExtensionFreeTrial, but StatusID is left as it is.
	''' </summary>
	Public Sub ExtendClickedExtensionFreeTrial(ByVal ProspectID As Integer, ByVal Days As Integer)
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_WEB].[dbo].tblExtensionFreeTrialClient SET DateExpired=DATEADD(dd, @DaysToExtend, DateExpired) WHERE ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()

			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DaysToExtend", SqlDbType.Int)).Value = Days
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
			cmd.ExecuteNonQuery()
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If


		End Try
	End Sub

	''' <summary>
	''' Sets StatusID to 3 for the prospect. That is the same value the increment overload treats as
	''' its ceiling, so later increments leave these rows unchanged until ExtendExtensionFreeTrial
	''' resets them to 1.
	''' </summary>
	Public Sub TerminateExtensionFreeTrial(ByVal ProspectID As Integer)
		Dim cmd As New SqlCommand("UPDATE [TELTELIN_WEB].[dbo].tblExtensionFreeTrialClient Set StatusID=3 WHERE ProspectID=@ProspectID")

		Try
			Me.SqlConnection1.Open()
			cmd.Connection = Me.SqlConnection1
			cmd.CommandType = CommandType.Text
			cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.ExecuteNonQuery()
		Catch ex As System.Exception
			Throw ex
		Finally
			If Not (Me.SqlConnection1.State = ConnectionState.Closed) Then
				Me.SqlConnection1.Close()
			End If
		End Try
	End Sub

End Class
