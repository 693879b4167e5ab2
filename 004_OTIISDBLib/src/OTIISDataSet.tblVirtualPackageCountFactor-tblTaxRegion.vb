' Holds two strongly typed in-memory tables of the dataset: per-client virtual package count
' factors, keyed uniquely by client and period code, and tax regions. InitClass builds and
' constrains the column objects and caches them in fields. After cloning or deserialization,
' InitVars re-binds those fields to the table's actual columns by name. The On... overrides
' re-raise the base DataTable row notifications as typed events that carry the typed row.
' GetTypedTableSchema supplies the XML schema for serialization, and it adds the dataset schema to
' the caller's schema set only when no byte-identical copy is already present.
Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblVirtualPackageCountFactorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to this table's columns. InitClass fills them while building the
        ''' table, and InitVars fills them again after Clone, so the rest of the class can reach
        ''' columns without looking them up by name.
        ''' </summary>
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnPackagePeriod As Global.System.Data.DataColumn
        
        Private columnCurrentFactor As Global.System.Data.DataColumn
        
        Private columnPreviousFactor As Global.System.Data.DataColumn
        
        Private columnStatusID As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        Private columnClosed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Typed counterparts of the base row notifications. The matching On... overrides below
        ''' raise them only after the base DataTable handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVirtualPackageCountFactorRowChanging As tblVirtualPackageCountFactorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVirtualPackageCountFactorRowChanged As tblVirtualPackageCountFactorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVirtualPackageCountFactorRowDeleting As tblVirtualPackageCountFactorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVirtualPackageCountFactorRowDeleted As tblVirtualPackageCountFactorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblVirtualPackageCountFactorRow(ByVal row As tblVirtualPackageCountFactorRow)
            ' The row must be detached and must have been created by this table, for example
            ' through NewtblVirtualPackageCountFactorRow. Adding it checks the constraints, so a
            ' second row with the same ClientID and PeriodCode is rejected with a constraint
            ' exception.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblVirtualPackageCountFactorRow(ByVal SiteID As String, ByVal ClientID As String, ByVal PackagePeriod As Date, ByVal CurrentFactor As Short, ByVal PreviousFactor As Short, ByVal StatusID As Short, ByVal PeriodCode As String, ByVal Closed As Short) As tblVirtualPackageCountFactorRow
            ' NewRow builds the row through NewRowFromBuilder, so this cast to the typed row
            ' cannot fail.
            Dim rowtblVirtualPackageCountFactorRow As tblVirtualPackageCountFactorRow = CType(Me.NewRow,tblVirtualPackageCountFactorRow)
            ' The value order must match the order in which InitClass adds the columns. Reordering
            ' either list would put values into the wrong columns or fail type conversion, for
            ' example a PeriodCode string landing in a Short column.
            Dim columnValuesArray() As Object = New Object() {SiteID, ClientID, PackagePeriod, CurrentFactor, PreviousFactor, StatusID, PeriodCode, Closed}
            ' Every column has AllowDBNull set to false. String values longer than their MaxLength
            ' (SiteID 5, ClientID 20, PeriodCode 8) are rejected when they are assigned here,
            ' before the row is ever added.
            rowtblVirtualPackageCountFactorRow.ItemArray = columnValuesArray
            ' The unique key on ClientID and PeriodCode is checked at this point. On a duplicate
            ' the call throws, and the row stays detached rather than partly added.
            Me.Rows.Add(rowtblVirtualPackageCountFactorRow)
            Return rowtblVirtualPackageCountFactorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClientIDPeriodCode(ByVal ClientID As String, ByVal PeriodCode As String) As tblVirtualPackageCountFactorRow
            ' Find works only because InitClass declares ClientID plus PeriodCode as the primary
            ' key, and the values must be given in that key order. When no row matches, Find
            ' returns Nothing, and the cast passes Nothing through to the caller.
            Return CType(Me.Rows.Find(New Object() {ClientID, PeriodCode}),tblVirtualPackageCountFactorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields the rows as Object, so a For Each loop over the table needs a
            ' cast to reach the typed members.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone produces a fresh instance through CreateInstance and rebuilds its
            ' columns. The cached column fields would then refer to columns that are not in the
            ' clone, which is why InitVars re-points them by name.
            Dim cln As tblVirtualPackageCountFactorDataTable = CType(MyBase.Clone,tblVirtualPackageCountFactorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this when it copies or clones, so the copy is this typed class
            ' rather than a plain DataTable.
            Return New tblVirtualPackageCountFactorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds the fields by column name. A name missing from the table leaves its field as
            ' Nothing instead of raising an error.
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPackagePeriod = MyBase.Columns("PackagePeriod")
            Me.columnCurrentFactor = MyBase.Columns("CurrentFactor")
            Me.columnPreviousFactor = MyBase.Columns("PreviousFactor")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnClosed = MyBase.Columns("Closed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns in a fixed order, and that order is the ItemArray order relied
            ' on by AddtblVirtualPackageCountFactorRow.
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnPackagePeriod = New Global.System.Data.DataColumn("PackagePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackagePeriod)
            Me.columnCurrentFactor = New Global.System.Data.DataColumn("CurrentFactor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentFactor)
            Me.columnPreviousFactor = New Global.System.Data.DataColumn("PreviousFactor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousFactor)
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnClosed = New Global.System.Data.DataColumn("Closed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosed)
            ' The last argument, true, makes ClientID plus PeriodCode the table's primary key.
            ' SiteID is not part of the key, so rows for the same client and period code at two
            ' sites collide.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientID, Me.columnPeriodCode}, true))
            ' Every column rejects DBNull. MaxLength applies only to the string columns; the Date
            ' and Short columns have no length limit.
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.MaxLength = 5
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.MaxLength = 20
            Me.columnPackagePeriod.AllowDBNull = false
            Me.columnCurrentFactor.AllowDBNull = false
            Me.columnPreviousFactor.AllowDBNull = false
            Me.columnStatusID.AllowDBNull = false
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnPeriodCode.MaxLength = 8
            Me.columnClosed.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblVirtualPackageCountFactorRow() As tblVirtualPackageCountFactorRow
            ' Returns a detached row that has not yet been filled. Every column must be set before
            ' the row is added, because no column accepts DBNull.
            Return CType(Me.NewRow,tblVirtualPackageCountFactorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates, including rows made during loading, is built here, so
            ' every row in the table is the typed row class.
            Return New tblVirtualPackageCountFactorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which element type to use for the row arrays it creates.
            Return GetType(tblVirtualPackageCountFactorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event is raised, and only when something
            ' is subscribed. The cast of e.Row is sound because NewRowFromBuilder makes every row
            ' typed.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVirtualPackageCountFactorRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVirtualPackageCountFactorRowChanged(Me, New tblVirtualPackageCountFactorRowChangeEvent(CType(e.Row,tblVirtualPackageCountFactorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a handler here aborts
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVirtualPackageCountFactorRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVirtualPackageCountFactorRowChanging(Me, New tblVirtualPackageCountFactorRowChangeEvent(CType(e.Row,tblVirtualPackageCountFactorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this event fires the row is in the Deleted state. Reading its fields
            ' without asking for the Original version throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVirtualPackageCountFactorRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVirtualPackageCountFactorRowDeleted(Me, New tblVirtualPackageCountFactorRowChangeEvent(CType(e.Row,tblVirtualPackageCountFactorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted. A handler that throws here stops the
            ' deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVirtualPackageCountFactorRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVirtualPackageCountFactorRowDeleting(Me, New tblVirtualPackageCountFactorRowChangeEvent(CType(e.Row,tblVirtualPackageCountFactorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblVirtualPackageCountFactorRow(ByVal row As tblVirtualPackageCountFactorRow)
            ' Takes the row out of the collection entirely rather than marking it Deleted. A later
            ' update to the database therefore sees no deletion for it, unlike a call to the row's
            ' Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table: a sequence of
            ' two wildcards plus two fixed attributes. The dataset's own schema is registered in
            ' the caller's set as a side effect.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, such
            ' as an inline schema, and Lax means they are validated only when a matching
            ' definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace. MaxOccurs is left at its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the dataset namespace and this table's type name, so a
            ' reader can map the XML back to this class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblVirtualPackageCountFactorDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh dataset is created only so that its serializable schema can be obtained and
            ' its namespace can fill the fixed attribute above.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' byte for byte with the dataset schema, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so leftover bytes from a
                        ' longer earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte walk runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the first
                            ' mismatch or at the end of s1. For example, with two 100-byte schemas
                            ' that differ at byte 40, the loop stops with s1.Position at 41, the
                            ' check below fails, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reached its end only if every byte matched. An identical schema
                            ' is already in the set, so the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as on normal exit, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or when no candidate matched. A schema that
            ' differs but shares the namespace is added alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTaxRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the table is in initialization mode
        ''' while its columns are defined, and EndInit completes the setup once everything is in
        ''' place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTaxRegion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies the settings of an existing untyped table. The table must belong to a
            ' DataSet, because table.DataSet is read without any check for Nothing.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values. Matching values are left unset on this table, so they continue to
            ' come from the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxRegionCodeColumn() As Global.System.Data.DataColumn
            Get
                ' These properties return the cached fields, which stay Nothing until InitClass or
                ' InitVars has run.
                Return Me.columnTaxRegionCode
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count. Browsable(false) keeps this property out of designer
                ' property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTaxRegionRow
            Get
                ' Valid indexes run from 0 to Count - 1, and an index outside that range throws
                ' from the Rows collection. The cast succeeds because the table builds only typed
                ' rows.
                Return CType(Me.Rows(index),tblTaxRegionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-change notifications for tax region rows. Each carries the typed row and the
        ''' base change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTaxRegionRowChanging As tblTaxRegionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTaxRegionRowChanged As tblTaxRegionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTaxRegionRowDeleting As tblTaxRegionRowChangeEventHandler
        
    End Class
    
End Class
