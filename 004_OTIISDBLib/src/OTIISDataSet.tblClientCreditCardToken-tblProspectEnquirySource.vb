' Defines two typed tables inside the OTIISDataSet DataSet. One holds rows keyed by a unique
' string ClientID with token and expiry strings; the other holds rows keyed by an integer
' EnquirySourceID with a description. Each table wraps the base DataTable so callers work with
' typed rows. Rows are created through NewRowFromBuilder, and add, find and remove pass straight
' to Rows. The OnRow overrides re-raise the base row notifications as typed events once the base
' handling has run. A new table builds its columns in InitClass, while cloned or deserialized
' tables rebind their column fields through InitVars, and this must happen before any typed
' accessor is used. GetTypedTableSchema supplies the XML schema type and adds the DataSet schema
' to the caller's set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientCreditCardTokenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base class has finished its own RowChanged handling;
        ''' handlers get the row already cast to tblClientCreditCardTokenRow together with the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCreditCardTokenRowChanged As tblClientCreditCardTokenRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still readable, so handlers can inspect its
        ''' values before the delete takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCreditCardTokenRowDeleting As tblClientCreditCardTokenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientCreditCardTokenRowDeleted As tblClientCreditCardTokenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblClientCreditCardTokenRow(ByVal row As tblClientCreditCardTokenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblClientCreditCardTokenRow(ByVal ClientID As String, ByVal Token As String, ByVal CardExpDate As String) As tblClientCreditCardTokenRow
            Dim rowtblClientCreditCardTokenRow As tblClientCreditCardTokenRow = CType(Me.NewRow,tblClientCreditCardTokenRow)
            Dim columnValuesArray() As Object = New Object() {ClientID, Token, CardExpDate}
            rowtblClientCreditCardTokenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblClientCreditCardTokenRow)
            Return rowtblClientCreditCardTokenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClientID(ByVal ClientID As String) As tblClientCreditCardTokenRow
            ' Rows.Find searches the primary key, which InitClass sets to ClientID through
            ' Constraint1; a ClientID with no matching row gives Nothing rather than an exception.
            Return CType(Me.Rows.Find(New Object() {ClientID}),tblClientCreditCardTokenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so For Each over the table yields the typed rows that
            ' NewRowFromBuilder created.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance obtained from CreateInstance,
            ' but the typed column fields on that instance start unset. InitVars rebinds them by
            ' name; without this step the clone's column accessors would return Nothing.
            Dim cln As tblClientCreditCardTokenDataTable = CType(MyBase.Clone,tblClientCreditCardTokenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding this lets the base Clone and Copy produce this typed class instead of a
            ' plain DataTable, which the cast in Clone depends on.
            Return New tblClientCreditCardTokenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in an existing schema; a name that is absent leaves the
            ' field as Nothing rather than throwing.
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnToken = MyBase.Columns("Token")
            Me.columnCardExpDate = MyBase.Columns("CardExpDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added fixes ClientID, Token, CardExpDate as the
            ' ItemArray order used by AddtblClientCreditCardTokenRow.
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnToken = New Global.System.Data.DataColumn("Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToken)
            Me.columnCardExpDate = New Global.System.Data.DataColumn("CardExpDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardExpDate)
            ' The final True makes this unique constraint the primary key, which FindByClientID
            ' needs for Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientID}, true))
            ' All three columns reject DBNull, so a row missing any value fails when it is added.
            ' ClientID allows at most 20 characters, Token 22 and CardExpDate 6.
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.Unique = true
            Me.columnClientID.MaxLength = 20
            Me.columnToken.AllowDBNull = false
            Me.columnToken.MaxLength = 22
            Me.columnCardExpDate.AllowDBNull = false
            Me.columnCardExpDate.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClientCreditCardTokenRow() As tblClientCreditCardTokenRow
            ' Returns a detached typed row; it joins the table only when passed to
            ' AddtblClientCreditCardTokenRow.
            Return CType(Me.NewRow,tblClientCreditCardTokenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this for every row it creates, so each row in the table is a
            ' tblClientCreditCardTokenRow and the casts elsewhere hold.
            Return New tblClientCreditCardTokenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, so the arrays of rows it builds use
            ' this type.
            Return GetType(tblClientCreditCardTokenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the backing event field first skips building the event arguments and
            ' casting the row when no handler is attached.
            If (Not (Me.tblClientCreditCardTokenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClientCreditCardTokenRowChanged(Me, New tblClientCreditCardTokenRowChangeEvent(CType(e.Row,tblClientCreditCardTokenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClientCreditCardTokenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClientCreditCardTokenRowChanging(Me, New tblClientCreditCardTokenRowChangeEvent(CType(e.Row,tblClientCreditCardTokenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClientCreditCardTokenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClientCreditCardTokenRowDeleted(Me, New tblClientCreditCardTokenRowChangeEvent(CType(e.Row,tblClientCreditCardTokenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClientCreditCardTokenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClientCreditCardTokenRowDeleting(Me, New tblClientCreditCardTokenRowChangeEvent(CType(e.Row,tblClientCreditCardTokenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClientCreditCardTokenRow(ByVal row As tblClientCreditCardTokenRow)
            ' Rows.Remove takes the row out of the collection completely instead of marking it
            ' Deleted, so it leaves no pending delete in the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type made of a sequence of two wildcard elements and two fixed
            ' attributes that name the DataSet namespace and this table type. It then makes sure
            ' the whole DataSet schema is present in xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the W3C XML Schema namespace,
            ' with lax validation, to carry an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard takes one element from the ADO.NET diffgram namespace; MaxOccurs
            ' keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A throwaway OTIISDataSet supplies the namespace value and the schema that is written
            ' out below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClientCreditCardTokenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema with the same target namespace may already be registered. Each candidate is
            ' compared byte for byte after serialization so that an identical schema is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so that its length reflects only the
                        ' schema being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap filter; for example, 1200
                        ' bytes against 1180 skips the byte scan entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes agree and stops at the end
                            ' of s1 or at the first mismatch.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the type is returned without changing xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found; a different schema with the same target
            ' namespace does not stop this Add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblProspectEnquirySourceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are bound by InitClass or InitVars; the column accessor properties return
        ''' them and return Nothing until one of those has run.
        ''' </summary>
        Private columnEnquirySourceID As Global.System.Data.DataColumn
        
        Private columnEnquirySourceDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectEnquirySource"
            ' BeginInit and EndInit bracket the column and constraint setup in InitClass as a
            ' single initialization block.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an untyped table but not its columns or rows.
            ' table.DataSet must not be Nothing, because each comparison reads it.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value; otherwise
            ' it is left to follow whichever DataSet this table later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two culture objects with the
            ' same name count as equal.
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
            ' The base constructor restores the schema and rows from the serialized data, and
            ' InitVars then points the column fields at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnquirySourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnquirySourceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnquirySourceDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnquirySourceDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProspectEnquirySourceRow
            Get
                ' The cast relies on NewRowFromBuilder producing typed rows; an index outside 0 to
                ' Count - 1 throws from Rows.
                Return CType(Me.Rows(index),tblProspectEnquirySourceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other three events, this one carries the row already cast to
        ''' tblProspectEnquirySourceRow together with the DataRowAction of the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProspectEnquirySourceRowChanging As tblProspectEnquirySourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProspectEnquirySourceRowChanged As tblProspectEnquirySourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProspectEnquirySourceRowDeleting As tblProspectEnquirySourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProspectEnquirySourceRowDeleted As tblProspectEnquirySourceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblProspectEnquirySourceRow(ByVal row As tblProspectEnquirySourceRow)
            ' Adds an existing detached row; the base collection rejects a row that belongs to
            ' another table or is already in this one.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblProspectEnquirySourceRow(ByVal EnquirySourceID As Integer, ByVal EnquirySourceDescription As String) As tblProspectEnquirySourceRow
            Dim rowtblProspectEnquirySourceRow As tblProspectEnquirySourceRow = CType(Me.NewRow,tblProspectEnquirySourceRow)
            Dim columnValuesArray() As Object = New Object() {EnquirySourceID, EnquirySourceDescription}
            rowtblProspectEnquirySourceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblProspectEnquirySourceRow)
            Return rowtblProspectEnquirySourceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEnquirySourceID(ByVal EnquirySourceID As Integer) As tblProspectEnquirySourceRow
            ' Rows.Find expects the table's primary key to be the single EnquirySourceID column;
            ' an ID with no matching row, such as 0 in an empty table, gives Nothing.
            Return CType(Me.Rows.Find(New Object() {EnquirySourceID}),tblProspectEnquirySourceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerating Rows lets For Each walk the typed enquiry-source rows in collection
            ' order.
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
