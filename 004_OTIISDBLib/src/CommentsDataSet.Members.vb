' Members of CommentsDataSet that no other piece holds, in the generated style: the DataSet's constructor,
' table fields and properties, Clone, InitVars, InitClass and SchemaChanged, the row-change delegates and
' event classes of its tables, and the rest of their DataTables and rows.

Partial Public Class CommentsDataSet
    Private tabletblComments As tblCommentsDataTable
    Private tabletblCommentsOutstanding As tblCommentsOutstandingDataTable
    Private tabletblCommentsOutstandingSnr As tblCommentsOutstandingSnrDataTable
    Private tabletblCommentsSnr As tblCommentsSnrDataTable
    Private tabletblCommentsVariation As tblCommentsVariationDataTable
    Private tabletblCommentsVariationSnr As tblCommentsVariationSnrDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblComments() As tblCommentsDataTable
        Get
            Return Me.tabletblComments
        End Get
    End Property
    Public ReadOnly Property tblCommentsOutstanding() As tblCommentsOutstandingDataTable
        Get
            Return Me.tabletblCommentsOutstanding
        End Get
    End Property
    Public ReadOnly Property tblCommentsOutstandingSnr() As tblCommentsOutstandingSnrDataTable
        Get
            Return Me.tabletblCommentsOutstandingSnr
        End Get
    End Property
    Public ReadOnly Property tblCommentsSnr() As tblCommentsSnrDataTable
        Get
            Return Me.tabletblCommentsSnr
        End Get
    End Property
    Public ReadOnly Property tblCommentsVariation() As tblCommentsVariationDataTable
        Get
            Return Me.tabletblCommentsVariation
        End Get
    End Property
    Public ReadOnly Property tblCommentsVariationSnr() As tblCommentsVariationSnrDataTable
        Get
            Return Me.tabletblCommentsVariationSnr
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As CommentsDataSet = CType(MyBase.Clone, CommentsDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblComments = CType(MyBase.Tables("tblComments"), tblCommentsDataTable)
        If initTable AndAlso Me.tabletblComments IsNot Nothing Then Me.tabletblComments.InitVars()
        Me.tabletblCommentsOutstanding = CType(MyBase.Tables("tblCommentsOutstanding"), tblCommentsOutstandingDataTable)
        If initTable AndAlso Me.tabletblCommentsOutstanding IsNot Nothing Then Me.tabletblCommentsOutstanding.InitVars()
        Me.tabletblCommentsOutstandingSnr = CType(MyBase.Tables("tblCommentsOutstandingSnr"), tblCommentsOutstandingSnrDataTable)
        If initTable AndAlso Me.tabletblCommentsOutstandingSnr IsNot Nothing Then Me.tabletblCommentsOutstandingSnr.InitVars()
        Me.tabletblCommentsSnr = CType(MyBase.Tables("tblCommentsSnr"), tblCommentsSnrDataTable)
        If initTable AndAlso Me.tabletblCommentsSnr IsNot Nothing Then Me.tabletblCommentsSnr.InitVars()
        Me.tabletblCommentsVariation = CType(MyBase.Tables("tblCommentsVariation"), tblCommentsVariationDataTable)
        If initTable AndAlso Me.tabletblCommentsVariation IsNot Nothing Then Me.tabletblCommentsVariation.InitVars()
        Me.tabletblCommentsVariationSnr = CType(MyBase.Tables("tblCommentsVariationSnr"), tblCommentsVariationSnrDataTable)
        If initTable AndAlso Me.tabletblCommentsVariationSnr IsNot Nothing Then Me.tabletblCommentsVariationSnr.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "CommentsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CommentsDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblComments = New tblCommentsDataTable()
        MyBase.Tables.Add(Me.tabletblComments)
        Me.tabletblCommentsOutstanding = New tblCommentsOutstandingDataTable()
        MyBase.Tables.Add(Me.tabletblCommentsOutstanding)
        Me.tabletblCommentsOutstandingSnr = New tblCommentsOutstandingSnrDataTable()
        MyBase.Tables.Add(Me.tabletblCommentsOutstandingSnr)
        Me.tabletblCommentsSnr = New tblCommentsSnrDataTable()
        MyBase.Tables.Add(Me.tabletblCommentsSnr)
        Me.tabletblCommentsVariation = New tblCommentsVariationDataTable()
        MyBase.Tables.Add(Me.tabletblCommentsVariation)
        Me.tabletblCommentsVariationSnr = New tblCommentsVariationSnrDataTable()
        MyBase.Tables.Add(Me.tabletblCommentsVariationSnr)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblCommentsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsRowChangeEvent)
    Public Delegate Sub tblCommentsOutstandingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsOutstandingRowChangeEvent)
    Public Delegate Sub tblCommentsOutstandingSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsOutstandingSnrRowChangeEvent)
    Public Delegate Sub tblCommentsSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsSnrRowChangeEvent)
    Public Delegate Sub tblCommentsVariationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsVariationRowChangeEvent)
    Public Delegate Sub tblCommentsVariationSnrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommentsVariationSnrRowChangeEvent)

    Partial Public Class tblCommentsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblComments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property InvoiceNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property CommentsColumn() As DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        Public ReadOnly Property SnrCommentsColumn() As DataColumn
            Get
                Return Me.columnSnrComments
            End Get
        End Property
        Public ReadOnly Property CreatebyColumn() As DataColumn
            Get
                Return Me.columnCreateby
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property LastUpdatedColumn() As DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property ClosedColumn() As DataColumn
            Get
                Return Me.columnClosed
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCommentsRow
            Get
                Return CType(Me.Rows(index), tblCommentsRow)
            End Get
        End Property
        Public Event tblCommentsRowChanging As tblCommentsRowChangeEventHandler
        Public Event tblCommentsRowChanged As tblCommentsRowChangeEventHandler
        Public Function FindByInvoiceNo(ByVal InvoiceNo As String) As tblCommentsRow
            Return CType(Me.Rows.Find(New Object() {InvoiceNo}), tblCommentsRow)
        End Function
    End Class

    Public Class tblCommentsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblCommentsOutstandingRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsOutstandingRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsOutstandingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsOutstandingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsOutstandingSnrRow
        Inherits DataRow
        Private tabletblCommentsOutstandingSnr As tblCommentsOutstandingSnrDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsOutstandingSnr = CType(Me.Table, tblCommentsOutstandingSnrDataTable)
        End Sub
    End Class

    Public Class tblCommentsOutstandingSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsOutstandingSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsOutstandingSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsOutstandingSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblCommentsSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblCommentsVariationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsVariationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsVariationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsVariationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCommentsVariationSnrRow
        Inherits DataRow
        Private tabletblCommentsVariationSnr As tblCommentsVariationSnrDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCommentsVariationSnr = CType(Me.Table, tblCommentsVariationSnrDataTable)
        End Sub
    End Class

    Public Class tblCommentsVariationSnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCommentsVariationSnrRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCommentsVariationSnrRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCommentsVariationSnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
