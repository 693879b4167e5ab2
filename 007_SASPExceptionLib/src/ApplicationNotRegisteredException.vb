''' <summary>
''' Signals that an application is not registered at a site. The parameterless constructor sets
''' AppID to 1, an empty name and a generic message. The other constructor stores the given ID and
''' name and builds the message from the name and site ID, but does not keep the site ID. AppID is
''' returned as a String converted from the stored integer.
''' </summary>
Public Class ApplicationNotRegisteredException
    Inherits Exception

    Private _AppID As Integer
    Private _Message As String
    Private _AppName As String

    Public ReadOnly Property AppID() As String
        Get
            Return _AppID
        End Get
    End Property

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Public ReadOnly Property AppName() As String
        Get
            Return _AppName
        End Get
    End Property

    Public Sub New()
        _AppID = 1
        _AppName = String.Empty
        _Message = "Application not registered in S.A.S.P System"
    End Sub

    Public Sub New(ByVal AppID As Integer, ByVal SiteID As String, ByVal AppName As String)
        _AppID = AppID
        _AppName = AppName
        _Message = AppName & " is not regsitered at " & SiteID & ". Please check the configuration"
    End Sub
End Class
