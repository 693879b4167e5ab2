''' <summary>A unit that recurring charges are billed by (tblChargeUnit).</summary>
Partial Public Class ChargeUnit
    Inherits OTIISObject

    ''' <summary>
    ''' The constructor is Friend, so only code in this assembly wraps a row. The row goes to
    ''' OTIISObject, and every property of the class reads its column from that row by name.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The UnitCode column is handed back as the OTIISChargeUnit enum.
    ''' Country.AddItemPriceWithLoyaltyCredit stores this value in tblItemPrice.ChargeUnit when it
    ''' is given a ChargeUnit object rather than a number.
    ''' </summary>
    Public ReadOnly Property UnitCode() As OTIISChargeUnit
        Get
            Return [Get]("UnitCode")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>How an item is charged (tblChargeType).</summary>
Partial Public Class ChargeType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The value is handed back as the OTIISChargeType enum, so callers can compare it with the
    ''' enum's named members rather than with raw numbers.
    ''' </summary>
    Public ReadOnly Property ChargeType() As OTIISChargeType
        Get
            Return [Get]("ChargeType")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A type of client (tblClientType).</summary>
Partial Public Class ClientType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ID() As OTIISClientType
        Get
            ' The key comes from the ClientType column, not from a column named ID.
            ' OTIISSystem.GetClientType finds rows by that same column, using the enum's integer
            ' value.
            Return [Get]("ClientType")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A credit card the sites accept (tblCreditCard).</summary>
Partial Public Class CreditCardType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' This is a plain integer, not an enum. Credit card types are not bound to any named set of
    ''' values in this code.
    ''' </summary>
    Public ReadOnly Property CardTypeID() As Integer
        Get
            Return [Get]("CardTypeID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            ' Description is read from the Name column of tblCreditCard. Screens can then show
            ' card types through the same Description member that the other code tables offer.
            Return GetStr("Name")
        End Get
    End Property
End Class

''' <summary>A type of journal (tblJournalType).</summary>
Partial Public Class JournalType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property JournalTypeID() As Integer
        Get
            Return [Get]("JournalTypeID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A method a receipt is paid or refunded by (tblPaymentMethod).</summary>
Partial Public Class PaymentMethod
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property PaymentCode() As OTIISPaymentMethod
        Get
            ' The code is read as the OTIISPaymentMethod enum. PaymentType.PaymentCode below, by
            ' contrast, is a string read with GetStr, so the two codes cannot be compared
            ' directly.
            Return [Get]("PaymentCode")
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return GetStr("Name")
        End Get
    End Property
End Class

''' <summary>A way a client pays its invoices (tblPaymentType).</summary>
Partial Public Class PaymentType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property PaymentCode() As String
        Get
            Return GetStr("PaymentCode")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A department of a client's staff (tblDepartment).</summary>
Partial Public Class Department
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property DepartmentCode() As String
        Get
            Return GetStr("DepartmentCode")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    ''' <summary>
    ''' The class only reports the IsDefault column. Nothing here makes sure that just one
    ''' department carries the flag.
    ''' </summary>
    Public ReadOnly Property IsDefault() As Boolean
        Get
            Return [Get]("IsDefault")
        End Get
    End Property
End Class

''' <summary>A status of an enquiry (tblEnquiryStatus).</summary>
Partial Public Class EnquiryStatus
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property EnquiryStatus() As Integer
        Get
            Return [Get]("EnquiryStatus")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A source of an enquiry (tblEnquirySource).</summary>
Partial Public Class EnquirySource
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property EnquirySource() As Integer
        Get
            Return [Get]("EnquirySource")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A type of bookable resource (tblResourceType).</summary>
Partial Public Class ResourceType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ResourceTypeID() As Integer
        Get
            Return [Get]("ResourceTypeID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    ''' <summary>
    ''' This is a flag of the resource type. ObretroTeam.SecretaryService is a different member: it
    ''' returns a Resource row found by site and user name.
    ''' </summary>
    Public ReadOnly Property SecretaryService() As Boolean
        Get
            Return [Get]("SecretaryService")
        End Get
    End Property
End Class

''' <summary>A type of business of a card holder (tblTypeOfBusiness).</summary>
Partial Public Class BusinesssType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property IndustryID() As Integer
        Get
            ' The lookup uses the column name InductryID exactly as it is written, which differs
            ' from the property name IndustryID. Renaming either side on its own breaks the read.
            Return [Get]("InductryID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A way invoices are delivered (tblDeliveryMethod).</summary>
Partial Public Class DeliveryMethod
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Both the delivery code and the name are strings read with GetStr, so the code is free text
    ''' rather than an enum.
    ''' </summary>
    Public ReadOnly Property DeliveryCode() As String
        Get
            Return GetStr("DeliveryCode")
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return GetStr("Name")
        End Get
    End Property
End Class
