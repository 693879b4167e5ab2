' Serves sign-up pricing, virtual-office prospect data, site views, location phone info,
' virtual-office lookups and site proxy URLs for the OTIISDB component. Reads fill fresh datasets
' in one of two ways: through table adapters bound to the class's connections, or through
' class-level data adapters whose query is extended for one call and restored in Finally. Writes
' run single commands on sqlConnection1. Most of them open it unconditionally and close it in
' Finally, so it must be closed on entry. Prospect datasets get their parent-child relations after
' all five views are filled.
Option Strict Off
Option Explicit On 

Imports System.data.SqlClient
Imports ElmeZo.OTIISException

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " SIGN UP ONLINE "

#Region "Table Adapters"
    ''' <summary>
    ''' Created on first use and kept for the component's lifetime, bound to myConnection rather
    ''' than sqlConnection1.
    ''' </summary>
    Private _staGetVOProductPriceByCity As SignUpOnlineItemDataSetTableAdapters.stp_GetVOProductPriceByCityTableAdapter
    Private ReadOnly Property staGetVOProductPriceByCity() As SignUpOnlineItemDataSetTableAdapters.stp_GetVOProductPriceByCityTableAdapter
        Get
            If _staGetVOProductPriceByCity Is Nothing Then
                _staGetVOProductPriceByCity = New SignUpOnlineItemDataSetTableAdapters.stp_GetVOProductPriceByCityTableAdapter()
                _staGetVOProductPriceByCity.Connection = myConnection
            End If
            Return _staGetVOProductPriceByCity
        End Get
    End Property

    ''' <summary>
    ''' Uses the same lazy creation as the price adapter above, also on myConnection.
    ''' </summary>
    Private _staview_SiteSetUpFeeTableAdapter As SignUpOnlineItemDataSetTableAdapters.view_SiteSetUpFeeTableAdapter
    Private ReadOnly Property staview_SiteSetUpFeeTableAdapter() As SignUpOnlineItemDataSetTableAdapters.view_SiteSetUpFeeTableAdapter
        Get
            If _staview_SiteSetUpFeeTableAdapter Is Nothing Then
                _staview_SiteSetUpFeeTableAdapter = New SignUpOnlineItemDataSetTableAdapters.view_SiteSetUpFeeTableAdapter()
                _staview_SiteSetUpFeeTableAdapter.Connection = myConnection
            End If
            Return _staview_SiteSetUpFeeTableAdapter
        End Get
    End Property
#End Region


    ''' <summary>
    ''' Fills city product prices in one currency and the city's site set-up fees into one typed
    ''' dataset. The first call creates both adapters.
    ''' </summary>
    Public Function GetSignUpOnlineItemData(ByVal CityCode As String, ByVal CurrnencyCode As String) As SignUpOnlineItemDataSet
        Dim ds As New SignUpOnlineItemDataSet()
        staGetVOProductPriceByCity.FillByCityAndCurrency(ds.stp_GetVOProductPriceByCity, CityCode, CurrnencyCode)
        staview_SiteSetUpFeeTableAdapter.FillByCityCode(ds.view_SiteSetUpFee, CityCode)
        Return ds
    End Function


#End Region

#Region " VIRTUAL OFFICE PROSPECT"

    ''' <summary>
    ''' Overwrites one prospect's notes. It opens sqlConnection1 itself and Finally closes it even
    ''' on failure. An ID that matches no row changes nothing and raises no error.
    ''' </summary>
    Public Sub UpdateProspectNotes(ByVal ProspectID As Integer, ByVal Notes As String)
        Const sqlUpdateNotes As String = "UPDATE [TELTELIN_WEB].dbo.tblProspectClient SET Notes=@Notes WHERE ProspectID=@ProspectID"
        Dim cmd As New SqlCommand(sqlUpdateNotes)
        Try

            sqlConnection1.Open()
            cmd.Connection = sqlConnection1
            cmd.CommandType = CommandType.Text
            with cmd.Parameters
                .Add(new SqlParameter("@ProspectID", SqlDbType.Int)).value = ProspectID
                .Add(new SqlParameter("@Notes", SqlDbType.VarChar)).value = Notes
                .Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
            End With
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            If sqlConnection1.State <> Connectionstate.Closed Then sqlConnection1.Close()
        End Try
    End Sub

#Region " Table Adapters "
    Private _staNewVOProspectClient As VOProsectClientDataSetTableAdapters.view_NewVOProspectClientTableAdapter

    Private _staVOProspectOnlinePurchase As VOProsectClientDataSetTableAdapters.view_VOProspectOnlinePurchaseTableAdapter

    Private _staVOProspectPaymentDetails As VOProsectClientDataSetTableAdapters.view_VOProspectPaymentDetailsTableAdapter

    Private _staVOProspectPurchaseDiscounts As VOProsectClientDataSetTableAdapters.view_VOProspectPurchaseDiscountTableAdapter

    Private _staVOProspectPurchaseItem As VOProsectClientDataSetTableAdapters.view_VOProspectPurchaseItemTableAdapter

#End Region

    ''' <summary>
    ''' Creates all five prospect adapters anew on each call, bound to sqlConnection1, so the fill
    ''' methods below never meet an unset field.
    ''' </summary>
    Private Sub LoadVOPropectTableAdapters()
        _staNewVOProspectClient = New VOProsectClientDataSetTableAdapters.view_NewVOProspectClientTableAdapter()
        _staNewVOProspectClient.Connection = sqlConnection1
        _staVOProspectOnlinePurchase = New VOProsectClientDataSetTableAdapters.view_VOProspectOnlinePurchaseTableAdapter()
        _staVOProspectOnlinePurchase.Connection = sqlConnection1
        _staVOProspectPaymentDetails = New VOProsectClientDataSetTableAdapters.view_VOProspectPaymentDetailsTableAdapter()
        _staVOProspectPaymentDetails.Connection = sqlConnection1

        _staVOProspectPurchaseDiscounts = New VOProsectClientDataSetTableAdapters.view_VOProspectPurchaseDiscountTableAdapter()
        _staVOProspectPurchaseDiscounts.Connection = sqlConnection1

        _staVOProspectPurchaseItem = New VOProsectClientDataSetTableAdapters.view_VOProspectPurchaseItemTableAdapter()
        _staVOProspectPurchaseItem.Connection = sqlConnection1
    End Sub
    ''' <summary>
    ''' Fills the five prospect views for one site with the same site and date range, then relates
    ''' them.
    ''' </summary>
    Public Function GetVOProspectDataSetBySiteID(ByVal SiteID As String, ByVal DateFrom As Date, ByVal DateTo As Date) As DataSet
        LoadVOPropectTableAdapters()
        Dim ds As New VOProsectClientDataSet()
        _staNewVOProspectClient.FillBySiteID(ds.view_NewVOProspectClient, SiteID, DateFrom, DateTo)
        _staVOProspectOnlinePurchase.FillBySiteID(ds.view_VOProspectOnlinePurchase, SiteID, DateFrom, DateTo)
        _staVOProspectPaymentDetails.FillBySiteID(ds.view_VOProspectPaymentDetails, SiteID, DateFrom, DateTo)
        _staVOProspectPurchaseDiscounts.FillBySiteID(ds.view_VOProspectPurchaseDiscount, SiteID, DateFrom, DateTo)
        _staVOProspectPurchaseItem.FillBySiteID(ds.view_VOProspectPurchaseItem, SiteID, DateFrom, DateTo)
        ' Relations are added only after every fill. With constraints enforced, a payment,
        ' purchase, item or discount row whose parent row is not in this dataset makes the
        ' relation throw.
        BuildDataRelationship(ds)
        Return ds
    End Function

    ''' <summary>
    ''' Loads the same five views as the site query, narrowed to one prospect ID.
    ''' </summary>
    Public Function GetVOProspectDataSetByProspectID(ByVal ProspectID As Integer) As DataSet
        LoadVOPropectTableAdapters()
        Dim ds As New VOProsectClientDataSet()
        _staNewVOProspectClient.FillByProspectID(ds.view_NewVOProspectClient, ProspectID)
        _staVOProspectOnlinePurchase.FillByProspectID(ds.view_VOProspectOnlinePurchase, ProspectID)
        _staVOProspectPaymentDetails.FillByProspectID(ds.view_VOProspectPaymentDetails, ProspectID)
        _staVOProspectPurchaseDiscounts.FillByProspectID(ds.view_VOProspectPurchaseDiscount, ProspectID)
        _staVOProspectPurchaseItem.FillByProspectID(ds.view_VOProspectPurchaseItem, ProspectID)
        BuildDataRelationship(ds)
        Return ds
    End Function

    ''' <summary>
    ''' Sets city and currency on the shared adapter's existing parameters, which must already be
    ''' declared because the name indexer throws for a missing one. The values stay on the adapter
    ''' after the call.
    ''' </summary>
    Public Function GetVirtualOfficeItemPriceByCity(ByVal CityCode As String, ByVal CurrencyCode As String) As DataSet
        Dim ds As New DataSet()
        sdaVOProductPrice.SelectCommand.Parameters("@cityCode").value = CityCode
        sdaVOProductPrice.SelectCommand.Parameters("@currencyCode").value = CurrencyCode
        sdaVOProductPrice.Fill(ds)
        Return ds
    End Function

#Region " SP Access Methods "

    ''' <summary>
    ''' Updates a prospect's email, mobile and phone through stp_UpdateVirtualOfficeProspect and
    ''' judges success by the procedure's return code.
    ''' </summary>
    Public Function UpdateVirtualOfficeProspectClient(ByVal ProspectID As Integer, ByVal Email As String, _
                ByVal Mobile As String, ByVal Phone As String) As Boolean
        Dim cmd As New SqlCommand(stp_UpdateVirtualOfficeProspect)
        Try
            sqlConnection1.Open()
            cmd.Connection = sqlConnection1
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@ProspectID", SqlDbType.Int)).Value = ProspectID
            cmd.Parameters.Add(New SqlParameter("@Email", SqlDbType.VarChar)).Value = Email
            cmd.Parameters.Add(New SqlParameter("@Mobile", SqlDbType.VarChar)).Value = Mobile
            cmd.Parameters.Add(New SqlParameter("@Phone", SqlDbType.VarChar)).Value = Phone
            cmd.Parameters.Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue
            cmd.ExecuteNonQuery()
            Dim rc As Integer = CInt(cmd.Parameters("@RETURN_VALUE").Value)

            ' Return codes 1 and 2 count as success; any other code, 0 included, gives False.
            If (rc = 1 OrElse rc = 2) Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        Finally
            If sqlConnection1.State <> Connectionstate.Closed Then sqlConnection1.Close()
        End Try
    End Function

    ''' <summary>
    ''' Marks a prospect as deleted by inserting a row with the user name; no prospect row is
    ''' removed here.
    ''' </summary>
    Public Sub DeleteVirtualOfficeProspectClient(ByVal PropectID As Integer, ByVal Username As String)
        Const sqlInsertVOProspectDeleted As String = "INSERT INTO tblVirtualOfficeProspectDeleted ([ProspectID], [DeletedBy]) VALUES(@ProspectID, @Username)"
        Dim cmd As New SqlCommand(sqlInsertVOProspectDeleted)
        Try
            sqlConnection1.Open()
            cmd.Connection = sqlConnection1
            cmd.CommandType = CommandType.Text
            cmd.Parameters.Add(New SqlParameter("@ProspectID", SqlDbType.Int)).Value = PropectID
            cmd.Parameters.Add(New SqlParameter("@Username", SqlDbType.VarChar)).Value = Username
            cmd.ExecuteNonQuery()
        Catch ex As SqlException
            ' 2627 is SQL Server's primary or unique key violation, so marking an already deleted
            ' prospect again is accepted without error.
            If ex.Number = 2627 Then
            Else
                Throw (ex)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            If sqlConnection1.State <> Connectionstate.Closed Then sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Activates a prospect through stp_VirtualOfficeActivateProspect inside a transaction and
    ''' returns the procedure's code after commit. The connection is opened only if needed, but
    ''' Finally closes it in every case.
    ''' </summary>
    Public Function ActivateVirtualOfficeProspectClient(ByVal voProspectID As Integer) As Integer
        Dim cmd As New SqlCommand(stp_VirtualOfficeActivateProspect)
        Dim trans As SqlTransaction = Nothing
        Try
            If sqlConnection1.State <> ConnectionState.Open Then
                sqlConnection1.Open()
            End If
            trans = sqlConnection1.BeginTransaction()

            cmd.Connection = sqlConnection1
            cmd.Transaction = trans

            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@prospectID", SqlDbType.Int)).Value = voProspectID
            cmd.Parameters.Add(New SqlParameter("@RETURN_VALUE", SqlDbType.Int)).Direction = ParameterDirection.ReturnValue

            cmd.ExecuteNonQuery()

            ' The return value can be read as soon as ExecuteNonQuery completes, so it is taken
            ' before Commit.
            Dim rc As Integer = CInt(cmd.Parameters("@RETURN_VALUE").Value)

            trans.Commit()
            cmd.Connection.Close()

            Return rc
        Catch ex As Exception
            ' The error is logged before rollback. If RollBackTransaction returns instead of
            ' throwing, the function yields 0, the Integer default.
            LogErr(ex.ToString())
            RollBackTransaction(trans, ex, True)
        Finally
            If sqlConnection1.State <> Connectionstate.Closed Then sqlConnection1.Close()
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Adds four constrained relations: a prospect to its payment details and to its online
    ''' purchases by ProspectID, and a purchase to its items and to its discounts by PurchaseID.
    ''' Running it twice on one dataset throws on the duplicate names.
    ''' </summary>
    Public Sub BuildDataRelationship(ByVal ds As VOProsectClientDataSet)
        Dim relation As New DataRelation(view_NewVOProspectClient_view_VOProspectPaymentDetails, ds.view_NewVOProspectClient.ProspectIDColumn, ds.view_VOProspectPaymentDetails.ProspectIDColumn, True)
        ds.Relations.Add(relation)

        relation = New DataRelation(view_NewVOProspectClient_view_VOProspectOnlinePurchase, ds.view_NewVOProspectClient.ProspectIDColumn, ds.view_VOProspectOnlinePurchase.ProspectIDColumn, True)
        ds.Relations.Add(relation)

        relation = New DataRelation(view_VOProspectOnlinePurchase_view_VOProspectPurchaseItem, ds.view_VOProspectOnlinePurchase.PurchaseIDColumn, ds.view_VOProspectPurchaseItem.PurchaseIDColumn, True)
        ds.Relations.Add(relation)

        relation = New DataRelation(view_VOProspectOnlinePurchase_view_VOProspectPurchaseDiscount, ds.view_VOProspectOnlinePurchase.PurchaseIDColumn, ds.view_VOProspectPurchaseDiscount.PurchaseIDColumn, True)
        ds.Relations.Add(relation)
    End Sub

#End Region

#Region "SITE VIEW"

    ''' <summary>
    ''' Returns site view rows for one city; the location and site wrappers below do the same by
    ''' location code and site ID.
    ''' </summary>
    Public Function GetSiteViewByCity(ByVal cityCode As String) As DataSet
        Return GetSiteView(colCityCode, cityCode)
    End Function

    Public Function GetSiteViewByLocation(ByVal LocCode As String) As DataSet
        Return GetSiteView(colLocationCode, LocCode)
    End Function

    Public Function GetSiteViewBySite(ByVal siteID As String) As DataSet
        Return GetSiteView(colSiteID, siteID)
    End Function

    ''' <summary>
    ''' With no filter, every row of the site view is returned.
    ''' </summary>
    Public Function GetFullSiteView() As DataSet
        Return GetSiteView()
    End Function

    ''' <summary>
    ''' Loads the site view into "view_Site", optionally filtered by one column. The column name is
    ''' concatenated into the SQL, while the value travels as a parameter, so filterField has to be
    ''' a real column name. A blank field or value skips the filter, and Nothing for either one
    ''' throws at Trim.
    ''' </summary>
    Private Function GetSiteView(Optional ByVal filterField As String = "", Optional ByVal filterValue As String = "") As DataSet
        Dim ds As New DataSet()
        Dim cmdText As String = sdaSiteView.SelectCommand.CommandText
        Dim filter As String = String.Empty

        If filterField.Trim.Length > 0 AndAlso filterValue.Trim.Length > 0 Then
            ' For example, with colCityCode the adapter's query gets " WHERE ", that column name
            ' and "=@filterValue" appended.
            filter = " WHERE " & filterField & "=@filterValue"
            sdaSiteView.SelectCommand.Parameters.AddWithValue("@filterValue", filterValue)
        End If


        Try
            sdaSiteView.SelectCommand.CommandText += filter
            sdaSiteView.Fill(ds, "view_Site")
        Finally
            ' Restoring the text and removing the parameter lets the next call start from the
            ' unfiltered query with no leftover @filterValue.
            sdaSiteView.SelectCommand.CommandText = cmdText
            If sdaSiteView.SelectCommand.Parameters.Contains("@filterValue") Then
                sdaSiteView.SelectCommand.Parameters.RemoveAt("@filterValue")
            End If
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Reads the same view, limited to rows with AccountSummary = 1; the shared adapter's query is
    ''' restored afterwards.
    ''' </summary>
    Public Function GetAllActiveSitesInOTIIS() As DataSet
        Dim ds As New DataSet()
        Dim cmdText As String = sdaSiteView.SelectCommand.CommandText
        Dim filter As String = " WHERE AccountSummary = 1"

        Try
            sdaSiteView.SelectCommand.CommandText += filter
            sdaSiteView.Fill(ds, "view_Site")
        Finally
            sdaSiteView.SelectCommand.CommandText = cmdText
        End Try
        Return ds
    End Function

#End Region

#Region "Location Phone Info"

    ''' <summary>
    ''' Reads one location's phone info rows into the table named by tblLocationPhoneInfo. The
    ''' adapter opens and closes the connection as needed.
    ''' </summary>
    Public Function GetLocationPhoneInfo(ByVal locCode As String) As DataSet
        Dim ds As DataSet = New DataSet()
        Dim cmdText As String = "SELECT * FROM [TELTELIN_OTIIS].[dbo].[tblLocationPhoneInfo] WHERE LocationCode =@locCode"
        Dim cmd As SqlCommand = New SqlCommand(cmdText, sqlConnection1)
        cmd.Parameters.Add(New SqlParameter("@locCode", locCode))
        Dim sda As SqlDataAdapter = New SqlDataAdapter(cmd)
        sda.Fill(ds, tblLocationPhoneInfo)
        Return ds
    End Function

    Public Function GetAllLocationPhoneInfo() As DataSet
        Dim ds As New DataSet()
        sdaLocationPhoneInfo.Fill(ds)
        Return ds
    End Function

#End Region

#Region "VO Dictionary"

    ''' <summary>
    ''' Builds the virtual-office lookup set. The type-of-business dictionary rows come first, then
    ''' credit cards, business types, caller IDs and payment gateways through class-level adapters.
    ''' </summary>
    Public Function GetVODataSet() As DataSet
        Dim ds As New DataSet()
        LoadHottdeskDictionaryData(ds)
        sdaCreditCard.Fill(ds)
        sdaTypeOfBusiness.Fill(ds)
        sdaview_CallerID.Fill(ds)
        sdaPaymentGateway.Fill(ds, tblPaymentGateway)
        Return ds
    End Function

    ''' <summary>
    ''' Loads only dictionary rows whose TableName is tblTypeOfBusiness, into
    ''' "tblHottdeskDictionary" in the caller's dataset.
    ''' </summary>
    Private Sub LoadHottdeskDictionaryData(ByVal ds As DataSet)
        Dim cmdText As String = "SELECT * FROM [TELTELIN_HOTTDESKV2].dbo.tblHottdeskDictionary WHERE TableName='tblTypeOfBusiness'"
        Dim cmd As New SqlCommand(cmdText, sqlConnection1)
        Dim sda As New SqlDataAdapter(cmd)
        sda.Fill(ds, "tblHottdeskDictionary")
    End Sub

#End Region

#Region "SASP Access"

  ''' <summary>
  ''' Returns the proxy URL for one site, taken from the first column of the first row. When no row
  ''' matches, ExecuteScalar gives Nothing and that is returned.
  ''' </summary>
  Public Function GetSiteProxyData(ByVal SiteID As String) As String
        Dim cmdText As String = "SELECT ProxyURL FROM [TELTELIN_OTIIS].dbo.view_SiteProxyURL WHERE SiteID =@SiteID"
        Dim cmd As SqlCommand = New SqlCommand(cmdText, sqlConnection1)
        cmd.Parameters.Add(New SqlParameter("@SiteID", SiteID))
        cmd.Connection = sqlConnection1

        'Ensure that the connection is open
        Dim openedHere As Boolean = False
        ' Opening only when closed, and closing only what this call opened, lets it run inside a
        ' caller's open connection without closing it.
        If cmd.Connection.State <> ConnectionState.Open Then
            cmd.Connection.Open()
            openedHere = True
        End If
        Dim result As String = String.Empty


        Try
            Return cmd.ExecuteScalar()
        Finally
            If openedHere Then cmd.Connection.Close()
        End Try

    End Function
#End Region

End Class
