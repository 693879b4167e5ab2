''' <summary>
''' Signals that a directory number cannot be removed because it is in use. The public constructor
''' stores the number and puts it at the front of the message, so "1001" gives "1001 is currently in
''' use…". The private constructor leaves both values empty.
''' </summary>
Public Class DirectoryNumberInUseException
    Inherits Exception

    Private _Message As String
    Private _DirectoryNumber As String

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Public ReadOnly Property DirectoryNumber() As String
        Get
            Return _DirectoryNumber
        End Get
    End Property

    Private Sub New()
        _DirectoryNumber = String.Empty
        _Message = String.Empty
    End Sub

    Public Sub New(ByVal DirectoryNumber As String)
        _DirectoryNumber = DirectoryNumber
        _Message = DirectoryNumber & " is currently in use and cannot be removed. Please check Call Manager for more details."
    End Sub
End Class
