' Describes a proposed extension allocation: an extension number, start date, price, mark-up flag
' and the available item that bills it. All of these are fixed at construction and exposed
' read-only. The two Friend constructors differ only in how the end is recorded, which marks the
' allocation as either current or closed.
Imports OTIISSystemLib
Public Class ProposedExtensionAllocation
#Region "Declararions"
    Private _ExtensionNo As String
    Private _StartDate As Date
    Private _EndDate As String
    Private _IsCurrent As Boolean
    Private _Price As Decimal
    Private _AcceptMarkUp As Boolean
    Private _Item As AvailableItem
#End Region

#Region "Properties"
    Public ReadOnly Property ExtensionNo() As String
        Get
            Return _ExtensionNo
        End Get
    End Property


    Public ReadOnly Property StartDate() As Date
        Get
            Return _StartDate
        End Get
    End Property

    Public ReadOnly Property EndDate() As String
        Get
            Return _EndDate
        End Get
    End Property

    Public ReadOnly Property IsCurrent() As Boolean
        Get
            Return _IsCurrent
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            Return _Price
        End Get
    End Property

    Public ReadOnly Property AcceptMarkUp() As Boolean
        Get
            Return _AcceptMarkUp
        End Get
    End Property

    ''' <summary>
    ''' Reads through to the stored item, so a Nothing item passed to a constructor surfaces here as
    ''' a NullReferenceException rather than at construction.
    ''' </summary>
    Public ReadOnly Property ItemCode() As String
        Get
            Return _Item.ItemCode
        End Get
    End Property

    Public ReadOnly Property ExtItem() As AvailableItem
        Get
            Return _Item
        End Get
    End Property

#End Region

#Region "Constructors"
    Friend Sub New(ByVal Item As AvailableItem, ByVal ExtensionNo As String, ByVal StartDate As Date, ByVal Price As Decimal, ByVal AcceptMarkUp As Boolean)
        _ExtensionNo = ExtensionNo
        _StartDate = StartDate
        _Price = Price
        ' This is the open-ended form: EndDate holds the literal text "Current" and IsCurrent is
        ' True, so callers should test IsCurrent rather than parse EndDate.
        _EndDate = "Current"
        _AcceptMarkUp = AcceptMarkUp
        _IsCurrent = True
        _Item = Item
    End Sub

    Friend Sub New(ByVal Item As AvailableItem, ByVal ExtensionNo As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal AcceptMarkUp As Boolean)
        _ExtensionNo = ExtensionNo
        _StartDate = StartDate
        _Price = Price
        ' The end date is kept as short-date text in the current culture, so EndDate is a display
        ' string and not a comparable date.
        _EndDate = EndDate.ToShortDateString
        _AcceptMarkUp = AcceptMarkUp
        _IsCurrent = False
        _Item = Item
    End Sub

#End Region

End Class
