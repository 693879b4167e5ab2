Imports System.Data.SqlClient

Partial Public Class OTIISDB
	Inherits System.ComponentModel.Component

#Region " Global Const variables "
	''' <summary>
	''' Stored procedure run by TerminateExtensionFreeTrialWithExtension.
	''' </summary>
	Private Const stp_TerminateExtensionFreeTrial As String = "stp_TerminateExtensionFreeTrial"
	''' <summary>
	''' Name given to the DataSet table that GetVCLSContact fills, so callers look that table up
	''' under this name.
	''' </summary>
	Friend Const tblVCLSContact As String = "tblVCLSContact"
	''' <summary>
	''' Name given to the DataSet table that GetVCLSUser fills.
	''' </summary>
	Friend Const tblVCLSUser As String = "tblVCLSUser"
	''' <summary>
	''' Name given to the result table in GetVCLSActiveContact and GetVCLSContactByLocation,
	''' whatever shape the underlying query returns.
	''' </summary>
	Private Const view_VCLSContact As String = "view_VCLSContact"
	''' <summary>
	''' Stored procedure run by GetVCLSActiveContact.
	''' </summary>
	Private Const stp_VCLSContactSearch As String = "stp_VCLSContactSearch"

#End Region

	''' <summary>
	''' Runs the termination procedure for one prospect. ExecuteNonQuery discards any rows it
	''' returns, so the caller gets no result back.
	''' </summary>
	Public Sub TerminateExtensionFreeTrialWithExtension(ByVal ProspectID As Integer)
		Dim cmd As New SqlCommand(stp_TerminateExtensionFreeTrial)
		Try
			' Open sits inside the Try, so the Finally block still runs and checks the state even
			' when Open or the execution throws.
			SqlConnection1.Open()
			cmd.Connection = SqlConnection1
			cmd.CommandType = CommandType.StoredProcedure
			cmd.Parameters.Add(New SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
			cmd.ExecuteNonQuery()
		Catch ex As Exception
			Throw ex
		Finally
			' State is converted to Boolean here. Closed is 0, so any other state counts as True
			' and the connection is closed.
			If SqlConnection1.State Then
				SqlConnection1.Close()
			End If
		End Try

	End Sub


	''' <summary>
	''' This overload filters by site; the other takes a city code last. The two differ only in
	''' where the extra String falls (String, String, Date, Date versus String, Date, Date, String),
	''' so argument order decides which filter runs.
	''' </summary>
	Public Function GetAllProspects(ByVal Criteria As String, ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataSet
		Dim ds As New OTIISDBLib.ExtensionFreeTrialDataSet
		Dim da As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_AllProspectTableAdapter
		' The shared connection is handed to the adapter without being opened here.
		da.Connection = Me.SqlConnection1
		da.FillBySiteAndDateRange(ds.view_AllProspect, DateFrom, DateTo, SiteID, Criteria)
		Return ds
	End Function

	''' <summary>
	''' Same view and DataSet as the site overload, but filtered by city code. The dates go to the
	''' fill before the code, unlike this method's own parameter order.
	''' </summary>
	Public Function GetAllProspects(ByVal Criteria As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CityCode As String) As DataSet
		Dim ds As New OTIISDBLib.ExtensionFreeTrialDataSet
		Dim da As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_AllProspectTableAdapter
		da.Connection = Me.SqlConnection1
		da.FillByCityCodeAndDateRange(ds.view_AllProspect, DateFrom, DateTo, CityCode, Criteria)
		Return ds
	End Function

	''' <summary>
	''' Filters by the user rows are assigned to. The adapter's fill takes AssignTo first, then the
	''' date range, then Criteria.
	''' </summary>
	Public Function GetAllProspectsByUser(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Criteria As String, ByVal AssignTo As String) As DataSet
		Dim ds As New OTIISDBLib.ExtensionFreeTrialDataSet
		Dim da As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_AllProspectTableAdapter
		da.Connection = Me.SqlConnection1
		da.FillByAssignTo(ds.view_AllProspect, AssignTo, DateFrom, DateTo, Criteria)
		Return ds
	End Function

	Public Function GetProspectByClientID(ByVal ClientID As String) As DataSet
		' The starting state is saved so the Finally block can put the connection back as it found
		' it.
		Dim oldConnectionState As ConnectionState = SqlConnection1.State
		Dim ds As New OTIISDBLib.ExtensionFreeTrialDataSet
		Dim da As New OTIISDBLib.ExtensionFreeTrialDataSetTableAdapters.view_AllProspectTableAdapter
		Try
			' Opens only a closed connection, so a caller that already opened SqlConnection1 keeps
			' using it.
			If SqlConnection1.State = ConnectionState.Closed Then SqlConnection1.Open()
			da.Connection = SqlConnection1
			da.FillByClientID(ds.view_AllProspect, ClientID)
		Finally
			' Closes only when this method did the opening. A connection the caller opened stays
			' open after the fill.
			If oldConnectionState = ConnectionState.Closed Then SqlConnection1.Close()
		End Try
		Return ds

	End Function

	''' <summary>
	''' Returns True when at least one user row matches both values; for example, a count of 2 gives
	''' 2 &gt; 0, so True. Open happens before the Try, so a failed Open leaves no Finally to run.
	''' </summary>
	Public Function LoginVCLS(ByVal username As String, ByVal password As String) As Boolean

		Dim cmd As New SqlCommand("SELECT Count(username) FROM [TELTELIN_OTIIS].dbo.tblVCLSUser Where Username=@Username And Password=@Password ")
		cmd.Parameters.Add(New SqlParameter("@Username", username))
		cmd.Parameters.Add(New SqlParameter("@Password", password))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try
			' Count always returns one integer row, so ExecuteScalar is never Nothing here.
			Return CType(cmd.ExecuteScalar(), Integer) > 0
		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try

	End Function

	''' <summary>
	''' Returns every column of the matching user rows. An unknown username gives an empty table
	''' named tblVCLSUser, not Nothing.
	''' </summary>
	Public Function GetVCLSUser(ByVal Username As String) As DataSet

		Dim cmd As New SqlCommand("SELECT * FROM [TELTELIN_OTIIS].dbo.tblVCLSUser WHERE Username = @Username")
		cmd.Parameters.Add(New SqlParameter("@Username", Username))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try
			Dim da As New SqlDataAdapter(cmd)
			Dim ds As New DataSet()
			da.Fill(ds, tblVCLSUser)
			' Marks the filled rows Unchanged, so passing this DataSet straight back to
			' SaveChanges writes none of them.
			ds.AcceptChanges()
			Return ds
		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try

	End Function

	Public Function GetVCLSContact(ByVal ClientID As String, ByVal ContactNo As Integer) As DataSet

		' The comparison is written with the parameter first, but it is the same equality test on
		' ClientID. Both ClientID and ContactNo must match.
		Dim cmd As New SqlCommand("SELECT * FROM [TELTELIN_OTIIS].dbo.tblVCLSContact WHERE @ClientID = ClientID AND ContactNo=@ContactNo")
		cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
		cmd.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try
			Dim da As New SqlDataAdapter(cmd)
			Dim ds As New DataSet()
			da.Fill(ds, tblVCLSContact)
			ds.AcceptChanges()
			Return ds

		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try

	End Function

	''' <summary>
	''' Searches contacts through the stored procedure with Active fixed to 1, so only active
	''' contacts come back.
	''' </summary>
	Public Function GetVCLSActiveContact(ByVal LocationCode As String, ByVal FirstName As String, ByVal LastName As String, ByVal CompanyName As String, ByVal CardNo As String) As DataSet
		Dim ds As New DataSet
		Dim cmd As New SqlCommand(stp_VCLSContactSearch, SqlConnection1)
		cmd.CommandType = CommandType.StoredProcedure
		cmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
		cmd.Parameters.Add(New SqlParameter("@FirstName", FirstName))
		cmd.Parameters.Add(New SqlParameter("@LastName", LastName))
		cmd.Parameters.Add(New SqlParameter("@CompanyName", CompanyName))
		cmd.Parameters.Add(New SqlParameter("@CardNo", CardNo))
		cmd.Parameters.Add(New SqlParameter("@Active", 1))
		Dim da As New SqlDataAdapter(cmd)
		' The connection was not opened here. Fill opens a closed connection itself and closes it
		' again afterwards.
		da.Fill(ds)
		' Assumes the procedure returns at least one result set. With none, Tables(0) throws.
		ds.Tables(0).TableName = view_VCLSContact
		ds.AcceptChanges()
		Return ds
	End Function

	''' <summary>
	''' Unlike GetVCLSActiveContact, this query sets no active filter and matches on LocationCode
	''' alone.
	''' </summary>
	Public Function GetVCLSContactByLocation(ByVal LocationCode As String) As DataSet

		Dim cmd As New SqlCommand("SELECT * FROM view_VCLSContact WHERE LocationCode = @LocationCode")
		cmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try

			Dim da As New SqlDataAdapter(cmd)
			Dim ds As New DataSet()
			da.Fill(ds, view_VCLSContact)
			ds.AcceptChanges()
			Return ds

		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try

	End Function


	''' <summary>
	''' Reads one contact's photo bytes. The result is Nothing when no row matches or when the
	''' column holds NULL.
	''' </summary>
	Public Function GetVCLSContactPhoto(ByVal ClientID As String, ByVal ContactNo As Integer) As Byte()

		Dim cmd As New SqlCommand("SELECT [ContactPhoto] FROM [TELTELIN_OTIIS].[dbo].[tblVCLSContact] WHERE ClientID = @ClientID AND ContactNo = @ContactNo")
		cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
		cmd.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try
			Dim img As Byte() = Nothing

			Dim obj As Object = cmd.ExecuteScalar()
			' ExecuteScalar gives Nothing for no row and DBNull.Value for a NULL column. Both
			' checks are needed before casting to a byte array.
			If Not obj Is Nothing AndAlso Not obj Is DBNull.Value Then
				img = CType(obj, Byte())
				Return img
			Else
				Return img
			End If

		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try
	End Function

	Public Sub SaveVCLSContactPhoto(ByVal ClientID As String, ByVal ContactNo As Integer, ByVal Image As Byte())

		Dim cmd As New SqlCommand("SELECT [ContactPhoto] FROM [TELTELIN_OTIIS].[dbo].[tblVCLSContact] WHERE ClientID = @ClientID AND ContactNo = @ContactNo")
		cmd.Parameters.Add(New SqlParameter("@ClientID", ClientID))
		cmd.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
		cmd.Connection = SqlConnection1
		cmd.Connection.Open()

		Try

		Finally
			If cmd.Connection.State <> ConnectionState.Closed Then cmd.Connection.Close()
		End Try

	End Sub


	Public Function AllocateExtension(ByVal clientCode As String, ByVal siteId As String, ByVal extension As String, ByVal acceptMarkup As Boolean, ByVal isObretroConnect As Boolean, ByVal isFax As Boolean) As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' Execute command
			Using cmd As New SqlCommand("sp_AllocateClientExtension", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@ClientCode", clientCode)
				cmd.Parameters.AddWithValue("@SiteID", siteId)
				cmd.Parameters.AddWithValue("@Extension", extension)
				cmd.Parameters.AddWithValue("@AcceptMarkup", acceptMarkup)
				cmd.Parameters.AddWithValue("@IsObretroConnect", isObretroConnect)
				cmd.Parameters.AddWithValue("@IsFax", isFax)
				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				' The result is read before Using disposes the command and before Finally closes
				' the connection. If the procedure leaves @ResultCode as NULL, Convert.ToInt32
				' throws here.
				Return Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch ex As Exception
			Throw
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
	End Function


	''' <summary>
	''' Get Otiis ClientID from given Wombat ClientID
	''' </summary>
	''' <param name="wombatClientId"></param>
	''' <returns>OTIIS ClientID</returns>
	''' <remarks></remarks>
	Public Function GetClientIdByWombatClientId(ByVal wombatClientId As String) As String
		' Starts as the input, so an empty input, or an id with no mapping row, comes back
		' unchanged; for example, "W1" with no row returns "W1".
		Dim otiisClientId As String = wombatClientId
		If Not String.IsNullOrEmpty(wombatClientId) Then
			Dim sql As String = "SELECT OTIISClientId FROM tblWombatClientMapping WHERE WombatClientId = @WombatClientId"
			Try
				' Open Connection.
				If SqlConnection1.State <> ConnectionState.Open Then SqlConnection1.Open()
				' trans is the class-wide transaction field that SaveChanges also uses. It is set
				' here and cleared in the Finally block.
				trans = SqlConnection1.BeginTransaction()
				Using cmd As New SqlCommand(sql, SqlConnection1, trans)

					cmd.CommandType = CommandType.Text
					cmd.Parameters.AddWithValue("@WombatClientId", wombatClientId)

					' The reader is closed at the end of this Using, before Commit. SqlClient
					' refuses to commit while a reader is still open on the connection.
					Using reader As SqlDataReader = cmd.ExecuteReader
						If reader.Read Then
							' Only the first matching row is used; any further mappings for the
							' same id are ignored.
							otiisClientId = reader("OTIISClientId").ToString
						End If
					End Using
				End Using
				trans.Commit()
			Catch ex As Exception
				If (Not trans Is Nothing) Then
					trans.Rollback()
				End If
				Throw ex
			Finally
				trans = Nothing
				If SqlConnection1.State <> ConnectionState.Closed Then SqlConnection1.Close()
			End Try
		End If

		Return otiisClientId
	End Function


	''' <summary>
	''' Removes an extension allocation through the stored procedure. Opening, the output code and
	''' closing follow AllocateExtension.
	''' </summary>
	Public Function DeallocateExtension(ByVal clientCode As String, ByVal siteId As String, ByVal extension As String) As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' Execute command
			Using cmd As New SqlCommand("sp_DeallocateClientExtension", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@ClientCode", clientCode)
				cmd.Parameters.AddWithValue("@SiteID", siteId)
				cmd.Parameters.AddWithValue("@Extension", extension)
				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				Return Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch ex As Exception
			Throw
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
	End Function


	''' <summary>
	''' Sends the same six values as AllocateExtension, to the update procedure instead, and returns
	''' its result code.
	''' </summary>
	Public Function UpdateExtensionAllocation(ByVal clientCode As String, ByVal siteId As String, ByVal extension As String, ByVal acceptMarkup As Boolean, ByVal isObretroConnect As Boolean, ByVal isFax As Boolean) As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' Execute command
			Using cmd As New SqlCommand("sp_UpdateExtensionAllocation", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@ClientCode", clientCode)
				cmd.Parameters.AddWithValue("@SiteID", siteId)
				cmd.Parameters.AddWithValue("@Extension", extension)
				cmd.Parameters.AddWithValue("@AcceptMarkup", acceptMarkup)
				cmd.Parameters.AddWithValue("@IsObretroConnect", isObretroConnect)
				cmd.Parameters.AddWithValue("@IsFax", isFax)
				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				Return Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch ex As Exception
			Throw
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
	End Function

	''' <summary>
	''' Allocate Tele Team Extension
	''' </summary>
	''' <param name="siteId"></param>
	''' <param name="extension"></param>
	''' <param name="cbsCode"></param>
	''' <param name="cbsName"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function AllocateTeamExtension(ByVal siteId As String, ByVal extension As String, ByVal cbsCode As String, ByVal cbsName As String) As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' Execute command
			Using cmd As New SqlCommand("sp_AllocateTeamExtension", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@SiteID", siteId)
				cmd.Parameters.AddWithValue("@Extension", extension)
				cmd.Parameters.AddWithValue("@CBSCode", cbsCode)
				cmd.Parameters.AddWithValue("@CBSName", cbsName)
				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				Return Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch ex As Exception
			Throw
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
	End Function

	''' <summary>
	''' Unlike AllocateTeamExtension, this keys on a location code rather than a site id.
	''' </summary>
	Public Function DeallocateTeamExtension(ByVal locationCode As String, ByVal extension As String) As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' Execute command
			Using cmd As New SqlCommand("sp_DeallocateTeamExtension", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@LocationCode", locationCode)
				cmd.Parameters.AddWithValue("@Extension", extension)
				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				Return Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch ex As Exception
			Throw
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
	End Function

	Public Function InsertClient(ByVal client As Client, ByVal contact As Contact) As Integer
		Dim resultCode As Integer
		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' split address into lines if exceeding max length
			Dim addressArr As String() = SplitAddressLines(client.PrimaryAddress)

			Using cmd As New SqlCommand("sp_InsertClient", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@ClientID", client.ClientID)
				cmd.Parameters.AddWithValue("@ClientCode", client.ClientCode)
				cmd.Parameters.AddWithValue("@CompanyName", client.CompanyName)
				cmd.Parameters.AddWithValue("@AltCompanyName", If(Not String.IsNullOrEmpty(client.AltCompanyName), client.AltCompanyName, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@Phone", If(Not String.IsNullOrEmpty(client.Phone), client.Phone, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@ContacMobile", If(Not String.IsNullOrEmpty(client.ContacMobile), client.ContacMobile, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@Email", If(Not String.IsNullOrEmpty(client.Email), client.Email, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@DefaultSite", client.DefaultSite)
				cmd.Parameters.AddWithValue("@DefaultLanguage", client.DefaultLanguage)
				cmd.Parameters.AddWithValue("@ClientType", client.ClientType)
				cmd.Parameters.AddWithValue("@FirstName", contact.FirstName)
				cmd.Parameters.AddWithValue("@LastName", contact.LastName)
				' The alternate names are passed as they are, with no mapping of empty values to
				' NULL, unlike the fields above.
				cmd.Parameters.AddWithValue("@AltFirstname", contact.AltFirstname)
				cmd.Parameters.AddWithValue("@AltLastname", contact.AltLastname)
				cmd.Parameters.AddWithValue("@ContactMobile", If(Not String.IsNullOrEmpty(contact.ContactMobile), contact.ContactMobile, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@ContactEmail", If(Not String.IsNullOrEmpty(contact.ContactEmail), contact.ContactEmail, CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@PrimaryContact", contact.IsPrimary)

				' The split always returns three slots. Unused slots hold Nothing, and an empty
				' first slot also becomes NULL.
				cmd.Parameters.AddWithValue("@AltAddressLine1", If(Not String.IsNullOrEmpty(addressArr(0)), addressArr(0), CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@AltAddressLine2", If(Not String.IsNullOrEmpty(addressArr(1)), addressArr(1), CType(DBNull.Value, Object)))
				cmd.Parameters.AddWithValue("@AltAddressLine3", If(Not String.IsNullOrEmpty(addressArr(2)), addressArr(2), CType(DBNull.Value, Object)))

				Dim paramResultCode As New SqlParameter("@ResultCode", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				' Any exception, SqlException or otherwise, leaves through Finally, so a returned
				' value always comes from @ResultCode.
				resultCode = Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch sqlEx As SqlException
			Throw sqlEx
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
		Return resultCode
	End Function


	Public Function InsertContact(ByVal contact As Contact) As Integer
		Dim newContactId As Integer = -1

		Try
			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then
				SqlConnection1.Open()
			End If

			' insert contact
			Using cmd As New SqlCommand("sp_InsertContact", SqlConnection1)
				cmd.CommandType = CommandType.StoredProcedure
				cmd.Parameters.AddWithValue("@ClientID", contact.ClientId)
				cmd.Parameters.AddWithValue("@FirstName", contact.FirstName)
				cmd.Parameters.AddWithValue("@LastName", contact.LastName)
				cmd.Parameters.AddWithValue("@AltFirstname", contact.AltFirstname)
				cmd.Parameters.AddWithValue("@AltLastname", contact.AltLastname)
				' Unlike InsertClient, empty mobile and email values are sent as they are, not
				' converted to NULL.
				cmd.Parameters.AddWithValue("@ContactMobile", contact.ContactMobile)
				cmd.Parameters.AddWithValue("@ContactEmail", contact.ContactEmail)
				cmd.Parameters.AddWithValue("@PrimaryContact", contact.IsPrimary)

				Dim paramResultCode As New SqlParameter("@NewContactNo", SqlDbType.Int)
				paramResultCode.Direction = ParameterDirection.Output
				cmd.Parameters.Add(paramResultCode)

				' Execute command
				cmd.ExecuteNonQuery()
				' Any failure propagates, so the initial -1 is never what the caller receives.
				newContactId = Convert.ToInt32(paramResultCode.Value)
			End Using
		Catch sqlEx As SqlException
			Throw sqlEx
		Finally
			If SqlConnection1.State <> ConnectionState.Closed Then
				SqlConnection1.Close()
			End If
		End Try
		Return newContactId
	End Function

	''' <summary>
	''' Insert Wombat ClientID and its corresponding OTIIS ClientID to tblWombatClientMapping table
	''' </summary>
	''' <param name="wombatClientID"></param>
	''' <param name="otiisClientID"></param>
	''' <remarks></remarks>
	Public Sub InsertWombatClientMapping(ByVal otiisClientID As String, ByVal wombatClientID As String)

		Dim sql As String = "INSERT INTO tblWombatClientMapping (OTIISClientId, WombatClientId) VALUES (@OTIISClientId, @WombatClientId)"

		Try

			' Open Connection.
			If SqlConnection1.State <> ConnectionState.Open Then SqlConnection1.Open()
			' Uses the same shared trans field as GetClientIdByWombatClientId and SaveChanges, and
			' clears it in Finally.
			trans = SqlConnection1.BeginTransaction()
			Using cmd As New SqlCommand(sql, SqlConnection1, trans)

				cmd.CommandType = CommandType.Text
				cmd.Parameters.AddWithValue("@OTIISClientId", otiisClientID)
				cmd.Parameters.AddWithValue("@WombatClientId", wombatClientID)
				cmd.ExecuteNonQuery()

			End Using
			trans.Commit()

		Catch ex As Exception
			If (Not trans Is Nothing) Then
				trans.Rollback()
			End If
			' Throw with no operand rethrows the original exception after the rollback.
			Throw

		Finally
			trans = Nothing
			If SqlConnection1.State <> ConnectionState.Closed Then SqlConnection1.Close()
		End Try
	End Sub

	''' <summary>
	''' Joins the comma-separated parts into at most three lines of up to 100 characters, separated
	''' by ", ". Parts that do not fit after the third line are dropped.
	''' </summary>
	Private Function SplitAddressLines(ByVal fullAddress As String) As String()
		Const maxLineLength As Integer = 100
		Dim addressLines As String() = New String(2) {}
		' An empty address gives one empty part, so slot 0 becomes "" and the other two stay
		' Nothing.
		Dim addressArr As String() = fullAddress.Split(","c)
		Dim addressLine As String = ""
		Dim lineCount As Integer = 0

		For Each address As String In addressArr
			Dim trimmed As String = address.Trim
			' Adds 2 for the ", " separator only when the line already has text. For example, a
			' 95-character line plus "Ohio" gives 95 + 4 + 2 = 101, which starts a new line.
			Dim length As Integer = addressLine.Length + trimmed.Length + If(addressLine = "", 0, 2)
			' if length of address less than max length then add address to current line
			If length <= maxLineLength Then
				If addressLine <> "" Then
					addressLine += ", "
				End If
				addressLine += trimmed
			Else ' if not start a new line
				' If the first part alone exceeds 100, the still-empty line is stored in slot 0
				' and the long part becomes the next line unbroken, so a line can go over the
				' limit.
				addressLines(lineCount) = addressLine
				lineCount = lineCount + 1
				' lineCount 3 means slots 0 to 2 are full. The current part and all later ones are
				' discarded.
				If lineCount > 2 Then
					Exit For
				End If
				addressLine = trimmed
			End If
		Next
		' After an early exit lineCount is 3 and the last line is already stored. Otherwise the
		' line still being built goes into the next free slot.
		If lineCount <= 2 Then
			addressLines(lineCount) = addressLine
		End If
		Return addressLines

	End Function

End Class
