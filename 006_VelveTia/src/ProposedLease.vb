''' <summary>
''' Records a proposed lease of a suite, with a start date, a price and an end marker, set once by
''' one of two Friend constructors and exposed read-only. The suite number is kept in a String field
''' and converted to and from Integer by the constructors and the SuiteNo property. Without an end
''' date the lease is current and EndDate reads "Current"; with one, IsCurrent is False and EndDate
''' holds short-date text. EnquiryRefNo is never assigned, so it reads 0.
''' </summary>
Public Class ProposedLease
#Region "Declararions"
    Private _SuiteNo As String
    Private _EnquiryRefNo As Integer
    Private _StartDate As Date
    Private _EndDate As String
    Private _IsCurrent As Boolean
    Private _Price As Decimal
#End Region

#Region "Properties"
    Public ReadOnly Property SuiteNo() As Integer
        Get
            Return _SuiteNo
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
    Friend Sub New(ByVal SuiteNo As Integer, ByVal StartDate As Date, ByVal Price As Decimal)
        _SuiteNo = SuiteNo
        _StartDate = StartDate
        _Price = Price
        _EndDate = "Current"
        _IsCurrent = True
    End Sub

    Friend Sub New(ByVal SuiteNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal)
        _SuiteNo = SuiteNo
        _StartDate = StartDate
        _Price = Price
        _EndDate = EndDate.ToShortDateString
        _IsCurrent = False
    End Sub

#End Region

End Class
