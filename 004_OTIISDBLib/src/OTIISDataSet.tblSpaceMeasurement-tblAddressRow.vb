' Gives typed, per-column access to rows of several OTIISDataSet tables (tenancy, active suite,
' active VLAN and address), and builds the XML schema type that describes the space measurement
' table. Each row class is created from a DataRowBuilder and keeps a reference to its owning typed
' table. Its properties read and write values through that table's column objects and DataRow's
' Object indexer, then cast the result to a CLR type. Columns that may hold DBNull turn the failed
' cast into a StrongTypingException that names the column and table. The schema function adds the
' dataset's schema to the caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSpaceMeasurementDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the complex type that stands for tblSpaceMeasurementDataTable in an XML schema,
        ''' and makes sure the caller's schema set holds the full dataset schema. The type only
        ''' declares open content: any elements from the XML Schema namespace, then a diffgram
        ''' element. The column layout itself is carried by the dataset schema, which is added to xs
        ''' as a side effect. This function always returns the same newly built type object, whether
        ''' or not it adds anything to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This throwaway dataset is used only to read its Namespace and its serializable
            ' schema. It does not touch any dataset the caller holds.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            ' The first wildcard admits any number of XML Schema elements, zero up to unbounded,
            ' so an inline schema may sit before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a wildcard element only when a matching declaration is
            ' known, and otherwise passes it through unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes elements in the diffgram namespace. MinOccurs 1 with the
            ' default MaxOccurs of 1 requires exactly one such element after the optional schema
            ' elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' This fixed attribute ties the type to the dataset's namespace, so a reader can tell
            ' which dataset the table belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' This fixed attribute records the typed table class name, so the type can be mapped
            ' back to tblSpaceMeasurementDataTable.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSpaceMeasurementDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the whole dataset schema, and its TargetNamespace is the key used to look
            ' for a copy already in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema in xs has this target namespace, the comparison is skipped and the
            ' schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two in-memory buffers hold the serialized forms. s1 holds the dataset schema and
                ' s2 holds each candidate from xs in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, before the loop, because its bytes stay
                    ' the same for every candidate.
                    dsSchema.Write(s1)
                    ' More than one schema can share a target namespace, so every one of them is
                    ' checked, not only the first.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The s2 buffer is reused for each candidate and truncated here first.
                        ' Without this step, a shorter candidate would leave stale trailing bytes
                        ' from the previous one, and its length would not reflect its own size.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match at once, with no byte scan. For
                        ' example, 1200 bytes against 1180 bytes skips straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their ends after writing, so they are rewound
                            ' before the byte-by-byte scan.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and compares them. Because
                            ' ReadByte runs inside the condition, the loop body is empty. With two
                            ' 100-byte streams that first differ at index 40, reading that byte
                            ' moves s1 to position 41 and the loop stops there.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a scan that reaches the end of s1 counts as a match. In that
                            ' case the function returns without adding a second copy of the schema
                            ' to xs. In the example above, 41 is not equal to 100, so the next
                            ' candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers whether the loop returns early, runs
                    ' out of candidates or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent, or when no schema already in xs
            ' matched the bytes. In the second case xs ends up holding another schema with the
            ' same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblTenancyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once to its typed class, so each property can reach its column
        ''' objects without casting again.
        ''' </summary>
        Private tabletblTenancy As tblTenancyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available as soon as the base constructor returns, which is why the
            ' typed table is cached only after MyBase.New. If the row belongs to a table of
            ' another type, this cast throws InvalidCastException.
            Me.tabletblTenancy = CType(Me.Table,tblTenancyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TenancyNo() As Integer
            Get
                ' There is no DBNull guard here. If the column holds DBNull, this cast throws a
                ' plain InvalidCastException instead of a StrongTypingException, so callers must
                ' keep a value in this column before reading it.
                Return CType(Me(Me.tabletblTenancy.TenancyNoColumn),Integer)
            End Get
            Set
                ' The value is boxed and stored through the row indexer. Any type or constraint
                ' check is left to the DataColumn and its table.
                Me(Me.tabletblTenancy.TenancyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                ' Like the other unguarded string getters here, this one needs a non-null value
                ' stored in the column.
                Return CType(Me(Me.tabletblTenancy.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblTenancy.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblTenancy.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblTenancy.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExitDate() As Date
            Get
                ' This Try exists because ExitDate may be DBNull. CType on DBNull throws
                ' InvalidCastException, which the Catch turns into an error that names the column.
                Try 
                    Return CType(Me(Me.tabletblTenancy.ExitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original cast error is kept as the inner exception, so its stack is not
                    ' lost. Callers can avoid this path by checking IsExitDateNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExitDate' in table 'tblTenancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTenancy.ExitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TenancyProposalNo() As Integer
            Get
                Try 
                    ' This guard handles DBNull in the same way as ExitDate. An Integer property
                    ' cannot return Nothing, so a missing proposal number can only be reported by
                    ' throwing.
                    Return CType(Me(Me.tabletblTenancy.TenancyProposalNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenancyProposalNo' in table 'tblTenancy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTenancy.TenancyProposalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateSigned() As Date
            Get
                ' DateSigned and DateCreated are read with no guard, so a DBNull in either one
                ' throws InvalidCastException.
                Return CType(Me(Me.tabletblTenancy.DateSignedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTenancy.DateSignedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblTenancy.CreatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblTenancy.CreatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblTenancy.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblTenancy.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExitDateNull() As Boolean
            ' DataRow.IsNull reads the current version of the row. Callers should call this before
            ' reading ExitDate to avoid the StrongTypingException.
            Return Me.IsNull(Me.tabletblTenancy.ExitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExitDateNull()
            ' Convert.DBNull is DBNull.Value, which is how a missing value is stored in a DataRow.
            ' After this call, reading ExitDate throws until a date is set again.
            Me(Me.tabletblTenancy.ExitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTenancyProposalNoNull() As Boolean
            ' Pairs with the guarded TenancyProposalNo getter. A True result means that reading
            ' the property would throw.
            Return Me.IsNull(Me.tabletblTenancy.TenancyProposalNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTenancyProposalNoNull()
            ' Clears the proposal number by storing DBNull. This is the only way here to mark it
            ' as missing, because the Integer setter cannot take Nothing.
            Me(Me.tabletblTenancy.TenancyProposalNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblActiveSuiteRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row. It is filled once by the constructor and used by every
        ''' property below.
        ''' </summary>
        Private tabletblActiveSuite As tblActiveSuiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast pins the row to tblActiveSuiteDataTable, so each column reference below
            ' resolves against that table's columns.
            Me.tabletblActiveSuite = CType(Me.Table,tblActiveSuiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuiteNo() As Integer
            Get
                ' SuiteNo, SiteID and RefNo are read with no DBNull guard, so the row must hold
                ' values in these columns before they are read.
                Return CType(Me(Me.tabletblActiveSuite.SuiteNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveSuite.SuiteNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblActiveSuite.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveSuite.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Try 
                    ' ClientID is the only guarded column in this row. A suite with no client
                    ' stores DBNull here, and reading it then raises a StrongTypingException.
                    Return CType(Me(Me.tabletblActiveSuite.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, which tells apart the same
                    ' column name used in the tenancy, suite and VLAN rows.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'tblActiveSuite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblActiveSuite.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblActiveSuite.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveSuite.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblActiveSuite.CreatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveSuite.CreatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCreated() As Date
            Get
                ' DateCreated has no guard, so a DBNull here throws InvalidCastException.
                Return CType(Me(Me.tabletblActiveSuite.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblActiveSuite.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateToReview() As Date
            Get
                ' DateToReview is read with a direct cast as well, so this column must hold a date
                ' before the property is read.
                Return CType(Me(Me.tabletblActiveSuite.DateToReviewColumn),Date)
            End Get
            Set
                Me(Me.tabletblActiveSuite.DateToReviewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReviewCount() As Integer
            Get
                ' ReviewCount is unboxed straight to Integer. A stored DBNull throws, and a
                ' missing count is never read as zero.
                Return CType(Me(Me.tabletblActiveSuite.ReviewCountColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveSuite.ReviewCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientIDNull() As Boolean
            ' Check this before reading ClientID. It returns True after SetClientIDNull, or when
            ' the column was loaded as DBNull.
            Return Me.IsNull(Me.tabletblActiveSuite.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientIDNull()
            ' Stores DBNull, so afterwards IsClientIDNull returns True and the ClientID getter
            ' throws.
            Me(Me.tabletblActiveSuite.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblActiveVLANRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row, filled once by the constructor.
        ''' </summary>
        Private tabletblActiveVLAN As tblActiveVLANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to tblActiveVLANDataTable. The VLAN column objects used below
            ' are looked up through it.
            Me.tabletblActiveVLAN = CType(Me.Table,tblActiveVLANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLAN() As String
            Get
                ' VLAN, LocationCode and SiteID are unguarded string reads, so each of them must
                ' hold a value before it is read.
                Return CType(Me(Me.tabletblActiveVLAN.VLANColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.VLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblActiveVLAN.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblActiveVLAN.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Try 
                    ' ClientID is guarded here as it is in the suite row. A DBNull client is
                    ' reported with this table's name.
                    Return CType(Me(Me.tabletblActiveVLAN.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'tblActiveVLAN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblActiveVLAN.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLANRefNo() As Integer
            Get
                ' VLANRefNo is cast straight to Integer, with no null check.
                Return CType(Me(Me.tabletblActiveVLAN.VLANRefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.VLANRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblActiveVLAN.CreatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.CreatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCreated() As Date
            Get
                ' DateCreated has no guard, so a DBNull here throws InvalidCastException.
                Return CType(Me(Me.tabletblActiveVLAN.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoOfConnection() As Integer
            Get
                ' NoOfConnection and VPNConnection are both unguarded Integer reads, so a stored
                ' DBNull in either one throws InvalidCastException instead of reading as zero.
                Return CType(Me(Me.tabletblActiveVLAN.NoOfConnectionColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.NoOfConnectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPNConnection() As Integer
            Get
                Return CType(Me(Me.tabletblActiveVLAN.VPNConnectionColumn),Integer)
            End Get
            Set
                Me(Me.tabletblActiveVLAN.VPNConnectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientIDNull() As Boolean
            ' Pairs with the guarded ClientID getter in this row, so callers can test for a
            ' missing client before reading it.
            Return Me.IsNull(Me.tabletblActiveVLAN.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientIDNull()
            ' Clears the VLAN's client by storing DBNull. Reading ClientID throws until a new
            ' value is set.
            Me(Me.tabletblActiveVLAN.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblAddressRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this address row, filled once by the constructor.
        ''' </summary>
        Private tabletblAddress As tblAddressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casting once here lets every address property use tabletblAddress without casting
            ' again.
            Me.tabletblAddress = CType(Me.Table,tblAddressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                ' ClientID is read without a guard in this table, so every address row must hold a
                ' client value before this property is read.
                Return CType(Me(Me.tabletblAddress.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblAddress.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressNo() As Integer
            Get
                ' AddressNo is cast straight to Integer, so DBNull in this column throws
                ' InvalidCastException.
                Return CType(Me(Me.tabletblAddress.AddressNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAddress.AddressNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine1() As String
            Get
                Return CType(Me(Me.tabletblAddress.AddressLine1Column),String)
            End Get
            Set
                Me(Me.tabletblAddress.AddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine2() As String
            Get
                Try 
                    ' AddressLine2 may be DBNull, and this guard reports that case as a
                    ' StrongTypingException. DataRow.IsNull on the column tells beforehand whether
                    ' the read would throw.
                    Return CType(Me(Me.tabletblAddress.AddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressLine2' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine3() As String
            Get
                Try 
                    ' AddressLine3 follows the same guarded pattern as AddressLine2.
                    Return CType(Me(Me.tabletblAddress.AddressLine3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressLine3' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AddressLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltAddressLine1() As String
            Get
                Try 
                    ' The alternative address lines are all guarded, so any of the three may hold
                    ' DBNull and must be checked with IsNull before being read.
                    Return CType(Me(Me.tabletblAddress.AltAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine1' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AltAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAddress.AltAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine2' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AltAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltAddressLine3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAddress.AltAddressLine3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine3' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AltAddressLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Try 
                    ' PostCode is guarded, so an address without a post code is stored as DBNull,
                    ' and reading it throws StrongTypingException.
                    Return CType(Me(Me.tabletblAddress.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCode' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressType() As Integer
            Get
                ' AddressType is cast straight to Integer, with no null check.
                Return CType(Me(Me.tabletblAddress.AddressTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAddress.AddressTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsPrimary() As Boolean
            Get
                ' IsPrimary is unboxed straight to Boolean. A DBNull here throws
                ' InvalidCastException instead of reading as False.
                Return CType(Me(Me.tabletblAddress.IsPrimaryColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAddress.IsPrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactName() As String
            Get
                Try 
                    ' ContactName may be DBNull, and reading it then throws a
                    ' StrongTypingException that names this column.
                    Return CType(Me(Me.tabletblAddress.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltContactName() As String
            Get
                Try 
                    ' AltContactName is guarded in the same way as ContactName.
                    Return CType(Me(Me.tabletblAddress.AltContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltContactName' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAddress.AltContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    ' Fax is the last guarded string column. A row with no fax number holds
                    ' DBNull, so check it with DataRow.IsNull before reading.
                    Return CType(Me(Me.tabletblAddress.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'tblAddress' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing Nothing or a string here goes through the row indexer, and any
                ' conversion is handled by the DataColumn.
                Me(Me.tabletblAddress.FaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
