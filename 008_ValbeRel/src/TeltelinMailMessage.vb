' Carries an outgoing mail's recipient, subject, body and HTML flag as plain read/write properties
' so it can be serialized to XML. ToMail converts it to a System.Net.Mail.MailMessage, with the
' sender supplied at that point. LanguageCode travels with the object, but neither constructor
' sets it and ToMail ignores it.
Imports System.Net.Mail
Imports System.Xml.Serialization

<XmlInclude(GetType(TeltelinMailMessage))> _
Public Class TeltelinMailMessage

    Private _MailTo As String
    Private _Subject As String
    Private _IsFormatHtml As Boolean
    Private _Body As String
    Private _LanguageCode As String

    Public Property MailTo() As String
        Get
            Return _MailTo
        End Get
        Set(ByVal value As String)
            _MailTo = value
        End Set
    End Property

    Public Property Subject() As String
        Get
            Return _Subject
        End Get
        Set(ByVal value As String)
            _Subject = value
        End Set
    End Property

    Public Property IsFormatHtml() As Boolean
        Get
            Return _IsFormatHtml
        End Get
        Set(ByVal value As Boolean)
            _IsFormatHtml = value
        End Set
    End Property

    Public Property Body() As String
        Get
            Return _Body
        End Get
        Set(ByVal value As String)
            _Body = value
        End Set
    End Property

    Public Property LanguageCode() As String
        Get
            Return _LanguageCode
        End Get
        Set(ByVal value As String)
            _LanguageCode = value
        End Set
    End Property

    Public Sub New(ByVal MailTo As String, ByVal Subject As String, ByVal Body As String, ByVal isHtmlFormat As Boolean)
        _MailTo = MailTo
        _Subject = Subject
        _Body = Body
        _IsFormatHtml = isHtmlFormat
    End Sub

    ''' <summary>
    ''' This parameterless constructor is the one XmlSerializer needs. It leaves empty strings
    ''' rather than Nothing in the text fields.
    ''' </summary>
    Public Sub New()
        _MailTo = String.Empty
        _Subject = String.Empty
        _Body = String.Empty
        _IsFormatHtml = False
    End Sub

    Public Function ToMail(ByVal mailFrom As String) As MailMessage
        ' MailMessage rejects an empty recipient string, so a message built with the empty
        ' constructor needs MailTo set before this call.
        Dim mail As MailMessage = New MailMessage(mailFrom, MailTo)
        mail.Body = Body
        mail.IsBodyHtml = IsFormatHtml
        mail.From = New MailAddress(mailFrom)
        mail.Subject = Subject
        Return mail
    End Function

End Class
