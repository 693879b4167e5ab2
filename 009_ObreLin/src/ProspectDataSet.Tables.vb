' The further tables of ProspectDataSet that the DataSet names, in the generated style, with
' the columns that its relations join on (ProspectID to tblProspectClient, PurchaseID to tblOnlinePurchase).
Partial Public Class ProspectDataSet

    Partial Public Class tblProspectBookTourDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Cached reference to this table's ProspectID column. InitClass sets it when the table is
        ''' built from scratch, and InitVars resets it after cloning. On a table made by the Friend
        ''' constructor it stays Nothing until InitVars runs.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds an empty table with its fixed name and its single column. CreateInstance calls
        ''' this constructor, so every clone of this table starts here.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectBookTour"
            ' InitClass runs between BeginInit and EndInit, the table's ISupportInitialize
            ' bracket, so the column and its settings are in place once EndInit returns.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Takes the schema settings of an existing untyped table but not its columns or rows, and
        ''' it does not call InitClass. The table must belong to a DataSet, because the next three
        ''' lines read table.DataSet and would throw when it is Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; where they match, the new table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Locales are compared by culture name, so "en-US" against "en-US" counts as equal and
            ' nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        ''' <summary>
        ''' For Each over the table yields plain DataRow objects in Rows order.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' MyBase.Clone copies the structure but not the rows into an instance obtained from
        ''' CreateInstance, which is why the cast to this type holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProspectBookTourDataTable = CType(MyBase.Clone,tblProspectBookTourDataTable)
            ' InitVars looks the column up again by name in the clone's own Columns, so the
            ' clone's ProspectIDColumn refers to a column of the clone rather than of this table.
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base class calls this whenever it needs a new table of the same kind, as in Clone.
        ''' It runs the public constructor, so the instance starts with the table name and column
        ''' from InitClass.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProspectBookTourDataTable()
        End Function
        ''' <summary>
        ''' The string indexer of Columns returns Nothing for an unknown name, so a schema without
        ''' ProspectID leaves ProspectIDColumn returning Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        Private Sub InitClass()
            ' A stored Integer column: the Nothing expression means the value is not computed, and
            ' MappingType.Element writes it as a child element when the table is serialized to
            ' XML.
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            ' A row whose ProspectID is DBNull is rejected with NoNullAllowedException. There is
            ' no unique constraint, so one prospect may have many rows.
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblEnquiryToProspectDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the ProspectID column, set by InitClass on construction or by InitVars after
        ''' Clone. It is Nothing on a table from the Friend constructor until InitVars runs.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiryToProspect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the name, prefix, capacity and any case, locale or namespace setting that differs
        ''' from the source's DataSet, but no columns. The source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The cast holds because CreateInstance returns this type. InitVars then points the field
        ''' at the clone's own column.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEnquiryToProspectDataTable = CType(MyBase.Clone,tblEnquiryToProspectDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEnquiryToProspectDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        Private Sub InitClass()
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            ' ProspectID must be set but may repeat, so several rows can refer to the same
            ' prospect.
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblProspectPaymentDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the ProspectID column. InitClass assigns it on construction and InitVars rebinds
        ''' it by name after Clone.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectPaymentDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' No columns are created here, so ProspectIDColumn returns Nothing until InitVars is
        ''' called on this table.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so adding or removing rows during a For Each over the
            ' table ends the loop with an exception.
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProspectPaymentDetailsDataTable = CType(MyBase.Clone,tblProspectPaymentDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProspectPaymentDetailsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        Private Sub InitClass()
            ' Integer column with no expression, stored per row; AllowDBNull below makes it
            ' required on every row.
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblOnlinePurchaseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Cached PurchaseID column, which InitClass makes this table's primary key. Like
        ''' columnProspectID it is rebound by InitVars after cloning.
        ''' </summary>
        Private columnPurchaseID As Global.System.Data.DataColumn
        ''' <summary>
        ''' ProspectID here has no unique constraint, so one prospect may have several purchases.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOnlinePurchase"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Neither column is created here, so both fields stay Nothing until InitVars runs. The
        ''' source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property PurchaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseID
            End Get
        End Property
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' MyBase.Clone carries the unique constraint over with the columns. InitVars then rebinds
        ''' both fields by name, so their order in InitVars does not matter.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOnlinePurchaseDataTable = CType(MyBase.Clone,tblOnlinePurchaseDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOnlinePurchaseDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnPurchaseID = MyBase.Columns("PurchaseID")
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        ''' <summary>
        ''' Both columns are added before the constraint is built, because a UniqueConstraint's
        ''' column must already belong to the table it is added to.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPurchaseID = New Global.System.Data.DataColumn("PurchaseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseID)
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            ' Marked as primary key, so PurchaseID becomes the table's PrimaryKey. Adding a second
            ' row with PurchaseID 5 raises ConstraintException, and Rows.Find(5) returns the one
            ' row that has it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPurchaseID}, true))
            Me.columnPurchaseID.AllowDBNull = false
            ' ProspectID must be set on every purchase row even though it may repeat across
            ' purchases.
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblPurchaseLineItemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the PurchaseID column. This table has no primary key of its own.
        ''' </summary>
        Private columnPurchaseID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPurchaseLineItem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings but not columns, so PurchaseIDColumn returns Nothing until InitVars
        ''' runs. The source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property PurchaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The cast relies on CreateInstance returning this type. InitVars rebinds PurchaseID to
        ''' the clone's column.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPurchaseLineItemDataTable = CType(MyBase.Clone,tblPurchaseLineItemDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPurchaseLineItemDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnPurchaseID = MyBase.Columns("PurchaseID")
        End Sub
        Private Sub InitClass()
            Me.columnPurchaseID = New Global.System.Data.DataColumn("PurchaseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseID)
            ' Required but not unique, so one PurchaseID may have many line items, unlike
            ' tblOnlinePurchase, where PurchaseID is the primary key.
            Me.columnPurchaseID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblPurchaseDiscountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the PurchaseID column, set by InitClass or rebound by InitVars after Clone.
        ''' </summary>
        Private columnPurchaseID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPurchaseDiscount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies only name, prefix, capacity and any differing case, locale or namespace; the
        ''' columns come from InitVars on a table whose schema already has them.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property PurchaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPurchaseDiscountDataTable = CType(MyBase.Clone,tblPurchaseDiscountDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPurchaseDiscountDataTable()
        End Function
        Friend Sub InitVars()
            ' Returns Nothing when no column named PurchaseID exists, with no exception.
            Me.columnPurchaseID = MyBase.Columns("PurchaseID")
        End Sub
        Private Sub InitClass()
            Me.columnPurchaseID = New Global.System.Data.DataColumn("PurchaseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseID)
            ' PurchaseID must be set on every discount row, but several discounts may share one
            ' purchase.
            Me.columnPurchaseID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblProspectClientEnquirySourceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the ProspectID column, assigned by InitClass or, after Clone, by InitVars.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectClientEnquirySource"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' The source table must belong to a DataSet, because its DataSet settings are compared
        ''' below. No columns are copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProspectClientEnquirySourceDataTable = CType(MyBase.Clone,tblProspectClientEnquirySourceDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Gives Clone an instance of this type, built by the public constructor with its name and
        ''' column.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProspectClientEnquirySourceDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        Private Sub InitClass()
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            ' ProspectID is required on every row but may repeat across rows.
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

    Partial Public Class tblProspectLeaseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Holds the ProspectID column, assigned by InitClass or rebound by InitVars.
        ''' </summary>
        Private columnProspectID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProspectLease"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings but not columns, so ProspectIDColumn is Nothing here until InitVars is
        ''' called.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Public ReadOnly Property ProspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The cast holds because CreateInstance returns this type. Without InitVars, the clone's
        ''' field would not be looked up in the clone's own Columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProspectLeaseDataTable = CType(MyBase.Clone,tblProspectLeaseDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProspectLeaseDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
        End Sub
        Private Sub InitClass()
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            ' A lease row without ProspectID is rejected; one prospect may still have several
            ' lease rows.
            Me.columnProspectID.AllowDBNull = false
        End Sub
    End Class

End Class
