' WebEnquiryDataSet: the typed DataSet of the tables view_WebEnquiry, view_WebEnquiryMyLocation and
' view_WebEnquiryMyProduct, with their rows and row-change events, in the generated style.

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class WebEnquiryDataSet
    Inherits Global.System.Data.DataSet
    Private tableview_WebEnquiry As view_WebEnquiryDataTable
    Private tableview_WebEnquiryMyLocation As view_WebEnquiryMyLocationDataTable
    Private tableview_WebEnquiryMyProduct As view_WebEnquiryMyProductDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property view_WebEnquiry() As view_WebEnquiryDataTable
        Get
            Return Me.tableview_WebEnquiry
        End Get
    End Property
    Public ReadOnly Property view_WebEnquiryMyLocation() As view_WebEnquiryMyLocationDataTable
        Get
            Return Me.tableview_WebEnquiryMyLocation
        End Get
    End Property
    Public ReadOnly Property view_WebEnquiryMyProduct() As view_WebEnquiryMyProductDataTable
        Get
            Return Me.tableview_WebEnquiryMyProduct
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As WebEnquiryDataSet = CType(MyBase.Clone, WebEnquiryDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableview_WebEnquiry = CType(MyBase.Tables("view_WebEnquiry"), view_WebEnquiryDataTable)
        If initTable AndAlso Me.tableview_WebEnquiry IsNot Nothing Then Me.tableview_WebEnquiry.InitVars()
        Me.tableview_WebEnquiryMyLocation = CType(MyBase.Tables("view_WebEnquiryMyLocation"), view_WebEnquiryMyLocationDataTable)
        If initTable AndAlso Me.tableview_WebEnquiryMyLocation IsNot Nothing Then Me.tableview_WebEnquiryMyLocation.InitVars()
        Me.tableview_WebEnquiryMyProduct = CType(MyBase.Tables("view_WebEnquiryMyProduct"), view_WebEnquiryMyProductDataTable)
        If initTable AndAlso Me.tableview_WebEnquiryMyProduct IsNot Nothing Then Me.tableview_WebEnquiryMyProduct.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "WebEnquiryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WebEnquiryDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tableview_WebEnquiry = New view_WebEnquiryDataTable()
        MyBase.Tables.Add(Me.tableview_WebEnquiry)
        Me.tableview_WebEnquiryMyLocation = New view_WebEnquiryMyLocationDataTable()
        MyBase.Tables.Add(Me.tableview_WebEnquiryMyLocation)
        Me.tableview_WebEnquiryMyProduct = New view_WebEnquiryMyProductDataTable()
        MyBase.Tables.Add(Me.tableview_WebEnquiryMyProduct)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub view_WebEnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As view_WebEnquiryRowChangeEvent)
    Public Delegate Sub view_WebEnquiryMyLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As view_WebEnquiryMyLocationRowChangeEvent)
    Public Delegate Sub view_WebEnquiryMyProductRowChangeEventHandler(ByVal sender As Object, ByVal e As view_WebEnquiryMyProductRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class view_WebEnquiryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnRefNo As DataColumn
        Private columnFirstname As DataColumn
        Private columnLastname As DataColumn
        Private columnCompanyName As DataColumn
        Private columnPhoneNo As DataColumn
        Private columnEmail As DataColumn
        Private columnCityCode As DataColumn
        Private columnTitle As DataColumn
        Private columnEnquiryTypeID As DataColumn
        Private columnDescription As DataColumn
        Private columnContactMethod As DataColumn
        Private columnContactMethodDesc As DataColumn
        Private columnDomainCode As DataColumn
        Private columnDateCreated As DataColumn
        Private columnMyInterestType As DataColumn
        Private columnMyInterestTypeDesc As DataColumn
        Private columnTourDate As DataColumn
        Private columnTourHour As DataColumn
        Private columnTourMin As DataColumn
        Private columnTourDateDesc As DataColumn
        Private columnTourTimeDesc As DataColumn
        Private columnLocationToTour As DataColumn
        Private columnComments As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_WebEnquiry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property RefNoColumn() As DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        Public ReadOnly Property FirstnameColumn() As DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property
        Public ReadOnly Property LastnameColumn() As DataColumn
            Get
                Return Me.columnLastname
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property PhoneNoColumn() As DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property CityCodeColumn() As DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        Public ReadOnly Property TitleColumn() As DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        Public ReadOnly Property EnquiryTypeIDColumn() As DataColumn
            Get
                Return Me.columnEnquiryTypeID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ContactMethodColumn() As DataColumn
            Get
                Return Me.columnContactMethod
            End Get
        End Property
        Public ReadOnly Property ContactMethodDescColumn() As DataColumn
            Get
                Return Me.columnContactMethodDesc
            End Get
        End Property
        Public ReadOnly Property DomainCodeColumn() As DataColumn
            Get
                Return Me.columnDomainCode
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property MyInterestTypeColumn() As DataColumn
            Get
                Return Me.columnMyInterestType
            End Get
        End Property
        Public ReadOnly Property MyInterestTypeDescColumn() As DataColumn
            Get
                Return Me.columnMyInterestTypeDesc
            End Get
        End Property
        Public ReadOnly Property TourDateColumn() As DataColumn
            Get
                Return Me.columnTourDate
            End Get
        End Property
        Public ReadOnly Property TourHourColumn() As DataColumn
            Get
                Return Me.columnTourHour
            End Get
        End Property
        Public ReadOnly Property TourMinColumn() As DataColumn
            Get
                Return Me.columnTourMin
            End Get
        End Property
        Public ReadOnly Property TourDateDescColumn() As DataColumn
            Get
                Return Me.columnTourDateDesc
            End Get
        End Property
        Public ReadOnly Property TourTimeDescColumn() As DataColumn
            Get
                Return Me.columnTourTimeDesc
            End Get
        End Property
        Public ReadOnly Property LocationToTourColumn() As DataColumn
            Get
                Return Me.columnLocationToTour
            End Get
        End Property
        Public ReadOnly Property CommentsColumn() As DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_WebEnquiryRow
            Get
                Return CType(Me.Rows(index), view_WebEnquiryRow)
            End Get
        End Property
        Public Event view_WebEnquiryRowChanging As view_WebEnquiryRowChangeEventHandler
        Public Event view_WebEnquiryRowChanged As view_WebEnquiryRowChangeEventHandler
        Public Event view_WebEnquiryRowDeleting As view_WebEnquiryRowChangeEventHandler
        Public Event view_WebEnquiryRowDeleted As view_WebEnquiryRowChangeEventHandler
        Public Overloads Sub Addview_WebEnquiryRow(ByVal row As view_WebEnquiryRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_WebEnquiryDataTable = CType(MyBase.Clone, view_WebEnquiryDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_WebEnquiryDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnEnquiryTypeID = MyBase.Columns("EnquiryTypeID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnContactMethod = MyBase.Columns("ContactMethod")
            Me.columnContactMethodDesc = MyBase.Columns("ContactMethodDesc")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnMyInterestType = MyBase.Columns("MyInterestType")
            Me.columnMyInterestTypeDesc = MyBase.Columns("MyInterestTypeDesc")
            Me.columnTourDate = MyBase.Columns("TourDate")
            Me.columnTourHour = MyBase.Columns("TourHour")
            Me.columnTourMin = MyBase.Columns("TourMin")
            Me.columnTourDateDesc = MyBase.Columns("TourDateDesc")
            Me.columnTourTimeDesc = MyBase.Columns("TourTimeDesc")
            Me.columnLocationToTour = MyBase.Columns("LocationToTour")
            Me.columnComments = MyBase.Columns("Comments")
        End Sub
        Private Sub InitClass()
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnFirstname = MyBase.Columns.Add("Firstname", GetType(String))
            Me.columnLastname = MyBase.Columns.Add("Lastname", GetType(String))
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnPhoneNo = MyBase.Columns.Add("PhoneNo", GetType(String))
            Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
            Me.columnCityCode = MyBase.Columns.Add("CityCode", GetType(String))
            Me.columnTitle = MyBase.Columns.Add("Title", GetType(String))
            Me.columnEnquiryTypeID = MyBase.Columns.Add("EnquiryTypeID", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnContactMethod = MyBase.Columns.Add("ContactMethod", GetType(String))
            Me.columnContactMethodDesc = MyBase.Columns.Add("ContactMethodDesc", GetType(String))
            Me.columnDomainCode = MyBase.Columns.Add("DomainCode", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnMyInterestType = MyBase.Columns.Add("MyInterestType", GetType(String))
            Me.columnMyInterestTypeDesc = MyBase.Columns.Add("MyInterestTypeDesc", GetType(String))
            Me.columnTourDate = MyBase.Columns.Add("TourDate", GetType(Date))
            Me.columnTourHour = MyBase.Columns.Add("TourHour", GetType(String))
            Me.columnTourMin = MyBase.Columns.Add("TourMin", GetType(String))
            Me.columnTourDateDesc = MyBase.Columns.Add("TourDateDesc", GetType(String))
            Me.columnTourTimeDesc = MyBase.Columns.Add("TourTimeDesc", GetType(String))
            Me.columnLocationToTour = MyBase.Columns.Add("LocationToTour", GetType(String))
            Me.columnComments = MyBase.Columns.Add("Comments", GetType(String))
        End Sub
        Public Function Newview_WebEnquiryRow() As view_WebEnquiryRow
            Return CType(Me.NewRow, view_WebEnquiryRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_WebEnquiryRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_WebEnquiryRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_WebEnquiryRowChanged(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row, view_WebEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_WebEnquiryRowChanging(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row, view_WebEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_WebEnquiryRowDeleted(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row, view_WebEnquiryRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_WebEnquiryRowDeleting(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row, view_WebEnquiryRow), e.Action))
        End Sub
        Public Sub Removeview_WebEnquiryRow(ByVal row As view_WebEnquiryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class view_WebEnquiryRow
        Inherits DataRow
        Private tableview_WebEnquiry As view_WebEnquiryDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_WebEnquiry = CType(Me.Table, view_WebEnquiryDataTable)
        End Sub
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tableview_WebEnquiry.RefNoColumn), Integer)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.RefNoColumn) = value
            End Set
        End Property
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.FirstnameColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.FirstnameColumn) = value
            End Set
        End Property
        Public Property Lastname() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.LastnameColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.LastnameColumn) = value
            End Set
        End Property
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CompanyNameColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CompanyNameColumn) = value
            End Set
        End Property
        Public Property PhoneNo() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.PhoneNoColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.PhoneNoColumn) = value
            End Set
        End Property
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.EmailColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.EmailColumn) = value
            End Set
        End Property
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CityCodeColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CityCodeColumn) = value
            End Set
        End Property
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TitleColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TitleColumn) = value
            End Set
        End Property
        Public Property EnquiryTypeID() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.EnquiryTypeIDColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.EnquiryTypeIDColumn) = value
            End Set
        End Property
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DescriptionColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DescriptionColumn) = value
            End Set
        End Property
        Public Property ContactMethod() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.ContactMethodColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.ContactMethodColumn) = value
            End Set
        End Property
        Public Property ContactMethodDesc() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.ContactMethodDescColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.ContactMethodDescColumn) = value
            End Set
        End Property
        Public Property DomainCode() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DomainCodeColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DomainCodeColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DateCreatedColumn) = value
            End Set
        End Property
        Public Property MyInterestType() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.MyInterestTypeColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.MyInterestTypeColumn) = value
            End Set
        End Property
        Public Property MyInterestTypeDesc() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.MyInterestTypeDescColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.MyInterestTypeDescColumn) = value
            End Set
        End Property
        Public Property TourDate() As Date
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TourDateColumn), Date)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourDateColumn) = value
            End Set
        End Property
        Public Property TourHour() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TourHourColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourHourColumn) = value
            End Set
        End Property
        Public Property TourMin() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TourMinColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourMinColumn) = value
            End Set
        End Property
        Public Property TourDateDesc() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TourDateDescColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourDateDescColumn) = value
            End Set
        End Property
        Public Property TourTimeDesc() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TourTimeDescColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourTimeDescColumn) = value
            End Set
        End Property
        Public Property LocationToTour() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.LocationToTourColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.LocationToTourColumn) = value
            End Set
        End Property
        Public Property Comments() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CommentsColumn), String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CommentsColumn) = value
            End Set
        End Property
    End Class

    Public Class view_WebEnquiryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_WebEnquiryRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_WebEnquiryRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_WebEnquiryRow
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

    <Global.System.Serializable()>  _
    Partial Public Class view_WebEnquiryMyLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnRefNo As DataColumn
        Private columnLocationCode As DataColumn
        Private columnDescription As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_WebEnquiryMyLocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_WebEnquiryMyLocationRow
            Get
                Return CType(Me.Rows(index), view_WebEnquiryMyLocationRow)
            End Get
        End Property
        Public Event view_WebEnquiryMyLocationRowChanging As view_WebEnquiryMyLocationRowChangeEventHandler
        Public Event view_WebEnquiryMyLocationRowChanged As view_WebEnquiryMyLocationRowChangeEventHandler
        Public Event view_WebEnquiryMyLocationRowDeleting As view_WebEnquiryMyLocationRowChangeEventHandler
        Public Event view_WebEnquiryMyLocationRowDeleted As view_WebEnquiryMyLocationRowChangeEventHandler
        Public Overloads Sub Addview_WebEnquiryMyLocationRow(ByVal row As view_WebEnquiryMyLocationRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_WebEnquiryMyLocationDataTable = CType(MyBase.Clone, view_WebEnquiryMyLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_WebEnquiryMyLocationDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnLocationCode = MyBase.Columns.Add("LocationCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
        End Sub
        Public Function Newview_WebEnquiryMyLocationRow() As view_WebEnquiryMyLocationRow
            Return CType(Me.NewRow, view_WebEnquiryMyLocationRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_WebEnquiryMyLocationRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_WebEnquiryMyLocationRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_WebEnquiryMyLocationRowChanged(Me, New view_WebEnquiryMyLocationRowChangeEvent(CType(e.Row, view_WebEnquiryMyLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_WebEnquiryMyLocationRowChanging(Me, New view_WebEnquiryMyLocationRowChangeEvent(CType(e.Row, view_WebEnquiryMyLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_WebEnquiryMyLocationRowDeleted(Me, New view_WebEnquiryMyLocationRowChangeEvent(CType(e.Row, view_WebEnquiryMyLocationRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_WebEnquiryMyLocationRowDeleting(Me, New view_WebEnquiryMyLocationRowChangeEvent(CType(e.Row, view_WebEnquiryMyLocationRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_WebEnquiryMyLocationRow
        Inherits DataRow
        Private tableview_WebEnquiryMyLocation As view_WebEnquiryMyLocationDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_WebEnquiryMyLocation = CType(Me.Table, view_WebEnquiryMyLocationDataTable)
        End Sub
    End Class

    Public Class view_WebEnquiryMyLocationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_WebEnquiryMyLocationRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_WebEnquiryMyLocationRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_WebEnquiryMyLocationRow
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

    <Global.System.Serializable()>  _
    Partial Public Class view_WebEnquiryMyProductDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        Private columnRefNo As DataColumn
        Private columnProductCode As DataColumn
        Private columnDescription As DataColumn
        Private columnItemID As DataColumn
        Private columnItemCode As DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "view_WebEnquiryMyProduct"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_WebEnquiryMyProductRow
            Get
                Return CType(Me.Rows(index), view_WebEnquiryMyProductRow)
            End Get
        End Property
        Public Event view_WebEnquiryMyProductRowChanging As view_WebEnquiryMyProductRowChangeEventHandler
        Public Event view_WebEnquiryMyProductRowChanged As view_WebEnquiryMyProductRowChangeEventHandler
        Public Event view_WebEnquiryMyProductRowDeleting As view_WebEnquiryMyProductRowChangeEventHandler
        Public Event view_WebEnquiryMyProductRowDeleted As view_WebEnquiryMyProductRowChangeEventHandler
        Public Overloads Sub Addview_WebEnquiryMyProductRow(ByVal row As view_WebEnquiryMyProductRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_WebEnquiryMyProductDataTable = CType(MyBase.Clone, view_WebEnquiryMyProductDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_WebEnquiryMyProductDataTable
        End Function
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnProductCode = MyBase.Columns("ProductCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemCode = MyBase.Columns("ItemCode")
        End Sub
        Private Sub InitClass()
            Me.columnRefNo = MyBase.Columns.Add("RefNo", GetType(Integer))
            Me.columnProductCode = MyBase.Columns.Add("ProductCode", GetType(String))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnItemID = MyBase.Columns.Add("ItemID", GetType(String))
            Me.columnItemCode = MyBase.Columns.Add("ItemCode", GetType(String))
        End Sub
        Public Function Newview_WebEnquiryMyProductRow() As view_WebEnquiryMyProductRow
            Return CType(Me.NewRow, view_WebEnquiryMyProductRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_WebEnquiryMyProductRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_WebEnquiryMyProductRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_WebEnquiryMyProductRowChanged(Me, New view_WebEnquiryMyProductRowChangeEvent(CType(e.Row, view_WebEnquiryMyProductRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_WebEnquiryMyProductRowChanging(Me, New view_WebEnquiryMyProductRowChangeEvent(CType(e.Row, view_WebEnquiryMyProductRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_WebEnquiryMyProductRowDeleted(Me, New view_WebEnquiryMyProductRowChangeEvent(CType(e.Row, view_WebEnquiryMyProductRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_WebEnquiryMyProductRowDeleting(Me, New view_WebEnquiryMyProductRowChangeEvent(CType(e.Row, view_WebEnquiryMyProductRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_WebEnquiryMyProductRow
        Inherits DataRow
        Private tableview_WebEnquiryMyProduct As view_WebEnquiryMyProductDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_WebEnquiryMyProduct = CType(Me.Table, view_WebEnquiryMyProductDataTable)
        End Sub
    End Class

    Public Class view_WebEnquiryMyProductRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_WebEnquiryMyProductRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_WebEnquiryMyProductRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_WebEnquiryMyProductRow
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
