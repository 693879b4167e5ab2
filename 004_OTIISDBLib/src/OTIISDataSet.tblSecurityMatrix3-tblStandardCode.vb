' Holds typed DataTable classes of OTIISDataSet: the schema provider of
' tblSecurityMatrix3DataTable, the whole tblSiteTypeDataTable, and the start of
' tblStandardCodeDataTable. A table built with New() creates its columns and key in InitClass. A
' table restored by deserialization or Clone instead rebinds its column fields by name in
' InitVars. Rows are created as typed row objects through NewRowFromBuilder, which is why the
' casts in Item, NewtblSiteTypeRow and the Add methods hold. Each base row event is passed on as a
' typed event. GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the caller's set unless an equal copy is already registered there.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSecurityMatrix3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a complex type from two wildcard elements and two fixed attributes, then makes
        ''' sure the dataset's schema is in xs. It returns the same type whether or not xs changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is created only to read its Namespace and its serializable schema, so
            ' this works without any existing instance.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            ' Any number of elements, including none, from the XML Schema namespace may come
            ' first, so an inline schema can precede the data. Lax processing validates them only
            ' where a declaration is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one element from the
            ' diffgram namespace is expected after the optional schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" and "tableTypeName" attributes tie the XML type to this
            ' dataset's namespace and to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSecurityMatrix3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is serialized to bytes below, so schemas already in xs can be
            ' compared by content rather than by reference.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs has no schema for this target namespace, the comparison is skipped and the
            ' schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once. s2 is refilled for each candidate schema with the same
                    ' target namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate's bytes, so each comparison
                        ' sees only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading any bytes. For
                        ' example, with s1 at 1200 bytes, a candidate of 1180 bytes moves straight
                        ' on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per step. The loop stops when
                            ' s1 reaches its end or at the first pair of unequal bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its length, the candidate is treated
                            ' as the same schema and the method returns without adding a second
                            ' copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace was absent or no candidate was treated as equal.
            ' The dataset schema is then added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblSiteTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are filled by InitClass for new tables and by InitVars for deserialized or
        ''' cloned ones. The typed properties and FindBySiteType rely on them.
        ''' </summary>
        Private columnSiteType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and the primary-key constraint
        ''' are set up as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSiteType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table of the same name. It reads table.DataSet, so the
        ''' source must belong to a dataset. No columns are created here, and the column fields stay
        ''' Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so settings the source merely inherits stay inherited from the
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
        ''' The base constructor restores the columns from the serialized data. InitVars then points
        ''' the typed fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted.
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
        ''' The cast succeeds because every row this table creates is a tblSiteTypeRow, made by
        ''' NewRowFromBuilder. A bad index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteTypeRow
            Get
                Return CType(Me.Rows(index),tblSiteTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of these four events is raised by the matching OnRow override below, after the base
        ''' untyped event, carrying the row already cast to tblSiteTypeRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteTypeRowChanging As tblSiteTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteTypeRowChanged As tblSiteTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteTypeRowDeleting As tblSiteTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblSiteTypeRowDeleted As tblSiteTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row. Rows.Add throws if the row's SiteType duplicates one already
        ''' in the table or the row belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblSiteTypeRow(ByVal row As tblSiteTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblSiteTypeRow(ByVal SiteType As Integer, ByVal Description As String) As tblSiteTypeRow
            ' The values are assigned positionally through ItemArray, so the array order must
            ' match the column order set in InitClass: SiteType first, then Description.
            Dim rowtblSiteTypeRow As tblSiteTypeRow = CType(Me.NewRow,tblSiteTypeRow)
            Dim columnValuesArray() As Object = New Object() {SiteType, Description}
            rowtblSiteTypeRow.ItemArray = columnValuesArray
            ' The unique primary key on SiteType is enforced here, so a duplicate SiteType throws
            ' instead of being added.
            Me.Rows.Add(rowtblSiteTypeRow)
            Return rowtblSiteTypeRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key set by Constraint1 and returns Nothing when no row
        ''' has the given SiteType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySiteType(ByVal SiteType As Integer) As tblSiteTypeRow
            Return CType(Me.Rows.Find(New Object() {SiteType}),tblSiteTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone obtains a tblSiteTypeDataTable through CreateInstance and copies the
        ''' schema. InitVars then rebinds the column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSiteTypeDataTable = CType(MyBase.Clone,tblSiteTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy logic produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteTypeDataTable()
        End Function
        
        ''' <summary>
        ''' Columns are looked up by name. If a column name in InitClass changes without changing it
        ''' here, the field becomes Nothing after deserialization or Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSiteType = MyBase.Columns("SiteType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        ''' <summary>
        ''' Creates the two columns in the order that AddtblSiteTypeRow's value array depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSiteType = New Global.System.Data.DataColumn("SiteType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' The final True makes Constraint1 the table's primary key. This is what
            ' FindBySiteType searches and what rejects duplicate SiteType values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteType}, true))
            ' SiteType must always have a value. Unique repeats the uniqueness already enforced by
            ' Constraint1.
            Me.columnSiteType.AllowDBNull = false
            Me.columnSiteType.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblSiteTypeRow() As tblSiteTypeRow
            Return CType(Me.NewRow,tblSiteTypeRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, so every row from NewRow, NewtblSiteTypeRow or the
        ''' value-based Add is a tblSiteTypeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table holds, so the row type it reports
        ''' matches the rows NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteTypeRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed event. The typed event is raised only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSiteTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSiteTypeRowChanged(Me, New tblSiteTypeRowChangeEvent(CType(e.Row,tblSiteTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, raised before a change is applied. Untyped RowChanging
        ''' handlers run before typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSiteTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSiteTypeRowChanging(Me, New tblSiteTypeRowChangeEvent(CType(e.Row,tblSiteTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the deleted row with its action to typed handlers after the base RowDeleted
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSiteTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSiteTypeRowDeleted(Me, New tblSiteTypeRowChangeEvent(CType(e.Row,tblSiteTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the row to typed handlers after the base RowDeleting event and before the
        ''' deletion takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSiteTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSiteTypeRowDeleting(Me, New tblSiteTypeRowChangeEvent(CType(e.Row,tblSiteTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once. Unlike marking it deleted, this
        ''' leaves no pending delete for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblSiteTypeRow(ByVal row As tblSiteTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as tblSecurityMatrix3DataTable.GetTypedTableSchema. Only the fixed
        ''' tableTypeName value differs, naming this table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The new dataset supplies only its Namespace and serializable schema for the steps
            ' below.
            Dim ds As OTIISDataSet = New OTIISDataSet()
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
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSiteTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Each schema in xs with the same target namespace is compared byte by byte against
            ' this one before deciding whether to add it.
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
                        ' The stream is cleared before each candidate is written, so lengths and
                        ' bytes reflect only that schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate without reading it. For example,
                        ' 950 bytes against 960 moves on immediately.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first pair of bytes that
                            ' differ. The position check below decides the result.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed however the loop ends, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No equal copy was found, or the namespace was not registered, so the dataset schema
            ' is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblStandardCodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name and builds the columns through InitClass inside BeginInit and
        ''' EndInit, like tblSiteTypeDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblStandardCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes the source's name, prefix and capacity. CaseSensitive, Locale and Namespace are
        ''' copied only where they differ from the source's dataset, so table.DataSet must not be
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' After the base constructor restores columns from serialized data, InitVars rebinds the
        ''' typed column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field bound by InitClass or InitVars. It is Nothing if the table was built
        ''' by the Friend constructor and InitVars has not yet run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StandardCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandardCode
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted that have not yet been accepted, because it reads
        ''' Rows.Count directly.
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
        ''' The cast relies on every row in this table being a tblStandardCodeRow. An out-of-range
        ''' index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStandardCodeRow
            Get
                Return CType(Me.Rows(index),tblStandardCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table, carrying the row as a
        ''' tblStandardCodeRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblStandardCodeRowChanging As tblStandardCodeRowChangeEventHandler
        
    End Class
    
End Class
