' Gives the rest of the application read and write access to the SQL Server tables and views
' behind hot-desk packages, logos, invoices, leases, loyalty credit, country rules, office data,
' payment gateways and proposed tenancies. Most methods build a parameterised SqlCommand on the
' shared SqlConnection1 and fill a fresh DataSet under a table name held in a class constant. They
' log failures through LogErr and then rethrow, so callers still see every exception. The image
' methods reuse the shared adapters sdaImage and sdaEnquiryImage and swap their SelectCommand on
' each call, so whichever method ran last decides what that adapter selects. The proposed-tenancy
' table adapters are created lazily and bound to MyConnection.
Imports System.Data
Imports System.Data.SqlClient
Imports ValbeRel
Imports System.Math
Imports System.Configuration
Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " CONSTANT "

#End Region

#Region " MEMBER VARIABLE "

#End Region

#Region " MEMBER PROPERTIES "

#End Region

#Region " CONSTRUCTOR AND DESTRUCTOR "

#End Region

#Region " MEMBER FUNCTIONS "

#Region " GET CLIENT "

#Region " Client Screen "


#End Region

#Region " Create New Client Screen "

#End Region

#Region " Client's Class "

#End Region

#Region " Client's License "

#End Region

#End Region

#Region " ModifyCustomerID Screen "

#End Region

#Region " Upload Customer Image Screen "

#End Region

#Region " Client's Previous Screen "

#Region " Client's Previous Suite "

#End Region

#End Region

#Region " WebLogin "

#End Region

#Region " WebLogin Declarations "

#End Region

#Region " IBS "

    ''' <summary>
    ''' Returns only terminated packages (Terminated=1) that match both the client and the contact
    ''' number. An unknown pair gives an empty table, not an error. The table is named by the
    ''' tblHottdeskClientPackage constant so that callers can look it up by that name.
    ''' </summary>
    Public Function GetPastHottdeskClientPackage(ByVal ClientID As String, ByVal ContactNo As Integer) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT h.* " & _
                        "FROM tblHottdeskClientPackage h " & _
                        "WHERE ClientID=@ClientID AND h.ContactNo=@ContactNo AND Terminated=1", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@ClientID", ClientID))
            comGet.Parameters.Add(New SqlParameter("@ContactNo", ContactNo))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblHottdeskClientPackage)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The site filter applies to the client's Defaultsite, not to a site stored on the package.
    ''' The result is terminated packages that belong to clients who are still active
    ''' (c.Terminated=0) at that site. The filters sit inside the join condition, but for an inner
    ''' join that gives the same rows as a WHERE clause.
    ''' </summary>
    Public Function GetPastHottdeskClientPackageBySite(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT h.* " & _
                        "FROM tblHottdeskClientPackage h " & _
                        "INNER JOIN tblClient c on c.ClientID = h.ClientID AND c.Defaultsite=@SiteID AND c.Terminated =0 AND h.Terminated=1 ", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@SiteID", SiteID))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblHottdeskClientPackage)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameters and applies no filter, so every availability row is loaded.
    ''' </summary>
    Public Function GetAllHottdeskServiceAvailability() As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT * FROM tblHottdeskServiceAvailability", SqlConnection1)
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblHottdeskServiceAvailability)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function


#Region "Logo"

    ''' <summary>
    ''' Unlike its neighbours, this method has no Try block, so a database error reaches the caller
    ''' without being logged. Assigning comGet to sdaImage.SelectCommand also changes the select
    ''' that a later SaveImage or Update on that shared adapter starts from.
    ''' </summary>
    Public Function GetImageLogoForClient(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Dim iClientID As New SqlParameter("@ClientID", ClientID)
        ' Writing "@ClientID = ClientID" with the parameter on the left matches the same rows as
        ' "ClientID = @ClientID". Only the two columns are returned, not the whole row.
        Dim comGet As New SqlCommand("SELECT ClientID, CompanyLogo FROM tblImage where @ClientID = ClientID", SqlConnection1)
        comGet.Parameters.Add(iClientID)

        Me.sdaImage.SelectCommand = comGet
        Me.sdaImage.Fill(ds, "tblImage")
        Return ds
    End Function

    ''' <summary>
    ''' Setting DbType to Int32 fixes the parameter's SQL type instead of leaving it to be inferred.
    ''' As with the client logo, this replaces the SelectCommand of the shared sdaEnquiryImage
    ''' adapter.
    ''' </summary>
    Public Function GetImageLogoForEnquiry(ByVal EnquiryRefNo As Integer) As DataSet
        Dim ds As New DataSet
        Dim iEnquiryRefNo As New SqlParameter("@EnquiryRefNo", EnquiryRefNo)
        iEnquiryRefNo.DbType = DbType.Int32
        Dim comGet As New SqlCommand("Select * from tblEnquiryImage where @EnquiryRefNo = EnquiryRefNo", SqlConnection1)
        comGet.Parameters.Add(iEnquiryRefNo)

        Me.sdaEnquiryImage.SelectCommand = comGet
        Me.sdaEnquiryImage.Fill(ds, "tblEnquiryImage")
        Return ds
    End Function

    ''' <summary>
    ''' Saves a client logo as an upsert. The method fills the client's existing row, then either
    ''' adds a new row or overwrites the logo on the first row found. Update then sends an INSERT or
    ''' an UPDATE through the adapter's own commands, depending on the row state.
    ''' </summary>
    Public Sub SaveImage(ByVal ClientID As String, ByVal ImageInByte As Byte())
        Dim ds As New OTIISDataSet
        Dim pClientID As New SqlParameter("@ClientID", ClientID)
        Try
            Dim comGet As New SqlCommand("SELECT * FROM tblImage where ClientID=@ClientID", SqlConnection1)
            comGet.Parameters.Add(pClientID)
            Me.sdaImage.SelectCommand = comGet
            Me.sdaImage.Fill(ds, "tblImage")

            Dim rowImage As OTIISDataSet.tblImageRow
            ' No row means that no logo has been saved yet. A new row with state Added is created,
            ' so Update will insert it rather than update it.
            If ds.tblImage.Rows.Count = 0 Then
                rowImage = ds.tblImage.NewtblImageRow
                rowImage.ClientID = ClientID
                rowImage.CompanyLogo = ImageInByte
                ds.tblImage.Rows.Add(rowImage)
            Else
                ' If several rows share the ClientID, only the first one is changed.
                rowImage = CType(ds.tblImage.Rows(0), OTIISDataSet.tblImageRow)
                rowImage.CompanyLogo = ImageInByte
            End If
            Me.sdaImage.Update(ds)
        Catch ex As Exception
            ' When the byte array is Nothing, any failure is reported with this clearer message in
            ' place of the original exception. Any other failure is rethrown unchanged.
            If ImageInByte Is Nothing Then
                Throw New Exception("Byte Length is nothing")
            End If
            Throw ex
        Finally
            ' Fill and Update open and close a closed connection on their own, but leave an
            ' already open one open. Closing here makes sure SqlConnection1 ends closed whether
            ' the save worked or failed.
            SqlConnection1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' This overload works like the client SaveImage, keyed by enquiry number. It does not build a
    ''' new command: it rewrites the text of whatever SelectCommand sdaEnquiryImage already holds,
    ''' so that command must exist. It may be the one left there by GetImageLogoForEnquiry.
    ''' </summary>
    Public Sub SaveImage(ByVal EnquiryRefNo As Integer, ByVal ImageInByte As Byte())
        Dim ds As New OTIISDataSet()
        Try
            ' The integer is joined into the SQL text, so EnquiryRefNo 42 gives "SELECT * FROM
            ' tblEnquiryImage where EnquiryRefNo=42".
            Me.sdaEnquiryImage.SelectCommand.CommandText = "SELECT * FROM tblEnquiryImage where EnquiryRefNo=" & EnquiryRefNo
            Me.sdaEnquiryImage.Fill(ds, "tblEnquiryImage")

            Dim rowImage As OTIISDataSet.tblEnquiryImageRow
            If ds.tblEnquiryImage.Rows.Count = 0 Then
                rowImage = ds.tblEnquiryImage.NewtblEnquiryImageRow
                rowImage.EnquiryRefNo = EnquiryRefNo
                rowImage.CompanyLogo = ImageInByte
                ds.tblEnquiryImage.Rows.Add(rowImage)
            Else
                rowImage = CType(ds.tblEnquiryImage.Rows(0), OTIISDataSet.tblEnquiryImageRow)
                rowImage.CompanyLogo = ImageInByte
            End If
            Me.sdaEnquiryImage.Update(ds)
        Catch ex As Exception
            ' This is the same rule as in the client overload: a missing byte array replaces the
            ' exception with an explanatory message.
            If ImageInByte Is Nothing Then
                Throw New Exception("Byte Length is nothing. Bad image file or data has been lost before saving into O.T.I.I.S Database")
            End If
            Throw ex
        Finally
            SqlConnection1.Close()
        End Try
    End Sub

#End Region

#End Region

#Region "Invoice"

    ''' <summary>
    ''' Runs the stored procedure named by stp_GetInvoiceStatus for one period. The table it fills
    ''' has the same name as the procedure.
    ''' </summary>
    Public Function GetInvoiceStatus(ByVal PeriodCode As String) As DataSet
        Try
            Dim ds As New DataSet
            Dim comGet As New SqlCommand(stp_GetInvoiceStatus, SqlConnection1)
            comGet.CommandType = CommandType.StoredProcedure

            comGet.Parameters.Add(New SqlParameter("@PeriodCode", PeriodCode))
            ' 180 seconds replaces SqlCommand's default 30-second timeout, so long-running period
            ' queries can finish. The other invoice queries use the same value, except the
            ' overload that fills a caller's DataSet.
            comGet.CommandTimeout = 180

            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, stp_GetInvoiceStatus)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns balances for the site from the given period code onward. The &gt;= comparison
    ''' follows the column's SQL ordering, so period codes need to sort in date order for this range
    ''' to mean "this period and later".
    ''' </summary>
    Public Function GetInvoiceBalanceView(ByVal SiteID As String, ByVal PeriodCode As String) As DataSet
        Try
            Dim ds As New DataSet
            Dim comGet As New SqlCommand( _
                        "SELECT i.* FROM view_InvoiceBalance i " & _
                        "WHERE i.SiteID =@SiteID AND i.PeriodCode>=@PeriodCode ", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@SiteID", SiteID))
            comGet.Parameters.Add( _
                New SqlParameter("@PeriodCode", PeriodCode))
            comGet.CommandTimeout = 180

            Dim da As New SqlDataAdapter(comGet)
            ' The adapter creates the table under the stp_GetInvoiceStatus name. The next step
            ' renames it so that callers find it under the view's name.
            da.Fill(ds, stp_GetInvoiceStatus)

            ' Tables(0) is the table just filled, because the DataSet was empty before the Fill.
            ds.Tables(0).TableName = view_InvoiceBalance

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Lines are limited to invoices for the site and the exact period. The extra join drops lines
    ''' whose client is terminated or has no tblClient row.
    ''' </summary>
    Public Function GetAllInvoiceLinesBySite(ByVal SiteID As String, ByVal PeriodCode As String) As DataSet
        Try
            Dim ds As New DataSet
            Dim comGet As New SqlCommand( _
                        "SELECT il.* " & _
                        "FROM tblInvoice i " & _
                        "INNER JOIN tblInvoiceline il on il.InvoiceNo = i.InvoiceNo " & _
                        "AND i.SiteID =@SiteID AND i.PeriodCode=@PeriodCode " & _
                        "INNER JOIN tblClient c on c.ClientID = i.ClientID And c.Terminated = 0 ", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@SiteID", SiteID))
            comGet.Parameters.Add( _
                New SqlParameter("@PeriodCode", PeriodCode))
            comGet.CommandTimeout = 180

            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblInvoiceLine)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other overload, this one adds rows to the caller's DataSet and does not exclude
    ''' terminated clients. It also keeps the default command timeout. If the DataSet already has a
    ''' table with this name, Fill adds the rows to that table instead of creating a new one.
    ''' </summary>
    Public Function GetAllInvoiceLinesBySite(ByVal ds As DataSet, ByVal SiteID As String, ByVal PeriodCode As String) As DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT il.* " & _
                        "FROM tblInvoice i " & _
                        "INNER JOIN tblInvoiceline il on il.InvoiceNo = i.InvoiceNo " & _
                        "AND i.SiteID =@SiteID AND i.PeriodCode=@PeriodCode ", _
                         SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@SiteID", SiteID))
            comGet.Parameters.Add( _
                New SqlParameter("@PeriodCode", PeriodCode))

            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblInvoiceLine)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region


#Region "  Leases  and Contact Tickler "

    ''' <summary>
    ''' Terminated leases are excluded, so only the client's current leases are returned. The inner joins
    ''' drop any lease whose ItemID or ClientID has no matching row.
    ''' </summary>
    Public Function GetCurrentLeases(ByVal ClientID As String) As DataSet
        ' This method returns a narrower set of columns than GetPastLeases, even though both fill
        ' a table named by the tblLease constant. Code that reads one result must not expect
        ' columns that only the other one has.
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT v.ClientID, c.ClientCode, SiteID, i.ItemCode, i.ItemName, StartDate, EndDate " &
                        "FROM tblLease v " & _
                        "INNER join tblItemMaster i on i.ItemID = v.ItemID " & _
                        "INNER join tblClient c on c.ClientID = v.ClientID " & _
                        "WHERE v.ClientID=@ClientID AND v.Terminated=0", SqlConnection1)
            comGet.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblLease)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns every column of the client's terminated leases. Because there is no join, leases
    ''' stay in the result even when their item or client row is missing.
    ''' </summary>
    Public Function GetPastLeases(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT * FROM tblLease WHERE ClientID=@ClientID AND Terminated=1", SqlConnection1)
            comGet.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblLease)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This filter uses the lease's own SiteID. The hot-desk site query uses the client's default
    ''' site instead. Terminated leases are kept only when their client is still active.
    ''' </summary>
    Public Function GetPastLeasesBySite(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT l.* " & _
                        "FROM tblLease l " & _
                        "INNER JOIN tblClient c on c.ClientID = l.ClientID " & _
                        "WHERE l.SiteID=@SiteID AND c.Terminated =0 AND l.Terminated=1", SqlConnection1)
            comGet.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblLease)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#Region " Location IBS Setting and LoyaltyCreditList "

    ''' <summary>
    ''' Returns all settings rows for one location code. An unknown code gives an empty table.
    ''' </summary>
    Public Function GetLocationIBSSetting(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT * FROM tblLocationIBSSetting WHERE LocationCode=@LocationCode ", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@LocationCode", LocationCode))
            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, tblLocationIBSSetting)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads view_LoyaltyCredit filtered by site, under the view's constant name.
    ''' </summary>
    Public Function GetLoyaltyCreditList(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand( _
                        "SELECT l.* FROM view_LoyaltyCredit l " & _
                        "WHERE l.SiteID=@SiteID", _
                        SqlConnection1)
            comGet.Parameters.Add( _
                New SqlParameter("@SiteID", SiteID))

            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds, view_LoyaltyCredit)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#Region "New Client Loyalty Credit"

    ''' <summary>
    ''' The stored procedure is filled without a table name, so the adapter names its first result
    ''' table "Table". That table is renamed next. If the procedure returned no result set,
    ''' Tables(0) would throw, and that error would be logged and rethrown.
    ''' </summary>
    Public Function GetClientLoyaltyCredit(ByVal ClientID As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim comGet As New SqlCommand(stp_LoyaltyCreditByClient, SqlConnection1)
            comGet.CommandType = CommandType.StoredProcedure
            comGet.Parameters.Add( _
                New SqlParameter("@ClientID", ClientID))

            Dim da As New SqlDataAdapter(comGet)
            da.Fill(ds)

            ds.Tables(0).TableName = view_LoyaltyCreditByPeriodCode
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#Region " EnquiryList.aspx"

#End Region

#Region " Non PCI   "

    ''' <summary>
    ''' Looks up the site's country and then inverts membership in tblNonPCICountry. A listed
    ''' country returns False and any other country returns True. For example, a site whose country
    ''' has a row in that table is treated as non-PCI.
    ''' </summary>
    Public Function IsPCICountry(ByVal SiteID As String) As Boolean
        Try
            Dim CountryCode As String = String.Empty
            Dim dsSite As DataSet = GetSiteViewBySite(SiteID)
            ' Only the first site row is used. If the site is missing, CountryCode stays empty,
            ' and the next line turns that into an exception instead of returning a result.
            If dsSite IsNot Nothing AndAlso dsSite.Tables(0).Rows.Count > 0 Then
                CountryCode = dsSite.Tables(0).Rows(0)(colCountryCode).ToString
            End If
            If CountryCode = String.Empty Then Throw New Exception("CountryCode not found")
            Dim ds As New DataSet
            Dim com As New SqlCommand( _
                        "SELECT * FROM tblNonPCICountry WHERE CountryCode=@CountryCode" _
                        , SqlConnection1)
            com.Parameters.Add(New SqlParameter("@CountryCode", CountryCode))
            Dim da As New SqlDataAdapter(com)
            da.Fill(ds, tblNonPCICountry)
            If ds.Tables(0).Rows.Count > 0 Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Returns True when the city's country has a row in tbl3DSecureCountry. An unknown city code
    ''' gives no join rows, so the result is False rather than an error.
    ''' </summary>
    Public Function IsCountry3DSecure(ByVal cityCode As String) As Boolean
        Try
            Dim ds As New DataSet
            Dim com As New SqlCommand( _
                        "SELECT * FROM tbl3DSecureCountry co INNER JOIN tblCity ci " & _
                        "ON co.CountryCode = ci.CountryCode " & _
                        " WHERE CityCode=@CityCode" _
                        , SqlConnection1)
            com.Parameters.Add(New SqlParameter("@CityCode", cityCode))
            Dim da As New SqlDataAdapter(com)
            da.Fill(ds, tbl3DSecureCountry)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region


#Region "   Size "
    ''' <summary>
    ''' This private helper adds the whole measurement table to a DataSet the caller already owns.
    ''' It runs on MyConnection rather than SqlConnection1.
    ''' </summary>
    Private Sub ReadtblSpaceMeasurement(ByVal ds As DataSet)
        Try
            Dim comGet As New SqlCommand("SELECT * FROM tblSpaceMeasurement ", MyConnection)
            Dim daGet As New SqlDataAdapter(comGet)
            daGet.Fill(ds, tblSpaceMeasurement)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The adapter is built around the command, so the parameter is added through da.SelectCommand
    ''' afterwards.
    ''' </summary>
    Public Function GetOfficeMarketData(ByVal LocationCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim da As New SqlDataAdapter( _
            New SqlCommand("SELECT * FROM tblOfficeMarket " & _
                            "WHERE LocationCode=@LocationCode", SqlConnection1))
            With da.SelectCommand
                .Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
            End With
            da.Fill(ds, tblOfficeMarket)

            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The log entry starts with the table name, so failures here can be told apart from the other
    ''' lookups in the log.
    ''' </summary>
    Public Function GetOfficePreApprovalCode(ByVal CountryCode As String) As DataSet
        Dim ds As New DataSet
        Try
            Dim da As New SqlDataAdapter( _
            New SqlCommand("SELECT * FROM tblOfficePreApproval " & _
                            "WHERE CountryCode=@CountryCode", SqlConnection1))
            With da.SelectCommand
                .Parameters.Add(New SqlParameter("@CountryCode", CountryCode))
            End With
            da.Fill(ds, tblOfficePreApproval)

            Return ds
        Catch ex As Exception
            LogErr("DATA:tblOfficePreApproval" & vbNewLine & ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses the adapters sdaPaymentMerchant and sdaPaymentGateway, whose select commands are
    ''' already set up, so the query text does not appear here. Merchants and gateways end up as two
    ''' tables in the same DataSet.
    ''' </summary>
    Public Function GetAllPaymentGateways() As DataSet
        Dim ds As New DataSet
        Try
            sdaPaymentMerchant.Fill(ds, tblPaymentMerchant)
            sdaPaymentGateway.Fill(ds, tblPaymentGateway)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The gateway mapping is identified by the pair of currency code and card ID. Both are passed
    ''' to the delete procedure.
    ''' </summary>
    Public Sub DeletePaymentGateway(ByVal CurrencyCode As String, ByVal CreditCardID As Integer)
        Dim com As New SqlCommand(stp_DeletePaymentGateway, SqlConnection1)
        com.CommandType = CommandType.StoredProcedure
        com.Parameters.Add( _
            New SqlParameter("@CurrencyCode", CurrencyCode))
        com.Parameters.Add( _
            New SqlParameter("@CreditCardID", CreditCardID))
        Try
            ' ExecuteNonQuery, unlike Fill, needs an open connection. The connection is opened
            ' only when it is not already open, so it is not opened a second time if a caller left
            ' it open.
            If com.Connection.State <> ConnectionState.Open Then
                com.Connection.Open()
            End If
            com.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Passes the full triple to the upsert procedure. That procedure decides whether the currency
    ''' and card pair gets a new mapping or an updated merchant.
    ''' </summary>
    Public Sub UpdatePaymentGateway(ByVal CurrencyCode As String, ByVal CreditCardID As Integer, ByVal MerchantID As Integer)
        Dim com As New SqlCommand(stp_UpsertPaymentGateway, SqlConnection1)
        com.CommandType = CommandType.StoredProcedure
        com.Parameters.Add( _
            New SqlParameter("@CurrencyCode", CurrencyCode))
        com.Parameters.Add( _
            New SqlParameter("@CreditCardID", CreditCardID))
        com.Parameters.Add( _
       New SqlParameter("@MerchantID", MerchantID))

        Try
            If com.Connection.State <> ConnectionState.Open Then
                com.Connection.Open()
            End If
            com.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


#Region " PIN Code "

    ''' <summary>
    ''' Delegates the query to ReadtblPINCode with the site ID. Any exception from that call is
    ''' logged here before being rethrown.
    ''' </summary>
    Public Function GetAllPINCode(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblPINCode(ds, SiteID)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region


#Region " Proposed Tenancy "

#Region " Member Adapters "
    ''' <summary>
    ''' Creates the adapter on first access, stores it in its backing field and binds it to
    ''' MyConnection. Later calls reuse that same instance. The other proposed-tenancy adapter
    ''' properties below follow this pattern, so all of them share one connection object.
    ''' </summary>
    Private ReadOnly Property staProposedTenancyBankDetailTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyBankDetailTableAdapter
        Get
            ' This check is not synchronised, so two threads reading the property at the same
            ' moment could each create an adapter.
            If _staProposedTenancyBankDetailTableAdapter Is Nothing Then
                _staProposedTenancyBankDetailTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyBankDetailTableAdapter
                _staProposedTenancyBankDetailTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyBankDetailTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancyCommercialReferenceTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyCommercialReferenceTableAdapter
        Get
            If _staProposedTenancyCommercialReferenceTableAdapter Is Nothing Then
                _staProposedTenancyCommercialReferenceTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyCommercialReferenceTableAdapter
                _staProposedTenancyCommercialReferenceTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyCommercialReferenceTableAdapter
        End Get
    End Property

    ''' <summary>
    ''' Same lazy creation, for the proposed-tenancy deal table.
    ''' </summary>
    Private ReadOnly Property staProposedTenancyDealTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyDealTableAdapter
        Get
            If _staProposedTenancyDealTableAdapter Is Nothing Then
                _staProposedTenancyDealTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyDealTableAdapter
                _staProposedTenancyDealTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyDealTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancyGuarantorTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyGuarantorTableAdapter
        Get
            If _staProposedTenancyGuarantorTableAdapter Is Nothing Then
                _staProposedTenancyGuarantorTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyGuarantorTableAdapter
                _staProposedTenancyGuarantorTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyGuarantorTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancyHOAddressTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyHOAddressTableAdapter
        Get
            If _staProposedTenancyHOAddressTableAdapter Is Nothing Then
                _staProposedTenancyHOAddressTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyHOAddressTableAdapter
                _staProposedTenancyHOAddressTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyHOAddressTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancyInvoiceItemTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyInvoiceItemTableAdapter
        Get
            If _staProposedTenancyInvoiceItemTableAdapter Is Nothing Then
                _staProposedTenancyInvoiceItemTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyInvoiceItemTableAdapter
                _staProposedTenancyInvoiceItemTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyInvoiceItemTableAdapter
        End Get
    End Property

    ''' <summary>
    ''' Same lazy creation, for the proposed-tenancy invoice header. The invoice item adapter above
    ''' it handles the lines.
    ''' </summary>
    Private ReadOnly Property staProposedTenancyInvoiceTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyInvoiceTableAdapter
        Get
            If _staProposedTenancyInvoiceTableAdapter Is Nothing Then
                _staProposedTenancyInvoiceTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyInvoiceTableAdapter
                _staProposedTenancyInvoiceTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyInvoiceTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancySuiteAllocationTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancySuiteAllocationTableAdapter
        Get
            If _staProposedTenancySuiteAllocationTableAdapter Is Nothing Then
                _staProposedTenancySuiteAllocationTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancySuiteAllocationTableAdapter
                _staProposedTenancySuiteAllocationTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancySuiteAllocationTableAdapter
        End Get
    End Property

    Private ReadOnly Property staProposedTenancySuiteTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancySuiteTableAdapter
        Get
            If _staProposedTenancySuiteTableAdapter Is Nothing Then
                _staProposedTenancySuiteTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancySuiteTableAdapter
                _staProposedTenancySuiteTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancySuiteTableAdapter
        End Get
    End Property

    ''' <summary>
    ''' Same lazy creation, for the main proposed-tenancy table. The detail adapters above cover its
    ''' related bank, reference, guarantor, address, invoice and suite tables.
    ''' </summary>
    Private ReadOnly Property staProposedTenancyTableAdapter() As ProposedTenancyDataSetTableAdapters.tblProposedTenancyTableAdapter
        Get
            If _staProposedTenancyTableAdapter Is Nothing Then
                _staProposedTenancyTableAdapter = New ProposedTenancyDataSetTableAdapters.tblProposedTenancyTableAdapter
                _staProposedTenancyTableAdapter.Connection = MyConnection
            End If
            Return _staProposedTenancyTableAdapter
        End Get
    End Property
#End Region


#End Region

#Region " ProposedItems "
    ''' <summary>
    ''' Delegates to ReadtblProposalItem with the site ID and returns the filled DataSet. Failures
    ''' are logged here and then rethrown.
    ''' </summary>
    Public Function GetAllProposalItems(ByVal SiteID As String) As DataSet
        Dim ds As New DataSet
        Try
            ReadtblProposalItem(ds, SiteID)
            Return ds
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Function

#End Region

#End Region


End Class
