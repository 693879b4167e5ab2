' Defines a typed in-memory table of closed extension allocation records inside OTIISDataSet, one
' row per record keyed by ExtensionRefNo. InitClass builds the twenty-one columns in a fixed
' order, sets which columns reject nulls, and makes ExtensionRefNo the primary key. InitVars later
' rebinds the column fields by name, and Clone relies on that after the schema is copied.
' NewRowFromBuilder makes every row a tblClosedExtensionAllocationRow, so the add, find, indexer
' and event wrappers cast without checking. GetTypedTableSchema describes the table for XML schema
' export and adds the dataset schema to a schema set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClosedExtensionAllocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field holds the DataColumn that InitClass created or that InitVars found by
        ''' name. The accessor properties return these references, so they are only correct while
        ''' they point at columns in this table's own Columns collection.
        ''' </summary>
        Private columnExtension As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnExtensionRefNo As Global.System.Data.DataColumn
        
        Private columnContactNo As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ListPrice and Price are both Decimal columns, and no rule in this table ties one value
        ''' to the other.
        ''' </summary>
        Private columnListPrice As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' StartDate and Enddate are separate required Date columns, and no check here makes one
        ''' precede the other.
        ''' </summary>
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEnddate As Global.System.Data.DataColumn
        
        Private columnIsIntercept As Global.System.Data.DataColumn
        
        Private columnOrgID As Global.System.Data.DataColumn
        
        Private columnChargeUnit As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnUpdatedBy As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnClosedby As Global.System.Data.DataColumn
        
        Private columnClosedTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column accessors such as this one return the stored field. Callers can then build
        ''' expressions, sort keys or lookups against the column object instead of its name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnddateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnddate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsInterceptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIntercept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrgIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChargeUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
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
        Public ReadOnly Property ClosedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosedTime
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in the Rows collection, including rows marked Deleted until changes
        ''' are accepted, so it can exceed the number of live records. Browsable(false) keeps it out
        ''' of property grids.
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
        ''' Indexes Rows by position and casts the result to the typed row. An index below zero, or
        ''' at Count or beyond, throws from the Rows collection rather than returning Nothing. The
        ''' cast holds because NewRowFromBuilder creates every row of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblClosedExtensionAllocationRow
            Get
                Return CType(Me.Rows(index),tblClosedExtensionAllocationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base handlers
        ''' run. Each carries the row already cast to the typed class and the DataRowAction from the
        ''' original arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClosedExtensionAllocationRowChanging As tblClosedExtensionAllocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClosedExtensionAllocationRowChanged As tblClosedExtensionAllocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClosedExtensionAllocationRowDeleting As tblClosedExtensionAllocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClosedExtensionAllocationRowDeleted As tblClosedExtensionAllocationRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere, normally one from NewtblClosedExtensionAllocationRow.
        ''' Rows.Add enforces the non-null columns and the ExtensionRefNo key, so a row with a
        ''' required column unset or a repeated ExtensionRefNo throws and is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblClosedExtensionAllocationRow(ByVal row As tblClosedExtensionAllocationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The parameters map by position onto the column order
        ''' that InitClass creates, so reordering either side puts values into the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblClosedExtensionAllocationRow( _
                    ByVal Extension As String,  _
                    ByVal LocationCode As String,  _
                    ByVal ExtensionRefNo As Integer,  _
                    ByVal ContactNo As Integer,  _
                    ByVal SiteID As String,  _
                    ByVal ClientID As String,  _
                    ByVal ClientCode As String,  _
                    ByVal ListPrice As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal StartDate As Date,  _
                    ByVal Enddate As Date,  _
                    ByVal IsIntercept As Boolean,  _
                    ByVal OrgID As Integer,  _
                    ByVal ChargeUnit As Integer,  _
                    ByVal Note As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal DateCreated As Date,  _
                    ByVal UpdatedBy As String,  _
                    ByVal LastUpdated As Date,  _
                    ByVal Closedby As String,  _
                    ByVal ClosedTime As Date) As tblClosedExtensionAllocationRow
            Dim rowtblClosedExtensionAllocationRow As tblClosedExtensionAllocationRow = CType(Me.NewRow,tblClosedExtensionAllocationRow)
            ' The array runs from Extension first to ClosedTime last, matching column indexes 0 to
            ' 20. For example, Price sits at position 8 and lands in the Price column because that
            ' column is the ninth one InitClass adds.
            Dim columnValuesArray() As Object = New Object() {Extension, LocationCode, ExtensionRefNo, ContactNo, SiteID, ClientID, ClientCode, ListPrice, Price, StartDate, Enddate, IsIntercept, OrgID, ChargeUnit, Note, CreatedBy, DateCreated, UpdatedBy, LastUpdated, Closedby, ClosedTime}
            ' ItemArray converts each value to its column type while the row is still detached. A
            ' value that cannot convert throws here, before the table is touched.
            rowtblClosedExtensionAllocationRow.ItemArray = columnValuesArray
            ' The key and null rules are enforced at this point. On a duplicate ExtensionRefNo,
            ' Rows.Add throws a ConstraintException and the new row stays detached.
            Me.Rows.Add(rowtblClosedExtensionAllocationRow)
            Return rowtblClosedExtensionAllocationRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass sets on ExtensionRefNo. The
        ''' one-element key array matches that single key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByExtensionRefNo(ByVal ExtensionRefNo As Integer) As tblClosedExtensionAllocationRow
            ' Rows.Find returns Nothing when no row has the number, and the cast keeps Nothing as
            ' Nothing, so callers must test the result before using it.
            Return CType(Me.Rows.Find(New Object() {ExtensionRefNo}),tblClosedExtensionAllocationRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields each row in collection order
        ''' as Object and callers cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema into a fresh instance obtained from CreateInstance.
        ''' InitVars then rebinds the clone's column fields by name, so the clone's accessors return
        ''' its own copied columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClosedExtensionAllocationDataTable = CType(MyBase.Clone,tblClosedExtensionAllocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs a new empty table of the same kind, for example
        ''' during Clone, so copies stay this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClosedExtensionAllocationDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by its exact name. A name absent from Columns leaves that field
        ''' Nothing, so any column renamed in InitClass must be renamed here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnExtensionRefNo = MyBase.Columns("ExtensionRefNo")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEnddate = MyBase.Columns("Enddate")
            Me.columnIsIntercept = MyBase.Columns("IsIntercept")
            Me.columnOrgID = MyBase.Columns("OrgID")
            Me.columnChargeUnit = MyBase.Columns("ChargeUnit")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnClosedTime = MyBase.Columns("ClosedTime")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the fixed order that the positional add overload and its value
        ''' array depend on. It then adds the key constraint and the null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is built with no expression and mapped as an XML element, so it
            ' serializes as a child element of the row.
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnExtensionRefNo = New Global.System.Data.DataColumn("ExtensionRefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtensionRefNo)
            Me.columnContactNo = New Global.System.Data.DataColumn("ContactNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNo)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEnddate = New Global.System.Data.DataColumn("Enddate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnddate)
            Me.columnIsIntercept = New Global.System.Data.DataColumn("IsIntercept", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIntercept)
            Me.columnOrgID = New Global.System.Data.DataColumn("OrgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgID)
            Me.columnChargeUnit = New Global.System.Data.DataColumn("ChargeUnit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeUnit)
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
            Me.columnClosedby = New Global.System.Data.DataColumn("Closedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedby)
            Me.columnClosedTime = New Global.System.Data.DataColumn("ClosedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedTime)
            ' Passing True makes this unique constraint the primary key on ExtensionRefNo.
            ' FindByExtensionRefNo depends on that key, and Rows.Find cannot work on a table
            ' without one.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnExtensionRefNo}, true))
            Me.columnExtension.AllowDBNull = false
            Me.columnLocationCode.AllowDBNull = false
            Me.columnExtensionRefNo.AllowDBNull = false
            ' With this flag and the key above, a second row with ExtensionRefNo 5 makes Rows.Add
            ' throw while the first row with 5 is still in the table.
            Me.columnExtensionRefNo.Unique = true
            Me.columnContactNo.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnClientID.AllowDBNull = false
            Me.columnClientCode.AllowDBNull = false
            Me.columnListPrice.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnEnddate.AllowDBNull = false
            Me.columnIsIntercept.AllowDBNull = false
            ' OrgID and Note get no AllowDBNull line, so they keep the DataColumn default and
            ' accept DBNull. Every other column rejects DBNull when a row is added.
            Me.columnChargeUnit.AllowDBNull = false
            Me.columnCreatedBy.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnUpdatedBy.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnClosedby.AllowDBNull = false
            Me.columnClosedTime.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not part of Rows until it is
        ''' passed to the single-argument add overload, so fill the required columns first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClosedExtensionAllocationRow() As tblClosedExtensionAllocationRow
            Return CType(Me.NewRow,tblClosedExtensionAllocationRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every new row, including rows created while loading or merging.
        ''' That is why the casts to the typed row elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClosedExtensionAllocationRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it where it needs the row
        ''' type, such as when creating typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedExtensionAllocationRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so the DataTable's own listeners see the change before the
        ''' typed event does. The handler check only avoids building an event-argument object when
        ''' nobody is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblClosedExtensionAllocationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClosedExtensionAllocationRowChanged(Me, New tblClosedExtensionAllocationRowChangeEvent(CType(e.Row,tblClosedExtensionAllocationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. The typed row handed to subscribers is the same
        ''' object as e.Row, only cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClosedExtensionAllocationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClosedExtensionAllocationRowChanging(Me, New tblClosedExtensionAllocationRowChangeEvent(CType(e.Row,tblClosedExtensionAllocationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row is deleted. The row passed is in the Deleted state, so reading its
        ''' current values through the typed accessors throws unless the Original version is
        ''' requested.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClosedExtensionAllocationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClosedExtensionAllocationRowDeleted(Me, New tblClosedExtensionAllocationRowChangeEvent(CType(e.Row,tblClosedExtensionAllocationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's values are still readable. This is the point at
        ''' which data from a row about to be deleted can still be captured.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClosedExtensionAllocationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClosedExtensionAllocationRowDeleting(Me, New tblClosedExtensionAllocationRowChangeEvent(CType(e.Row,tblClosedExtensionAllocationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. As a
        ''' result, no pending delete is left for a later database update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClosedExtensionAllocationRow(ByVal row As tblClosedExtensionAllocationRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is exposed on its own. It is a sequence
        ''' of a lax any-element from the XML Schema namespace (zero to unbounded) followed by a
        ''' required lax any-element from the diffgram namespace, plus fixed attributes naming the
        ''' dataset namespace and this table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the serializable schema, and
            ' it never holds data.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram block required, while the schema block before it may
            ' be absent.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClosedExtensionAllocationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains checks by target namespace only, so a hit still needs the byte comparison
            ' below to prove the schemas are identical.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema once. s2 is cleared and refilled for each
                    ' candidate, so its length reflects only the current schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, and only schemas of equal
                        ' length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1. With
                            ' two 400-byte streams that first differ at offset 37, Position ends
                            ' at 38 rather than 400, so that candidate is rejected and the next
                            ' one is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is kept and the set is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit path, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set has no schema for this namespace or none of those schemas
            ' matches byte for byte. In that case the dataset schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
