''' <summary>
''' Raised when a login uses an account that is not activated, keeping the username. Message says
''' the account is not activated. ToString is overridden to return only "Invalid login attempt by "
''' plus the username, so it shows no stack trace.
''' </summary>
Public Class UserNotActivatedException
    Inherits Exception
    Private _Message As String
    Private _username As String

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property

    Sub New(ByVal username As String)
        Me._username = username
        Me._Message = "User account '" & username & "' is not currently being activated."
    End Sub

    Public Overrides Function ToString() As String
        Return ("Invalid login attempt by " & _username)
    End Function
End Class
