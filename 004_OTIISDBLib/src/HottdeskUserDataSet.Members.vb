' Members of HottdeskUserDataSet that no other piece holds, in the generated style: the row-change delegates
' and event classes of its tables, and the rest of their DataTables and rows.

Partial Public Class HottdeskUserDataSet
    Public Delegate Sub tblClientCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientCredentialRowChangeEvent)
    Public Delegate Sub tblHottdeskClientPackageActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientPackageActiveRowChangeEvent)
    Public Delegate Sub tblHottdeskClientServiceActiveRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHottdeskClientServiceActiveRowChangeEvent)
    Public Delegate Sub tblObretroCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblObretroCredentialRowChangeEvent)
    Public Delegate Sub tblPersonalCredentialRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPersonalCredentialRowChangeEvent)
    Public Delegate Sub view_HottdeskUserRowChangeEventHandler(ByVal sender As Object, ByVal e As view_HottdeskUserRowChangeEvent)
    Public Delegate Sub view_PINCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As view_PINCodeRowChangeEvent)

    Partial Public Class tblClientCredentialDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClientCredential"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ContactNoColumn() As DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property CreatedbyColumn() As DataColumn
            Get
                Return Me.columnCreatedby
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientCredentialRow
            Get
                Return CType(Me.Rows(index), tblClientCredentialRow)
            End Get
        End Property
        Public Overloads Sub AddtblClientCredentialRow(ByVal row As tblClientCredentialRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByClientIDContactNo(ByVal ClientID As String, ByVal ContactNo As Integer) As tblClientCredentialRow
            Return CType(Me.Rows.Find(New Object() {ClientID, ContactNo}), tblClientCredentialRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblClientCredentialDataTable = CType(MyBase.Clone, tblClientCredentialDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblClientCredentialDataTable
        End Function
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnClientID = MyBase.Columns.Add("ClientID", GetType(String))
            Me.columnContactNo = MyBase.Columns.Add("ContactNo", GetType(Integer))
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClientID, Me.columnContactNo}, True))
        End Sub
        Public Function NewtblClientCredentialRow() As tblClientCredentialRow
            Return CType(Me.NewRow, tblClientCredentialRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblClientCredentialRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientCredentialRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientCredentialRowChanged(Me, New tblClientCredentialRowChangeEvent(CType(e.Row, tblClientCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientCredentialRowChanging(Me, New tblClientCredentialRowChangeEvent(CType(e.Row, tblClientCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientCredentialRowDeleted(Me, New tblClientCredentialRowChangeEvent(CType(e.Row, tblClientCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientCredentialRowDeleting(Me, New tblClientCredentialRowChangeEvent(CType(e.Row, tblClientCredentialRow), e.Action))
        End Sub
    End Class

    Public Class tblClientCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblClientCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblClientCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblClientCredentialRow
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

    Partial Public Class tblHottdeskClientPackageActiveDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHottdeskClientPackageActive"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property HottdeskUsernameColumn() As DataColumn
            Get
                Return Me.columnHottdeskUsername
            End Get
        End Property
        Public ReadOnly Property PackageIDColumn() As DataColumn
            Get
                Return Me.columnPackageID
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ContactNoColumn() As DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ItemIDColumn() As DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        Public ReadOnly Property StartDateColumn() As DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        Public ReadOnly Property LastDateBilledColumn() As DataColumn
            Get
                Return Me.columnLastDateBilled
            End Get
        End Property
        Public ReadOnly Property OverridePriceColumn() As DataColumn
            Get
                Return Me.columnOverridePrice
            End Get
        End Property
        Public ReadOnly Property ListPriceColumn() As DataColumn
            Get
                Return Me.columnListPrice
            End Get
        End Property
    End Class

    Public Class tblHottdeskClientPackageActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientPackageActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientPackageActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientPackageActiveRow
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

    Partial Public Class tblHottdeskClientServiceActiveRow
        Inherits DataRow
        Private tabletblHottdeskClientServiceActive As tblHottdeskClientServiceActiveDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHottdeskClientServiceActive = CType(Me.Table, tblHottdeskClientServiceActiveDataTable)
        End Sub
    End Class

    Public Class tblHottdeskClientServiceActiveRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblHottdeskClientServiceActiveRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblHottdeskClientServiceActiveRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblHottdeskClientServiceActiveRow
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

    Partial Public Class tblObretroCredentialDataTable
        Implements Global.System.Collections.IEnumerable
        Public ReadOnly Property UpdatedbyColumn() As DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblObretroCredentialRow
            Get
                Return CType(Me.Rows(index), tblObretroCredentialRow)
            End Get
        End Property
        Public Event tblObretroCredentialRowChanging As tblObretroCredentialRowChangeEventHandler
        Public Event tblObretroCredentialRowChanged As tblObretroCredentialRowChangeEventHandler
        Public Event tblObretroCredentialRowDeleting As tblObretroCredentialRowChangeEventHandler
        Public Event tblObretroCredentialRowDeleted As tblObretroCredentialRowChangeEventHandler
        Public Overloads Sub AddtblObretroCredentialRow(ByVal row As tblObretroCredentialRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByOTIISUsername(ByVal OTIISUsername As String) As tblObretroCredentialRow
            Return CType(Me.Rows.Find(New Object() {OTIISUsername}), tblObretroCredentialRow)
        End Function
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblObretroCredentialDataTable = CType(MyBase.Clone, tblObretroCredentialDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblObretroCredentialDataTable
        End Function
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnOTIISUsername = MyBase.Columns("OTIISUsername")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
        End Sub
        Private Sub InitClass()
            Me.columnUsername = MyBase.Columns.Add("Username", GetType(String))
            Me.columnOTIISUsername = MyBase.Columns.Add("OTIISUsername", GetType(String))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
            Me.columnCreatedby = MyBase.Columns.Add("Createdby", GetType(String))
            Me.columnLastUpdated = MyBase.Columns.Add("LastUpdated", GetType(Date))
            Me.columnUpdatedby = MyBase.Columns.Add("Updatedby", GetType(String))
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOTIISUsername}, True))
        End Sub
        Public Function NewtblObretroCredentialRow() As tblObretroCredentialRow
            Return CType(Me.NewRow, tblObretroCredentialRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblObretroCredentialRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblObretroCredentialRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblObretroCredentialRowChanged(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblObretroCredentialRowChanging(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblObretroCredentialRowDeleted(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblObretroCredentialRowDeleting(Me, New tblObretroCredentialRowChangeEvent(CType(e.Row, tblObretroCredentialRow), e.Action))
        End Sub
    End Class

    Public Class tblObretroCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblObretroCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblObretroCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblObretroCredentialRow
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

    Partial Public Class tblPersonalCredentialRow
        Inherits DataRow
        Private tabletblPersonalCredential As tblPersonalCredentialDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPersonalCredential = CType(Me.Table, tblPersonalCredentialDataTable)
        End Sub
    End Class

    Public Class tblPersonalCredentialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPersonalCredentialRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblPersonalCredentialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPersonalCredentialRow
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

    Partial Public Class view_HottdeskUserDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "view_HottdeskUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property usernameColumn() As DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property ContactNoColumn() As DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property ContactMobileColumn() As DataColumn
            Get
                Return Me.columnContactMobile
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property ObretroEmailColumn() As DataColumn
            Get
                Return Me.columnObretroEmail
            End Get
        End Property
        Public ReadOnly Property ClientTypeColumn() As DataColumn
            Get
                Return Me.columnClientType
            End Get
        End Property
        Public ReadOnly Property ClientTypeDescColumn() As DataColumn
            Get
                Return Me.columnClientTypeDesc
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property LoyaltyCreditColumn() As DataColumn
            Get
                Return Me.columnLoyaltyCredit
            End Get
        End Property
        Public ReadOnly Property LanguageCodeColumn() As DataColumn
            Get
                Return Me.columnLanguageCode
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
        Public ReadOnly Property NameDescendingColumn() As DataColumn
            Get
                Return Me.columnNameDescending
            End Get
        End Property
        Public ReadOnly Property TitleColumn() As DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        Public ReadOnly Property GroupIDColumn() As DataColumn
            Get
                Return Me.columnGroupID
            End Get
        End Property
        Public ReadOnly Property OTIISUsernameColumn() As DataColumn
            Get
                Return Me.columnOTIISUsername
            End Get
        End Property
        Public ReadOnly Property DefaultSiteColumn() As DataColumn
            Get
                Return Me.columnDefaultSite
            End Get
        End Property
    End Class

    Public Class view_HottdeskUserRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_HottdeskUserRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_HottdeskUserRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_HottdeskUserRow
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

    Partial Public Class view_PINCodeRow
        Inherits DataRow
        Private tableview_PINCode As view_PINCodeDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_PINCode = CType(Me.Table, view_PINCodeDataTable)
        End Sub
    End Class

    Public Class view_PINCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_PINCodeRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_PINCodeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_PINCodeRow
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
