' Defines two strongly typed tables inside the OTIISDataSet DataSet: a client table keyed on a
' string ClientID, and a service tax table keyed on an auto-incrementing integer TaxCode. Each
' table builds its columns and primary-key constraint in InitClass. Its row factory overrides make
' the rows it creates typed rows, which the typed Add, Find, indexer and change-event members then
' cast to. The change-event overrides let the base DataTable raise its untyped events first and
' then repeat them as typed events. For the service tax table, InitVars rebinds the cached column
' fields by name after deserialization or cloning.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is assigned in InitClass and holds the same DataColumn object that is
        ''' added to Columns. The order of Columns.Add in InitClass, not the order of these
        ''' declarations, fixes each column's position in ItemArray.
        ''' </summary>
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnAltCompanyName As Global.System.Data.DataColumn
        
        Private columnRegisteredNumber As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnContacMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebAddress As Global.System.Data.DataColumn
        
        Private columnDefaultSite As Global.System.Data.DataColumn
        
        Private columnDefaultLanguage As Global.System.Data.DataColumn
        
        Private columnClientType As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnScratchPad As Global.System.Data.DataColumn
        
        Private columnWorkSmartOrgID As Global.System.Data.DataColumn
        
        Private columnExcludeInterest As Global.System.Data.DataColumn
        
        Private columnLoyaltyCredit As Global.System.Data.DataColumn
        
        Private columnAffinityRate As Global.System.Data.DataColumn
        
        Private columnWithholdingID As Global.System.Data.DataColumn
        
        Private columnSuspend As Global.System.Data.DataColumn
        
        Private columnTerminated As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnUpdatedby As Global.System.Data.DataColumn
        
        Private columnMaxChargeCap As Global.System.Data.DataColumn
        
        Private columnUsageCap As Global.System.Data.DataColumn
        
        Private columnAcceptMarkUp As Global.System.Data.DataColumn
        
        Private columnCurrentSite As Global.System.Data.DataColumn
        
        Private columnTaxExempt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These typed events mirror the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The On overrides below raise them after the base handlers have run, with the row
        ''' already cast to tblClientRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientRowChanging As tblClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientRowChanged As tblClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientRowDeleting As tblClientRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientRowDeleted As tblClientRowChangeEventHandler
        
        ''' <summary>
        ''' Builds the client table's schema. Each column is created with its CLR type and added in
        ''' a fixed order, which becomes its ItemArray index; then the primary key and the non-null
        ''' rules are applied. It expects a table that has none of these columns yet, because adding
        ''' an existing column name again makes Columns.Add throw a DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ClientID is a string key, not an auto-increment column, so callers must supply its
            ' value. The unique constraint added below rejects a second row with the same value.
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnAltCompanyName = New Global.System.Data.DataColumn("AltCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltCompanyName)
            Me.columnRegisteredNumber = New Global.System.Data.DataColumn("RegisteredNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredNumber)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnContacMobile = New Global.System.Data.DataColumn("ContacMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebAddress = New Global.System.Data.DataColumn("WebAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebAddress)
            Me.columnDefaultSite = New Global.System.Data.DataColumn("DefaultSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSite)
            ' DefaultLanguage and ClientType are Integer columns, while DefaultSite and
            ' CurrentSite are strings. A value of another type is converted to the column's type
            ' on assignment, and an exception is thrown when it cannot be converted.
            Me.columnDefaultLanguage = New Global.System.Data.DataColumn("DefaultLanguage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultLanguage)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnScratchPad = New Global.System.Data.DataColumn("ScratchPad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratchPad)
            Me.columnWorkSmartOrgID = New Global.System.Data.DataColumn("WorkSmartOrgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkSmartOrgID)
            Me.columnExcludeInterest = New Global.System.Data.DataColumn("ExcludeInterest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludeInterest)
            ' LoyaltyCredit and MaxChargeCap use Decimal, so amounts keep exact decimal digits;
            ' for example, 0.1 + 0.2 stays exactly 0.3 instead of picking up binary rounding
            ' error.
            Me.columnLoyaltyCredit = New Global.System.Data.DataColumn("LoyaltyCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyCredit)
            Me.columnAffinityRate = New Global.System.Data.DataColumn("AffinityRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAffinityRate)
            Me.columnWithholdingID = New Global.System.Data.DataColumn("WithholdingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithholdingID)
            Me.columnSuspend = New Global.System.Data.DataColumn("Suspend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspend)
            Me.columnTerminated = New Global.System.Data.DataColumn("Terminated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminated)
            ' DateCreated and LastUpdated are required Date columns, and nothing in this table
            ' fills them. A new row must therefore have them set before it is added.
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnUpdatedby = New Global.System.Data.DataColumn("Updatedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedby)
            Me.columnMaxChargeCap = New Global.System.Data.DataColumn("MaxChargeCap", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxChargeCap)
            Me.columnUsageCap = New Global.System.Data.DataColumn("UsageCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsageCap)
            Me.columnAcceptMarkUp = New Global.System.Data.DataColumn("AcceptMarkUp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptMarkUp)
            Me.columnCurrentSite = New Global.System.Data.DataColumn("CurrentSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentSite)
            Me.columnTaxExempt = New Global.System.Data.DataColumn("TaxExempt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExempt)
            ' The third argument, True, marks this constraint as the primary key, so PrimaryKey
            ' becomes ClientID; Rows.Find and key-based merges use it. While constraints are
            ' enforced, adding a row whose ClientID is already present throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientID}, true))
            ' These columns are required: ClientID, ClientCode, CompanyName, DefaultSite,
            ' DefaultLanguage, ClientType, ExcludeInterest, LoyaltyCredit, AffinityRate, Suspend,
            ' Terminated, DateCreated, Createdby, LastUpdated, Updatedby and AcceptMarkUp. A row
            ' left with DBNull in any of them is refused with a NoNullAllowedException. All other
            ' columns, including TaxExempt and MaxChargeCap, accept DBNull.
            Me.columnClientID.AllowDBNull = false
            ' The column is already covered by the single-column unique constraint added above, so
            ' setting Unique here agrees with that constraint rather than adding a second one.
            Me.columnClientID.Unique = true
            Me.columnClientCode.AllowDBNull = false
            Me.columnCompanyName.AllowDBNull = false
            Me.columnDefaultSite.AllowDBNull = false
            Me.columnDefaultLanguage.AllowDBNull = false
            Me.columnClientType.AllowDBNull = false
            Me.columnExcludeInterest.AllowDBNull = false
            Me.columnLoyaltyCredit.AllowDBNull = false
            Me.columnAffinityRate.AllowDBNull = false
            Me.columnSuspend.AllowDBNull = false
            Me.columnTerminated.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnUpdatedby.AllowDBNull = false
            Me.columnAcceptMarkUp.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. The cast always succeeds because NewRow
        ''' builds rows through NewRowFromBuilder. The row is not in Rows until it is added, and its
        ''' required columns start as DBNull, so they must be filled before adding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClientRow() As tblClientRow
            Return CType(Me.NewRow,tblClientRow)
        End Function
        
        ''' <summary>
        ''' NewRow and the table's own internal row creation call this factory, so the rows this
        ''' table builds are tblClientRow objects. The casts in the event overrides rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClientRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, so the row arrays the base class
        ''' allocates, such as the result of Select, are tblClientRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientRow)
        End Function
        
        ''' <summary>
        ''' The base is called first, so untyped RowChanged handlers run before the typed ones. The
        ''' VB backing field of the event is Nothing when no handler is attached, and in that case
        ''' no wrapper event object is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblClientRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClientRowChanged(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern for RowChanging, which fires before the change is committed. An
        ''' exception thrown by a typed handler propagates back through the base call to the code
        ''' that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClientRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClientRowChanging(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDeleted fires after the row is marked Deleted. Handlers receive the row, but reading
        ''' its current values then throws a DeletedRowInaccessibleException, so they must read the
        ''' Original version instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClientRowDeleted(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDeleting fires before the deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClientRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClientRowDeleting(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
        ''' table without passing through the Deleted state. A data adapter update run afterwards
        ''' therefore sends no delete for it; the row's Delete method keeps the pending deletion
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClientRow(ByVal row As tblClientRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema complex type for this table and makes sure the dataset's own
        ''' schema is present in xs. The dataset schema is added only when no byte-identical copy
        ''' under the same target namespace is already there. The OTIISDataSet created here serves
        ''' only as the source of that namespace and schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
            ' The content model allows any number of elements from the XML Schema namespace
            ' (MinOccurs 0, with Decimal.MaxValue meaning unbounded), followed by one required
            ' element from the diffgram namespace. Lax processing validates these elements only
            ' when a matching declaration is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed-value attributes put the dataset's namespace and the typed table's
            ' class name into the schema type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Each schema already in xs under the same target namespace is written out and
            ' compared byte by byte with the dataset schema. A match returns early without adding
            ' anything, so repeated calls with the same set add the dataset schema only once.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write. Without that, a shorter schema
                        ' written after a longer one would leave stale trailing bytes and report
                        ' the wrong length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so the byte loop runs only for equal-length
                        ' streams and s2 cannot run out before s1. For example, if both streams
                        ' are 500 bytes and differ at index 120, the loop stops with s1.Position
                        ' at 121, so the next schema is tried. If all 500 bytes match, Position
                        ' reaches 500 and type is returned.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Execution reaches this line when xs holds no schema for the target namespace, or
            ' when none of those schemas matched byte for byte; the dataset schema is then added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblServiceTaxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields are set either by InitClass, for a table built with New(), or by InitVars,
        ''' which looks the columns up by name. A column name that is absent leaves its field
        ''' Nothing.
        ''' </summary>
        Private columnTaxCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        Private columnTaxLevel As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before the columns are built. BeginInit and EndInit bracket InitClass,
        ''' so the table stays in initialization mode while its columns and primary-key constraint
        ''' are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblServiceTax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning DataSet's values; otherwise this table
        ''' keeps inheriting the dataset's values instead of fixing its own. The source table must
        ''' belong to a DataSet, because table.DataSet is dereferenced. This constructor creates no
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, so en-US and
            ' en-GB count as different.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores the columns and rows from info, and
        ''' InitVars then binds the column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxLevel
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the number of entries in Rows, which includes rows marked Deleted whose deletion
        ''' has not been accepted yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the typed row at a position in Rows. An index outside 0 to Count - 1 throws an
        ''' IndexOutOfRangeException, and a row marked Deleted is still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblServiceTaxRow
            Get
                Return CType(Me.Rows(index),tblServiceTaxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblServiceTaxRowChanging As tblServiceTaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblServiceTaxRowChanged As tblServiceTaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblServiceTaxRowDeleting As tblServiceTaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblServiceTaxRowDeleted As tblServiceTaxRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewtblServiceTaxRow. A row that already belongs to a table is
        ''' refused with an exception, as are DBNull in a required column and a duplicate TaxCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblServiceTaxRow(ByVal row As tblServiceTaxRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from values given in column order and adds it. TaxCode is not a parameter:
        ''' NewRow has already given it the next auto-increment value, and the Nothing in the first
        ''' ItemArray slot leaves that value unchanged. With AutoIncrementSeed and AutoIncrementStep
        ''' at their defaults of 0 and 1, the first three rows added get TaxCode 0, 1 and 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblServiceTaxRow(ByVal Name As String, ByVal Description As String, ByVal CountryCode As String, ByVal TaxLevel As Integer) As tblServiceTaxRow
            Dim rowtblServiceTaxRow As tblServiceTaxRow = CType(Me.NewRow,tblServiceTaxRow)
            ' The array order must match the column order built in InitClass: TaxCode, Name,
            ' Description, CountryCode, TaxLevel. If either side is reordered, values land in the
            ' wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, CountryCode, TaxLevel}
            rowtblServiceTaxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblServiceTaxRow)
            Return rowtblServiceTaxRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key on TaxCode. It returns Nothing when no row has
        ''' that code; for example, FindByTaxCode(7) on a table holding codes 0 to 2 returns
        ''' Nothing. Rows marked Deleted are not found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTaxCode(ByVal TaxCode As Integer) As tblServiceTaxRow
            Return CType(Me.Rows.Find(New Object() {TaxCode}),tblServiceTaxRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so For Each yields DataRow references; each one
        ''' is a tblServiceTaxRow, and rows marked Deleted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then points the clone's column fields at the clone's own columns, so the typed
        ''' column properties of the clone do not return this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblServiceTaxDataTable = CType(MyBase.Clone,tblServiceTaxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base methods such as Clone and Copy create a tblServiceTaxDataTable instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblServiceTaxDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name, for the cases where the columns were not created by
        ''' InitClass. If a column is renamed in InitClass but not here, that field is left Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnTaxLevel = MyBase.Columns("TaxLevel")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order that fixes their ItemArray positions, which
        ''' AddtblServiceTaxRow depends on, and then applies the primary key and column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnTaxLevel = New Global.System.Data.DataColumn("TaxLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxLevel)
            ' True makes this constraint the primary key on TaxCode; FindByTaxCode relies on it
            ' through Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxCode}, true))
            ' The table fills TaxCode itself. AutoIncrement assigns the next value when a row is
            ' created, and ReadOnly blocks changes to it once the row is in the table, so callers
            ' never set it.
            Me.columnTaxCode.AutoIncrement = true
            Me.columnTaxCode.AllowDBNull = false
            Me.columnTaxCode.ReadOnly = true
            Me.columnTaxCode.Unique = true
            ' Name, Description, CountryCode and TaxLevel must all be set. Adding a row with any
            ' of them left as DBNull throws a NoNullAllowedException.
            Me.columnName.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnCountryCode.AllowDBNull = false
            Me.columnTaxLevel.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose TaxCode already holds the next auto-increment value.
        ''' The other columns are DBNull until they are set, and the row is not in Rows until it is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblServiceTaxRow() As tblServiceTaxRow
            Return CType(Me.NewRow,tblServiceTaxRow)
        End Function
        
        ''' <summary>
        ''' NewRow and the table's internal row creation call this factory, so each row this table
        ''' builds is a tblServiceTaxRow; the typed casts in this class rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblServiceTaxRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, so the row arrays the base class
        ''' allocates, such as the result of Select, are tblServiceTaxRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblServiceTaxRow)
        End Function
        
    End Class
    
End Class
