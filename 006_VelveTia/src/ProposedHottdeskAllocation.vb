''' <summary>
''' Records a proposed hottdesk allocation for a username, with a start date, a price and an end
''' marker, all set by one of two Friend constructors and exposed read-only. The three-argument
''' constructor marks the allocation current and makes EndDate hold the text "Current". The
''' four-argument one sets IsCurrent to False and stores the given end date converted to a string.
''' Neither constructor assigns EnquiryRefNo, so it always reads 0.
''' </summary>
Public Class ProposedHottdeskAllocation
#Region "Declararions"
    Private _Username As String
    Private _EnquiryRefNo As Integer
    Private _StartDate As Date
    Private _EndDate As String
    Private _IsCurrent As Boolean
    Private _Price As Decimal
#End Region

#Region "Properties"
    Public ReadOnly Property Username() As String
        Get
            Return _Username
        End Get
    End Property

    Public ReadOnly Property EnquiryRefNo() As Integer
        Get
            Return _EnquiryRefNo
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

#End Region

#Region "Constructors"
    Friend Sub New(ByVal Username As String, ByVal StartDate As Date, ByVal Price As Decimal)
        _Username = Username
        _StartDate = StartDate
        _Price = Price
        _EndDate = "Current"
        _IsCurrent = True
    End Sub

    Friend Sub New(ByVal Username As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal)
        _Username = Username
        _StartDate = StartDate
        _Price = Price
        _EndDate = EndDate
        _IsCurrent = False
    End Sub

#End Region

End Class
