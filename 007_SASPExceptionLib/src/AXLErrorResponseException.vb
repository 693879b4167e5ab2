' Wraps an AXL error reply from CallManager as an exception, keeping its fault code, numeric error
' code, message and request text. One constructor reads these from the reply XML and the other
' takes them as strings. Either way, Message returns Description, which joins the request, code
' and message into one line.
Imports System.Xml

Public Class AXLErrorResponseException
    Inherits Exception

    Private _Message As String

    'The XML we get from CallManager as a result of AXL Call
    Private _xmlRet As XmlDataDocument

    Private _AXLFaultCode As String
    Private _AXLErrorCode As Integer
    Private _AXLErrorMessage As String
    Private _AXLRequest As String

    ''' <summary>
    ''' Overridden so the text shown or logged is the composed Description rather than a stored
    ''' message.
    ''' </summary>
    Public Overrides ReadOnly Property Message() As String
        Get
            Return Description
        End Get
    End Property

    Private ReadOnly Property AXLResponse() As XmlDataDocument
        Get
            Return _xmlRet
        End Get
    End Property

    Public ReadOnly Property AXLFaultCode() As String
        Get
            Return _AXLFaultCode
        End Get
    End Property

    Public ReadOnly Property AXLErrorCode() As Integer
        Get
            Return _AXLErrorCode
        End Get
    End Property

    Public ReadOnly Property AXLErrorMessage() As String
        Get
            Return _AXLErrorMessage
        End Get
    End Property

    Public ReadOnly Property AXLRequest() As String
        Get
            Return _AXLRequest
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return "Error on AXL Request:  " & AXLRequest & " AXL Error Code: " & AXLErrorCode & " Error Message: " & AXLErrorMessage
        End Get
    End Property

    Private Sub New()

    End Sub

    Public Sub New(ByVal AXLResonse As XmlDataDocument)

        _xmlRet = AXLResonse
        ' Each "//" search finds the first element of that name anywhere in the document. If one
        ' is absent, SelectSingleNode returns Nothing and reading InnerText throws.
        _AXLFaultCode = _xmlRet.SelectSingleNode("//faultcode").InnerText
        _AXLErrorCode = CInt(_xmlRet.SelectSingleNode("//code").InnerText)
        _AXLErrorMessage = _xmlRet.SelectSingleNode("//message").InnerText
        _AXLRequest = _xmlRet.SelectSingleNode("//request").InnerText

    End Sub

    ''' <summary>
    ''' The code arrives as text and CInt converts it, so "42" becomes 42 and non-numeric text
    ''' throws. No reply XML is kept on this path.
    ''' </summary>
    Public Sub New(ByVal AXLFaultCode As String, ByVal AXLErrorCode As String, ByVal AXLErrorMessage As String, ByVal AXLRequest As String)

        _AXLFaultCode = AXLFaultCode
        _AXLErrorCode = CInt(AXLErrorCode)
        _AXLErrorMessage = AXLErrorMessage
        _AXLRequest = AXLRequest

    End Sub


End Class
