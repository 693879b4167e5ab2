' Computes and records internet-usage charges for sites with internet billing, and loads the
' reference tables that billing works with. GetInternetUsageSummary returns per-client usage rows
' from a stored procedure. GetClientCharge turns one such row into an amount, and
' AddExternalTransaction queues that amount as a new external-transaction row in a caller's typed
' dataset. RemoveExternalTransaction and DeleteExternalTransaction clear earlier rows for an item
' across a location's sites. The methods share sqlConnection1 and the class's preconfigured data
' adapters, changing an adapter's command for one call and restoring it afterwards.
Option Strict Off
Option Explicit On 

Imports System.data.SqlClient
Imports ElmeZo.OTIISException
Imports System.text

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " NET BILLING "
    ''' <summary>
    ''' Finds the sites in the location that have InternetBilling set, then deletes the external
    ''' transactions recorded for ItemID one site at a time. It does this through the shared sdaSite
    ''' adapter with a temporary WHERE clause and parameter.
    ''' </summary>
    Private Function RemoveExternalTransaction(ByVal LocationCode As String, ByVal ItemID As String) As Integer
        'Remove split External Transaction for VPN site
        Dim ds As New OTIISDataSet()
        ' Saved so the Finally block can put the original query back. Without it, later fills
        ' through sdaSite would keep this location filter, and a second call would append a second
        ' WHERE.
        Dim cmdText As String = sdaSite.SelectCommand.CommandText
        sdaSite.SelectCommand.CommandText += " WHERE LocationCode=@LocationCode AND InternetBilling=1"
        ' A Nothing location code is sent as an empty string, so it matches only sites whose code
        ' is empty.
        sdaSite.SelectCommand.Parameters.Add(New SqlParameter("@LocationCode", If(LocationCode, String.Empty)))
        Try
            sdaSite.Fill(ds, tblSite)
        Finally
            sdaSite.SelectCommand.Parameters.RemoveAt("@LocationCode")
            sdaSite.SelectCommand.CommandText = cmdText
        End Try

        ' The in-memory filter repeats the location match on the rows just loaded. Each matching
        ' site runs its own DELETE, so a location with three billed sites issues three statements.
        For Each siteRow As OTIISDataSet.tblSiteRow In ds.tblSite.Select("LocationCode='" & LocationCode & "'")
            Call DeleteExternalTransaction(siteRow.SiteID, ItemID)
        Next
    End Function

    ''' <summary>
    ''' Deletes every external transaction for one site and item and returns how many rows were
    ''' removed. It opens the shared connection itself, so that connection must be closed on entry;
    ''' opening an already open SqlConnection throws InvalidOperationException.
    ''' </summary>
    Private Function DeleteExternalTransaction(ByVal SiteID As String, ByVal ItemID As String) As Integer
        Dim ds As New DataSet

        Dim cmdDelete As SqlCommand = New SqlCommand("DELETE FROM tblExternalTransaction Where SiteID=@SiteID AND ItemID= @ItemID", sqlConnection1)
        Dim rowsAffected As Integer

        Try
            cmdDelete.Parameters.Add(New SqlParameter("@SiteID", SiteID))
            cmdDelete.Parameters.Add(New SqlParameter("@ItemID", ItemID))

            'Open the Connection
            cmdDelete.Connection.Open()

            'Execute the command
            rowsAffected = cmdDelete.ExecuteNonQuery()
        Catch ex As Exception
            Throw (ex)
        Finally
            'Close Connection
            If cmdDelete.Connection.State <> Connectionstate.Closed Then
                ' Closing in Finally means a failed delete does not leave sqlConnection1 open for
                ' the next caller.
                cmdDelete.Connection.Close()
            End If
        End Try

        Return rowsAffected
    End Function

    ''' <summary>
    ''' Builds one external-transaction row in the caller's dataset only; saving it to the database
    ''' is left to the caller.
    ''' </summary>
    Private Sub AddExternalTransaction(ByVal ds As OTIISDataSet, _
                ByVal ItemID As String, ByVal ItemCode As String, ByVal Username As String, _
                ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String, _
                ByVal ChargeAmt As Decimal, ByVal desc As String)
        ' A zero charge still produces a row; only negative amounts are skipped.
        If ChargeAmt >= 0 Then 'only charge if usage >= 0
            Dim drExternalTransaction As OTIISDataSet.tblExternalTransactionRow = ds.tblExternalTransaction.NewtblExternalTransactionRow()
            Try
                drExternalTransaction.ItemID = ItemID
                drExternalTransaction.ItemCode = ItemCode
                ' Decimal.Round uses banker's rounding, so 12.345 is stored as 12.34.
                drExternalTransaction.ChargeAmount = Decimal.Round(ChargeAmt, 2)
                drExternalTransaction.Tax = 0
                ' TransDate keeps only the date part, while DateEntered and LastUpdated keep the
                ' full current time.
                drExternalTransaction.TransDate = Now.Date
                drExternalTransaction.Description = desc
                drExternalTransaction.Createdby = Username
                drExternalTransaction.DateEntered = Now()
                drExternalTransaction.Updatedby = Username
                drExternalTransaction.LastUpdated = Now()
                drExternalTransaction.SiteID = SiteID
                drExternalTransaction.ClientID = ClientID
                drExternalTransaction.ClientCode = ClientCode

                'Add external transaction
                ds.tblExternalTransaction.Rows.Add(drExternalTransaction)
            Catch ex As Data.NoNullAllowedException
                ' Rows.Add raises NoNullAllowedException when a column that disallows nulls is
                ' still empty. That case is reported as an unknown client, with the original
                ' exception kept as InnerException.
                Throw New Exception("Client : " & ClientID & " was not found in the O.T.I.I.S system", ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs the stored procedure named by sp_UsageSummary for one location and period and returns
    ''' its result sets as they come. The adapter opens and closes a closed connection itself, and
    ''' the tables get default names such as "Table".
    ''' </summary>
    Public Function GetInternetUsageSummary(ByVal LocationCode As String, ByVal PeriodCode As String) As DataSet
        ' Create a new DataSet and fill it with the usage summary
        Dim tmpds As New DataSet()
        Try
            ' Create the command to select the data
            Dim selectCMD As SqlCommand = New SqlCommand(sp_UsageSummary, SqlConnection1)

            ' Set the command type to stored procedure
            selectCMD.CommandType = CommandType.StoredProcedure
            selectCMD.Parameters.Add(New SqlParameter("@locationCode", LocationCode))
            selectCMD.Parameters.Add(New SqlParameter("@periodCode", PeriodCode))

            ' Create the data adapter with the select command
            Dim da As SqlDataAdapter = New SqlDataAdapter(selectCMD)
            ' Fill the DataSet using default values for DataTable names, etc.
            da.Fill(tmpds)
            ' Return the dataset
            Return tmpds

        Catch ex As Exception
            Throw (ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns the first matching client row, or Nothing when the ID matches no row. The row
    ''' belongs to a throwaway dataset, so edits to it are not saved by this method.
    ''' </summary>
    Public Function GetClientForNetBilling(ByVal ClientID As String) As OTIISDataSet.tblClientRow
        Dim tmpds As New OTIISDataSet()
        Dim clientCMD As SqlCommand = New SqlCommand()
        Try
            clientCMD.CommandText = "SELECT * FROM tblClient WHERE ClientID = @ClientID"

            clientCMD.Connection = sqlConnection1
            clientCMD.Parameters.Add(New SqlParameter("@ClientID", ClientID))
            Dim clientDA As New SqlDataAdapter(clientCMD)
            clientDA.Fill(tmpds, tblClient)
            If tmpds.tblClient.Rows.Count > 0 Then
                Return CType(tmpds.tblClient.Rows(0), OTIISDataSet.tblClientRow)
            Else
                Return Nothing
            End If


        Catch ex As Exception
            Throw (ex)
        End Try

    End Function

    ''' <summary>
    ''' Turns one usage-summary row into a charge. A row with no charge type, or with a type other
    ''' than Call or Kb, costs zero. A positive cap limits the result.
    ''' </summary>
    Private Function GetClientCharge(ByVal UsageSummaryRow As DataRow) As Decimal
        'CALCULATION    ******************************************************************************
        If UsageSummaryRow(colChargeType) Is DBNull.Value Then
            Return Decimal.Zero
        End If

        Dim ClientCharge As Decimal
        ClientCharge = 0
        Dim totalUsageInMb As Integer
        totalUsageInMb = 0


        If CInt(UsageSummaryRow(colChargeType)) = OTIISEnumerations.ChargeType.Call Then
            ' TIME BASED
            If Not UsageSummaryRow(colTimeUnit) Is DBNull.Value And Not UsageSummaryRow(colChargePerMin) Is DBNull.Value Then
                ' Time units are scaled by ten and rounded to a whole number before pricing. For
                ' example, 1.25 units gives 12.5, which CInt rounds to even as 12; at 0.50 per
                ' unit the charge is 6.00.
                ClientCharge = CInt(Val(UsageSummaryRow(colTimeUnit)) * 10) * CDec(UsageSummaryRow(colChargePerMin))
            End If
        ElseIf CInt(UsageSummaryRow(colChargeType)) = OTIISEnumerations.ChargeType.Kb Then
            'MB BASED
            If Not UsageSummaryRow(colUpload) Is DBNull.Value And Not UsageSummaryRow(colChargePerMB) Is DBNull.Value Then
                ' Billable megabytes are upload plus download, minus a complimentary allowance for
                ' each normal and VPN connection. For example, 300 + 200 − 100 × (2 + 1) = 200; at
                ' 0.05 per MB that costs 10.00. If the allowance covers all usage, the charge
                ' stays 0.
                totalUsageInMb = CInt(UsageSummaryRow(colUpload)) + CInt(UsageSummaryRow(colDownload)) - (CInt(UsageSummaryRow(colComplementary)) * (CInt(UsageSummaryRow(colNoofConnection)) + CInt(UsageSummaryRow(colVPNConnection))))
                If totalUsageInMb > 0 Then
                    ClientCharge = totalUsageInMb * CDec(UsageSummaryRow(colChargePerMB))
                End If
            End If
        End If

        ' A cap of zero or less means no cap. With a cap of 8.00, the 10.00 above becomes 8.00;
        ' the cap is returned as stored, without the two-decimal rounding below.
        If ClientCharge > 0 AndAlso (ClientCharge > CDec(UsageSummaryRow(colMaxChargeCap)) And CDec(UsageSummaryRow(colMaxChargeCap)) > 0) Then
            Return CDec(UsageSummaryRow(colMaxChargeCap))
        End If
        Return Decimal.Round(ClientCharge, 2)
    End Function

    ''' <summary>
    ''' Fills a fresh dataset with the billing lookup tables, one class-level adapter per table.
    ''' Each Fill opens and closes the connection if it finds it closed.
    ''' </summary>
    Public Function GetNetBillingDataSet() As DataSet
        Dim ds As New DataSet()
        sdaAccountPeriod.Fill(ds, tblAccountPeriod)
        sdaLocation.Fill(ds, tblLocation)
        sdaCompany.Fill(ds, tblCompany)
        sdaSite.Fill(ds, tblSite)
        sdaActiveVLAN.Fill(ds, tblActiveVLAN)
        sdaVLAN.Fill(ds, tblVLAN)
        sdaItemType.Fill(ds, tblItemType)
        sdaInvoiceGroup.Fill(ds, tblInvoiceGroup)
        sdaActivityGroup.Fill(ds, tblActivityGroup)
        sdaCurrency.Fill(ds, tblCurrency)
        sdaCountry.Fill(ds, tblCountry)
        sdaCity.Fill(ds, tblCity)
        sdaTax.Fill(ds, tblTax)
        sdaTaxRate.Fill(ds, tblTaxRate)
        sdaItemMaster.Fill(ds, tblItemMaster)
        sdaClient.Fill(ds, tblClient)
        sdaVLANAllocation.Fill(ds, tblVLANAllocation)

        ' dont need to load history table + it will get timeout error

        sdaExternalTransaction.Fill(ds, tblExternalTransaction)
        BuildRelationShipForNetBilling()
        Return ds
    End Function

    ''' <summary>
    ''' Relates the billing tables held in the class's ds field by their key columns. Every table
    ''' and column named must already be there, or a NullReferenceException follows, and a second
    ''' run fails because relation names must be unique. Relations created with constraints add a
    ''' unique constraint on the parent column and a foreign key on the child, so existing rows that
    ''' break either rule make Add throw.
    ''' </summary>
    Private Sub BuildRelationShipForNetBilling()
        Dim rel As DataRelation = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblSite).Columns(colLocationCode))
        ds.Relations.Add(rel)

        'tblVLAN_tblVLANAllocation
        Dim parentColumns(1) As DataColumn
        Dim childColumns(1) As DataColumn
        parentColumns(0) = ds.Tables(tblVLAN).Columns(colLocationCode)
        parentColumns(1) = ds.Tables(tblVLAN).Columns(colVLAN)
        childColumns(0) = ds.Tables(tblVLANAllocation).Columns(colLocationCode)
        childColumns(1) = ds.Tables(tblVLANAllocation).Columns(colVLAN)
        ' False creates no constraints, so the LocationCode plus VLAN pair need not be unique in
        ' tblVLAN, and allocations without a matching VLAN are allowed.
        rel = New DataRelation(tblVLAN_tblVLANAllocation, parentColumns, childColumns, False)
        ds.Relations.Add(rel)

        rel = New DataRelation(tblSite_tblVLANAllocation, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblVLANAllocation).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblClient_tblVLANAllocation, ds.Tables(tblClient).Columns(colClientID), ds.Tables(tblVLANAllocation).Columns(colClientID))
        ds.Relations.Add(rel)

        'tblCompany_tblSite
        rel = New DataRelation(tblCompany_tblSite, ds.Tables(tblCompany).Columns(colCompanyID), ds.Tables(tblSite).Columns(colCompanyID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblLocation_tblVLAN, ds.Tables(tblLocation).Columns(colLocationCode), ds.Tables(tblVLAN).Columns(colLocationCode))
        ds.Relations.Add(rel)

        'create relationship between site & client
        rel = New DataRelation(tblSite_tblClient, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblClient).Columns(colDefaultSite))
        ds.Relations.Add(rel)

        'create relationship between site & external transaction
        rel = New DataRelation(tblSite_tblExternalTransaction, ds.Tables(tblSite).Columns(colSiteID), ds.Tables(tblExternalTransaction).Columns(colSiteID))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblInvoiceGroup_tblActivityGroup, ds.Tables(tblInvoiceGroup).Columns(colInvoiceID), ds.Tables(tblActivityGroup).Columns(colInvoiceID))
        ds.Relations.Add(rel)

        'create relationship between activity group and item master
        rel = New DataRelation(tblActivityGroup_tblItemMaster, ds.Tables(tblActivityGroup).Columns(colActivityID), ds.Tables(tblItemMaster).Columns(colActivityID))
        ds.Relations.Add(rel)

        'create relationship between Country and City table
        rel = New DataRelation(tblCountry_tblCity, ds.Tables(tblCountry).Columns(colCountryCode), ds.Tables(tblCity).Columns(colCountryCode), True)
        ds.Relations.Add(rel)

        rel = New DataRelation(tblCurrency_tblCountry, ds.Tables(tblCurrency).Columns(colCurrencyCode), ds.Tables(tblCountry).Columns(colCurrencyCode))
        ds.Relations.Add(rel)

        rel = New DataRelation(tblCity_tblLocation, ds.Tables(tblCity).Columns(colCityCode), ds.Tables(tblLocation).Columns(colCityCode))
        ds.Relations.Add(rel)
    End Sub

    ''' <summary>
    ''' Passes a site's access settings to the procedure named by stp_UpsertSASPdata, with a
    ''' 60-second timeout. AppID and UseSecure get explicit types; the other parameters take their
    ''' type from the value.
    ''' </summary>
    Public Sub UpdateSASPData(ByVal SiteID As String, ByVal AppID As Integer, _
            ByVal User_Auth As String, ByVal Pass_Auth As String, ByVal dbName As String, _
            ByVal Server As String, ByVal LocationCode As String, ByVal UseSecure As Boolean)
        Dim ds As New DataSet()
        Dim cmd As SqlCommand = New SqlCommand(stp_UpsertSASPdata)
        Try
            Dim sda As New SqlDataAdapter
            sda.SelectCommand = cmd
            cmd.CommandTimeout = 60
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = sqlConnection1
            Dim param As SqlParameter
            param = New SqlParameter("@SiteID", SiteID)
            cmd.Parameters.Add(param)
            param = New SqlParameter("@AppID", AppID)
            param.DbType = DbType.Int32
            cmd.Parameters.Add(param)
            cmd.Parameters.Add(New SqlParameter("@User_Auth", User_Auth))
            cmd.Parameters.Add(New SqlParameter("@Pass_Auth", Pass_Auth))
            cmd.Parameters.Add(New SqlParameter("@DBName", dbName))
            cmd.Parameters.Add(New SqlParameter("@Server", Server))
            cmd.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))

            param = New SqlParameter("@UseSecure", UseSecure)
            param.DbType = DbType.Boolean
            cmd.Parameters.Add(param)

            param = New SqlParameter("@RC", SqlDbType.Int)
            param.Direction = ParameterDirection.ReturnValue

            'Opn the connection
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()

            cmd.Connection.Close()

        Catch ex As Exception
             ' Ignore USe secure column missing in DB
        End Try

    End Sub

#End Region

End Class
