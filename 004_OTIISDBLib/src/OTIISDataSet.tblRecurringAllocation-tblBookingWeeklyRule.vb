' Defines strongly typed ADO.NET tables inside the OTIISDataSet DataSet: one for recurring
' allocation records and one for weekly booking rules. The recurring allocation table creates its
' 23 columns in InitClass and makes the auto-incrementing RefNo column its primary key. InitVars
' rebinds the cached column fields by name whenever the columns already exist, as after Clone. Row
' changes pass through the DataTable overrides, which run the base behaviour first and then raise
' typed events that carry the row cast to its typed class. GetTypedTableSchema supplies the XML
' schema type for serialization, and the weekly rule table exposes its columns and rows through
' typed properties.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRecurringAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each cached column field is set in one of two ways: InitClass assigns it when it creates
        ''' the column, or InitVars finds an existing column by name. Renaming a column therefore
        ''' means changing both methods.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnItemCode As Global.System.Data.DataColumn
        
        Private columnItemType As Global.System.Data.DataColumn
        
        Private columnListPrice As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike StartDate, Enddate is not made non-nullable in InitClass, so a stored row may
        ''' have no end date.
        ''' </summary>
        Private columnEnddate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Note is nullable. In this table only Note, Enddate and ClientCode may hold DBNull, apart
        ''' from the columns InitClass marks as required.
        ''' </summary>
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnUpdatedBy As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnChargeUnit As Global.System.Data.DataColumn
        
        Private columnReverseProrata As Global.System.Data.DataColumn
        
        Private columnProrataPaid As Global.System.Data.DataColumn
        
        Private columnTerminated As Global.System.Data.DataColumn
        
        Private columnLastDateBilled As Global.System.Data.DataColumn
        
        Private columnAcceptMarkup As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ClientCode is also left nullable, even though the row-adding overload always supplies a
        ''' string for it.
        ''' </summary>
        Private columnClientCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised after the base OnRowDeleted has run. At that point the row's state is Deleted, so
        ''' handlers must read its values through DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblRecurringAllocationRowDeleted As tblRecurringAllocationRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewtblRecurringAllocationRow on this table. Rows.Add throws if
        ''' the row already belongs to a table, if a required column is DBNull, or if RefNo would
        ''' duplicate an existing key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblRecurringAllocationRow(ByVal row As tblRecurringAllocationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it, so the caller can read the
        ''' RefNo that was assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblRecurringAllocationRow(ByVal ClientID As String, ByVal SiteID As String, ByVal ItemID As String, ByVal ItemCode As String, ByVal ItemType As Integer, ByVal ListPrice As Decimal, ByVal Price As Decimal, ByVal Qty As Integer, ByVal StartDate As Date, ByVal Enddate As Date, ByVal Note As String, ByVal CreatedBy As String, ByVal DateCreated As Date, ByVal UpdatedBy As String, ByVal LastUpdated As Date, ByVal ChargeUnit As Integer, ByVal ReverseProrata As Boolean, ByVal ProrataPaid As Boolean, ByVal Terminated As Boolean, ByVal LastDateBilled As Date, ByVal AcceptMarkup As Boolean, ByVal ClientCode As String) As tblRecurringAllocationRow
            Dim rowtblRecurringAllocationRow As tblRecurringAllocationRow = CType(Me.NewRow,tblRecurringAllocationRow)
            ' Values are matched to columns by position, in the order InitClass adds them. The
            ' leading Nothing fills RefNo, which leaves that column to its auto-increment value.
            ' ClientID lands at index 1, SiteID at index 2, and so on up to ClientCode at index
            ' 22. Because Enddate is passed as a Date, this overload cannot store a null end date;
            ' build the row with NewtblRecurringAllocationRow for that case.
            Dim columnValuesArray() As Object = New Object() {Nothing, ClientID, SiteID, ItemID, ItemCode, ItemType, ListPrice, Price, Qty, StartDate, Enddate, Note, CreatedBy, DateCreated, UpdatedBy, LastUpdated, ChargeUnit, ReverseProrata, ProrataPaid, Terminated, LastDateBilled, AcceptMarkup, ClientCode}
            rowtblRecurringAllocationRow.ItemArray = columnValuesArray
            ' Constraints are checked here. On a violation the method throws before returning, and
            ' the row stays detached.
            Me.Rows.Add(rowtblRecurringAllocationRow)
            Return rowtblRecurringAllocationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblRecurringAllocationRow
            ' Rows.Find works because Constraint1 in InitClass made RefNo the primary key. It
            ' returns Nothing when no row has the given RefNo.
            Return CType(Me.Rows.Find(New Object() {RefNo}),tblRecurringAllocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the same rows as Rows, typed only as Object. Callers that iterate the
            ' table must cast each item to tblRecurringAllocationRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance obtained through
            ' CreateInstance. InitVars must run afterwards so the clone's cached fields refer to
            ' the clone's own columns.
            Dim cln As tblRecurringAllocationDataTable = CType(MyBase.Clone,tblRecurringAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this typed class means base operations such as Clone and Copy produce a
            ' tblRecurringAllocationDataTable rather than a plain DataTable.
            Return New tblRecurringAllocationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup returns Nothing for a column that does not exist, so a renamed or
            ' missing column leaves its field Nothing and its typed accessor unusable.
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEnddate = MyBase.Columns("Enddate")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnChargeUnit = MyBase.Columns("ChargeUnit")
            Me.columnReverseProrata = MyBase.Columns("ReverseProrata")
            Me.columnProrataPaid = MyBase.Columns("ProrataPaid")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnLastDateBilled = MyBase.Columns("LastDateBilled")
            Me.columnAcceptMarkup = MyBase.Columns("AcceptMarkup")
            Me.columnClientCode = MyBase.Columns("ClientCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and AddtblRecurringAllocationRow relies on that
            ' order for its positional value array. Inserting or reordering columns here shifts
            ' every later value in that array.
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnItemCode = New Global.System.Data.DataColumn("ItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEnddate = New Global.System.Data.DataColumn("Enddate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnddate)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnUpdatedBy = New Global.System.Data.DataColumn("UpdatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnChargeUnit = New Global.System.Data.DataColumn("ChargeUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeUnit)
            Me.columnReverseProrata = New Global.System.Data.DataColumn("ReverseProrata", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReverseProrata)
            Me.columnProrataPaid = New Global.System.Data.DataColumn("ProrataPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrataPaid)
            Me.columnTerminated = New Global.System.Data.DataColumn("Terminated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminated)
            Me.columnLastDateBilled = New Global.System.Data.DataColumn("LastDateBilled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDateBilled)
            Me.columnAcceptMarkup = New Global.System.Data.DataColumn("AcceptMarkup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptMarkup)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            ' The final True marks this unique constraint as the primary key. That key is what
            ' lets FindByRefNo call Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo}, true))
            ' With the default seed and step, the first row added gets RefNo 0 and the next gets
            ' 1. ReadOnly prevents a caller from changing the key once the row is in the table.
            Me.columnRefNo.AutoIncrement = true
            Me.columnRefNo.AllowDBNull = false
            Me.columnRefNo.ReadOnly = true
            Me.columnRefNo.Unique = true
            ' A row with DBNull in any of the columns below is rejected when it is added or when
            ' its edit ends.
            Me.columnClientID.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnItemID.AllowDBNull = false
            Me.columnItemCode.AllowDBNull = false
            Me.columnItemType.AllowDBNull = false
            Me.columnListPrice.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnQty.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnChargeUnit.AllowDBNull = false
            Me.columnReverseProrata.AllowDBNull = false
            Me.columnProrataPaid.AllowDBNull = false
            Me.columnTerminated.AllowDBNull = false
            Me.columnLastDateBilled.AllowDBNull = false
            Me.columnAcceptMarkup.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblRecurringAllocationRow() As tblRecurringAllocationRow
            ' Returns a detached row carrying column defaults. It joins the table only when passed
            ' to AddtblRecurringAllocationRow or Rows.Add.
            Return CType(Me.NewRow,tblRecurringAllocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, so every row this table creates is a
            ' tblRecurringAllocationRow. The casts in NewtblRecurringAllocationRow and the adding
            ' overload depend on that.
            Return New tblRecurringAllocationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class so that base operations which allocate row arrays create
            ' arrays of tblRecurringAllocationRow.
            Return GetType(tblRecurringAllocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Each of the four row-event overrides calls the base method first. Listeners on the
            ' untyped DataTable events are therefore notified before the typed event fires with
            ' the cast row and the same DataRowAction.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblRecurringAllocationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblRecurringAllocationRowChanged(Me, New tblRecurringAllocationRowChangeEvent(CType(e.Row,tblRecurringAllocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Changing event fires before the proposed values are committed to the row.
            ' Handlers see the change while it is still in progress.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblRecurringAllocationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblRecurringAllocationRowChanging(Me, New tblRecurringAllocationRowChangeEvent(CType(e.Row,tblRecurringAllocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call has already marked the row Deleted, so typed handlers receive a row
            ' whose current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblRecurringAllocationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblRecurringAllocationRowDeleted(Me, New tblRecurringAllocationRowChangeEvent(CType(e.Row,tblRecurringAllocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row is still intact, so handlers can still read its current values
            ' before it is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblRecurringAllocationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblRecurringAllocationRowDeleting(Me, New tblRecurringAllocationRowChangeEvent(CType(e.Row,tblRecurringAllocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblRecurringAllocationRow(ByVal row As tblRecurringAllocationRow)
            ' Unlike DataRow.Delete, Rows.Remove takes the row out of the collection at once. No
            ' Deleted state is left for a later AcceptChanges or update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how System.Xml.Schema expresses unbounded, so any
            ' number of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one DiffGram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblRecurringAllocationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to the caller's set unless a byte comparison matches one
            ' already held under the same target namespace. For example, calling this twice with
            ' the same set adds the schema on the first call and returns early on the second.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate schema is
                    ' then compared against those bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written to it, so bytes from
                        ' the previous candidate never take part in the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without any byte
                        ' reads.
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
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the set holds nothing under the target namespace or when
            ' no candidate matched. The schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblBookingWeeklyRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table name is set before InitClass runs. Wrapping column and constraint creation in
        ''' BeginInit and EndInit applies it as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookingWeeklyRule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, meaning the culture name, rather than by
            ' object identity.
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
            ' The base constructor restores the columns from the serialized stream. InitVars then
            ' rebinds the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the DataColumn objects themselves. They can be used in row
        ''' indexers, Select filters or expressions without looking columns up by name.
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
        Public ReadOnly Property DayOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayOfWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenMinuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenMinute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AfterHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfterHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AfterMinuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfterMinute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseMinuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseMinute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CloseAllDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseAllDay
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) hides it from designer property grids.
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
        ''' Casts the row at a zero-based position to its typed class. An index outside 0 to Count
        ''' minus one makes Rows throw IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBookingWeeklyRuleRow
            Get
                Return CType(Me.Rows(index),tblBookingWeeklyRuleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing and Changed are the typed counterparts of the DataTable RowChanging and
        ''' RowChanged events, and each handler receives a tblBookingWeeklyRuleRowChangeEventHandler
        ''' argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingWeeklyRuleRowChanging As tblBookingWeeklyRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblBookingWeeklyRuleRowChanged As tblBookingWeeklyRuleRowChangeEventHandler
        
    End Class
    
End Class
