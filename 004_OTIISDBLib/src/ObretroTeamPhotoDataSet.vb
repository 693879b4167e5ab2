' ObretroTeamPhotoDataSet: the typed DataSet of the table tblObretroTeamPhoto, with its rows and row-change
' events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ObretroTeamPhotoDataSet
    Inherits Global.System.Data.DataSet
    Private tabletblObretroTeamPhoto As tblObretroTeamPhotoDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblObretroTeamPhoto() As tblObretroTeamPhotoDataTable
        Get
            Return Me.tabletblObretroTeamPhoto
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As ObretroTeamPhotoDataSet = CType(MyBase.Clone, ObretroTeamPhotoDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblObretroTeamPhoto = CType(MyBase.Tables("tblObretroTeamPhoto"), tblObretroTeamPhotoDataTable)
        If initTable AndAlso Me.tabletblObretroTeamPhoto IsNot Nothing Then Me.tabletblObretroTeamPhoto.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ObretroTeamPhotoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ObretroTeamPhotoDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblObretroTeamPhoto = New tblObretroTeamPhotoDataTable()
        MyBase.Tables.Add(Me.tabletblObretroTeamPhoto)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblObretroTeamPhotoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroTeamPhotoRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class tblObretroTeamPhotoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnUsername As DataColumn
        Private columnTeamPhoto As DataColumn
        Private columnVersion As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblObretroTeamPhoto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property TeamPhotoColumn() As DataColumn
            Get
                Return Me.columnTeamPhoto
            End Get
        End Property
        Public ReadOnly Property VersionColumn() As DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblObretroTeamPhotoRow
            Get
                Return CType(Me.Rows(index), tblObretroTeamPhotoRow)
            End Get
        End Property
        Public Event tblObretroTeamPhotoRowChanging As tblObretroTeamPhotoRowChangeEventHandler
        Public Event tblObretroTeamPhotoRowChanged As tblObretroTeamPhotoRowChangeEventHandler
        Public Event tblObretroTeamPhotoRowDeleting As tblObretroTeamPhotoRowChangeEventHandler
        Public Event tblObretroTeamPhotoRowDeleted As tblObretroTeamPhotoRowChangeEventHandler
        Public Overloads Sub AddtblObretroTeamPhotoRow(ByVal row As tblObretroTeamPhotoRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByUsername(ByVal Username As String) As tblObretroTeamPhotoRow
            Return CType(Me.Rows.Find(New Object() {Username}), tblObretroTeamPhotoRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblObretroTeamPhotoDataTable = CType(MyBase.Clone, tblObretroTeamPhotoDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblObretroTeamPhotoDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnTeamPhoto = MyBase.Columns("TeamPhoto")
            Me.columnVersion = MyBase.Columns("Version")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnTeamPhoto = MyBase.Columns.Add("TeamPhoto", GetType(Byte()))
            Me.columnVersion = MyBase.Columns.Add("Version", GetType(Integer))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnUsername}, True))
        End Sub
        Public Function NewtblObretroTeamPhotoRow() As tblObretroTeamPhotoRow
            Return CType(Me.NewRow, tblObretroTeamPhotoRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblObretroTeamPhotoRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblObretroTeamPhotoRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblObretroTeamPhotoRowChanged(Me, New tblObretroTeamPhotoRowChangeEvent(CType(e.Row, tblObretroTeamPhotoRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblObretroTeamPhotoRowChanging(Me, New tblObretroTeamPhotoRowChangeEvent(CType(e.Row, tblObretroTeamPhotoRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblObretroTeamPhotoRowDeleted(Me, New tblObretroTeamPhotoRowChangeEvent(CType(e.Row, tblObretroTeamPhotoRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblObretroTeamPhotoRowDeleting(Me, New tblObretroTeamPhotoRowChangeEvent(CType(e.Row, tblObretroTeamPhotoRow), e.Action))
        End Sub
        Public Sub RemovetblObretroTeamPhotoRow(ByVal row As tblObretroTeamPhotoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblObretroTeamPhotoRow
        Inherits DataRow
        Private tabletblObretroTeamPhoto As tblObretroTeamPhotoDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroTeamPhoto = CType(Me.Table, tblObretroTeamPhotoDataTable)
        End Sub
        Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblObretroTeamPhoto.UsernameColumn), String)
            End Get
            Set
                Me(Me.tabletblObretroTeamPhoto.UsernameColumn) = value
            End Set
        End Property
        Public Property TeamPhoto() As Byte()
            Get
                Return CType(Me(Me.tabletblObretroTeamPhoto.TeamPhotoColumn), Byte())
            End Get
            Set
                Me(Me.tabletblObretroTeamPhoto.TeamPhotoColumn) = value
            End Set
        End Property
        Public Property Version() As Integer
            Get
                Return CType(Me(Me.tabletblObretroTeamPhoto.VersionColumn), Integer)
            End Get
            Set
                Me(Me.tabletblObretroTeamPhoto.VersionColumn) = value
            End Set
        End Property
    End Class

    Public Class tblObretroTeamPhotoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroTeamPhotoRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroTeamPhotoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroTeamPhotoRow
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
