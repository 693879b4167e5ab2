' Loads reference data from SQL Server into a DataSet the caller supplies, one table per reader
' method. Each reader runs a SELECT on MyConnection through a new SqlDataAdapter and fills the
' DataSet table named by the member of the same name. ReadOTIISBaseData runs a fixed list of these
' readers, plus two adapter fields, one after another into the same DataSet. Most readers log the
' exception text with LogErr and rethrow it, so the caller still sees every failure. The public
' ReadtblItemMaster overload loads only the requested item IDs through parameters and closes
' SqlConnection1 again only if it opened it.
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports ValbeRel


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Base Data "

    ''' <summary>
    ''' Loads all rows and columns of tblJournalType; the readers that follow in this region use the
    ''' same shape and differ only in the table queried and the DataSet table filled.
    ''' </summary>
    Private Sub ReadtblJournalType(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblJournalType ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            ' Fill opens MyConnection if it is closed and closes it again afterwards, so this
            ' works whether or not the caller opened it. If ds already has the table, rows are
            ' added to it. Matching rows are refreshed instead of duplicated only when that table
            ' has a primary key.
            MyAdapter.Fill(ds, tblJournalType)
        Catch ex As Exception
            ' Nothing is swallowed: the full exception text is logged and the same exception goes
            ' back to the caller.
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' The three menu list tables are read by separate methods into separate DataSet tables; this
    ''' code needs no fixed order between them.
    ''' </summary>
    Private Sub ReadtblMenuList1(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblMenuList1 ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblMenuList1)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as ReadtblMenuList1, for the second menu list table.
    ''' </summary>
    Private Sub ReadtblMenuList2(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblMenuList2 ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblMenuList2)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as ReadtblMenuList1, for the third menu list table.
    ''' </summary>
    Private Sub ReadtblMenuList3(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblMenuList3 ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblMenuList3)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblNonPCICountry table, with no filter.
    ''' </summary>
    Private Sub ReadtblNonPCICountry(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblNonPCICountry ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblNonPCICountry)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' tblPaymentMethod and tblPaymentType are filled by separate calls; neither depends on rows
    ''' from the other here.
    ''' </summary>
    Private Sub ReadtblPaymentMethod(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblPaymentMethod ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblPaymentMethod)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblPaymentType(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblPaymentType ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblPaymentType)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every proposal item type row; the trailing space in the query text has no effect.
    ''' </summary>
    Private Sub ReadtblProposalItemType(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblProposalItemType ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblProposalItemType)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The source table and its detail table are read by two independent methods, so a caller that
    ''' needs both must call both.
    ''' </summary>
    Private Sub ReadtblProspectEnquirySource(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblProspectEnquirySource ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblProspectEnquirySource)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblProspectEnquirySourceDetail(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblProspectEnquirySourceDetail ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblProspectEnquirySourceDetail)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblLanguage table into ds.
    ''' </summary>
    Private Sub ReadtblLanguage(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblLanguage ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblLanguage)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads every period status row with no filter, unlike ReadtblAccountPeriod, which filters
    ''' periods by PeriodStatus.
    ''' </summary>
    Private Sub ReadtblPeriodStatus(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblPeriodStatus ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblPeriodStatus)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblResourceType table.
    ''' </summary>
    Private Sub ReadtblResourceType(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblResourceType ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblResourceType)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblState table.
    ''' </summary>
    Private Sub ReadtblState(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblState ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblState)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblSiteType table; tblSite itself is read separately in ReadOTIISBaseData.
    ''' </summary>
    Private Sub ReadtblSiteType(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblSiteType ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblSiteType)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblTaskTimerGroup table; the offsets in tblTaskTimerOffSet are read by
    ''' another method.
    ''' </summary>
    Private Sub ReadtblTaskTimerGroup(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblTaskTimerGroup ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblTaskTimerGroup)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Loads the whole tblTypeOfBusiness table.
    ''' </summary>
    Private Sub ReadtblTypeOfBusiness(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblTypeOfBusiness ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblTypeOfBusiness)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Last reader in this region, with the same fill, log and rethrow behaviour as the others.
    ''' </summary>
    Private Sub ReadtblVirtualTerminationCode(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblVirtualTerminationCode ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblVirtualTerminationCode)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

#End Region

#Region " OTIIS Base Data "

    ''' <summary>
    ''' Has no Try block, so the first reader that throws ends the sequence. Tables filled before it
    ''' stay in ds, and the tables after it are never read. SiteID is passed to every reader whose
    ''' signature takes one.
    ''' </summary>
    Private Sub ReadOTIISBaseData(ByVal ds As DataSet, ByVal SiteID As String)
        ' Account periods are the only table in this list loaded with a row filter, and the only
        ' reader in this list that handles errors as SqlException.
        ReadtblAccountPeriod(ds)
        ReadtblItemMaster(ds)
        ' From this call on, readers that accept a site ID receive SiteID. Readers without that
        ' parameter are called with ds alone.
        ReadtblItemPrice(ds, SiteID)
        ReadtblCourier(ds, SiteID)
        ReadtblCourierZone(ds, SiteID)
        ReadtblCourierWeight(ds, SiteID)
        ReadtblCourierPrice(ds, SiteID)
        ReadtblLocationPhoneInfo(ds, SiteID)
        ReadtblActivityGroup(ds)
        ReadtblInvoiceGroup(ds)
        ReadtblBillingPeriod(ds, SiteID)
        ReadtblCBSTeamMaster(ds)
        '* Read for TBU 22/1/2009
        ReadtblCompany(ds)
        ReadtblCountry(ds)
        ReadtblLocation(ds)
        ReadtblSite(ds)
        ReadtblTaskTimerOffSet(ds, SiteID)
        ReadtblExchangeRate(ds)
        ReadtblHottdeskService(ds)
        ReadtblHottdeskPackage(ds)
        ReadtblGlobalClient(ds)
        ReadtblReportCollection(ds)
        '2011-02-23, tblCity
        ReadtblCity(ds)
        ReadtblCurrency(ds)
        '2011-03-08, tblDepartment
        ReadtblDepartment(ds)
        '2011-05-06, tblDictionary
        ReadtblDictionary(ds)
        ReadtblDictionary_Activity(ds)
        ReadtblDictionary_Invoice(ds)
        '2011-12-08, tblServiceItemSplitRate
        ReadtblServiceItemSplitRate(ds, SiteID)
        ' The tax tables follow from here: regional tax tables first, then tax and tax rate,
        ' withholding tax, and service tax.
        ReadtblStandardCode(ds)
        ReadtblTaxRegion(ds)
        ReadtblRegionalTax(ds)
        ReadtblRegionalTaxRate(ds)
        ReadtblRegionalItemTax(ds)
        ReadtblTax(ds, SiteID)
        ReadtblTaxRate(ds, SiteID)
        ' These two fills use adapter fields of the component rather than a reader method, so
        ' their query and connection come from those adapters and any error is not logged here
        ' before it propagates.
        sdaWithHoldingTax.Fill(ds, tblWithHoldingTax)
        sdaWithHoldingTaxRate.Fill(ds, tblWithHoldingTaxRate)
        ReadtblServiceTax(ds, SiteID)
        ReadtblServiceTaxRate(ds, SiteID)
    End Sub

    ''' <summary>
    ''' Keeps only account periods whose PeriodStatus is below 5. For example, a row with status 4
    ''' is loaded, while rows with 5 or more never reach ds.
    ''' </summary>
    Private Sub ReadtblAccountPeriod(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblAccountPeriod WHERE PeriodStatus < 5", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblAccountPeriod)
        Catch ex As SqlException
            ' Only SqlException is caught. It goes to Globals.LogSQLErr as the exception object,
            ' and the bare Throw rethrows it with its original stack trace. Other exception types
            ' leave this method without being logged here.
            Globals.LogSQLErr(ex)
            Throw
        End Try
    End Sub

    Private Sub ReadtblActivityGroup(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblActivityGroup ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblActivityGroup)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The query has no WHERE clause, so every billing period row is loaded.
    ''' </summary>
    Private Sub ReadtblBillingPeriod(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblBillingPeriod", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblBillingPeriod)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblCBSTeamMaster table.
    ''' </summary>
    Private Sub ReadtblCBSTeamMaster(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblCBSTeamMaster", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblCBSTeamMaster)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblCity table.
    ''' </summary>
    Private Sub ReadtblCity(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblCity", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblCity)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every company row; ReadOTIISBaseData reads it before countries, locations and sites.
    ''' </summary>
    Private Sub ReadtblCompany(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblCompany", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblCompany)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblCountry(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblCountry", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblCountry)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every currency row; exchange rates come from ReadtblExchangeRate as a separate table.
    ''' </summary>
    Private Sub ReadtblCurrency(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblCurrency", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblCurrency)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The general dictionary and its activity and invoice variants are three separate tables, each
    ''' filled by its own method.
    ''' </summary>
    Private Sub ReadtblDictionary(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblDictionary", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblDictionary)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblDictionary_Activity(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblDictionary_Activity", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblDictionary_Activity)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblDictionary_Invoice(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblDictionary_Invoice", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblDictionary_Invoice)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblExchangeRate table, with no date or currency filter.
    ''' </summary>
    Private Sub ReadtblExchangeRate(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblExchangeRate", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblExchangeRate)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblGlobalClient table.
    ''' </summary>
    Private Sub ReadtblGlobalClient(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblGlobalClient", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblGlobalClient)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads packages, while ReadtblHottdeskService loads services; ReadOTIISBaseData calls the
    ''' service reader first.
    ''' </summary>
    Private Sub ReadtblHottdeskPackage(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblHottdeskPackage ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblHottdeskPackage)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblHottdeskService(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblHottdeskService ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblHottdeskService)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblInvoiceGroup table.
    ''' </summary>
    Private Sub ReadtblInvoiceGroup(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblInvoiceGroup ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblInvoiceGroup)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblItemMaster(ByVal ds As DataSet)
        Try
            ' The im alias selects the same columns as a plain *, so this method and the filtered
            ' overload below fill tblItemMaster with the same column set.
            Dim SelectCmd As New SqlCommand("SELECT im.* FROM tblItemMaster im ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblItemMaster)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the private readers, this overload is public and fills tblItemMaster only with the
    ''' item IDs given. Calling it again adds rows to the same table, and rows are merged only if
    ''' the table has a primary key.
    ''' </summary>
    Public Sub ReadtblItemMaster(ByVal ds As DataSet, ByVal itemIds() As String)
        ' The state is read before the Try so that the Finally block knows whether this call
        ' opened SqlConnection1.
        Dim sqlState As ConnectionState = SqlConnection1.State
        Try
            If sqlState = ConnectionState.Closed Then
                SqlConnection1.Open()
            End If

            Dim SelectCmd As New SqlCommand()
            SelectCmd.Connection = MyConnection
            Dim paramNames As New List(Of String)
            ' Each ID gets its own numbered parameter. For example, {"A", "B"} yields @ItemID0 =
            ' "A" and @ItemID1 = "B", so no ID text is placed in the SQL itself.
            For i As Integer = 0 To itemIds.Length - 1
                Dim paramName As String = "@ItemID" & i.ToString()
                paramNames.Add(paramName)
                ' A Nothing entry is sent as an empty string rather than as a database null.
                ' AddWithValue infers the parameter type from the String value.
                SelectCmd.Parameters.AddWithValue(paramName, If(itemIds(i), String.Empty))
            Next
            ' An empty array would produce "IN ()", which SQL Server rejects. The quoted empty
            ' literal keeps the statement valid, so it returns only items whose ItemID is an empty
            ' string.
            If paramNames.Count = 0 Then
                paramNames.Add("''")
            End If
            ' With two IDs, the text becomes "SELECT im.* FROM tblItemMaster im WHERE im.ItemID in
            ' (@ItemID0,@ItemID1)". Every ID needs a parameter, so the count must stay under SQL
            ' Server's limit of 2100 parameters per command.
            SelectCmd.CommandText = "SELECT im.* FROM tblItemMaster im WHERE im.ItemID in (" & String.Join(",", paramNames) & ")"
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblItemMaster)
        Catch ex As Exception
            ' A Nothing itemIds array fails at itemIds.Length. That failure is logged and rethrown
            ' here, and the Finally block still runs.
            LogErr(ex.ToString)
            Throw ex
        Finally
            ' Closes the connection only when it was closed on entry. A connection the caller
            ' opened is left open for them.
            If sqlState = ConnectionState.Closed Then
                SqlConnection1.Close()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Every price row is loaded; the ib alias selects the same columns as a plain *.
    ''' </summary>
    Private Sub ReadtblItemPrice(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT ib.* FROM tblItemPrice ib ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblItemPrice)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every location row; ReadOTIISBaseData reads it after companies and countries and
    ''' before sites.
    ''' </summary>
    Private Sub ReadtblLocation(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblLocation ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblLocation)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The query has no WHERE clause, so phone information for every location is loaded.
    ''' </summary>
    Private Sub ReadtblLocationPhoneInfo(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblLocationPhoneInfo ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblLocationPhoneInfo)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The three regional tax readers use the alias t, which selects the same columns as a plain *.
    ''' </summary>
    Private Sub ReadtblRegionalTax(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT t.* FROM tblRegionalTax t ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblRegionalTax)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblRegionalTaxRate(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT t.* FROM tblRegionalTaxRate t ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblRegionalTaxRate)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    Private Sub ReadtblRegionalItemTax(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT t.* FROM tblRegionalItemTax t ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblRegionalItemTax)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblReportCollection table.
    ''' </summary>
    Private Sub ReadtblReportCollection(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblReportCollection ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblReportCollection)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The query has no WHERE clause, so split rates for all service items are loaded.
    ''' </summary>
    Private Sub ReadtblServiceItemSplitRate(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblServiceItemSplitRate ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblServiceItemSplitRate)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every service tax row; its rates come from ReadtblServiceTaxRate, which
    ''' ReadOTIISBaseData calls next.
    ''' </summary>
    Private Sub ReadtblServiceTax(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT st.* FROM tblServiceTax st ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblServiceTax)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Last call in ReadOTIISBaseData, so it only runs when every earlier read succeeded.
    ''' </summary>
    Private Sub ReadtblServiceTaxRate(ByVal ds As DataSet, ByVal SiteID As String)
        Try
            Dim SelectCmd As New SqlCommand("SELECT str.* FROM tblServiceTaxRate str ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblServiceTaxRate)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the whole tblSite table.
    ''' </summary>
    Private Sub ReadtblSite(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblSite ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblSite)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Loads the whole tblStandardCode table, with the same fill, log and rethrow behaviour as the
    ''' other readers.
    ''' </summary>
    Private Sub ReadtblStandardCode(ByVal ds As DataSet)
        Try
            Dim SelectCmd As New SqlCommand("SELECT * FROM tblStandardCode ", MyConnection)
            Dim MyAdapter As New SqlDataAdapter(SelectCmd)
            MyAdapter.Fill(ds, tblStandardCode)
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw ex
        End Try
    End Sub

#End Region

End Class
