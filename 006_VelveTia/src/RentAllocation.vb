' Describes one rent period for a suite: the start date, an optional end date, the list price and
' the agreed rent. The constructor that is called sets IsNoEndDate, and both EndDate and
' Description branch on that flag. An open-ended period therefore reports Date.MinValue as its end
' and has a description ending in " - ".
Option Explicit On

Public Class RentAllocation
    Private _SuiteNo As String
    Private _StartDate As Date
    Private _EndDate As Date
    Private _IsNoEndDate As Boolean = False

    Public ReadOnly Property SuiteNo() As String
        Get
            Return _SuiteNo
        End Get
    End Property

    Public ReadOnly Property StartDate() As System.DateTime
        Get
            Return _StartDate
        End Get
    End Property

    ''' <summary>
    ''' For an open-ended period this returns Date.MinValue rather than the unset field, so callers
    ''' should check IsNoEndDate or compare with MinValue before treating the value as a real end
    ''' date.
    ''' </summary>
    Public ReadOnly Property EndDate() As System.DateTime
        Get
            If Me.IsNoEndDate Then
                Return Date.MinValue
            Else
                Return _EndDate
            End If
        End Get
    End Property

    Friend ReadOnly Property IsNoEndDate() As Boolean
        Get
            Return _IsNoEndDate
        End Get
    End Property

    ''' <summary>
    ''' An open period gives the short start date followed by " - ". A closed period also appends
    ''' the short end date. Both dates are formatted in the current culture.
    ''' </summary>
    Public ReadOnly Property Description() As String
        Get
            If Me.IsNoEndDate Then
                Return StartDate.ToShortDateString & " - "
            Else
                Return StartDate.ToShortDateString & " - " & EndDate.ToShortDateString
            End If

        End Get
    End Property


    Private _Rent As Decimal
    Public ReadOnly Property Rent() As Decimal
        Get
            Return _Rent
        End Get
    End Property

    Private _ListPrice As Decimal
    Public ReadOnly Property ListPrice() As Decimal
        Get
            Return _ListPrice
        End Get
    End Property

    '-- New Contructor for date ranges 
    'so EndDatenot applicable
    Public Sub New(ByVal SuiteNo As String, ByVal StartDate As Date, ByVal ListPrice As Decimal, ByVal Rent As Decimal)
        _SuiteNo = SuiteNo
        _IsNoEndDate = True
        _StartDate = StartDate
        _ListPrice = ListPrice
        _Rent = Rent
    End Sub

    Public Sub New(ByVal SuiteNo As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ListPrice As Decimal, ByVal Rent As Decimal)
        _SuiteNo = SuiteNo
        _IsNoEndDate = False
        _StartDate = StartDate
        _EndDate = EndDate
        _ListPrice = ListPrice
        _Rent = Rent
    End Sub
End Class
