''' <summary>
''' Reports that a suite at a site is already leased and cannot be taken. The constructor builds the
''' whole Message once from its two arguments, joined with vbCrLf breaks. For example, SuiteNo 12 at
''' site "A" gives "Suite No: 12 at A is currently on lease…". The values are read-only afterwards.
''' </summary>
Public Class SuiteInUseException
    Inherits Exception
    Private _SiteID As String
    Private _SuiteNo As Integer
    Private _Message As String

    Public ReadOnly Property SiteID() As String
        Get
            Return _SiteID
        End Get
    End Property

    Public ReadOnly Property SuiteNo() As Integer
        Get
            Return _SuiteNo
        End Get
    End Property

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Sub New(ByVal SiteID As String, ByVal SuiteNo As Integer)
        Me._SiteID = SiteID
        Me._SuiteNo = SuiteNo
        Me._Message = "Suite No: " & _SuiteNo & " at " & SiteID & " is currently on lease and not available. " & vbCrLf & _
        "It might have been taken by other users. " & vbCrLf & _
        "Please refresh your data and try other Suite"
    End Sub
End Class
