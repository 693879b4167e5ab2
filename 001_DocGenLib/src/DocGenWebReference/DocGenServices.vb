' Exposes a remote SOAP document-generation service as a client proxy. Each remote operation can
' be called four ways: as a blocking call, as a Begin/End pair using the IAsyncResult pattern, or
' as an XxxAsync call whose completion is reported through a matching XxxCompleted event. Every
' variant hands the operation name and an object array of arguments to the base
' SoapHttpClientProtocol's Invoke, BeginInvoke/EndInvoke or InvokeAsync, and the array order must
' match the service's parameter order. Each event-based call lazily stores a SendOrPostCallback in
' a private field. That callback routes completion to a private OnXxx handler, which wraps the raw
' results in an event-args object and raises the public event. The Url and UseDefaultCredentials
' shadows, with one flag, decide whether default credentials are dropped when the endpoint moves
' away from localhost.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DocGenWebReference
    
    ''' <summary>
    ''' The binding name and namespace here, together with each method's
    ''' SoapDocumentMethodAttribute, set the SOAP action and XML namespaces put on the wire. If they
    ''' are changed without the service changing too, no call will match. DebuggerStepThrough makes
    ''' the debugger step over these members, and DesignerCategory "code" opens the class in code
    ''' view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DocGenServicesSoap", [Namespace]:="http://tempuri.org/DocGenServices/DocGenServices")>  _
    Public Class DocGenServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks for the event-based calls, one per operation. Each starts as
        ''' Nothing, is filled on the first XxxAsync call, and is then reused for the life of the
        ''' instance, so repeated calls do not allocate new delegates.
        ''' </summary>
        Private GetFullDatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetFullDatasetByCountryAsync, pointing at
        ''' OnGetFullDatasetByCountryOperationCompleted once set.
        ''' </summary>
        Private GetFullDatasetByCountryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for AddDocumentTemplateAsync, set on first use.
        ''' </summary>
        Private AddDocumentTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for UpLoadTemplateFileAsync, set on first use.
        ''' </summary>
        Private UpLoadTemplateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for SetTemplateSecurityAsync, set on first use.
        ''' </summary>
        Private SetTemplateSecurityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RequestDocumentJobAsync, set on first use.
        ''' </summary>
        Private RequestDocumentJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetRequestViewAsync, set on first use.
        ''' </summary>
        Private GetRequestViewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetRequestViewByDateAsync, set on first use.
        ''' </summary>
        Private GetRequestViewByDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetRequestViewByFromDateAsync, set on first use.
        ''' </summary>
        Private GetRequestViewByFromDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for DownLoadFileByteStreamAsync, set on first use.
        ''' </summary>
        Private DownLoadFileByteStreamOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for DownLoadFileByteStreamByFileSpecAsync, set on first use.
        ''' </summary>
        Private DownLoadFileByteStreamByFileSpecOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for ResetJobAsync, set on first use.
        ''' </summary>
        Private ResetJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RequestReportJobAsync, set on first use.
        ''' </summary>
        Private RequestReportJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RequestInvoiceReportAsync, set on first use.
        ''' </summary>
        Private RequestInvoiceReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for CreateJobRequestAsync, set on first use.
        ''' </summary>
        Private CreateJobRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for DownLoadClientInvoiceAsync, set on first use.
        ''' </summary>
        Private DownLoadClientInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetClientInvoiceAsync, set on first use.
        ''' </summary>
        Private GetClientInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetClientInvoiceByClientAsync, set on first use.
        ''' </summary>
        Private GetClientInvoiceByClientOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetClientPreviewInvoiceAsync, set on first use.
        ''' </summary>
        Private GetClientPreviewInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetPendingJobCountAsync, set on first use.
        ''' </summary>
        Private GetPendingJobCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for CancelJobRequestAsync, set on first use.
        ''' </summary>
        Private CancelJobRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for ResetJobRequestAsync, set on first use.
        ''' </summary>
        Private ResetJobRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor's URL
        ''' is not a local one. While it is False, the Url setter may switch default credentials off
        ''' when the endpoint moves to a non-local host.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base protocol is initialized before any property is touched, so the Url and
            ' credential members below act on a ready base object.
            MyBase.New
            ' Assigned through the shadowing Url property rather than MyBase.Url, so the setter's
            ' local-to-remote check runs here too.
            Me.Url = "http://10.0.254.120:81/DocGenServices/DocGenServices.asmx"
            ' A localhost endpoint on port 1024 or above gets default credentials turned on
            ' automatically. Any other endpoint leaves the base class's credential setting as it
            ' was.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowing property, whose setter also sets the explicit flag to
                ' True as a side effect.
                Me.UseDefaultCredentials = true
                ' This must come after the line above. It undoes the flag the property setter just
                ' raised, marking the credentials as automatic so a later move to a remote URL can
                ' clear them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting URL the flag is set, so the Url setter will never turn
                ' credentials off on its own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url, so this logic runs only when the object is used through this
        ''' class's type. Code holding a base-class reference sets the URL without the credential
        ''' check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three conditions hold: the current
                ' URL is local, the credentials were turned on automatically rather than by the
                ' caller, and the new URL is not local. Example: moving from localhost on port
                ' 8080 to a remote host turns them off, while moving from localhost 8080 to
                ' localhost 9090 keeps them. A caller who set UseDefaultCredentials itself keeps
                ' that choice either way.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly instead of the shadow, so the explicit
                    ' flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check needs the previous
                ' value still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller can be recorded as
        ''' deliberate.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, True or False, marks the choice as explicit, and from then on
                ' Url changes leave the credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetFullDatasetCompleted As GetFullDatasetCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFullDatasetByCountryCompleted As GetFullDatasetByCountryCompletedEventHandler
        
        '''<remarks/>
        Public Event AddDocumentTemplateCompleted As AddDocumentTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event UpLoadTemplateFileCompleted As UpLoadTemplateFileCompletedEventHandler
        
        '''<remarks/>
        Public Event SetTemplateSecurityCompleted As SetTemplateSecurityCompletedEventHandler
        
        '''<remarks/>
        Public Event RequestDocumentJobCompleted As RequestDocumentJobCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRequestViewCompleted As GetRequestViewCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRequestViewByDateCompleted As GetRequestViewByDateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRequestViewByFromDateCompleted As GetRequestViewByFromDateCompletedEventHandler
        
        '''<remarks/>
        Public Event DownLoadFileByteStreamCompleted As DownLoadFileByteStreamCompletedEventHandler
        
        '''<remarks/>
        Public Event DownLoadFileByteStreamByFileSpecCompleted As DownLoadFileByteStreamByFileSpecCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetJobCompleted As ResetJobCompletedEventHandler
        
        '''<remarks/>
        Public Event RequestReportJobCompleted As RequestReportJobCompletedEventHandler
        
        '''<remarks/>
        Public Event RequestInvoiceReportCompleted As RequestInvoiceReportCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateJobRequestCompleted As CreateJobRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event DownLoadClientInvoiceCompleted As DownLoadClientInvoiceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientInvoiceCompleted As GetClientInvoiceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientInvoiceByClientCompleted As GetClientInvoiceByClientCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientPreviewInvoiceCompleted As GetClientPreviewInvoiceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPendingJobCountCompleted As GetPendingJobCountCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelJobRequestCompleted As CancelJobRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetJobRequestCompleted As ResetJobRequestCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetFullDataset", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFullDataset() As System.Data.DataSet
            ' Sends a blocking SOAP request with no parameters (the zero-length array) and waits
            ' for the reply. Invoke returns the response's out values with the return value first,
            ' so element 0 is the DataSet. SOAP faults and transport failures surface here as
            ' exceptions thrown by Invoke.
            Dim results() As Object = Me.Invoke("GetFullDataset", New Object(-1) {})
            ' CType passes a Nothing result through as Nothing and throws InvalidCastException if
            ' the deserialized value is some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFullDataset(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The callback runs when the reply arrives,
            ' and the returned IAsyncResult must be handed to EndGetFullDataset to obtain the
            ' data.
            Return Me.BeginInvoke("GetFullDataset", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFullDataset(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and rethrows any failure from the
            ' request. Errors from a Begin call therefore appear here, not in the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFullDatasetAsync()
            ' Convenience overload that passes Nothing as the user state, so the completion
            ' handler sees Nothing in UserState.
            Me.GetFullDatasetAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFullDatasetAsync(ByVal userState As Object)
            ' The callback delegate is created on first use and kept in its field. Every later
            ' call to this method reuses the same instance.
            If (Me.GetFullDatasetOperationCompleted Is Nothing) Then
                Me.GetFullDatasetOperationCompleted = AddressOf Me.OnGetFullDatasetOperationCompleted
            End If
            ' Queues the request on the base class's event-based async machinery. When it
            ' finishes, the base class calls the stored callback with an InvokeCompletedEventArgs
            ' carrying results, error, cancel flag and userState.
            Me.InvokeAsync("GetFullDataset", New Object(-1) {}, Me.GetFullDatasetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFullDatasetOperationCompleted(ByVal arg As Object)
            ' GetFullDatasetCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the event. Testing it skips building the args object when nobody has subscribed.
            If (Not (Me.GetFullDatasetCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs typed as Object, so
                ' it is cast back before its parts are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed unchanged to the operation's
                ' own args type. On failure Error is set, and handlers should check it before
                ' reading any result.
                RaiseEvent GetFullDatasetCompleted(Me, New GetFullDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetFullDatasetByCountry", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFullDatasetByCountry(ByVal countryCode As String) As System.Data.DataSet
            ' countryCode is the only wrapped request element and is sent exactly as given. The
            ' reply's first out value is taken as the DataSet.
            Dim results() As Object = Me.Invoke("GetFullDatasetByCountry", New Object() {countryCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetFullDatasetByCountry(ByVal countryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request. The countryCode array must match the
            ' synchronous method, because the serializer finds the message layout by the operation
            ' name.
            Return Me.BeginInvoke("GetFullDatasetByCountry", New Object() {countryCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetFullDatasetByCountry(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until done if needed, and rethrows any fault raised during the call before
            ' the result is cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFullDatasetByCountryAsync(ByVal countryCode As String)
            ' Forwards with a Nothing user state.
            Me.GetFullDatasetByCountryAsync(countryCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFullDatasetByCountryAsync(ByVal countryCode As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other Async methods, keeping one callback per
            ' operation.
            If (Me.GetFullDatasetByCountryOperationCompleted Is Nothing) Then
                Me.GetFullDatasetByCountryOperationCompleted = AddressOf Me.OnGetFullDatasetByCountryOperationCompleted
            End If
            ' The user state given here comes back unchanged in the completed event, so it can tag
            ' which request a reply belongs to.
            Me.InvokeAsync("GetFullDatasetByCountry", New Object() {countryCode}, Me.GetFullDatasetByCountryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFullDatasetByCountryOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything when no handler is attached, and the reply is then
            ' discarded.
            If (Not (Me.GetFullDatasetByCountryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on whatever thread the base class calls the callback on,
                ' usually the synchronization context captured when the call started.
                RaiseEvent GetFullDatasetByCountryCompleted(Me, New GetFullDatasetByCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/AddDocumentTemplate", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDocumentTemplate(ByVal categoryID As Integer, ByVal priorityID As Integer, ByVal requestTypeID As Integer, ByVal title As String, ByVal description As String, ByVal languageCode As String, ByVal countryCode As String, ByVal logoPixWidth As Integer, ByVal logoPixHeight As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileData() As Byte) As Integer
            ' The ten values go into the array in declaration order. The wrapped literal style
            ' names each element after its parameter, so this order must stay identical in the
            ' Begin and Async variants. fileData is written as base64 text because of its
            ' XmlElementAttribute.
            Dim results() As Object = Me.Invoke("AddDocumentTemplate", New Object() {categoryID, priorityID, requestTypeID, title, description, languageCode, countryCode, logoPixWidth, logoPixHeight, fileData})
            ' The service's integer reply is unboxed from element 0. A missing or non-numeric
            ' value makes CType throw.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginAddDocumentTemplate(ByVal categoryID As Integer, ByVal priorityID As Integer, ByVal requestTypeID As Integer, ByVal title As String, ByVal description As String, ByVal languageCode As String, ByVal countryCode As String, ByVal logoPixWidth As Integer, ByVal logoPixHeight As Integer, ByVal fileData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and Async variants pass only the operation name, so they reuse the synchronous
            ' method's serialization metadata, including the base64 encoding of fileData, even
            ' without the attribute here.
            Return Me.BeginInvoke("AddDocumentTemplate", New Object() {categoryID, priorityID, requestTypeID, title, description, languageCode, countryCode, logoPixWidth, logoPixHeight, fileData}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAddDocumentTemplate(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Completes the call and rethrows any failure before converting the result to Integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddDocumentTemplateAsync(ByVal categoryID As Integer, ByVal priorityID As Integer, ByVal requestTypeID As Integer, ByVal title As String, ByVal description As String, ByVal languageCode As String, ByVal countryCode As String, ByVal logoPixWidth As Integer, ByVal logoPixHeight As Integer, ByVal fileData() As Byte)
            ' Passes Nothing as the user state and keeps all ten arguments in the same positions.
            Me.AddDocumentTemplateAsync(categoryID, priorityID, requestTypeID, title, description, languageCode, countryCode, logoPixWidth, logoPixHeight, fileData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDocumentTemplateAsync(ByVal categoryID As Integer, ByVal priorityID As Integer, ByVal requestTypeID As Integer, ByVal title As String, ByVal description As String, ByVal languageCode As String, ByVal countryCode As String, ByVal logoPixWidth As Integer, ByVal logoPixHeight As Integer, ByVal fileData() As Byte, ByVal userState As Object)
            ' Builds the completion delegate only once per proxy instance.
            If (Me.AddDocumentTemplateOperationCompleted Is Nothing) Then
                Me.AddDocumentTemplateOperationCompleted = AddressOf Me.OnAddDocumentTemplateOperationCompleted
            End If
            ' The byte array is referenced by the argument array until serialization, so changing
            ' its contents before the request is written could alter what is sent.
            Me.InvokeAsync("AddDocumentTemplate", New Object() {categoryID, priorityID, requestTypeID, title, description, languageCode, countryCode, logoPixWidth, logoPixHeight, fileData}, Me.AddDocumentTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddDocumentTemplateOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no subscribers.
            If (Not (Me.AddDocumentTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in AddDocumentTemplateCompletedEventArgs, whose
                ' constructor receives the whole results array rather than just element 0.
                RaiseEvent AddDocumentTemplateCompleted(Me, New AddDocumentTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/UpLoadTemplateFile", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpLoadTemplateFile(ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteData() As Byte)
            ' The operation has no return value, so the array Invoke returns is ignored. Success
            ' shows only as the absence of an exception.
            Me.Invoke("UpLoadTemplateFile", New Object() {fileName, byteData})
        End Sub
        
        '''<remarks/>
        Public Function BeginUpLoadTemplateFile(ByVal fileName As String, ByVal byteData() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The file name and base64-encoded bytes are passed in the same order as the
            ' synchronous call.
            Return Me.BeginInvoke("UpLoadTemplateFile", New Object() {fileName, byteData}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndUpLoadTemplateFile(ByVal asyncResult As System.IAsyncResult)
            ' EndInvoke is still required here: it completes the call and rethrows any failure
            ' even though nothing is returned.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpLoadTemplateFileAsync(ByVal fileName As String, ByVal byteData() As Byte)
            ' Forwards with a Nothing user state.
            Me.UpLoadTemplateFileAsync(fileName, byteData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpLoadTemplateFileAsync(ByVal fileName As String, ByVal byteData() As Byte, ByVal userState As Object)
            ' Lazily creates the completion delegate for uploads.
            If (Me.UpLoadTemplateFileOperationCompleted Is Nothing) Then
                Me.UpLoadTemplateFileOperationCompleted = AddressOf Me.OnUpLoadTemplateFileOperationCompleted
            End If
            ' The upload is queued. Completion arrives through
            ' OnUpLoadTemplateFileOperationCompleted.
            Me.InvokeAsync("UpLoadTemplateFile", New Object() {fileName, byteData}, Me.UpLoadTemplateFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpLoadTemplateFileOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.UpLoadTemplateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, the plain AsyncCompletedEventArgs is used. Handlers
                ' learn of success only from Error being Nothing and Cancelled being False.
                RaiseEvent UpLoadTemplateFileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/SetTemplateSecurity", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetTemplateSecurity(ByVal templateID As Integer, ByVal securityGroupID As Integer)
            ' Sends the two integers and expects no reply value. Any failure is raised as an
            ' exception from Invoke.
            Me.Invoke("SetTemplateSecurity", New Object() {templateID, securityGroupID})
        End Sub
        
        '''<remarks/>
        Public Function BeginSetTemplateSecurity(ByVal templateID As Integer, ByVal securityGroupID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking. The arguments must stay in templateID,
            ' securityGroupID order.
            Return Me.BeginInvoke("SetTemplateSecurity", New Object() {templateID, securityGroupID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSetTemplateSecurity(ByVal asyncResult As System.IAsyncResult)
            ' Finishes the call and rethrows any error. There is no result to return.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTemplateSecurityAsync(ByVal templateID As Integer, ByVal securityGroupID As Integer)
            ' Forwards with a Nothing user state.
            Me.SetTemplateSecurityAsync(templateID, securityGroupID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetTemplateSecurityAsync(ByVal templateID As Integer, ByVal securityGroupID As Integer, ByVal userState As Object)
            ' Creates the completion delegate on the first call only.
            If (Me.SetTemplateSecurityOperationCompleted Is Nothing) Then
                Me.SetTemplateSecurityOperationCompleted = AddressOf Me.OnSetTemplateSecurityOperationCompleted
            End If
            ' Queues the call. The completion event reports only error, cancellation and user
            ' state.
            Me.InvokeAsync("SetTemplateSecurity", New Object() {templateID, securityGroupID}, Me.SetTemplateSecurityOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetTemplateSecurityOperationCompleted(ByVal arg As Object)
            ' Skips event creation when no one listens.
            If (Not (Me.SetTemplateSecurityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because the operation returns nothing.
                RaiseEvent SetTemplateSecurityCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/RequestDocumentJob", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestDocumentJob(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal freeText As String, ByVal requestedTime As Date, ByVal localRequestDate As String) As Integer
            ' requestedTime is written by the XML serializer as an XML dateTime, while
            ' localRequestDate travels as plain text with no conversion on this side. The integer
            ' reply is read from element 0.
            Dim results() As Object = Me.Invoke("RequestDocumentJob", New Object() {userName, clientID, clientName, docID, freeText, requestedTime, localRequestDate})
            ' The result is converted with CType, which throws if the reply cannot become an
            ' Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginRequestDocumentJob(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal freeText As String, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches the synchronous call exactly, because the element layout is
            ' shared by operation name.
            Return Me.BeginInvoke("RequestDocumentJob", New Object() {userName, clientID, clientName, docID, freeText, requestedTime, localRequestDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRequestDocumentJob(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows any fault from the request, then unboxes the integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RequestDocumentJobAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal freeText As String, ByVal requestedTime As Date, ByVal localRequestDate As String)
            ' Forwards all seven arguments plus a Nothing user state.
            Me.RequestDocumentJobAsync(userName, clientID, clientName, docID, freeText, requestedTime, localRequestDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestDocumentJobAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal freeText As String, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal userState As Object)
            ' Lazily creates the delegate that routes completion to
            ' OnRequestDocumentJobOperationCompleted.
            If (Me.RequestDocumentJobOperationCompleted Is Nothing) Then
                Me.RequestDocumentJobOperationCompleted = AddressOf Me.OnRequestDocumentJobOperationCompleted
            End If
            ' The request is queued and the call returns at once. The integer arrives later in the
            ' completed event's args.
            Me.InvokeAsync("RequestDocumentJob", New Object() {userName, clientID, clientName, docID, freeText, requestedTime, localRequestDate}, Me.RequestDocumentJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestDocumentJobOperationCompleted(ByVal arg As Object)
            ' Event args are built only when a handler is attached.
            If (Not (Me.RequestDocumentJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed to RequestDocumentJobCompletedEventArgs, together
                ' with the error, cancel flag and user state.
                RaiseEvent RequestDocumentJobCompleted(Me, New RequestDocumentJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetRequestView", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRequestView(ByVal userName As String) As System.Data.DataSet
            ' userName is the only parameter. The reply's first out value is cast to a DataSet, or
            ' stays Nothing if the reply carried none.
            Dim results() As Object = Me.Invoke("GetRequestView", New Object() {userName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRequestView(ByVal userName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same request.
            Return Me.BeginInvoke("GetRequestView", New Object() {userName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRequestView(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the call, rethrowing any failure, then casts element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewAsync(ByVal userName As String)
            ' Forwards with a Nothing user state.
            Me.GetRequestViewAsync(userName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewAsync(ByVal userName As String, ByVal userState As Object)
            ' The delegate is created once and then reused.
            If (Me.GetRequestViewOperationCompleted Is Nothing) Then
                Me.GetRequestViewOperationCompleted = AddressOf Me.OnGetRequestViewOperationCompleted
            End If
            ' Queues the request. The result is delivered through GetRequestViewCompleted.
            Me.InvokeAsync("GetRequestView", New Object() {userName}, Me.GetRequestViewOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRequestViewOperationCompleted(ByVal arg As Object)
            ' Returns silently when the event has no subscribers.
            If (Not (Me.GetRequestViewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full results array is passed on so the args type can expose the DataSet.
                RaiseEvent GetRequestViewCompleted(Me, New GetRequestViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetRequestViewByDate", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRequestViewByDate(ByVal userName As String, ByVal fromDate As String, ByVal toDate As String) As System.Data.DataSet
            ' fromDate and toDate are sent as strings, so their format is whatever the caller
            ' supplies. No date parsing or validation happens on this side.
            Dim results() As Object = Me.Invoke("GetRequestViewByDate", New Object() {userName, fromDate, toDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRequestViewByDate(ByVal userName As String, ByVal fromDate As String, ByVal toDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three arguments in the same order as the blocking call.
            Return Me.BeginInvoke("GetRequestViewByDate", New Object() {userName, fromDate, toDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRequestViewByDate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the call, then casts the first out value to DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewByDateAsync(ByVal userName As String, ByVal fromDate As String, ByVal toDate As String)
            ' Forwards with a Nothing user state.
            Me.GetRequestViewByDateAsync(userName, fromDate, toDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewByDateAsync(ByVal userName As String, ByVal fromDate As String, ByVal toDate As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.GetRequestViewByDateOperationCompleted Is Nothing) Then
                Me.GetRequestViewByDateOperationCompleted = AddressOf Me.OnGetRequestViewByDateOperationCompleted
            End If
            ' Queues the request, carrying the user state through to the completed event.
            Me.InvokeAsync("GetRequestViewByDate", New Object() {userName, fromDate, toDate}, Me.GetRequestViewByDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRequestViewByDateOperationCompleted(ByVal arg As Object)
            ' Nothing happens here without a subscriber.
            If (Not (Me.GetRequestViewByDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for GetRequestViewByDateCompleted handlers.
                RaiseEvent GetRequestViewByDateCompleted(Me, New GetRequestViewByDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetRequestViewByFromDate", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRequestViewByFromDate(ByVal userName As String, ByVal fromDate As String) As System.Data.DataSet
            ' Like GetRequestViewByDate but with only a starting date string. Element 0 of the
            ' reply is the DataSet.
            Dim results() As Object = Me.Invoke("GetRequestViewByFromDate", New Object() {userName, fromDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetRequestViewByFromDate(ByVal userName As String, ByVal fromDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same two arguments.
            Return Me.BeginInvoke("GetRequestViewByFromDate", New Object() {userName, fromDate}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetRequestViewByFromDate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the call and rethrows any fault before casting.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewByFromDateAsync(ByVal userName As String, ByVal fromDate As String)
            ' Forwards with a Nothing user state.
            Me.GetRequestViewByFromDateAsync(userName, fromDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRequestViewByFromDateAsync(ByVal userName As String, ByVal fromDate As String, ByVal userState As Object)
            ' Delegate is built on first use.
            If (Me.GetRequestViewByFromDateOperationCompleted Is Nothing) Then
                Me.GetRequestViewByFromDateOperationCompleted = AddressOf Me.OnGetRequestViewByFromDateOperationCompleted
            End If
            ' The request is queued and returns immediately.
            Me.InvokeAsync("GetRequestViewByFromDate", New Object() {userName, fromDate}, Me.GetRequestViewByFromDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRequestViewByFromDateOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.GetRequestViewByFromDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged.
                RaiseEvent GetRequestViewByFromDateCompleted(Me, New GetRequestViewByFromDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/DownLoadFileByteStream", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DownLoadFileByteStream(ByVal jobID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The return type's XmlElementAttribute marks the reply as base64Binary, so the
            ' serializer decodes the base64 text back into a Byte array. Element 0 holds that
            ' array, or Nothing if the reply carried none.
            Dim results() As Object = Me.Invoke("DownLoadFileByteStream", New Object() {jobID})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginDownLoadFileByteStream(ByVal jobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the download without blocking. The bytes are obtained from
            ' EndDownLoadFileByteStream.
            Return Me.BeginInvoke("DownLoadFileByteStream", New Object() {jobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDownLoadFileByteStream(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Rethrows any failure, then casts the decoded bytes. For large files the whole array
            ' is held in memory at once.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DownLoadFileByteStreamAsync(ByVal jobID As Integer)
            ' Forwards with a Nothing user state.
            Me.DownLoadFileByteStreamAsync(jobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownLoadFileByteStreamAsync(ByVal jobID As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.DownLoadFileByteStreamOperationCompleted Is Nothing) Then
                Me.DownLoadFileByteStreamOperationCompleted = AddressOf Me.OnDownLoadFileByteStreamOperationCompleted
            End If
            ' Queues the download. The bytes arrive through the completed event.
            Me.InvokeAsync("DownLoadFileByteStream", New Object() {jobID}, Me.DownLoadFileByteStreamOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownLoadFileByteStreamOperationCompleted(ByVal arg As Object)
            ' No args object is built when nobody has subscribed.
            If (Not (Me.DownLoadFileByteStreamCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array containing the decoded bytes is passed to the operation's args
                ' type.
                RaiseEvent DownLoadFileByteStreamCompleted(Me, New DownLoadFileByteStreamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/DownLoadFileByteStreamByFileSpec", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DownLoadFileByteStreamByFileSpec(ByVal fileSpec As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' fileSpec is sent as a single string and the reply is decoded from base64 into bytes.
            ' The only difference from DownLoadFileByteStream is that this key is a string rather
            ' than an integer job number.
            Dim results() As Object = Me.Invoke("DownLoadFileByteStreamByFileSpec", New Object() {fileSpec})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginDownLoadFileByteStreamByFileSpec(ByVal fileSpec As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same single argument.
            Return Me.BeginInvoke("DownLoadFileByteStreamByFileSpec", New Object() {fileSpec}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDownLoadFileByteStreamByFileSpec(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Completes the call and rethrows any error before the byte cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DownLoadFileByteStreamByFileSpecAsync(ByVal fileSpec As String)
            ' Forwards with a Nothing user state.
            Me.DownLoadFileByteStreamByFileSpecAsync(fileSpec, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownLoadFileByteStreamByFileSpecAsync(ByVal fileSpec As String, ByVal userState As Object)
            ' The delegate is created on first use only.
            If (Me.DownLoadFileByteStreamByFileSpecOperationCompleted Is Nothing) Then
                Me.DownLoadFileByteStreamByFileSpecOperationCompleted = AddressOf Me.OnDownLoadFileByteStreamByFileSpecOperationCompleted
            End If
            ' Queues the download and returns immediately.
            Me.InvokeAsync("DownLoadFileByteStreamByFileSpec", New Object() {fileSpec}, Me.DownLoadFileByteStreamByFileSpecOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownLoadFileByteStreamByFileSpecOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler listens.
            If (Not (Me.DownLoadFileByteStreamByFileSpecCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results to DownLoadFileByteStreamByFileSpecCompletedEventArgs.
                RaiseEvent DownLoadFileByteStreamByFileSpecCompleted(Me, New DownLoadFileByteStreamByFileSpecCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/ResetJob", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ResetJob(ByVal jobID As Integer)
            ' Sends the job number and expects no reply value, so a normal return means the
            ' service accepted the call.
            Me.Invoke("ResetJob", New Object() {jobID})
        End Sub
        
        '''<remarks/>
        Public Function BeginResetJob(ByVal jobID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. The jobID array matches the blocking call.
            Return Me.BeginInvoke("ResetJob", New Object() {jobID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndResetJob(ByVal asyncResult As System.IAsyncResult)
            ' Completes the call and rethrows any fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetJobAsync(ByVal jobID As Integer)
            ' Forwards with a Nothing user state.
            Me.ResetJobAsync(jobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetJobAsync(ByVal jobID As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.ResetJobOperationCompleted Is Nothing) Then
                Me.ResetJobOperationCompleted = AddressOf Me.OnResetJobOperationCompleted
            End If
            ' Queues the call. Completion reports only error, cancellation and user state.
            Me.InvokeAsync("ResetJob", New Object() {jobID}, Me.ResetJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetJobOperationCompleted(ByVal arg As Object)
            ' Skips raising when unsubscribed.
            If (Not (Me.ResetJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses AsyncCompletedEventArgs because this operation has no result.
                RaiseEvent ResetJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/RequestReportJob", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestReportJob(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte) As Integer
            ' reqParamValue is serialized as a sequence of DGParameter elements and outputFormat
            ' as a single byte. Their positions, 7th and 8th, must match the service's parameter
            ' order, and the integer reply is taken from element 0.
            Dim results() As Object = Me.Invoke("RequestReportJob", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat})
            ' CType unboxes the reply and throws if it is not convertible to Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginRequestReportJob(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight arguments in the same order, sharing the synchronous method's layout.
            Return Me.BeginInvoke("RequestReportJob", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRequestReportJob(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows any failure, then returns the integer reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RequestReportJobAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte)
            ' Forwards with a Nothing user state.
            Me.RequestReportJobAsync(userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestReportJobAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte, ByVal userState As Object)
            ' Creates the delegate once per proxy instance.
            If (Me.RequestReportJobOperationCompleted Is Nothing) Then
                Me.RequestReportJobOperationCompleted = AddressOf Me.OnRequestReportJobOperationCompleted
            End If
            ' The parameter array is referenced, not copied, by the argument list, so it should
            ' not be modified until the request is sent.
            Me.InvokeAsync("RequestReportJob", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat}, Me.RequestReportJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestReportJobOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a handler.
            If (Not (Me.RequestReportJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results for RequestReportJobCompleted subscribers.
                RaiseEvent RequestReportJobCompleted(Me, New RequestReportJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/RequestInvoiceReport", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestInvoiceReport(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal invoiceNo As String) As Integer
            ' Takes an invoice number string in place of the parameter array and output format
            ' used by RequestReportJob. The reply's element 0 is an Integer.
            Dim results() As Object = Me.Invoke("RequestInvoiceReport", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, invoiceNo})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginRequestInvoiceReport(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal invoiceNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same seven arguments.
            Return Me.BeginInvoke("RequestInvoiceReport", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, invoiceNo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRequestInvoiceReport(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Completes the call, rethrowing any error, then unboxes the integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RequestInvoiceReportAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal invoiceNo As String)
            ' Forwards with a Nothing user state.
            Me.RequestInvoiceReportAsync(userName, clientID, clientName, docID, requestedTime, localRequestDate, invoiceNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestInvoiceReportAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal invoiceNo As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.RequestInvoiceReportOperationCompleted Is Nothing) Then
                Me.RequestInvoiceReportOperationCompleted = AddressOf Me.OnRequestInvoiceReportOperationCompleted
            End If
            ' Queues the request. The integer arrives through RequestInvoiceReportCompleted.
            Me.InvokeAsync("RequestInvoiceReport", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, invoiceNo}, Me.RequestInvoiceReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestInvoiceReportOperationCompleted(ByVal arg As Object)
            ' Skips event creation with no subscribers.
            If (Not (Me.RequestInvoiceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results array and status through to the args type.
                RaiseEvent RequestInvoiceReportCompleted(Me, New RequestInvoiceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/CreateJobRequest", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobRequest(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte) As Integer
            ' Takes exactly the same argument list as RequestReportJob but calls a different
            ' remote operation. The reply in element 0 is an Integer.
            Dim results() As Object = Me.Invoke("CreateJobRequest", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginCreateJobRequest(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. Argument order must mirror the blocking call.
            Return Me.BeginInvoke("CreateJobRequest", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCreateJobRequest(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Rethrows any fault from the request before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateJobRequestAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte)
            ' Forwards with a Nothing user state.
            Me.CreateJobRequestAsync(userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateJobRequestAsync(ByVal userName As String, ByVal clientID As String, ByVal clientName As String, ByVal docID As Integer, ByVal requestedTime As Date, ByVal localRequestDate As String, ByVal reqParamValue() As DGParameter, ByVal outputFormat As Byte, ByVal userState As Object)
            ' The delegate is created only on the first call.
            If (Me.CreateJobRequestOperationCompleted Is Nothing) Then
                Me.CreateJobRequestOperationCompleted = AddressOf Me.OnCreateJobRequestOperationCompleted
            End If
            ' Queues the request and returns without waiting.
            Me.InvokeAsync("CreateJobRequest", New Object() {userName, clientID, clientName, docID, requestedTime, localRequestDate, reqParamValue, outputFormat}, Me.CreateJobRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateJobRequestOperationCompleted(ByVal arg As Object)
            ' No args are built when nothing is subscribed.
            If (Not (Me.CreateJobRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for CreateJobRequestCompleted handlers.
                RaiseEvent CreateJobRequestCompleted(Me, New CreateJobRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/DownLoadClientInvoice", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DownLoadClientInvoice(ByVal docID As Integer, ByVal invoiceNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' docID and invoiceNo together select the document. The base64 reply is decoded into
            ' the Byte array found in element 0.
            Dim results() As Object = Me.Invoke("DownLoadClientInvoice", New Object() {docID, invoiceNo})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Function BeginDownLoadClientInvoice(ByVal docID As Integer, ByVal invoiceNo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the download without blocking.
            Return Me.BeginInvoke("DownLoadClientInvoice", New Object() {docID, invoiceNo}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDownLoadClientInvoice(ByVal asyncResult As System.IAsyncResult) As Byte()
            ' Completes the call and rethrows any error, then casts the decoded bytes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DownLoadClientInvoiceAsync(ByVal docID As Integer, ByVal invoiceNo As String)
            ' Forwards with a Nothing user state.
            Me.DownLoadClientInvoiceAsync(docID, invoiceNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DownLoadClientInvoiceAsync(ByVal docID As Integer, ByVal invoiceNo As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.DownLoadClientInvoiceOperationCompleted Is Nothing) Then
                Me.DownLoadClientInvoiceOperationCompleted = AddressOf Me.OnDownLoadClientInvoiceOperationCompleted
            End If
            ' Queues the download. The bytes are delivered in the completed event.
            Me.InvokeAsync("DownLoadClientInvoice", New Object() {docID, invoiceNo}, Me.DownLoadClientInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownLoadClientInvoiceOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.DownLoadClientInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the results array to DownLoadClientInvoiceCompletedEventArgs.
                RaiseEvent DownLoadClientInvoiceCompleted(Me, New DownLoadClientInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetClientInvoice", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientInvoice(ByVal siteID As String, ByVal periodCode As String) As System.Data.DataSet
            ' siteID and periodCode are both sent as strings. The reply's first out value is the
            ' DataSet.
            Dim results() As Object = Me.Invoke("GetClientInvoice", New Object() {siteID, periodCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetClientInvoice(ByVal siteID As String, ByVal periodCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same two strings.
            Return Me.BeginInvoke("GetClientInvoice", New Object() {siteID, periodCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetClientInvoice(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault, then casts element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientInvoiceAsync(ByVal siteID As String, ByVal periodCode As String)
            ' Forwards with a Nothing user state.
            Me.GetClientInvoiceAsync(siteID, periodCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientInvoiceAsync(ByVal siteID As String, ByVal periodCode As String, ByVal userState As Object)
            ' Creates the delegate on first use.
            If (Me.GetClientInvoiceOperationCompleted Is Nothing) Then
                Me.GetClientInvoiceOperationCompleted = AddressOf Me.OnGetClientInvoiceOperationCompleted
            End If
            ' Queues the request, passing the user state through.
            Me.InvokeAsync("GetClientInvoice", New Object() {siteID, periodCode}, Me.GetClientInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientInvoiceOperationCompleted(ByVal arg As Object)
            ' Returns without work when there are no subscribers.
            If (Not (Me.GetClientInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for GetClientInvoiceCompleted.
                RaiseEvent GetClientInvoiceCompleted(Me, New GetClientInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetClientInvoiceByClient", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientInvoiceByClient(ByVal siteID As String, ByVal periodCode As String) As System.Data.DataSet
            ' Same argument shape as GetClientInvoice but a different remote operation. Element 0
            ' of the reply is cast to DataSet.
            Dim results() As Object = Me.Invoke("GetClientInvoiceByClient", New Object() {siteID, periodCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetClientInvoiceByClient(ByVal siteID As String, ByVal periodCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with siteID and periodCode in order.
            Return Me.BeginInvoke("GetClientInvoiceByClient", New Object() {siteID, periodCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetClientInvoiceByClient(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the call and rethrows any error before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientInvoiceByClientAsync(ByVal siteID As String, ByVal periodCode As String)
            ' Forwards with a Nothing user state.
            Me.GetClientInvoiceByClientAsync(siteID, periodCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientInvoiceByClientAsync(ByVal siteID As String, ByVal periodCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.GetClientInvoiceByClientOperationCompleted Is Nothing) Then
                Me.GetClientInvoiceByClientOperationCompleted = AddressOf Me.OnGetClientInvoiceByClientOperationCompleted
            End If
            ' Queues the request and returns immediately.
            Me.InvokeAsync("GetClientInvoiceByClient", New Object() {siteID, periodCode}, Me.GetClientInvoiceByClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientInvoiceByClientOperationCompleted(ByVal arg As Object)
            ' Skips the event with no handler.
            If (Not (Me.GetClientInvoiceByClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState unchanged.
                RaiseEvent GetClientInvoiceByClientCompleted(Me, New GetClientInvoiceByClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetClientPreviewInvoice", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientPreviewInvoice(ByVal siteID As String, ByVal periodCode As String) As System.Data.DataSet
            ' A third operation with the siteID and periodCode shape, returning a DataSet in
            ' element 0.
            Dim results() As Object = Me.Invoke("GetClientPreviewInvoice", New Object() {siteID, periodCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginGetClientPreviewInvoice(ByVal siteID As String, ByVal periodCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same arguments.
            Return Me.BeginInvoke("GetClientPreviewInvoice", New Object() {siteID, periodCode}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetClientPreviewInvoice(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any fault, then casts the DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientPreviewInvoiceAsync(ByVal siteID As String, ByVal periodCode As String)
            ' Forwards with a Nothing user state.
            Me.GetClientPreviewInvoiceAsync(siteID, periodCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientPreviewInvoiceAsync(ByVal siteID As String, ByVal periodCode As String, ByVal userState As Object)
            ' The delegate is created once and then reused.
            If (Me.GetClientPreviewInvoiceOperationCompleted Is Nothing) Then
                Me.GetClientPreviewInvoiceOperationCompleted = AddressOf Me.OnGetClientPreviewInvoiceOperationCompleted
            End If
            ' Queues the request. The result arrives through GetClientPreviewInvoiceCompleted.
            Me.InvokeAsync("GetClientPreviewInvoice", New Object() {siteID, periodCode}, Me.GetClientPreviewInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientPreviewInvoiceOperationCompleted(ByVal arg As Object)
            ' No args are built without subscribers.
            If (Not (Me.GetClientPreviewInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results for the preview-invoice event.
                RaiseEvent GetClientPreviewInvoiceCompleted(Me, New GetClientPreviewInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/GetPendingJobCount", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPendingJobCount() As Integer
            ' Sends a request with no parameters (zero-length array) and unboxes the integer reply
            ' from element 0.
            Dim results() As Object = Me.Invoke("GetPendingJobCount", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPendingJobCount(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the same parameterless request.
            Return Me.BeginInvoke("GetPendingJobCount", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPendingJobCount(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Completes the call, rethrowing any failure, then converts the reply to Integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPendingJobCountAsync()
            ' Forwards with a Nothing user state.
            Me.GetPendingJobCountAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPendingJobCountAsync(ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.GetPendingJobCountOperationCompleted Is Nothing) Then
                Me.GetPendingJobCountOperationCompleted = AddressOf Me.OnGetPendingJobCountOperationCompleted
            End If
            ' Queues the request. The count comes back in the completed event.
            Me.InvokeAsync("GetPendingJobCount", New Object(-1) {}, Me.GetPendingJobCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPendingJobCountOperationCompleted(ByVal arg As Object)
            ' Skips raising when unsubscribed.
            If (Not (Me.GetPendingJobCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results array for GetPendingJobCountCompleted.
                RaiseEvent GetPendingJobCountCompleted(Me, New GetPendingJobCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/CancelJobRequest", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CancelJobRequest(ByVal reqID As Integer)
            ' Sends reqID and expects no reply value. A failed call raises an exception from
            ' Invoke.
            Me.Invoke("CancelJobRequest", New Object() {reqID})
        End Sub
        
        '''<remarks/>
        Public Function BeginCancelJobRequest(ByVal reqID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the single reqID argument.
            Return Me.BeginInvoke("CancelJobRequest", New Object() {reqID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndCancelJobRequest(ByVal asyncResult As System.IAsyncResult)
            ' Completes the call and rethrows any error.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobRequestAsync(ByVal reqID As Integer)
            ' Forwards with a Nothing user state.
            Me.CancelJobRequestAsync(reqID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobRequestAsync(ByVal reqID As Integer, ByVal userState As Object)
            ' The delegate is created only on the first call.
            If (Me.CancelJobRequestOperationCompleted Is Nothing) Then
                Me.CancelJobRequestOperationCompleted = AddressOf Me.OnCancelJobRequestOperationCompleted
            End If
            ' Queues the remote cancel. This does not cancel a local pending call; CancelAsync
            ' does that.
            Me.InvokeAsync("CancelJobRequest", New Object() {reqID}, Me.CancelJobRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelJobRequestOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when nobody listens.
            If (Not (Me.CancelJobRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses AsyncCompletedEventArgs since no value is returned.
                RaiseEvent CancelJobRequestCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocGenServices/DocGenServices/ResetJobRequest", RequestNamespace:="http://tempuri.org/DocGenServices/DocGenServices", ResponseNamespace:="http://tempuri.org/DocGenServices/DocGenServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ResetJobRequest(ByVal reqID As Integer)
            ' Sends reqID and expects no reply value. It differs from ResetJob only in the remote
            ' operation name and the meaning of its integer.
            Me.Invoke("ResetJobRequest", New Object() {reqID})
        End Sub
        
        '''<remarks/>
        Public Function BeginResetJobRequest(ByVal reqID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same argument.
            Return Me.BeginInvoke("ResetJobRequest", New Object() {reqID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndResetJobRequest(ByVal asyncResult As System.IAsyncResult)
            ' Completes the call and rethrows any fault.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetJobRequestAsync(ByVal reqID As Integer)
            ' Forwards with a Nothing user state.
            Me.ResetJobRequestAsync(reqID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetJobRequestAsync(ByVal reqID As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.ResetJobRequestOperationCompleted Is Nothing) Then
                Me.ResetJobRequestOperationCompleted = AddressOf Me.OnResetJobRequestOperationCompleted
            End If
            ' Queues the request. Completion reports only error, cancellation and user state.
            Me.InvokeAsync("ResetJobRequest", New Object() {reqID}, Me.ResetJobRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnResetJobRequestOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.ResetJobRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the plain completed args because this operation returns nothing.
                RaiseEvent ResetJobRequestCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class, which cancels the pending XxxAsync call started with
            ' this same userState. That call's completed event then reports Cancelled instead of a
            ' result.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before the Uri constructor is reached.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw
            ' UriFormatException. The exception propagates to the constructor or the Url setter
            ' that called this.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold: a port of 1024 or above, and a host equal to localhost
            ' ignoring case. Examples: localhost on port 8080 gives True, while localhost with no
            ' port (http defaults to 80) gives False. A remote name on 8080 gives False, and so
            ' does a numeric loopback address, because only the host text is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
