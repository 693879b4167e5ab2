''' <summary>
''' Adds no members beyond Exception, so callers can only tell it apart by its type.
''' </summary>
Public Class FailedBatchUpdateException
    Inherits System.Exception

    ' Constructor for FailedBatchUpdateException with no parameters.
    Public Sub New()
    End Sub

    ' Constructor for FailedBatchUpdateException with a custom message.
    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    ' Constructor for FailedBatchUpdateException with a message and inner exception.
    Public Sub New(ByVal message As String, ByVal innerException As System.Exception)
        ' Keeps the cause as InnerException.
        MyBase.New(message, innerException)
    End Sub
End Class
