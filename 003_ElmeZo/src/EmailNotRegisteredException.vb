''' <summary>
''' Signals that an email is not registered for an account, carrying the username when given.
''' Message is overridden to return text fixed at construction, and the parameterless constructor
''' leaves Username as Nothing and uses slightly different wording.
''' </summary>
Public Class EmailNotRegisteredException
    Inherits Exception
    Private _Username As String
    Private _Message As String

    Public ReadOnly Property Username() As String
        Get
            Return _Username
        End Get
    End Property

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Sub New()
        Me._Message = "Email is not registered with this account"
    End Sub

    Sub New(ByVal Username As String)
        Me._Username = Username
        Me._Message = "Email Address is not registered for this account"
    End Sub
End Class
