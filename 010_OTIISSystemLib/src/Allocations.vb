''' <summary>A suite (office) of a site (tblSuite).</summary>
Partial Public Class Suite
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblSuiteRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Each property maps to one column named by a string literal, so a renamed or misspelled
    ''' column is not caught by the compiler and only fails when the property is used. The getter's
    ''' result is converted to Boolean on return, so a stored value that cannot convert throws when
    ''' the property is read.
    ''' </summary>
    Public Property Active() As Boolean
        Get
            Return [Get]("Active")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Active", Value)
        End Set
    End Property

    ''' <summary>
    ''' Text columns are read through GetStr, while the Boolean, Decimal, Integer, Date and enum
    ''' properties use [Get]. Keep that split when adding columns of either kind.
    ''' </summary>
    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ExternalView() As Boolean
        Get
            Return [Get]("ExternalView")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("ExternalView", Value)
        End Set
    End Property

    ''' <summary>
    ''' FeasibilityPrice and Outgoing are declared Decimal, so callers get exact decimal arithmetic
    ''' on these amounts rather than floating point.
    ''' </summary>
    Public Property FeasibilityPrice() As Decimal
        Get
            Return [Get]("FeasibilityPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("FeasibilityPrice", Value)
        End Set
    End Property

    Public Property Outgoing() As Decimal
        Get
            Return [Get]("Outgoing")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Outgoing", Value)
        End Set
    End Property

    Public Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
        Set(ByVal Value As String)
            [Set]("SuiteNo", Value)
        End Set
    End Property
End Class


''' <summary>A lease of a suite to a client (tblLease).</summary>
Partial Public Class Lease
    Inherits Allocation

    ''' <summary>
    ''' Two constructors end in the same base call. Callers holding a typed tblLeaseRow use the
    ''' public one, and passing such a row picks it as the more specific overload. The Friend
    ''' overload lets code inside the library wrap an untyped DataRow without a cast.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblLeaseRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' RefNo is narrowed to Integer on return. A stored value outside the Int32 range throws
    ''' OverflowException when read, and a value that is not numeric throws InvalidCastException.
    ''' </summary>
    Public Property RefNo() As Integer
        Get
            Return [Get]("RefNo")
        End Get
        Set(ByVal Value As Integer)
            [Set]("RefNo", Value)
        End Set
    End Property
End Class


''' <summary>A suite currently allocated to a client (tblActiveSuite).</summary>
Partial Public Class ActiveSuite
    Inherits OTIISObject

    ''' <summary>
    ''' This is the same two-constructor pattern as Suite, here over tblActiveSuiteRow. To the base
    ''' class a typed row is only a DataRow, so both overloads reach the same base constructor.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblActiveSuiteRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' ClientID is text here, as it is on ActiveExtension, ActiveVLAN and VirtualSalesActive in
    ''' this file.
    ''' </summary>
    Public Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
        Set(ByVal Value As String)
            [Set]("ClientID", Value)
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so this getter cannot return Nothing. A Nothing from [Get] would come
    ''' back as the default Date value instead.
    ''' </summary>
    Public Property DateToReview() As Date
        Get
            Return [Get]("DateToReview")
        End Get
        Set(ByVal Value As Date)
            [Set]("DateToReview", Value)
        End Set
    End Property

    Public Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
        Set(ByVal Value As String)
            [Set]("SuiteNo", Value)
        End Set
    End Property
End Class


''' <summary>A phone extension of a location (tblExtension).</summary>
Partial Public Class Extension
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblExtensionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Active() As Boolean
        Get
            Return [Get]("Active")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Active", Value)
        End Set
    End Property

    ''' <summary>
    ''' ExtensionNo is a string, and ActiveExtension carries a column of the same name and type.
    ''' </summary>
    Public Property ExtensionNo() As String
        Get
            Return GetStr("ExtensionNo")
        End Get
        Set(ByVal Value As String)
            [Set]("ExtensionNo", Value)
        End Set
    End Property

    Public Property IsInterceptNo() As Boolean
        Get
            Return [Get]("IsInterceptNo")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsInterceptNo", Value)
        End Set
    End Property
End Class


''' <summary>An extension currently allocated to a client (tblActiveExtension).</summary>
Partial Public Class ActiveExtension
    Inherits OTIISObject

    ''' <summary>
    ''' ActiveExtension has only two columns, ClientID and ExtensionNo. Both are strings, and both
    ''' are writable through this class.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblActiveExtensionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
        Set(ByVal Value As String)
            [Set]("ClientID", Value)
        End Set
    End Property

    Public Property ExtensionNo() As String
        Get
            Return GetStr("ExtensionNo")
        End Get
        Set(ByVal Value As String)
            [Set]("ExtensionNo", Value)
        End Set
    End Property
End Class


''' <summary>An allocation of an extension to a client, billed monthly (tblExtensionAllocation).</summary>
Partial Public Class ExtensionAllocation
    Inherits Allocation

    ''' <summary>
    ''' ExtensionAllocation derives from Allocation rather than OTIISObject, and only adds two flags
    ''' of its own.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblExtensionAllocationRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' IsFax and IsObretroConnect are independent Booleans. Nothing in this class stops both from
    ''' being True at once.
    ''' </summary>
    Public Property IsFax() As Boolean
        Get
            Return [Get]("IsFax")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsFax", Value)
        End Set
    End Property

    Public Property IsObretroConnect() As Boolean
        Get
            Return [Get]("IsObretroConnect")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsObretroConnect", Value)
        End Set
    End Property
End Class


''' <summary>A divert of an extension (tblExtensionDivert).</summary>
Partial Public Class ExtensionDivert
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblExtensionDivertRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' DivertNumber is stored and returned as text, and no format check is applied here.
    ''' </summary>
    Public Property DivertNumber() As String
        Get
            Return GetStr("DivertNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("DivertNumber", Value)
        End Set
    End Property
End Class


''' <summary>A VLAN (network connection) of a location (tblVLAN).</summary>
Partial Public Class VLAN
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblVLANRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The property shares its class's name, which VB permits. Inside the class, an unqualified
    ''' VLAN resolves to this property.
    ''' </summary>
    Public Property VLAN() As String
        Get
            Return GetStr("VLAN")
        End Get
        Set(ByVal Value As String)
            [Set]("VLAN", Value)
        End Set
    End Property
End Class


''' <summary>A VLAN currently allocated to a client (tblActiveVLAN).</summary>
Partial Public Class ActiveVLAN
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblActiveVLANRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' ActiveVLAN exposes only the client; no VLAN column is read or written through this class.
    ''' </summary>
    Public Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
        Set(ByVal Value As String)
            [Set]("ClientID", Value)
        End Set
    End Property
End Class


''' <summary>A recurring charge of an item to a client (tblRecurringAllocation).</summary>
Partial Public Class RecurringAllocation
    Inherits Allocation

    Public Sub New(ByVal Row As OTIISDataSet.tblRecurringAllocationRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' There is no range check: zero or negative quantities are passed to [Set] unchanged, and a
    ''' stored value outside Int32 throws on read.
    ''' </summary>
    Public Property Qty() As Integer
        Get
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
        End Set
    End Property
End Class


''' <summary>A virtual-office membership of a client (tblVirtualOfficeAllocation).</summary>
Partial Public Class VirtualOfficeAllocation
    Inherits Allocation

    Public Sub New(ByVal Row As OTIISDataSet.tblVirtualOfficeAllocationRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' ClientCode has no setter, so it can be read but not changed through this object.
    ''' </summary>
    Public ReadOnly Property ClientCode() As String
        Get
            Return GetStr("ClientCode")
        End Get
    End Property
End Class


''' <summary>A virtual-office sale being activated (tblVirtualSalesActive).</summary>
Partial Public Class VirtualSalesActive
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblVirtualSalesActiveRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Unlike VirtualOfficeAllocation, this class derives from OTIISObject and not Allocation. It
    ''' keeps its own ClientID, ItemCode, Qty and SalesDate columns.
    ''' </summary>
    Public Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
        Set(ByVal Value As String)
            [Set]("ClientID", Value)
        End Set
    End Property

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' As with RecurringAllocation.Qty, no range is enforced: any Integer, including zero or a
    ''' negative number, is stored as given.
    ''' </summary>
    Public Property Qty() As Integer
        Get
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
        End Set
    End Property

    ''' <summary>
    ''' SalesDate converts to Date on read, and a Nothing from [Get] becomes the default Date rather
    ''' than Nothing.
    ''' </summary>
    Public Property SalesDate() As Date
        Get
            Return [Get]("SalesDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("SalesDate", Value)
        End Set
    End Property
End Class


''' <summary>A hot-desk package sold in a country (tblHottdeskPackage).</summary>
Partial Public Class HottdeskPackage
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskPackageRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' CountryCode is free text here; no length or format is checked before [Set].
    ''' </summary>
    Public Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
        End Get
        Set(ByVal Value As String)
            [Set]("CountryCode", Value)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemID", Value)
        End Set
    End Property

    ''' <summary>
    ''' PackageID has no setter, so the package number can be read but not assigned through this
    ''' class.
    ''' </summary>
    Public ReadOnly Property PackageID() As Integer
        Get
            Return [Get]("PackageID")
        End Get
    End Property

    ''' <summary>
    ''' The stored value is converted to OTIISPackageStatus on read. VB does not check enum ranges,
    ''' so a number with no matching member still converts without error.
    ''' </summary>
    Public Property Status() As OTIISPackageStatus
        Get
            Return [Get]("Status")
        End Get
        Set(ByVal Value As OTIISPackageStatus)
            [Set]("Status", Value)
        End Set
    End Property
End Class


''' <summary>A service of hot-desk packages (tblHottdeskService).</summary>
Partial Public Class HottdeskService
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskServiceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property IsBasicService() As Boolean
        Get
            Return [Get]("IsBasicService")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsBasicService", Value)
        End Set
    End Property

    ''' <summary>
    ''' ServiceID is a writable string, unlike the read-only Integer PackageID of HottdeskPackage.
    ''' </summary>
    Public Property ServiceID() As String
        Get
            Return GetStr("ServiceID")
        End Get
        Set(ByVal Value As String)
            [Set]("ServiceID", Value)
        End Set
    End Property
End Class


''' <summary>A hot-desk package allocated to a client's contact (tblHottdeskClientPackage).</summary>
Partial Public Class HottdeskClientPackage
    Inherits Allocation

    ''' <summary>
    ''' This class and the three after it add no members. All their behaviour comes from Allocation,
    ''' and they differ only in the typed row each public constructor accepts.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientPackageRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class


''' <summary>A hot-desk package in use by a contact (tblHottdeskClientPackageActive).</summary>
Partial Public Class HottdeskClientPackageActive
    Inherits Allocation

    ''' <summary>
    ''' This one wraps tblHottdeskClientPackageActiveRow, and its Friend overload takes any DataRow.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientPackageActiveRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class


''' <summary>A hot-desk service allocated to a contact (tblHottdeskClientService).</summary>
Partial Public Class HottdeskClientService
    Inherits Allocation

    ''' <summary>
    ''' This one wraps tblHottdeskClientServiceRow, with the same pair of constructors.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientServiceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class


''' <summary>A hot-desk service in use by a contact (tblHottdeskClientServiceActive).</summary>
Partial Public Class HottdeskClientServiceActive
    Inherits Allocation

    ''' <summary>
    ''' This one wraps tblHottdeskClientServiceActiveRow, and like its siblings it adds nothing
    ''' beyond Allocation.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientServiceActiveRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class




