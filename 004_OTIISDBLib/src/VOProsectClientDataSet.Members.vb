' Members of VOProsectClientDataSet that no other piece holds, in the generated style: the DataSet's
' constructor, table fields and properties, Clone, InitVars, InitClass and SchemaChanged, the row-change
' delegates and event classes of its tables, and the rest of their DataTables and rows.

Partial Public Class VOProsectClientDataSet
    Private tabletblActiveExtension As tblActiveExtensionDataTable
    Private tableview_NewVOProspectClient As view_NewVOProspectClientDataTable
    Private tableview_VOProspectOnlinePurchase As view_VOProspectOnlinePurchaseDataTable
    Private tableview_VOProspectPaymentDetails As view_VOProspectPaymentDetailsDataTable
    Private tableview_VOProspectPurchaseDiscount As view_VOProspectPurchaseDiscountDataTable
    Private tableview_VOProspectPurchaseItem As view_VOProspectPurchaseItemDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblActiveExtension() As tblActiveExtensionDataTable
        Get
            Return Me.tabletblActiveExtension
        End Get
    End Property
    Public ReadOnly Property view_NewVOProspectClient() As view_NewVOProspectClientDataTable
        Get
            Return Me.tableview_NewVOProspectClient
        End Get
    End Property
    Public ReadOnly Property view_VOProspectOnlinePurchase() As view_VOProspectOnlinePurchaseDataTable
        Get
            Return Me.tableview_VOProspectOnlinePurchase
        End Get
    End Property
    Public ReadOnly Property view_VOProspectPaymentDetails() As view_VOProspectPaymentDetailsDataTable
        Get
            Return Me.tableview_VOProspectPaymentDetails
        End Get
    End Property
    Public ReadOnly Property view_VOProspectPurchaseDiscount() As view_VOProspectPurchaseDiscountDataTable
        Get
            Return Me.tableview_VOProspectPurchaseDiscount
        End Get
    End Property
    Public ReadOnly Property view_VOProspectPurchaseItem() As view_VOProspectPurchaseItemDataTable
        Get
            Return Me.tableview_VOProspectPurchaseItem
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As VOProsectClientDataSet = CType(MyBase.Clone, VOProsectClientDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblActiveExtension = CType(MyBase.Tables("tblActiveExtension"), tblActiveExtensionDataTable)
        If initTable AndAlso Me.tabletblActiveExtension IsNot Nothing Then Me.tabletblActiveExtension.InitVars()
        Me.tableview_NewVOProspectClient = CType(MyBase.Tables("view_NewVOProspectClient"), view_NewVOProspectClientDataTable)
        If initTable AndAlso Me.tableview_NewVOProspectClient IsNot Nothing Then Me.tableview_NewVOProspectClient.InitVars()
        Me.tableview_VOProspectOnlinePurchase = CType(MyBase.Tables("view_VOProspectOnlinePurchase"), view_VOProspectOnlinePurchaseDataTable)
        If initTable AndAlso Me.tableview_VOProspectOnlinePurchase IsNot Nothing Then Me.tableview_VOProspectOnlinePurchase.InitVars()
        Me.tableview_VOProspectPaymentDetails = CType(MyBase.Tables("view_VOProspectPaymentDetails"), view_VOProspectPaymentDetailsDataTable)
        If initTable AndAlso Me.tableview_VOProspectPaymentDetails IsNot Nothing Then Me.tableview_VOProspectPaymentDetails.InitVars()
        Me.tableview_VOProspectPurchaseDiscount = CType(MyBase.Tables("view_VOProspectPurchaseDiscount"), view_VOProspectPurchaseDiscountDataTable)
        If initTable AndAlso Me.tableview_VOProspectPurchaseDiscount IsNot Nothing Then Me.tableview_VOProspectPurchaseDiscount.InitVars()
        Me.tableview_VOProspectPurchaseItem = CType(MyBase.Tables("view_VOProspectPurchaseItem"), view_VOProspectPurchaseItemDataTable)
        If initTable AndAlso Me.tableview_VOProspectPurchaseItem IsNot Nothing Then Me.tableview_VOProspectPurchaseItem.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "VOProsectClientDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VOProsectClientDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblActiveExtension = New tblActiveExtensionDataTable()
        MyBase.Tables.Add(Me.tabletblActiveExtension)
        Me.tableview_NewVOProspectClient = New view_NewVOProspectClientDataTable()
        MyBase.Tables.Add(Me.tableview_NewVOProspectClient)
        Me.tableview_VOProspectOnlinePurchase = New view_VOProspectOnlinePurchaseDataTable()
        MyBase.Tables.Add(Me.tableview_VOProspectOnlinePurchase)
        Me.tableview_VOProspectPaymentDetails = New view_VOProspectPaymentDetailsDataTable()
        MyBase.Tables.Add(Me.tableview_VOProspectPaymentDetails)
        Me.tableview_VOProspectPurchaseDiscount = New view_VOProspectPurchaseDiscountDataTable()
        MyBase.Tables.Add(Me.tableview_VOProspectPurchaseDiscount)
        Me.tableview_VOProspectPurchaseItem = New view_VOProspectPurchaseItemDataTable()
        MyBase.Tables.Add(Me.tableview_VOProspectPurchaseItem)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblActiveExtensionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblActiveExtensionRowChangeEvent)
    Public Delegate Sub view_NewVOProspectClientRowChangeEventHandler(ByVal sender As Object, ByVal e As view_NewVOProspectClientRowChangeEvent)
    Public Delegate Sub view_VOProspectOnlinePurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As view_VOProspectOnlinePurchaseRowChangeEvent)
    Public Delegate Sub view_VOProspectPaymentDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As view_VOProspectPaymentDetailsRowChangeEvent)
    Public Delegate Sub view_VOProspectPurchaseDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As view_VOProspectPurchaseDiscountRowChangeEvent)
    Public Delegate Sub view_VOProspectPurchaseItemRowChangeEventHandler(ByVal sender As Object, ByVal e As view_VOProspectPurchaseItemRowChangeEvent)

    Partial Public Class tblActiveExtensionRow
        Inherits DataRow
        Private tabletblActiveExtension As tblActiveExtensionDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblActiveExtension = CType(Me.Table, tblActiveExtensionDataTable)
        End Sub
    End Class

    Public Class tblActiveExtensionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblActiveExtensionRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblActiveExtensionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblActiveExtensionRow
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

    Partial Public Class view_NewVOProspectClientDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "view_NewVOProspectClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ProspectIDColumn() As DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property AltCompanyNameColumn() As DataColumn
            Get
                Return Me.columnAltCompanyName
            End Get
        End Property
        Public ReadOnly Property IndustryIDColumn() As DataColumn
            Get
                Return Me.columnIndustryID
            End Get
        End Property
        Public ReadOnly Property SalutationColumn() As DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property
        Public ReadOnly Property FirstNameColumn() As DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        Public ReadOnly Property AltFirstNameColumn() As DataColumn
            Get
                Return Me.columnAltFirstName
            End Get
        End Property
        Public ReadOnly Property LastNameColumn() As DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        Public ReadOnly Property AltLastNameColumn() As DataColumn
            Get
                Return Me.columnAltLastName
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AltAddressLine1Column() As DataColumn
            Get
                Return Me.columnAltAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AltAddressLine2Column() As DataColumn
            Get
                Return Me.columnAltAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property AltAddressLine3Column() As DataColumn
            Get
                Return Me.columnAltAddressLine3
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property PhoneColumn() As DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        Public ReadOnly Property MobileColumn() As DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        Public ReadOnly Property UsernameColumn() As DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property LanguageIDColumn() As DataColumn
            Get
                Return Me.columnLanguageID
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property ExtensionNoColumn() As DataColumn
            Get
                Return Me.columnExtensionNo
            End Get
        End Property
        Public ReadOnly Property RowGuidColumn() As DataColumn
            Get
                Return Me.columnRowGuid
            End Get
        End Property
        Public ReadOnly Property ClientIDColumn() As DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property PasswordColumn() As DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        Public ReadOnly Property ActivatedColumn() As DataColumn
            Get
                Return Me.columnActivated
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_NewVOProspectClientRow
            Get
                Return CType(Me.Rows(index), view_NewVOProspectClientRow)
            End Get
        End Property
    End Class

    Partial Public Class view_NewVOProspectClientRow
        Inherits DataRow
        Private tableview_NewVOProspectClient As view_NewVOProspectClientDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_NewVOProspectClient = CType(Me.Table, view_NewVOProspectClientDataTable)
        End Sub
        Public Property ProspectID() As Integer
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.ProspectIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.ProspectIDColumn) = value
            End Set
        End Property
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.CompanyNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.CompanyNameColumn) = value
            End Set
        End Property
        Public Property AltCompanyName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltCompanyNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltCompanyNameColumn) = value
            End Set
        End Property
        Public Property IndustryID() As Integer
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.IndustryIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.IndustryIDColumn) = value
            End Set
        End Property
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.SalutationColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.SalutationColumn) = value
            End Set
        End Property
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.FirstNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.FirstNameColumn) = value
            End Set
        End Property
        Public Property AltFirstName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltFirstNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltFirstNameColumn) = value
            End Set
        End Property
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.LastNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.LastNameColumn) = value
            End Set
        End Property
        Public Property AltLastName() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltLastNameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltLastNameColumn) = value
            End Set
        End Property
        Public Property AddressLine1() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AddressLine1Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AddressLine1Column) = value
            End Set
        End Property
        Public Property AltAddressLine1() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltAddressLine1Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltAddressLine1Column) = value
            End Set
        End Property
        Public Property AddressLine2() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AddressLine2Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AddressLine2Column) = value
            End Set
        End Property
        Public Property AltAddressLine2() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltAddressLine2Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltAddressLine2Column) = value
            End Set
        End Property
        Public Property AddressLine3() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AddressLine3Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AddressLine3Column) = value
            End Set
        End Property
        Public Property AltAddressLine3() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.AltAddressLine3Column), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.AltAddressLine3Column) = value
            End Set
        End Property
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.EmailColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.EmailColumn) = value
            End Set
        End Property
        Public Property Phone() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.PhoneColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.PhoneColumn) = value
            End Set
        End Property
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.MobileColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.MobileColumn) = value
            End Set
        End Property
        Public Property Username() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.UsernameColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.UsernameColumn) = value
            End Set
        End Property
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.SiteIDColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.SiteIDColumn) = value
            End Set
        End Property
        Public Property LanguageID() As Integer
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.LanguageIDColumn), Integer)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.LanguageIDColumn) = value
            End Set
        End Property
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.DateCreatedColumn), Date)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.DateCreatedColumn) = value
            End Set
        End Property
        Public Property ExtensionNo() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.ExtensionNoColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.ExtensionNoColumn) = value
            End Set
        End Property
        Public Property RowGuid() As Guid
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.RowGuidColumn), Guid)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.RowGuidColumn) = value
            End Set
        End Property
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.ClientIDColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.ClientIDColumn) = value
            End Set
        End Property
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.PostCodeColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.PostCodeColumn) = value
            End Set
        End Property
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.PasswordColumn), String)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.PasswordColumn) = value
            End Set
        End Property
        Public Property Activated() As Boolean
            Get
                Return CType(Me(Me.tableview_NewVOProspectClient.ActivatedColumn), Boolean)
            End Get
            Set
                Me(Me.tableview_NewVOProspectClient.ActivatedColumn) = value
            End Set
        End Property
    End Class

    Public Class view_NewVOProspectClientRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_NewVOProspectClientRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_NewVOProspectClientRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_NewVOProspectClientRow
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

    Partial Public Class view_VOProspectOnlinePurchaseDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "view_VOProspectOnlinePurchase"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property PurchaseIDColumn() As DataColumn
            Get
                Return Me.columnPurchaseID
            End Get
        End Property
        Public ReadOnly Property ProspectIDColumn() As DataColumn
            Get
                Return Me.columnProspectID
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property LanguageIDColumn() As DataColumn
            Get
                Return Me.columnLanguageID
            End Get
        End Property
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        Public ReadOnly Property OrderNoColumn() As DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property
        Public ReadOnly Property PaymentDateColumn() As DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property LocationCodeColumn() As DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property ContactFaxColumn() As DataColumn
            Get
                Return Me.columnContactFax
            End Get
        End Property
        Public ReadOnly Property LocationNameColumn() As DataColumn
            Get
                Return Me.columnLocationName
            End Get
        End Property
        Public ReadOnly Property Addr1Column() As DataColumn
            Get
                Return Me.columnAddr1
            End Get
        End Property
        Public ReadOnly Property Addr2Column() As DataColumn
            Get
                Return Me.columnAddr2
            End Get
        End Property
        Public ReadOnly Property Addr3Column() As DataColumn
            Get
                Return Me.columnAddr3
            End Get
        End Property
        Public ReadOnly Property DepositColumn() As DataColumn
            Get
                Return Me.columnDeposit
            End Get
        End Property
        Public ReadOnly Property SetUpFeeColumn() As DataColumn
            Get
                Return Me.columnSetUpFee
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class view_VOProspectOnlinePurchaseRow
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_VOProspectOnlinePurchase.CurrencyCodeColumn)
        End Function
        Public Function IsPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableview_VOProspectOnlinePurchase.PaymentDateColumn)
        End Function
    End Class

    Public Class view_VOProspectOnlinePurchaseRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_VOProspectOnlinePurchaseRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_VOProspectOnlinePurchaseRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_VOProspectOnlinePurchaseRow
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

    Partial Public Class view_VOProspectPaymentDetailsDataTable
        Public Event view_VOProspectPaymentDetailsRowDeleting As view_VOProspectPaymentDetailsRowChangeEventHandler
        Public Event view_VOProspectPaymentDetailsRowDeleted As view_VOProspectPaymentDetailsRowChangeEventHandler
        Public Overloads Sub Addview_VOProspectPaymentDetailsRow(ByVal row As view_VOProspectPaymentDetailsRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As view_VOProspectPaymentDetailsDataTable = CType(MyBase.Clone, view_VOProspectPaymentDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New view_VOProspectPaymentDetailsDataTable
        End Function
        Friend Sub InitVars()
            Me.columnProspectID = MyBase.Columns("ProspectID")
            Me.columnCardTypeID = MyBase.Columns("CardTypeID")
            Me.columnCardNumber = MyBase.Columns("CardNumber")
            Me.columnCardHolder = MyBase.Columns("CardHolder")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnCardVerifyNo = MyBase.Columns("CardVerifyNo")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
        End Sub
        Private Sub InitClass()
            Me.columnProspectID = MyBase.Columns.Add("ProspectID", GetType(Integer))
            Me.columnCardTypeID = MyBase.Columns.Add("CardTypeID", GetType(Integer))
            Me.columnCardNumber = MyBase.Columns.Add("CardNumber", GetType(String))
            Me.columnCardHolder = MyBase.Columns.Add("CardHolder", GetType(String))
            Me.columnExpiryDate = MyBase.Columns.Add("ExpiryDate", GetType(String))
            Me.columnCardVerifyNo = MyBase.Columns.Add("CardVerifyNo", GetType(Integer))
            Me.columnDateCreated = MyBase.Columns.Add("DateCreated", GetType(Date))
        End Sub
        Public Function Newview_VOProspectPaymentDetailsRow() As view_VOProspectPaymentDetailsRow
            Return CType(Me.NewRow, view_VOProspectPaymentDetailsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New view_VOProspectPaymentDetailsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_VOProspectPaymentDetailsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_VOProspectPaymentDetailsRowChanged(Me, New view_VOProspectPaymentDetailsRowChangeEvent(CType(e.Row, view_VOProspectPaymentDetailsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_VOProspectPaymentDetailsRowChanging(Me, New view_VOProspectPaymentDetailsRowChangeEvent(CType(e.Row, view_VOProspectPaymentDetailsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_VOProspectPaymentDetailsRowDeleted(Me, New view_VOProspectPaymentDetailsRowChangeEvent(CType(e.Row, view_VOProspectPaymentDetailsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_VOProspectPaymentDetailsRowDeleting(Me, New view_VOProspectPaymentDetailsRowChangeEvent(CType(e.Row, view_VOProspectPaymentDetailsRow), e.Action))
        End Sub
    End Class

    Partial Public Class view_VOProspectPaymentDetailsRow
        Inherits DataRow
        Private tableview_VOProspectPaymentDetails As view_VOProspectPaymentDetailsDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_VOProspectPaymentDetails = CType(Me.Table, view_VOProspectPaymentDetailsDataTable)
        End Sub
        Public Function IsCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableview_VOProspectPaymentDetails.CardNumberColumn)
        End Function
    End Class

    Public Class view_VOProspectPaymentDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_VOProspectPaymentDetailsRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_VOProspectPaymentDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_VOProspectPaymentDetailsRow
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

    Partial Public Class view_VOProspectPurchaseDiscountRow
        Inherits DataRow
        Private tableview_VOProspectPurchaseDiscount As view_VOProspectPurchaseDiscountDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_VOProspectPurchaseDiscount = CType(Me.Table, view_VOProspectPurchaseDiscountDataTable)
        End Sub
    End Class

    Public Class view_VOProspectPurchaseDiscountRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_VOProspectPurchaseDiscountRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_VOProspectPurchaseDiscountRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_VOProspectPurchaseDiscountRow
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

    Partial Public Class view_VOProspectPurchaseItemRow
        Inherits DataRow
        Private tableview_VOProspectPurchaseItem As view_VOProspectPurchaseItemDataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_VOProspectPurchaseItem = CType(Me.Table, view_VOProspectPurchaseItemDataTable)
        End Sub
    End Class

    Public Class view_VOProspectPurchaseItemRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_VOProspectPurchaseItemRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_VOProspectPurchaseItemRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_VOProspectPurchaseItemRow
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
