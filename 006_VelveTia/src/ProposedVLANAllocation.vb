' Holds one proposed VLAN allocation as a read-only record: the VLAN, the item being charged, the
' price, the quantity, the mark-up acceptance flag and a start date, with either an open or a
' dated end. The two Friend constructors set the end state. One marks the allocation as current
' and sets its end text to "Current". The other stores the end date as a short date string and
' clears IsCurrent. Callers read display values through the properties and reach the wrapped VLAN
' and item objects through GetVLAN and GetItem.
Option Explicit On

Imports OTIISSystemLib.clsDealSelection
Imports OTIISSystemLib

Public Class ProposedVLANAllocation

    Private _VLAN As VLAN

    ''' <summary>
    ''' Reads through to the wrapped VLAN object, so a Nothing VLAN given to a constructor fails
    ''' here with a NullReferenceException rather than when the object is built.
    ''' </summary>
    Public ReadOnly Property VLANNo() As String
        Get
            Return _VLAN.VLAN
        End Get
    End Property

    Private _StartDate As Date
    Public ReadOnly Property StartDate() As Date
        Get
            Return _StartDate
        End Get
    End Property

    ''' <summary>
    ''' EndDate is text, not a date, so it can hold either "Current" or a culture-formatted short
    ''' date; test IsCurrent instead of parsing this value.
    ''' </summary>
    Private _EndDate As String
    Public ReadOnly Property EndDate() As String
        Get
            Return _EndDate
        End Get
    End Property

    Private _IsCurrent As Boolean
    Public ReadOnly Property IsCurrent() As Boolean
        Get
            Return _IsCurrent
        End Get
    End Property

    Private _Price As Decimal

    Public ReadOnly Property Price() As Decimal
        Get
            Return _Price
        End Get
    End Property
    Private _Qty As Integer
    Public ReadOnly Property Qty() As Integer
        Get
            Return _Qty
        End Get
    End Property

    Private _Item As AvailableItem
    ''' <summary>
    ''' Like VLANNo, this reads through to the wrapped item, so it needs a non-Nothing item.
    ''' </summary>
    Public ReadOnly Property ItemCode() As String
        Get
            Return _Item.ItemCode
        End Get
    End Property

    Private _AcceptMarkUp As Boolean
    Public ReadOnly Property AcceptMarkUp() As Boolean
        Get
            Return _AcceptMarkUp
        End Get
    End Property

    Friend Sub New(ByVal VLAN As VLAN, ByVal StartDate As Date, ByVal Price As Decimal, ByVal Item As AvailableItem, ByVal Qty As Integer, ByVal AcceptMarkUp As Boolean)
        _VLAN = VLAN
        _StartDate = StartDate
        _Price = Price
        _EndDate = "Current"
        _IsCurrent = True
        _Item = Item
        _Qty = Qty
        _AcceptMarkUp = AcceptMarkUp

    End Sub

    Friend Sub New(ByVal VLAN As VLAN, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal Item As AvailableItem, ByVal Qty As Integer, ByVal AcceptMarkUp As Boolean)
        _VLAN = VLAN
        _StartDate = StartDate
        _Price = Price
        _EndDate = EndDate.ToShortDateString
        _IsCurrent = False
        _Item = Item
        _Qty = Qty
        _AcceptMarkUp = AcceptMarkUp

    End Sub
    Public Function GetItem() As AvailableItem
        Return _Item
    End Function

    Public Function GetVLAN() As VLAN
        Return _VLAN
    End Function

End Class
