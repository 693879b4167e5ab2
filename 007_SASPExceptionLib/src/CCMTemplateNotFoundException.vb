''' <summary>
''' Signals that a CallManager template of a given type is missing at a site. The public constructor
''' stores the type ID and site. It names the type in the message by casting the integer to
''' CCMTemplateTypeEnum and calling ToString, which yields the bare number when no member has that
''' value. The private constructor leaves SiteID Nothing.
''' </summary>
Public Class CCMTemplateNotFoundException
    Inherits Exception

    Private _Message As String
    Private _CCMTemplateTypeID As Integer
    Private _SiteID As String

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Public ReadOnly Property CCMTemplateTypeID() As Integer
        Get
            Return _CCMTemplateTypeID
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return _SiteID
        End Get
    End Property

    Private Sub New()
        _CCMTemplateTypeID = 1
        _Message = "CCM template not registered in S.A.S.P System"
    End Sub

    Public Sub New(ByVal CCMTemplateTypeID As Integer, ByVal SiteID As String)
        _CCMTemplateTypeID = CCMTemplateTypeID
        _SiteID = SiteID
        _Message = "CCM template (" & CType(Me.CCMTemplateTypeID, CCMTemplateTypeEnum).ToString & ") is not regsitered at " & SiteID & ". Please check the configuration"
    End Sub
End Class
