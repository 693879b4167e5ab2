' Converts exceptions to and from SOAP faults so that a typed error raised behind a web service
' can be rebuilt on the calling side. On the server side, each Customise function builds a detail
' element in the SOAP detail namespace. Every one writes the ExceptionType, ExceptionMessage and
' ExceptionTrace children, and most add type-specific children; the result is wrapped in a
' server-fault SoapException whose actor is the given URL. On the client side,
' GetCustomiseSoapException reads ExceptionType from a caught fault and hands it to a private
' reader, which rebuilds the typed exception by child element name or falls back to a plain
' Exception. A writer and its reader must use the same element names, so renaming a child on one
' side alone silently turns the typed exception into the generic fallback.
Imports System.Xml
Imports System.Web.Services
Imports System.Web.Services.Protocols

Public Module SoapExceptionHandler
    ''' <summary>
    ''' Stops at the first child named ExceptionType and compares its text with the full type names
    ''' that the writers produce through GetType.ToString. Both sides are upper-cased, so the match
    ''' ignores case. Any type that is absent or not in this list goes to GetSoapException.
    ''' </summary>
    Public Function GetCustomiseSoapException(ByVal Ex As SoapException) As Exception
        Dim ExceptionType As String = Nothing
        Dim i As Integer
        ' Child names are compared with Name, which includes any prefix; the writers here create
        ' elements without a prefix, so Name is just the local name.
        For i = 0 To Ex.Detail.ChildNodes.Count - 1
            If Ex.Detail.ChildNodes(i).Name = "ExceptionType" Then
                ExceptionType = Ex.Detail.ChildNodes(i).InnerText
                Exit For
            End If
        Next
        ' A fault built by something other than these writers may carry no ExceptionType child at
        ' all, and it is then handled as a generic fault.
        If ExceptionType Is Nothing Then Return GetSoapException(Ex)
        Dim ExceptionTypeKey As String = ExceptionType.ToUpper
        If ExceptionTypeKey = GetType(UnityContactRuleNotFoundException).ToString.ToUpper Then
            Return GetUnityContactRuleNotFoundException(Ex)
        ElseIf ExceptionTypeKey = GetType(SASPExceptionLib.AXLErrorResponseException).ToString.ToUpper Then
            Return GetAXLErrorResponseException(Ex)
        ElseIf ExceptionTypeKey = GetType(SASPExceptionLib.CCMTemplateNotFoundException).ToString.ToUpper Then
            Return GetCCMTemplateNotFoundException(Ex)
        ElseIf ExceptionTypeKey = GetType(SASPExceptionLib.DirectoryNumberInUseException).ToString.ToUpper Then
            Return GetDirectoryNumberInUseException(Ex)
        Else
            Return GetSoapException(Ex)
        End If
    End Function
    ''' <summary>
    ''' Scans every child and keeps the last text seen for each name, then passes ExtNo and SiteID
    ''' to the constructor. The constructor recomputes the message, so the transmitted
    ''' ExceptionMessage is not what the rebuilt exception reports.
    ''' </summary>
    Private Function GetUnityContactRuleNotFoundException(ByVal ex As SoapException) As Exception
        Dim ExceptionMessage As String
        Dim ExceptionTrace As String
        Dim ExtNo As String = String.Empty
        Dim ExcType As String = String.Empty
        Dim SiteID As String = String.Empty
        Dim i As Integer
        For i = 0 To ex.Detail.ChildNodes.Count - 1
            If ex.Detail.ChildNodes(i).Name = "ExceptionMessage" Then ExceptionMessage = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionTrace" Then ExceptionTrace = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcType" Then ExcType = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionExtNo" Then ExtNo = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionSiteID" Then SiteID = ex.Detail.ChildNodes(i).InnerText
        Next
        ' ExtNo decides the outcome: a missing or empty ExceptionExtNo child yields a plain
        ' Exception around the SoapException, even when SiteID is present.
        If Not String.IsNullOrEmpty(ExtNo) Then
            Return New SASPExceptionLib.UnityContactRuleNotFoundException(ExtNo, SiteID)
        Else
            Return (New Exception(ex.Message, ex))
        End If
    End Function

    ''' <summary>
    ''' Reads the four AXL children that CustomiseAXLErrorResponseException writes. Elements are
    ''' matched by name, so their order in the detail does not matter. The constructor takes fault
    ''' code, error code, message and request in that order.
    ''' </summary>
    Private Function GetAXLErrorResponseException(ByVal ex As SoapException) As Exception
        Dim ExceptionMessage As String
        Dim ExceptionTrace As String
        Dim ExcType As String = String.Empty
        Dim AXLErrorCode As String = String.Empty
        Dim AXLErrorMessage As String = String.Empty
        Dim AXLFaultCode As String = String.Empty
        Dim AXLRequest As String = String.Empty
        Dim i As Integer
        For i = 0 To ex.Detail.ChildNodes.Count - 1
            If ex.Detail.ChildNodes(i).Name = "ExceptionMessage" Then ExceptionMessage = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionTrace" Then ExceptionTrace = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcType" Then ExcType = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "AXLErrorCode" Then AXLErrorCode = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "AXLErrorMessage" Then AXLErrorMessage = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "AXLFaultCode" Then AXLFaultCode = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "AXLRequest" Then AXLRequest = ex.Detail.ChildNodes(i).InnerText
        Next
        ' Only AXLErrorCode is tested; the other three values may still be String.Empty when the
        ' typed exception is built.
        If Not String.IsNullOrEmpty(AXLErrorCode) Then
            Return New SASPExceptionLib.AXLErrorResponseException(AXLFaultCode, AXLErrorCode, AXLErrorMessage, AXLRequest)
        Else
            Return (New Exception(ex.Message, ex))
        End If
    End Function

    ''' <summary>
    ''' Reads the ExtNo child, which CustomiseDirectoryNumberInUseException fills from the
    ''' DirectoryNumber property. That child name differs from the ExceptionExtNo used for the Unity
    ''' contact rule fault.
    ''' </summary>
    Private Function GetDirectoryNumberInUseException(ByVal ex As SoapException) As Exception
        Dim ExceptionMessage As String
        Dim ExceptionTrace As String
        Dim ExcType As String = String.Empty
        Dim ExtNo As String = String.Empty
        Dim i As Integer
        For i = 0 To ex.Detail.ChildNodes.Count - 1
            If ex.Detail.ChildNodes(i).Name = "ExceptionMessage" Then ExceptionMessage = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionTrace" Then ExceptionTrace = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcType" Then ExcType = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExtNo" Then ExtNo = ex.Detail.ChildNodes(i).InnerText
        Next

        If Not String.IsNullOrEmpty(ExtNo) Then
            Return New SASPExceptionLib.DirectoryNumberInUseException(ExtNo)
        Else
            Return (New Exception(ex.Message, ex))
        End If
    End Function

    ''' <summary>
    ''' SiteID decides whether the typed exception is rebuilt. If no TemplateTypeID child is
    ''' present, CCMTemplateTypeID keeps its default of 0.
    ''' </summary>
    Private Function GetCCMTemplateNotFoundException(ByVal ex As SoapException) As Exception
        Dim ExceptionMessage As String
        Dim ExceptionTrace As String
        Dim ExcType As String = String.Empty
        Dim CCMTemplateTypeID As Integer
        Dim SiteID As String = String.Empty
        Dim i As Integer
        For i = 0 To ex.Detail.ChildNodes.Count - 1
            If ex.Detail.ChildNodes(i).Name = "ExceptionMessage" Then ExceptionMessage = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionTrace" Then ExceptionTrace = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcType" Then ExcType = ex.Detail.ChildNodes(i).InnerText
            ' CInt throws on text that is not numeric, and that exception escapes to the caller of
            ' GetCustomiseSoapException instead of reaching the generic fallback.
            If ex.Detail.ChildNodes(i).Name = "TemplateTypeID" Then CCMTemplateTypeID = CInt(ex.Detail.ChildNodes(i).InnerText)
            If ex.Detail.ChildNodes(i).Name = "SiteID" Then SiteID = ex.Detail.ChildNodes(i).InnerText
        Next
        If Not String.IsNullOrEmpty(SiteID) Then
            Return New SASPExceptionLib.CCMTemplateNotFoundException(CCMTemplateTypeID, SiteID)
        Else
            Return (New Exception(ex.Message, ex))
        End If
    End Function

    ''' <summary>
    ''' Builds a three-level chain: an outer Exception carrying ExceptionMessage, a middle Exception
    ''' carrying ExcDetails, and the original SoapException innermost. The Customise writers here
    ''' never emit ExcDetails, so for their faults the middle message stays String.Empty.
    ''' </summary>
    Private Function GetSoapException(ByVal ex As SoapException) As Exception
        Dim Message As String = String.Empty
        Dim ExcType As String = String.Empty
        Dim ExcDetails As String = String.Empty
        Dim ExceptionTrace As String
        Dim i As Integer
        For i = 0 To ex.Detail.ChildNodes.Count - 1
            If ex.Detail.ChildNodes(i).Name = "ExceptionMessage" Then Message = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExceptionTrace" Then ExceptionTrace = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcType" Then ExcType = ex.Detail.ChildNodes(i).InnerText
            If ex.Detail.ChildNodes(i).Name = "ExcDetails" Then ExcDetails = ex.Detail.ChildNodes(i).InnerText
        Next
        ' For example, a WorkSmartTemplateNotFoundException fault with ExceptionMessage text
        ' arrives here because its type is not dispatched. The caller then sees that text as
        ' Message, and the SiteID child is dropped.
        If Not String.IsNullOrEmpty(Message) Then
            Return (New Exception(Message, New Exception(ExcDetails, ex)))
        Else
            ' Used when the detail carries no ExceptionMessage text, so the caller still receives
            ' a fixed, readable message with the SOAP fault attached as the inner exception.
            Return (New Exception("Unexpected Exception thrown at S.A.S.P Web Client.", ex))
        End If
    End Function

    ''' <summary>
    ''' Generic writer for any exception, emitting only the three common children. The fault message
    ''' is String.Empty, the fault code is the standard server code, and URL becomes the actor.
    ''' </summary>
    Public Function CustomiseSoapException(ByVal Exc As System.Exception, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d1, d2, d3 As XmlNode
        d1 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        ' GetType.ToString gives the namespace-qualified name, which is exactly what
        ' GetCustomiseSoapException compares against.
        d1.InnerText = Exc.GetType.ToString
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.Message
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.StackTrace
        d0.AppendChild(d1)
        d0.AppendChild(d2)
        d0.AppendChild(d3)
        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function

    ''' <summary>
    ''' Adds ExceptionExtNo and ExceptionSiteID to the three common children. These are the names
    ''' that GetUnityContactRuleNotFoundException looks for.
    ''' </summary>
    Public Function CustomiseUnityContactRuleNotFoundException(ByVal Exc As UnityContactRuleNotFoundException, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d2, d3, d4, d5, d6 As XmlNode
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.GetType.ToString
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.Message
        d6 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d6.InnerText = Exc.StackTrace
        d4 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionExtNo", SoapException.DetailElementName.Namespace)
        d4.InnerText = Exc.ExtNo
        d5 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionSiteID", SoapException.DetailElementName.Namespace)
        d5.InnerText = Exc.SiteID
        d0.AppendChild(d2)
        d0.AppendChild(d3)
        d0.AppendChild(d6)
        d0.AppendChild(d4)
        d0.AppendChild(d5)
        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function

    ''' <summary>
    ''' Adds four AXL children to the common three. AXLFaultCode is appended before AXLErrorMessage,
    ''' which is harmless because the reader matches by name and not by position.
    ''' </summary>
    Public Function CustomiseAXLErrorResponseException(ByVal Exc As SASPExceptionLib.AXLErrorResponseException, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d2, d3, d4, d5, d6, d7, d8 As XmlNode
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.GetType.ToString
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.Message
        d4 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d4.InnerText = Exc.StackTrace
        d5 = xmlDoc.CreateNode(XmlNodeType.Element, "AXLErrorCode", SoapException.DetailElementName.Namespace)
        d5.InnerText = Exc.AXLErrorCode
        d6 = xmlDoc.CreateNode(XmlNodeType.Element, "AXLErrorMessage", SoapException.DetailElementName.Namespace)
        d6.InnerText = Exc.AXLErrorMessage
        d7 = xmlDoc.CreateNode(XmlNodeType.Element, "AXLFaultCode", SoapException.DetailElementName.Namespace)
        d7.InnerText = Exc.AXLFaultCode
        d8 = xmlDoc.CreateNode(XmlNodeType.Element, "AXLRequest", SoapException.DetailElementName.Namespace)
        d8.InnerText = Exc.AXLRequest

        d0.AppendChild(d2)
        d0.AppendChild(d3)
        d0.AppendChild(d4)
        d0.AppendChild(d5)
        d0.AppendChild(d7)
        d0.AppendChild(d6)
        d0.AppendChild(d8)

        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function

    ''' <summary>
    ''' Adds TemplateTypeID and SiteID. The reader rebuilds the typed exception only when SiteID is
    ''' non-empty, so a fault with an empty SiteID comes back as a plain Exception.
    ''' </summary>
    Public Function CustomiseCCMTemplateNotFoundException(ByVal Exc As SASPExceptionLib.CCMTemplateNotFoundException, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d2, d3, d4, d5, d6 As XmlNode
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.GetType.ToString
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.Message
        d4 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d4.InnerText = Exc.StackTrace
        d5 = xmlDoc.CreateNode(XmlNodeType.Element, "TemplateTypeID", SoapException.DetailElementName.Namespace)
        ' The template type is stored as text and read back with CInt, so it must round-trip as a
        ' whole number.
        d5.InnerText = Exc.CCMTemplateTypeID
        d6 = xmlDoc.CreateNode(XmlNodeType.Element, "SiteID", SoapException.DetailElementName.Namespace)
        d6.InnerText = Exc.SiteID

        d0.AppendChild(d2)
        d0.AppendChild(d3)
        d0.AppendChild(d4)
        d0.AppendChild(d5)
        d0.AppendChild(d6)

        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function

    ''' <summary>
    ''' Writes the common children plus SiteID. Because this type is not in the
    ''' GetCustomiseSoapException dispatch, the receiving side gets a plain Exception from
    ''' GetSoapException rather than this type.
    ''' </summary>
    Public Function CustomiseWorkSmartTemplateNotFoundException(ByVal Exc As WorkSmartTemplateNotFoundException, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument

        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d2, d3, d4 As XmlNode
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.GetType.ToString
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.Message
        d4 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d4.InnerText = Exc.StackTrace
        Dim d5 As XmlNode
        d5 = xmlDoc.CreateNode(XmlNodeType.Element, "SiteID", SoapException.DetailElementName.Namespace)
        d5.InnerText = Exc.SiteID
        d0.AppendChild(d2)
        d0.AppendChild(d3)
        d0.AppendChild(d4)
        d0.AppendChild(d5)

        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function

    ''' <summary>
    ''' Writes DirectoryNumber under the element name ExtNo, which GetDirectoryNumberInUseException
    ''' reads back.
    ''' </summary>
    Public Function CustomiseDirectoryNumberInUseException(ByVal Exc As DirectoryNumberInUseException, ByVal URL As String) As SoapException
        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim d0 As XmlNode
        d0 = xmlDoc.CreateNode(XmlNodeType.Element, SoapException.DetailElementName.Name, SoapException.DetailElementName.Namespace)
        Dim d2, d3, d4, d5 As XmlNode
        d2 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionType", SoapException.DetailElementName.Namespace)
        d2.InnerText = Exc.GetType.ToString
        d3 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionMessage", SoapException.DetailElementName.Namespace)
        d3.InnerText = Exc.Message
        d4 = xmlDoc.CreateNode(XmlNodeType.Element, "ExceptionTrace", SoapException.DetailElementName.Namespace)
        d4.InnerText = Exc.StackTrace
        d5 = xmlDoc.CreateNode(XmlNodeType.Element, "ExtNo", SoapException.DetailElementName.Namespace)
        d5.InnerText = Exc.DirectoryNumber
        d0.AppendChild(d2)
        d0.AppendChild(d3)
        d0.AppendChild(d4)
        d0.AppendChild(d5)
        Return New SoapException(String.Empty, SoapException.ServerFaultCode, URL, d0)
    End Function


End Module

''' <summary>
''' Keeps its own message field and overrides Message, because the base constructor is called
''' without text. For example, ExtNo "1234" and SiteID "S1" give "VoiceMail account was not set up
''' for the extension number 1234 at S1".
''' </summary>
Public Class UnityContactRuleNotFoundException
    Inherits Exception
    Private _Message As String

    Private _ExtNo As String

    Private _SiteID As String
    Public Overrides ReadOnly Property Message() As String
        Get
            Return Me._Message
        End Get
    End Property
    Public ReadOnly Property ExtNo() As String
        Get
            Return Me._ExtNo
        End Get
    End Property
    Public ReadOnly Property SiteID() As String
        Get
            Return Me._SiteID
        End Get
    End Property
    ''' <summary>
    ''' The private parameterless constructor keeps outside code from creating an instance without
    ''' an extension and a site. An instance created this way would have Nothing in all three
    ''' fields.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Sub New(ByVal ExtNo As String, ByVal SiteID As String)
        MyBase.New()
        Me._ExtNo = ExtNo
        Me._SiteID = SiteID
        ' The message is built from the properties after both fields are assigned, so this
        ' assignment must stay after the two field assignments above it.
        Me._Message = "VoiceMail account was not set up for the extension number " & Me.ExtNo & " at " & Me.SiteID
    End Sub
End Class

''' <summary>
''' Like the Unity exception, this class overrides Message so that its own text replaces the default
''' message of the base Exception.
''' </summary>
Public Class WorkSmartTemplateNotFoundException
    Inherits Exception
    Private _Message As String


    Private _SiteID As String
    Public Overrides ReadOnly Property Message() As String
        Get
            Return Me._Message
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return Me._SiteID
        End Get
    End Property
    ''' <summary>
    ''' Sets a fixed message with no site. This constructor is private, so it is reachable only from
    ''' inside the class.
    ''' </summary>
    Private Sub New()
        Me._Message = "CCM template not registered in S.A.S.P System"
    End Sub

    Public Sub New(ByVal SiteID As String)
        Me._SiteID = SiteID
        ' A SiteID of Nothing concatenates as empty text, giving "WorkSmart template is not
        ' configured for . Please check the configuration".
        Me._Message = "WorkSmart template is not configured for " & SiteID & ". Please check the configuration"
    End Sub

End Class

''' <summary>
''' The enum is Friend, so it is visible only within this assembly. Its values start at 1, which
''' leaves 0 without a named member.
''' </summary>
Friend Enum CCMTemplateTypeEnum
    VirtualClient = 1
    OfficeClient = 2
End Enum
