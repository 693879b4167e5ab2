' Exception for a lookup that found no record, built from one to five key values. Each constructor
' formats the keys, separated by commas, into a stored message. Message returns that text, and
' ToString puts it before the stack trace.
Namespace CustomException
Public Class RecordNotFoundException
    Inherits System.Exception

    Private _message As String

    ''' <summary>
    ''' Replaces the base message entirely; for example, New("A", "7") gives "Record not found:
    ''' KeyVal=A,7".
    ''' </summary>
    Public Overrides ReadOnly Property Message() As String
        Get
            Return _message
        End Get
    End Property
    Public Sub New(ByVal KeyValue1 As String)
        MyBase.New()
        _message = String.Format("Record not found: KeyVal={0}", KeyValue1)
    End Sub
    Public Sub New(ByVal KeyValue1 As String, ByVal KeyValue2 As String)
        MyBase.New()
        _message = String.Format("Record not found: KeyVal={0},{1}", KeyValue1, KeyValue2)
    End Sub
    Public Sub New(ByVal KeyValue1 As String, ByVal KeyValue2 As String, ByVal KeyValue3 As String)
        MyBase.New()
        _message = String.Format("Record not found: KeyVal={0},{1},{2}", KeyValue1, KeyValue2, KeyValue3)
    End Sub
    Public Sub New(ByVal KeyValue1 As String, ByVal KeyValue2 As String, ByVal KeyValue3 As String, ByVal KeyValue4 As String)
        MyBase.New()
        _message = String.Format("Record not found: KeyVal={0},{1},{2},{3}", KeyValue1, KeyValue2, KeyValue3, KeyValue4)
    End Sub
    Public Sub New(ByVal KeyValue1 As String, ByVal KeyValue2 As String, ByVal KeyValue3 As String, ByVal KeyValue4 As String, ByVal KeyValue5 As String)
        MyBase.New()
        _message = String.Format("Record not found: KeyVal={0},{1},{2},{3},{4}", KeyValue1, KeyValue2, KeyValue3, KeyValue4, KeyValue5)
    End Sub
    Public Overrides Function ToString() As String
        ' Before the exception is thrown, StackTrace is Nothing and & treats it as empty, so only
        ' the message and a carriage return come back.
        Return _message & vbCr & StackTrace
    End Function
End Class
End Namespace
