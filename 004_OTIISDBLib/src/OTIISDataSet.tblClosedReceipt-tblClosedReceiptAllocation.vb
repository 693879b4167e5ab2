' Declares part of a dataset class with two strongly typed tables: closed receipts, and receipt
' allocations. The receipt table builds its 18 typed columns and its primary-key constraint on
' ReceiptNo in InitClass. It keeps a field for each column, and InitVars rebinds those fields
' after cloning. Rows are produced through NewRowFromBuilder, so every row is a
' tblClosedReceiptRow. That is why the typed accessors, finders and change events can cast rows
' without checks. GetTypedTableSchema adds the dataset schema to a schema set only if an identical
' schema is not already there.
Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClosedReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns the DataColumn cached by InitClass or InitVars rather than
        ''' looking the column up by name. After InitVars, it returns Nothing if the table has no
        ''' column with that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClosedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateClosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DishonouredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDishonoured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuthorisationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorisationNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CardTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also includes rows that have been deleted but not yet accepted, since
                ' such rows stay in the collection until AcceptChanges. Browsable(false) hides
                ' this property from property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedReceiptRow
            Get
                ' The cast always succeeds because NewRowFromBuilder creates every row as a
                ' tblClosedReceiptRow. An index outside 0 to Count-1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),tblClosedReceiptRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblClosedReceiptRow(ByVal row As tblClosedReceiptRow)
            ' Adding a row that already belongs to a table, or whose ReceiptNo duplicates an
            ' existing one, throws and leaves the table unchanged.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblClosedReceiptRow( _
                    ByVal ReceiptNo As Integer,  _
                    ByVal ClientID As String,  _
                    ByVal ClientCode As String,  _
                    ByVal SiteID As String,  _
                    ByVal PeriodCode As String,  _
                    ByVal ReceiptDate As Date,  _
                    ByVal AmountPaid As Decimal,  _
                    ByVal Notes As String,  _
                    ByVal Createdby As String,  _
                    ByVal DateCreated As Date,  _
                    ByVal UpdatedBy As String,  _
                    ByVal LastUpdated As Date,  _
                    ByVal Closedby As String,  _
                    ByVal DateClosed As Date,  _
                    ByVal Dishonoured As Boolean,  _
                    ByVal PaymentCode As Integer,  _
                    ByVal AuthorisationNo As String,  _
                    ByVal CardTypeID As Integer) As tblClosedReceiptRow
            ' NewRow goes through NewRowFromBuilder, so the row is already typed and detached
            ' until Rows.Add.
            Dim rowtblClosedReceiptRow As tblClosedReceiptRow = CType(Me.NewRow,tblClosedReceiptRow)
            ' Values are matched to columns by position, so this order must stay the same as the
            ' order InitClass adds the columns. For example, AmountPaid sits at index 6 and
            ' Dishonoured at index 14, with CardTypeID last at index 17, giving 18 values for 18
            ' columns. Reordering either list would put a value into the wrong column or fail the
            ' type conversion.
            Dim columnValuesArray() As Object = New Object() {ReceiptNo, ClientID, ClientCode, SiteID, PeriodCode, ReceiptDate, AmountPaid, Notes, Createdby, DateCreated, UpdatedBy, LastUpdated, Closedby, DateClosed, Dishonoured, PaymentCode, AuthorisationNo, CardTypeID}
            rowtblClosedReceiptRow.ItemArray = columnValuesArray
            ' Adding the row is where the constraints are checked. A ReceiptNo already in the
            ' table breaks the primary-key unique constraint and throws, and the row is then not
            ' added.
            Me.Rows.Add(rowtblClosedReceiptRow)
            Return rowtblClosedReceiptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByReceiptNo(ByVal ReceiptNo As Integer) As tblClosedReceiptRow
            ' Rows.Find needs a primary key, which the constraint built in InitClass supplies on
            ' ReceiptNo alone, so the key array has one element. When no row has that number, Find
            ' returns Nothing, and so does this method.
            Return CType(Me.Rows.Find(New Object() {ReceiptNo}),tblClosedReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields the rows as DataRow objects, each of which can be cast to
            ' tblClosedReceiptRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone makes the new instance through CreateInstance and copies the schema
            ' into it, but it does not set this class's column fields.
            Dim cln As tblClosedReceiptDataTable = CType(MyBase.Clone,tblClosedReceiptDataTable)
            ' InitVars points each column field at the clone's own column, looked up by name.
            ' Without it, the typed column properties of the copy would not refer to its actual
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here makes the base cloning and copying code produce a
            ' tblClosedReceiptDataTable, which Clone then casts.
            Return New tblClosedReceiptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup by name returns Nothing when the column is absent, so the field is left
            ' empty instead of an error being raised. The names must match those used in InitClass
            ' exactly.
            Me.columnReceiptNo = MyBase.Columns("ReceiptNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnReceiptDate = MyBase.Columns("ReceiptDate")
            Me.columnAmountPaid = MyBase.Columns("AmountPaid")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnDateClosed = MyBase.Columns("DateClosed")
            Me.columnDishonoured = MyBase.Columns("Dishonoured")
            Me.columnPaymentCode = MyBase.Columns("PaymentCode")
            Me.columnAuthorisationNo = MyBase.Columns("AuthorisationNo")
            Me.columnCardTypeID = MyBase.Columns("CardTypeID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are created with no namespace, as XML elements, in the order that the
            ' positional value array in AddtblClosedReceiptRow relies on.
            Me.columnReceiptNo = New Global.System.Data.DataColumn("ReceiptNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptNo)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnReceiptDate = New Global.System.Data.DataColumn("ReceiptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptDate)
            Me.columnAmountPaid = New Global.System.Data.DataColumn("AmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPaid)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnUpdatedBy = New Global.System.Data.DataColumn("UpdatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnClosedby = New Global.System.Data.DataColumn("Closedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedby)
            Me.columnDateClosed = New Global.System.Data.DataColumn("DateClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateClosed)
            Me.columnDishonoured = New Global.System.Data.DataColumn("Dishonoured", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDishonoured)
            Me.columnPaymentCode = New Global.System.Data.DataColumn("PaymentCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentCode)
            Me.columnAuthorisationNo = New Global.System.Data.DataColumn("AuthorisationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorisationNo)
            Me.columnCardTypeID = New Global.System.Data.DataColumn("CardTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardTypeID)
            ' Passing true makes this unique constraint the table's primary key. FindByReceiptNo
            ' depends on that key, and Rows.Add rejects duplicate receipt numbers because of it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReceiptNo}, true))
            ' Sixteen columns, ReceiptNo through PaymentCode, reject DBNull. AuthorisationNo and
            ' CardTypeID are the only two left nullable, so rows may omit them, while any other
            ' column left null fails when the row is added.
            Me.columnReceiptNo.AllowDBNull = false
            Me.columnReceiptNo.Unique = true
            Me.columnClientID.AllowDBNull = false
            Me.columnClientCode.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnReceiptDate.AllowDBNull = false
            Me.columnAmountPaid.AllowDBNull = false
            Me.columnNotes.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnClosedby.AllowDBNull = false
            Me.columnDateClosed.AllowDBNull = false
            Me.columnDishonoured.AllowDBNull = false
            Me.columnPaymentCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClosedReceiptRow() As tblClosedReceiptRow
            ' The new row is detached: it is not counted or findable until it is passed to
            ' AddtblClosedReceiptRow.
            Return CType(Me.NewRow,tblClosedReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every new row, including rows made while loading or
            ' merging. That is what guarantees the typed casts elsewhere in this class.
            Return New tblClosedReceiptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reporting the typed row class lets the base table create row arrays of the right
            ' type.
            Return GetType(tblClosedReceiptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when at least one handler is attached, which avoids
            ' building an event-argument object for nobody.
            If (Not (Me.tblClosedReceiptRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClosedReceiptRowChanged(Me, New tblClosedReceiptRowChangeEvent(CType(e.Row,tblClosedReceiptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The changing notifications fire before the change is committed, so an exception
            ' thrown by a handler here can stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClosedReceiptRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClosedReceiptRowChanging(Me, New tblClosedReceiptRowChangeEvent(CType(e.Row,tblClosedReceiptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion, the row's state is Deleted, so handlers reading its current values
            ' may get an error, while the original version can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClosedReceiptRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClosedReceiptRowDeleted(Me, New tblClosedReceiptRowChangeEvent(CType(e.Row,tblClosedReceiptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires before the row is marked deleted, while its current values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClosedReceiptRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClosedReceiptRowDeleting(Me, New tblClosedReceiptRowChangeEvent(CType(e.Row,tblClosedReceiptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClosedReceiptRow(ByVal row As tblClosedReceiptRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted. No deletion is
            ' then recorded for a later database update, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type describes the table as any XSD content followed by
            ' diffgram content, plus two fixed attributes naming the dataset namespace and the
            ' table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is built only to read its namespace and its
            ' serializable schema.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema wildcard occur any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set means exactly one element from the diffgram
            ' namespace is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values force any instance attribute to equal the dataset's namespace and the
            ' table class name. For example, tableTypeName must read tblClosedReceiptDataTable.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClosedReceiptDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is compared byte
            ' for byte with the dataset schema. The dataset schema is added only when none of them
            ' matches, so repeated calls do not register the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate schema is
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from a previous, longer
                        ' candidate from remaining at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte loop runs only
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per pass and stops at the
                            ' first unequal pair or at the end of s1. The condition has its side
                            ' effects in ReadByte, so the loop body is empty.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the existing schema
                            ' is kept by returning without adding.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace is absent from the set or no byte
            ' comparison matched, so the dataset schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClosedReceiptAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one DataColumn of the allocation table so it can be reached without a
        ''' name lookup.
        ''' </summary>
        Private columnReceiptNo As Global.System.Data.DataColumn
        
        Private columnAllocatedAmt As Global.System.Data.DataColumn
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built, so schema and XML use
            ' tblClosedReceiptAllocation.
            Me.TableName = "tblClosedReceiptAllocation"
            ' BeginInit and EndInit bracket the schema set-up in InitClass as one initialization
            ' step, in the order DataTable expects for ISupportInitialize.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies table-level settings from an existing table but builds no
            ' columns of its own. It reads table.DataSet throughout, so the source table must
            ' belong to a dataset, or these comparisons throw.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source table's dataset. In the other cases they are left to come from whatever
            ' dataset this table later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' dataset-level value to fall back on.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table's schema and data from the serialization
            ' stream. InitVars then binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
