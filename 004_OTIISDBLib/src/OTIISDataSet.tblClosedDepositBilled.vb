' Defines the strongly typed DataTable for closed deposit-billed records: seventeen typed columns,
' a primary key on DepositBillNo, typed row access, and typed row-change events. InitClass builds
' the schema. InitVars rebinds the column fields whenever columns already exist, which happens
' after deserialization or cloning. Rows are created through NewRowFromBuilder, so every row the
' table holds is a tblClosedDepositBilledRow, and the casts in the indexer, the finder and the
' event overrides depend on that. GetTypedTableSchema is a static helper that describes the table
' for XML schema export and registers the containing DataSet's schema once per schema set.
Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClosedDepositBilledDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table, but not its columns or rows.
        ''' The source table must belong to a DataSet, because its DataSet is dereferenced for the
        ''' comparisons below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the owning set's value, so a table
            ' that simply follows its DataSet is not pinned to an explicit value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings. For example, "en-US" against
            ' "en-US" copies nothing, while "fr-FR" against "en-US" gives this table its own
            ' locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the table overrides its DataSet's namespace, which
            ' keeps it inherited otherwise.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns, rows and constraints from the serialized state.
        ''' The typed column fields are still unset at that point, so InitVars must run afterwards,
        ''' or every column accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field that InitClass or InitVars last assigned. The
        ''' returned column belongs to this table instance, so a clone reports its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepositBillNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositBillNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BilledAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilledAmt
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
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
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
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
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
        Public ReadOnly Property CreatedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedby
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
        Public ReadOnly Property UpdatedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedby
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
        ''' Returns the same value as Rows.Count. It is hidden from property browsers.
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
        ''' Positional typed access. An index outside 0 to Count-1 throws from the Rows collection
        ''' before any cast happens, and the cast succeeds because every row is created by
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClosedDepositBilledRow
            Get
                Return CType(Me.Rows(index),tblClosedDepositBilledRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that the caller built, normally through NewtblClosedDepositBilledRow. A
        ''' duplicate DepositBillNo or a DBNull in a non-nullable column is rejected by the
        ''' constraints set up in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblClosedDepositBilledRow(ByVal row As tblClosedDepositBilledRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Note is the only parameter whose column
        ''' accepts DBNull, but this signature still requires a value for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblClosedDepositBilledRow( _
                    ByVal DepositBillNo As Integer,  _
                    ByVal ClientID As String,  _
                    ByVal ClientCode As String,  _
                    ByVal ItemID As String,  _
                    ByVal ItemCode As String,  _
                    ByVal SiteID As String,  _
                    ByVal BilledAmt As Decimal,  _
                    ByVal PeriodCode As String,  _
                    ByVal BillingDate As Date,  _
                    ByVal Note As String,  _
                    ByVal Paid As Boolean,  _
                    ByVal DateCreated As Date,  _
                    ByVal Createdby As String,  _
                    ByVal LastUpdated As Date,  _
                    ByVal Updatedby As String,  _
                    ByVal Closedby As String,  _
                    ByVal ClosedTime As Date) As tblClosedDepositBilledRow
            ' NewRow creates a detached row with this table's schema, so the cast to the typed row
            ' holds.
            Dim rowtblClosedDepositBilledRow As tblClosedDepositBilledRow = CType(Me.NewRow,tblClosedDepositBilledRow)
            ' The array order must match the order in which InitClass added the columns, because
            ' ItemArray assigns values by position. For example, BilledAmt is element 6 and lands
            ' in the seventh column added, BilledAmt. Reordering either list would silently put
            ' values in the wrong columns or fail on type conversion.
            Dim columnValuesArray() As Object = New Object() {DepositBillNo, ClientID, ClientCode, ItemID, ItemCode, SiteID, BilledAmt, PeriodCode, BillingDate, Note, Paid, DateCreated, Createdby, LastUpdated, Updatedby, Closedby, ClosedTime}
            rowtblClosedDepositBilledRow.ItemArray = columnValuesArray
            ' This is where the unique key on DepositBillNo is checked. Adding a second row with
            ' the same number throws and leaves the table unchanged.
            Me.Rows.Add(rowtblClosedDepositBilledRow)
            Return rowtblClosedDepositBilledRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key. This works only because InitClass registers Constraint1
        ''' as the primary key on DepositBillNo. It returns Nothing when no row has that number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDepositBillNo(ByVal DepositBillNo As Integer) As tblClosedDepositBilledRow
            Return CType(Me.Rows.Find(New Object() {DepositBillNo}),tblClosedDepositBilledRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so each item must be cast to
        ''' tblClosedDepositBilledRow by the consumer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema without the rows. It builds the new table through
        ''' CreateInstance below, which is why the cast to the typed table is valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClosedDepositBilledDataTable = CType(MyBase.Clone,tblClosedDepositBilledDataTable)
            ' Rebinds the clone's column fields to the clone's own columns. Without this call, the
            ' copy's fields would still be unset.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this factory when cloning or copying, and it must return this typed
        ''' class for Clone's cast to succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClosedDepositBilledDataTable()
        End Function
        
        ''' <summary>
        ''' Reattaches the typed fields to columns that already exist, looking them up by name. If a
        ''' name is absent, Columns returns Nothing, so the matching accessor returns Nothing
        ''' instead of throwing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDepositBillNo = MyBase.Columns("DepositBillNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnBilledAmt = MyBase.Columns("BilledAmt")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnClosedby = MyBase.Columns("Closedby")
            Me.columnClosedTime = MyBase.Columns("ClosedTime")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch: it creates and adds the seventeen columns in a fixed
        ''' order, then the key and the null rules. The column order here defines the positions that
        ''' AddtblClosedDepositBilledRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element means each column is written as a child element, not an
            ' attribute, when the table is serialized to XML.
            Me.columnDepositBillNo = New Global.System.Data.DataColumn("DepositBillNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositBillNo)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnItemCode = New Global.System.Data.DataColumn("ItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnBilledAmt = New Global.System.Data.DataColumn("BilledAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilledAmt)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnUpdatedby = New Global.System.Data.DataColumn("Updatedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedby)
            Me.columnClosedby = New Global.System.Data.DataColumn("Closedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedby)
            Me.columnClosedTime = New Global.System.Data.DataColumn("ClosedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedTime)
            ' The final argument true makes Constraint1 the table's primary key on DepositBillNo,
            ' which enables Rows.Find in FindByDepositBillNo.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDepositBillNo}, true))
            Me.columnDepositBillNo.AllowDBNull = false
            ' Unique is already implied by the constraint above. Setting it finds the existing
            ' constraint rather than adding a second one.
            Me.columnDepositBillNo.Unique = true
            ' Every column except Note rejects DBNull, so a row fails to add until all sixteen of
            ' these columns hold values.
            Me.columnClientID.AllowDBNull = false
            Me.columnClientCode.AllowDBNull = false
            Me.columnItemID.AllowDBNull = false
            Me.columnItemCode.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnBilledAmt.AllowDBNull = false
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnBillingDate.AllowDBNull = false
            Me.columnPaid.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnUpdatedby.AllowDBNull = false
            Me.columnClosedby.AllowDBNull = false
            Me.columnClosedTime.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It must be filled and then passed to
        ''' AddtblClosedDepositBilledRow before it becomes part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClosedDepositBilledRow() As tblClosedDepositBilledRow
            Return CType(Me.NewRow,tblClosedDepositBilledRow)
        End Function
        
        ''' <summary>
        ''' This is the single point where DataTable creates row objects, including rows loaded by
        ''' adapters, merges and deserialization. That is why every row in this table can be cast to
        ''' the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClosedDepositBilledRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable so that it allocates row arrays of
        ''' that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClosedDepositBilledRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first, so plain RowChanged subscribers are notified before the
        ''' typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate so that the wrapper event-args object is created
            ' only when someone is listening. The wrapper carries the row cast to the typed row
            ' together with the original DataRowAction.
            If (Not (Me.tblClosedDepositBilledRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClosedDepositBilledRowChanged(Me, New tblClosedDepositBilledRowChangeEvent(CType(e.Row,tblClosedDepositBilledRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, after the base RowChanging notification. A handler
        ''' that throws here can stop the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClosedDepositBilledRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClosedDepositBilledRowChanging(Me, New tblClosedDepositBilledRowChangeEvent(CType(e.Row,tblClosedDepositBilledRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. At that point the row's current values can no longer be read, so
        ''' handlers should only use the action or the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClosedDepositBilledRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClosedDepositBilledRowDeleted(Me, New tblClosedDepositBilledRowChangeEvent(CType(e.Row,tblClosedDepositBilledRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClosedDepositBilledRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClosedDepositBilledRowDeleting(Me, New tblClosedDepositBilledRowChangeEvent(CType(e.Row,tblClosedDepositBilledRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it deleted, so no delete is
        ''' recorded for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClosedDepositBilledRow(ByVal row As tblClosedDepositBilledRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table when it is exposed as a typed
        ''' table. It also makes sure the full DataSet schema is present in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As OTIISDataSet = New OTIISDataSet()
            ' The first wildcard accepts zero or more elements from the W3C XML Schema namespace.
            ' That allows an inline schema to precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model represents an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the DataSet diffgram namespace, which
            ' carries the rows. Lax processing validates the content only when a matching schema
            ' is available.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes record the DataSet namespace and the table type name, so a
            ' reader can map the XML back to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClosedDepositBilledDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas with the same target namespace, the code checks whether
            ' one of them is byte-for-byte identical to this DataSet's schema before adding it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once, and s2 is reused for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that a longer earlier candidate leaves no leftover bytes
                        ' to compare against.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, and only equal-length
                        ' outputs are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte. For example, with two 500-byte outputs that
                            ' differ at byte 37, the loop exits with s1 at position 38, not 500,
                            ' so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, including two empty
                            ' outputs. The schema is already registered, so the type is returned
                            ' without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, or when no schema with this namespace
            ' existed. Adding a differing schema with the same target namespace still places both
            ' in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
