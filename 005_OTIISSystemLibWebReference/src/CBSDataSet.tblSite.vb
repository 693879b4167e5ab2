' The rest of this web reference's copy of CBSDataSet: the DataSet with its table tblSite, in the generated
' style, with the columns, types and sizes of tblSite in OTIISDBLib's CBSDataSet (the class it copies).
Partial Public Class CBSDataSet

    ''' <summary>
    ''' Holds the typed table that InitClass creates and that the tblSite property returns. Clone
    ''' repoints it on the copy, so it always names the table in this DataSet's own Tables
    ''' collection and never one belonging to another DataSet.
    ''' </summary>
    Private tabletblSite As tblSiteDataTable

    ''' <summary>
    ''' Builds the full schema as soon as the DataSet is created, so tblSite and all its columns and
    ''' constraints exist before any caller can reach them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the DataSet treats the schema building as
        ' initialization. EndInit closes that phase, so the object is fully set up when the
        ' constructor returns.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the table InitClass made, so callers get tblSiteDataTable members without casting
    ''' Tables("tblSite"). On a DataSet from Clone it returns whatever Clone found under that name,
    ''' which is Nothing if no such table exists.
    ''' </summary>
    Public ReadOnly Property tblSite() As tblSiteDataTable
        Get
            Return Me.tabletblSite
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure only: tables, columns and constraints, with no rows. The
    ''' override then rebinds the typed references that the base copy cannot know about.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base clone makes an instance of the runtime type, here
        ' CBSDataSet.
        Dim cln As CBSDataSet = CType(MyBase.Clone,CBSDataSet)
        ' The copied field would not point at the clone's table, so it is looked up again by the
        ' name "tblSite". That lookup only works because the table constructor sets TableName to
        ' exactly that string. If a table of that name is a plain DataTable, CType throws
        ' InvalidCastException. If there is none, the field becomes Nothing.
        cln.tabletblSite = CType(cln.Tables("tblSite"),tblSiteDataTable)
        ' InitVars refreshes the table's column fields from its own Columns collection. Without
        ' it, the column properties on the cloned table could return columns of the original
        ' table. The Nothing check skips this when the clone has no tblSite table.
        If (Not (cln.tabletblSite) Is Nothing) Then cln.tabletblSite.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Sets the DataSet's identity and adds its only table. This is called once, from the
    ''' constructor, between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "CBSDataSet"
        Me.Prefix = ""
        ' DataSetName and Namespace name the root element and its XML namespace in WriteXml,
        ' ReadXml and the schema written for this DataSet. Changing either changes the XML this
        ' class reads and writes.
        Me.Namespace = "http://tempuri.org/CBSDataSet.xsd"
        ' With EnforceConstraints on, the SiteID key and uniqueness and the AllowDBNull rules set
        ' in the table's InitClass are checked as rows change. Breaking one throws instead of
        ' being deferred.
        Me.EnforceConstraints = true
        ' Creating the table runs its own constructor, which names it "tblSite" and builds all its
        ' columns before it joins the DataSet.
        Me.tabletblSite = New tblSiteDataTable()
        ' Adding through MyBase.Tables makes the DataSet own the table. From then on, the
        ' DataSet's constraint checking and XML output cover it.
        MyBase.Tables.Add(Me.tabletblSite)
    End Sub

    Partial Public Class tblSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' One cached reference per column, 47 in all, in the same order InitClass adds the
        ''' columns. Each is filled once by InitClass when the table is built and again by InitVars
        ''' on a clone.
        ''' </summary>
        Private columnSiteID As Global.System.Data.DataColumn
        Private columnSiteName As Global.System.Data.DataColumn
        Private columnAltSiteName As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnAltDescription As Global.System.Data.DataColumn
        Private columnPhone As Global.System.Data.DataColumn
        Private columnFax As Global.System.Data.DataColumn
        Private columnWebPage As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnLocationCode As Global.System.Data.DataColumn
        Private columnSiteType As Global.System.Data.DataColumn
        Private columnAddressLine1 As Global.System.Data.DataColumn
        Private columnAddressLine2 As Global.System.Data.DataColumn
        Private columnAddressLine3 As Global.System.Data.DataColumn
        Private columnAltAddressLine1 As Global.System.Data.DataColumn
        Private columnAltAddressLine2 As Global.System.Data.DataColumn
        Private columnAltAddressLine3 As Global.System.Data.DataColumn
        Private columnPostCode As Global.System.Data.DataColumn
        Private columnCompanyID As Global.System.Data.DataColumn
        Private columnHottdeskCode As Global.System.Data.DataColumn
        Private columnTaxOnTotal As Global.System.Data.DataColumn
        Private columnTaxRate As Global.System.Data.DataColumn
        Private columnAccountName As Global.System.Data.DataColumn
        Private columnAltAccountName As Global.System.Data.DataColumn
        Private columnBranchName As Global.System.Data.DataColumn
        Private columnAltBranchName As Global.System.Data.DataColumn
        Private columnBranchNumber As Global.System.Data.DataColumn
        Private columnAccountType As Global.System.Data.DataColumn
        Private columnAltAccountType As Global.System.Data.DataColumn
        Private columnBSBNumber As Global.System.Data.DataColumn
        Private columnAccountNo As Global.System.Data.DataColumn
        Private columnSwiftCode As Global.System.Data.DataColumn
        Private columnObretroSpace As Global.System.Data.DataColumn
        Private columnCommonSpace As Global.System.Data.DataColumn
        Private columnBankName As Global.System.Data.DataColumn
        Private columnAltBankName As Global.System.Data.DataColumn
        Private columnCallBilling As Global.System.Data.DataColumn
        Private columnInternetBilling As Global.System.Data.DataColumn
        Private columnAccountSummary As Global.System.Data.DataColumn
        Private columnCallBillingLimit As Global.System.Data.DataColumn
        Private columnInternetBillingLimit As Global.System.Data.DataColumn
        Private columnHottdeskVersion As Global.System.Data.DataColumn
        Private columnMerchantID As Global.System.Data.DataColumn
        Private columnTerminalID As Global.System.Data.DataColumn
        Private columnInvoiceNote As Global.System.Data.DataColumn
        Private columnAltInvoiceNote As Global.System.Data.DataColumn
        Private columnReportType As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds a standalone tblSite table with all 47 columns. CreateInstance also uses this
        ''' constructor to make the empty instance that clones start from.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name must be set before the table joins a DataSet. CBSDataSet.Clone finds the
            ' copied table by this exact string, and the XML element for each row uses it.
            Me.TableName = "tblSite"
            ' Same init bracket as the DataSet constructor, so the column and constraint setup in
            ' InitClass counts as initialization of this table.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Each of these properties returns one cached column field, so the column objects can be
        ''' used directly, for example in Select expressions or DataView sorts, with no lookup by
        ''' name. They are only as current as the fields, which InitClass and InitVars keep in step
        ''' with the columns.
        ''' </summary>
        Public ReadOnly Property AltSiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltSiteName
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property AltDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltDescription
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property WebPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebPage
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property CompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        Public ReadOnly Property HottdeskCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHottdeskCode
            End Get
        End Property
        Public ReadOnly Property TaxOnTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxOnTotal
            End Get
        End Property
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property AltAccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAccountName
            End Get
        End Property
        Public ReadOnly Property BranchNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchName
            End Get
        End Property
        Public ReadOnly Property AltBranchNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBranchName
            End Get
        End Property
        Public ReadOnly Property BranchNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchNumber
            End Get
        End Property
        Public ReadOnly Property AccountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountType
            End Get
        End Property
        Public ReadOnly Property AltAccountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltAccountType
            End Get
        End Property
        Public ReadOnly Property BSBNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSBNumber
            End Get
        End Property
        Public ReadOnly Property AccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNo
            End Get
        End Property
        Public ReadOnly Property SwiftCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwiftCode
            End Get
        End Property
        Public ReadOnly Property ObretroSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObretroSpace
            End Get
        End Property
        Public ReadOnly Property CommonSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommonSpace
            End Get
        End Property
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        Public ReadOnly Property AltBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBankName
            End Get
        End Property
        Public ReadOnly Property CallBillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallBilling
            End Get
        End Property
        Public ReadOnly Property InternetBillingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternetBilling
            End Get
        End Property
        Public ReadOnly Property AccountSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountSummary
            End Get
        End Property
        Public ReadOnly Property CallBillingLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallBillingLimit
            End Get
        End Property
        Public ReadOnly Property InternetBillingLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternetBillingLimit
            End Get
        End Property
        Public ReadOnly Property HottdeskVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHottdeskVersion
            End Get
        End Property
        Public ReadOnly Property MerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerchantID
            End Get
        End Property
        Public ReadOnly Property TerminalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalID
            End Get
        End Property
        Public ReadOnly Property InvoiceNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNote
            End Get
        End Property
        Public ReadOnly Property AltInvoiceNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltInvoiceNote
            End Get
        End Property
        Public ReadOnly Property ReportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportType
            End Get
        End Property
        ''' <summary>
        ''' Enumerates the Rows collection. Each item is a tblSiteRow, because NewRowFromBuilder
        ''' creates every row of this table. An empty table yields nothing.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable.Clone copies columns and constraints without rows, starting from the instance
        ''' CreateInstance returns. This override only repoints the column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast succeeds because CreateInstance returns a tblSiteDataTable, so the base
            ' copy has that runtime type.
            Dim cln As tblSiteDataTable = CType(MyBase.Clone,tblSiteDataTable)
            ' Without this call, the clone's column properties could keep returning the columns of
            ' the table it was cloned from.
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The framework calls this when it needs a fresh table of this type, as in Clone.
        ''' Returning the typed class keeps copies typed and makes both Clone casts succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteDataTable()
        End Function
        ''' <summary>
        ''' Rebinds every column field by name from the table's current Columns collection. A name
        ''' not found leaves that field Nothing, so the strings here must match those in InitClass
        ''' exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnAltSiteName = MyBase.Columns("AltSiteName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAltDescription = MyBase.Columns("AltDescription")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnWebPage = MyBase.Columns("WebPage")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnSiteType = MyBase.Columns("SiteType")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnAddressLine3 = MyBase.Columns("AddressLine3")
            Me.columnAltAddressLine1 = MyBase.Columns("AltAddressLine1")
            Me.columnAltAddressLine2 = MyBase.Columns("AltAddressLine2")
            Me.columnAltAddressLine3 = MyBase.Columns("AltAddressLine3")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnHottdeskCode = MyBase.Columns("HottdeskCode")
            Me.columnTaxOnTotal = MyBase.Columns("TaxOnTotal")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnAltAccountName = MyBase.Columns("AltAccountName")
            Me.columnBranchName = MyBase.Columns("BranchName")
            Me.columnAltBranchName = MyBase.Columns("AltBranchName")
            Me.columnBranchNumber = MyBase.Columns("BranchNumber")
            Me.columnAccountType = MyBase.Columns("AccountType")
            Me.columnAltAccountType = MyBase.Columns("AltAccountType")
            Me.columnBSBNumber = MyBase.Columns("BSBNumber")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnSwiftCode = MyBase.Columns("SwiftCode")
            Me.columnObretroSpace = MyBase.Columns("ObretroSpace")
            Me.columnCommonSpace = MyBase.Columns("CommonSpace")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnAltBankName = MyBase.Columns("AltBankName")
            Me.columnCallBilling = MyBase.Columns("CallBilling")
            Me.columnInternetBilling = MyBase.Columns("InternetBilling")
            Me.columnAccountSummary = MyBase.Columns("AccountSummary")
            Me.columnCallBillingLimit = MyBase.Columns("CallBillingLimit")
            Me.columnInternetBillingLimit = MyBase.Columns("InternetBillingLimit")
            Me.columnHottdeskVersion = MyBase.Columns("HottdeskVersion")
            Me.columnMerchantID = MyBase.Columns("MerchantID")
            Me.columnTerminalID = MyBase.Columns("TerminalID")
            Me.columnInvoiceNote = MyBase.Columns("InvoiceNote")
            Me.columnAltInvoiceNote = MyBase.Columns("AltInvoiceNote")
            Me.columnReportType = MyBase.Columns("ReportType")
        End Sub
        ''' <summary>
        ''' Defines all 47 columns in order, then the key and the per-column rules. Order matters:
        ''' the order of Columns.Add sets each column's ordinal, which fixes the order of ItemArray
        ''' values and of elements in each row's XML. Every column is MappingType.Element with no
        ''' expression, so each is written as a child element of the row.
        ''' </summary>
        Private Sub InitClass()
            ' Most columns are String. The exceptions are: SiteType and ReportType, which are
            ' Integer; TaxOnTotal, CallBilling, InternetBilling and AccountSummary, which are
            ' Boolean; and TaxRate, CallBillingLimit, InternetBillingLimit and HottdeskVersion,
            ' which are Decimal. A value of another type is converted to the column type when
            ' stored, and a value that cannot be converted throws.
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnAltSiteName = New Global.System.Data.DataColumn("AltSiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltSiteName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAltDescription = New Global.System.Data.DataColumn("AltDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltDescription)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnWebPage = New Global.System.Data.DataColumn("WebPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebPage)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnSiteType = New Global.System.Data.DataColumn("SiteType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteType)
            Me.columnAddressLine1 = New Global.System.Data.DataColumn("AddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine1)
            Me.columnAddressLine2 = New Global.System.Data.DataColumn("AddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine2)
            Me.columnAddressLine3 = New Global.System.Data.DataColumn("AddressLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine3)
            Me.columnAltAddressLine1 = New Global.System.Data.DataColumn("AltAddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltAddressLine1)
            Me.columnAltAddressLine2 = New Global.System.Data.DataColumn("AltAddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltAddressLine2)
            Me.columnAltAddressLine3 = New Global.System.Data.DataColumn("AltAddressLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltAddressLine3)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCompanyID = New Global.System.Data.DataColumn("CompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyID)
            Me.columnHottdeskCode = New Global.System.Data.DataColumn("HottdeskCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHottdeskCode)
            Me.columnTaxOnTotal = New Global.System.Data.DataColumn("TaxOnTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxOnTotal)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnAltAccountName = New Global.System.Data.DataColumn("AltAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltAccountName)
            Me.columnBranchName = New Global.System.Data.DataColumn("BranchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchName)
            Me.columnAltBranchName = New Global.System.Data.DataColumn("AltBranchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBranchName)
            Me.columnBranchNumber = New Global.System.Data.DataColumn("BranchNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchNumber)
            Me.columnAccountType = New Global.System.Data.DataColumn("AccountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountType)
            Me.columnAltAccountType = New Global.System.Data.DataColumn("AltAccountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltAccountType)
            Me.columnBSBNumber = New Global.System.Data.DataColumn("BSBNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSBNumber)
            Me.columnAccountNo = New Global.System.Data.DataColumn("AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNo)
            Me.columnSwiftCode = New Global.System.Data.DataColumn("SwiftCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwiftCode)
            Me.columnObretroSpace = New Global.System.Data.DataColumn("ObretroSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObretroSpace)
            Me.columnCommonSpace = New Global.System.Data.DataColumn("CommonSpace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommonSpace)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnAltBankName = New Global.System.Data.DataColumn("AltBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltBankName)
            Me.columnCallBilling = New Global.System.Data.DataColumn("CallBilling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallBilling)
            Me.columnInternetBilling = New Global.System.Data.DataColumn("InternetBilling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternetBilling)
            Me.columnAccountSummary = New Global.System.Data.DataColumn("AccountSummary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountSummary)
            Me.columnCallBillingLimit = New Global.System.Data.DataColumn("CallBillingLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallBillingLimit)
            Me.columnInternetBillingLimit = New Global.System.Data.DataColumn("InternetBillingLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternetBillingLimit)
            Me.columnHottdeskVersion = New Global.System.Data.DataColumn("HottdeskVersion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHottdeskVersion)
            Me.columnMerchantID = New Global.System.Data.DataColumn("MerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerchantID)
            Me.columnTerminalID = New Global.System.Data.DataColumn("TerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalID)
            Me.columnInvoiceNote = New Global.System.Data.DataColumn("InvoiceNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNote)
            Me.columnAltInvoiceNote = New Global.System.Data.DataColumn("AltInvoiceNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltInvoiceNote)
            Me.columnReportType = New Global.System.Data.DataColumn("ReportType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportType)
            ' The last argument, True, makes this unique constraint the table's primary key.
            ' SiteID then identifies a row, Rows.Find takes one SiteID value, and a second row
            ' with an existing SiteID, such as two rows both with "S0001", throws
            ' ConstraintException when added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteID}, true))
            ' This and the next line match what the primary-key constraint already implies. They
            ' leave SiteID non-null and unique, so every row needs its own SiteID.
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.Unique = true
            ' MaxLength applies only to String columns and rejects longer values when they are
            ' set. With 5 here, "S0001" fits, while a six-character ID such as "S00001" throws
            ' ArgumentException. Every limit below works the same way.
            Me.columnSiteID.MaxLength = 5
            ' Columns marked AllowDBNull = false are: SiteID, SiteName, LocationCode, SiteType,
            ' AddressLine1, CompanyID, HottdeskCode, TaxOnTotal, CallBilling, InternetBilling,
            ' AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion and
            ' ReportType. No column sets a DefaultValue, so NewRow leaves all of these DBNull.
            ' Each must be given a value before Rows.Add, or NoNullAllowedException is thrown.
            Me.columnSiteName.AllowDBNull = false
            Me.columnSiteName.MaxLength = 50
            Me.columnAltSiteName.MaxLength = 50
            Me.columnDescription.MaxLength = 200
            Me.columnAltDescription.MaxLength = 200
            Me.columnPhone.MaxLength = 20
            Me.columnFax.MaxLength = 20
            Me.columnWebPage.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            ' LocationCode and HottdeskCode are both required and at most 3 characters long.
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnSiteType.AllowDBNull = false
            Me.columnAddressLine1.AllowDBNull = false
            Me.columnAddressLine1.MaxLength = 200
            Me.columnAddressLine2.MaxLength = 200
            Me.columnAddressLine3.MaxLength = 200
            Me.columnAltAddressLine1.MaxLength = 200
            Me.columnAltAddressLine2.MaxLength = 200
            Me.columnAltAddressLine3.MaxLength = 200
            Me.columnPostCode.MaxLength = 20
            Me.columnCompanyID.AllowDBNull = false
            Me.columnCompanyID.MaxLength = 50
            Me.columnHottdeskCode.AllowDBNull = false
            Me.columnHottdeskCode.MaxLength = 3
            ' This required Boolean has no default, so a new row must set it to True or False
            ' before it is added. The same holds for the three Boolean flags further down.
            Me.columnTaxOnTotal.AllowDBNull = false
            Me.columnAccountName.MaxLength = 100
            Me.columnAltAccountName.MaxLength = 100
            Me.columnBranchName.MaxLength = 100
            Me.columnAltBranchName.MaxLength = 100
            Me.columnBranchNumber.MaxLength = 20
            Me.columnAccountType.MaxLength = 50
            Me.columnAltAccountType.MaxLength = 50
            ' The limits follow the columns' defined sizes. Name-style and account fields mostly
            ' take 50 or 100 characters, addresses and descriptions 200, invoice notes 255, and
            ' this column 34.
            Me.columnBSBNumber.MaxLength = 34
            Me.columnAccountNo.MaxLength = 50
            Me.columnSwiftCode.MaxLength = 50
            Me.columnObretroSpace.MaxLength = 100
            Me.columnCommonSpace.MaxLength = 100
            Me.columnBankName.MaxLength = 100
            Me.columnAltBankName.MaxLength = 100
            ' The three Boolean flags, the two Decimal limits and HottdeskVersion must all hold
            ' values. TaxRate is Decimal too but may stay DBNull.
            Me.columnCallBilling.AllowDBNull = false
            Me.columnInternetBilling.AllowDBNull = false
            Me.columnAccountSummary.AllowDBNull = false
            Me.columnCallBillingLimit.AllowDBNull = false
            Me.columnInternetBillingLimit.AllowDBNull = false
            Me.columnHottdeskVersion.AllowDBNull = false
            Me.columnMerchantID.MaxLength = 50
            Me.columnTerminalID.MaxLength = 50
            Me.columnInvoiceNote.MaxLength = 255
            Me.columnAltInvoiceNote.MaxLength = 255
            Me.columnReportType.AllowDBNull = false
        End Sub
        ''' <summary>
        ''' The framework calls this for NewRow and for rows created while filling or loading. So
        ''' every row in this table is a tblSiteRow, which is what GetEnumerator and code casting
        ''' rows rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteRow(builder)
        End Function
        ''' <summary>
        ''' Reports the row class to the framework, so row arrays it builds for this table, such as
        ''' the result of Select, are typed as tblSiteRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteRow)
        End Function
    End Class

    Partial Public Class tblSiteRow
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly gets rows through the table's
        ''' NewRow, never by constructing them directly. The builder ties the row to the table that
        ''' called NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, so Me.Table is
            ' available here. Caching it as the typed table avoids a cast every time the row needs
            ' its table or columns.
            Me.tabletblSite = CType(Me.Table,tblSiteDataTable)
        End Sub
    End Class

End Class
