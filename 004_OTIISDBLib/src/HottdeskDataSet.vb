' Holds site records in a typed table, with one typed column per field and typed events, lookup
' and schema support around a standard DataTable. InitClass builds the 41 site columns and their
' constraints, and that column order is what AddtblSiteRow relies on when it fills a row from its
' argument list. InitVars rebinds the cached column fields by name after Clone. The four row-event
' overrides pass the base DataTable notifications on as typed events. GetTypedTableSchema supplies
' the XML schema hook for serialization and adds the containing data set's schema to the caller's
' set at most once per match. A second typed table, tblTaskTimerGroup, is set up either from
' scratch or from the table-level settings of an existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Collections
Imports System.Xml
Imports System.Runtime.InteropServices

Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Imports ValbeRel
Imports ElmeZo

Partial Public Class HottdeskDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each of these fields caches one DataColumn so typed code can reach a column without a
        ''' lookup by name. InitClass fills them when it creates the columns, and InitVars fills
        ''' them again from the Columns collection after a clone.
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
        
        ''' <summary>
        ''' SiteType is the only Integer column in the table, and it may not hold DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' TaxOnTotal is a Boolean column that may not hold DBNull, while the Decimal TaxRate
        ''' beside it may be left as DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Both billing limits are Decimal columns that may not hold DBNull, so a new row needs a
        ''' value in each before it can be added.
        ''' </summary>
        Private columnCallBillingLimit As Global.System.Data.DataColumn
        
        Private columnInternetBillingLimit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts everything in Rows, so rows that are marked Deleted but not yet accepted
                ' are still included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer. The cast holds
                ' because NewRowFromBuilder makes every row in this table a tblSiteRow.
                Return CType(Me.Rows(index),tblSiteRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events carry the row already cast to tblSiteRow. They are raised from the
        ''' On... overrides below, after the base DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteRowChanging As tblSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteRowChanged As tblSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteRowDeleting As tblSiteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteRowDeleted As tblSiteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSiteRow(ByVal row As tblSiteRow)
            ' The row must be detached and created by this table. Adding it runs the unique and
            ' non-null checks and raises the changing and changed events.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSiteRow( _
                    ByVal SiteID As String,  _
                    ByVal SiteName As String,  _
                    ByVal AltSiteName As String,  _
                    ByVal Description As String,  _
                    ByVal AltDescription As String,  _
                    ByVal Phone As String,  _
                    ByVal Fax As String,  _
                    ByVal WebPage As String,  _
                    ByVal Email As String,  _
                    ByVal LocationCode As String,  _
                    ByVal SiteType As Integer,  _
                    ByVal AddressLine1 As String,  _
                    ByVal AddressLine2 As String,  _
                    ByVal AddressLine3 As String,  _
                    ByVal AltAddressLine1 As String,  _
                    ByVal AltAddressLine2 As String,  _
                    ByVal AltAddressLine3 As String,  _
                    ByVal PostCode As String,  _
                    ByVal CompanyID As String,  _
                    ByVal HottdeskCode As String,  _
                    ByVal TaxOnTotal As Boolean,  _
                    ByVal TaxRate As Decimal,  _
                    ByVal AccountName As String,  _
                    ByVal AltAccountName As String,  _
                    ByVal BranchName As String,  _
                    ByVal AltBranchName As String,  _
                    ByVal BranchNumber As String,  _
                    ByVal AccountType As String,  _
                    ByVal AltAccountType As String,  _
                    ByVal BSBNumber As String,  _
                    ByVal AccountNo As String,  _
                    ByVal SwiftCode As String,  _
                    ByVal ObretroSpace As String,  _
                    ByVal CommonSpace As String,  _
                    ByVal BankName As String,  _
                    ByVal AltBankName As String,  _
                    ByVal CallBilling As Boolean,  _
                    ByVal InternetBilling As Boolean,  _
                    ByVal AccountSummary As Boolean,  _
                    ByVal CallBillingLimit As Decimal,  _
                    ByVal InternetBillingLimit As Decimal) As tblSiteRow
            ' NewRow goes through NewRowFromBuilder, so the cast to tblSiteRow cannot fail.
            Dim rowtblSiteRow As tblSiteRow = CType(Me.NewRow,tblSiteRow)
            ' Values are matched to columns by position, so this order must match the order in
            ' which InitClass adds the columns. For example, the 11th value, SiteType, lands in
            ' the 11th column. Reordering either list without the other shifts every later value
            ' into the wrong column.
            Dim columnValuesArray() As Object = New Object() {SiteID, SiteName, AltSiteName, Description, AltDescription, Phone, Fax, WebPage, Email, LocationCode, SiteType, AddressLine1, AddressLine2, AddressLine3, AltAddressLine1, AltAddressLine2, AltAddressLine3, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, AccountName, AltAccountName, BranchName, AltBranchName, BranchNumber, AccountType, AltAccountType, BSBNumber, AccountNo, SwiftCode, ObretroSpace, CommonSpace, BankName, AltBankName, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit}
            ' Assigning ItemArray converts each value to its column's type. A Nothing entry takes
            ' the column default, which is DBNull here, so a Nothing SiteName or CompanyID is
            ' rejected when the row is added.
            rowtblSiteRow.ItemArray = columnValuesArray
            ' Only at this Add are the SiteID uniqueness and the non-null rules enforced. A
            ' failure throws, and the row is not added to the table.
            Me.Rows.Add(rowtblSiteRow)
            Return rowtblSiteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySiteID(ByVal SiteID As String) As tblSiteRow
            ' Find uses the primary key set by the constraint in InitClass. It returns Nothing
            ' when no row has this SiteID, so callers must check the result before using it.
            Return CType(Me.Rows.Find(New Object() {SiteID}),tblSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection directly, so For Each over the table yields
            ' tblSiteRow objects, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ' clone's cached column fields still have to be bound to its own columns.
            Dim cln As tblSiteDataTable = CType(MyBase.Clone,tblSiteDataTable)
            ' Without this call, the clone's column fields would not point at the DataColumn
            ' objects in its own Columns collection.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table, as in Clone and Copy, so
            ' the copy keeps this typed class.
            Return New tblSiteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and yields Nothing when no such column exists. A
            ' column renamed in InitClass must be renamed here as well, or its field stays
            ' Nothing.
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and that order is the ordinal order
            ' AddtblSiteRow uses for its values. MappingType.Element writes each value as a child
            ' element when the table is saved as XML.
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
            ' The constraint's last argument, True, makes SiteID the table's primary key.
            ' FindBySiteID depends on that key, and a duplicate SiteID is rejected when it is
            ' added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteID}, true))
            ' SiteID may not hold DBNull, on top of being unique, so every row must carry a
            ' distinct, non-empty key value.
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.Unique = true
            ' Only the columns listed from here on are required. Every other column, such as
            ' Phone, TaxRate or the Alt... text columns, accepts DBNull.
            Me.columnSiteName.AllowDBNull = false
            Me.columnLocationCode.AllowDBNull = false
            Me.columnSiteType.AllowDBNull = false
            Me.columnAddressLine1.AllowDBNull = false
            Me.columnCompanyID.AllowDBNull = false
            Me.columnHottdeskCode.AllowDBNull = false
            Me.columnTaxOnTotal.AllowDBNull = false
            Me.columnCallBilling.AllowDBNull = false
            Me.columnInternetBilling.AllowDBNull = false
            Me.columnAccountSummary.AllowDBNull = false
            Me.columnCallBillingLimit.AllowDBNull = false
            Me.columnInternetBillingLimit.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSiteRow() As tblSiteRow
            ' The returned row is detached and starts with DBNull in every column. The required
            ' columns must be set before the row is passed to AddtblSiteRow or Rows.Add.
            Return CType(Me.NewRow,tblSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this override, so every row this table creates is a tblSiteRow wrapping
            ' the builder's storage.
            Return New tblSiteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row class to the base DataTable, which uses it when it builds typed row
            ' arrays.
            Return GetType(tblSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers of the base RowChanged event run first, then the typed event. The check on
            ' the event's backing field skips creating event arguments when nothing is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSiteRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSiteRowChanged(Me, New tblSiteRowChangeEvent(CType(e.Row,tblSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied. An exception from a handler of either event
            ' reaches the caller that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSiteRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSiteRowChanging(Me, New tblSiteRowChangeEvent(CType(e.Row,tblSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked Deleted. The row object is still passed, but its
            ' current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSiteRowDeleted(Me, New tblSiteRowChangeEvent(CType(e.Row,tblSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a row is marked Deleted, with the same base-first ordering as the
            ' other overrides.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSiteRowDeleting(Me, New tblSiteRowChangeEvent(CType(e.Row,tblSiteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSiteRow(ByVal row As tblSiteRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted.
            ' The removal therefore leaves no pending delete for a later update to send to the
            ' database.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The XmlSchemaProvider attribute points serialization at this method. It returns a
            ' complex type whose content is open, built from two wildcard elements and two fixed
            ' attributes that name the data set namespace and the table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HottdeskDataSet = New HottdeskDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, with
            ' MaxOccurs set to Decimal.MaxValue to stand for no upper limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard accepts exactly one element from the DataSet diffgram namespace.
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A new HottdeskDataSet is created only to read its Namespace and its schema. No data
            ' from it is used.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSiteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The containing data set's schema is added to xs unless a schema already in xs under
            ' the same target namespace passes the byte comparison below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory so they can be compared by their serialized
                ' bytes. s1 holds the data set schema and is written only once.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so one stream is reused
                        ' for every schema in the namespace.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs from s1 are skipped without
                        ' reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or when a ReadByte pair differs. The body is empty because the reads
                            ' in the condition do all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the candidate counts as a match.
                            ' The type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema in that namespace or no candidate matched, so the data
            ' set schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTaskTimerGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the table from nothing: its name is set first, then column setup runs between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTaskTimerGroup"
            ' BeginInit defers initialization work until the matching EndInit, so InitClass must
            ' run between the two calls and EndInit must follow.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table. No columns or rows are taken
            ' from it here.
            MyBase.New
            Me.TableName = table.TableName
            ' table must belong to a DataSet, because table.DataSet is read without a Nothing
            ' check. CaseSensitive is copied only when it differs from the DataSet's value, so an
            ' inherited setting stays inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table on "fr-FR" inside
            ' a DataSet on "en-US" gets its own Locale, while matching names leave it inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table overrides
            ' the DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, so they always match
            ' the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
