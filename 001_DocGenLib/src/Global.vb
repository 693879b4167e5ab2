' Holds the library's shared state: the cached DocGenData, the request DataSet, the current user
' name, and one web service proxy built on first use with credentials and a URL read from app
' settings. Reading OTIISDocGenData while it is empty runs LoadNewDocumentList and then LoadData,
' which merges the service's full dataset. LoadData(CountryCode) replaces the cache with one
' country's data instead. Reading OTIISDocGenRequestData while it is empty loads requests from
' today for Username, so Username should be set first or Nothing is sent. The constants give
' folder paths under My Documents and the default file extension.
Imports DocGenDBLib

Module [Global]
    Friend Const OTIISReportDirectory As String = "\My Documents\O.T.I.I.S\Report"
    Friend Const OTIISPreviewDirectory As String = "\My Documents\O.T.I.I.S\Preview"
    Friend Const OTIISDocDirectory As String = "\My Documents\O.T.I.I.S\Documents"

    Friend Const LogFileDirectory As String = "\My Documents\O.T.I.I.S\LOG\DocGen"
    Friend Const InvoiceFileDirectory As String = "\My Documents\O.T.I.I.S\Invoices"

    Friend Const DefaultDocExtension As String = ".pdf"

    Private _DocGenData As DocGenData
    ''' <summary>
    ''' LoadData assigns an empty DocGenData before fetching. If the fetch throws, the cache is
    ''' cleared so the next read fetches again.
    ''' </summary>
    Friend ReadOnly Property OTIISDocGenData() As DocGenData
        Get
            If _DocGenData Is Nothing Then
                LoadNewDocumentList()
            End If
            Return _DocGenData
        End Get
    End Property

    Private _DocGenRequestData As DataSet
    ''' <summary>
    ''' Stays Nothing if the first load gets no dataset back, so each later read calls the service
    ''' again.
    ''' </summary>
    Friend ReadOnly Property OTIISDocGenRequestData() As DataSet
        Get
            If _DocGenRequestData Is Nothing Then
                LoadRequestList(Today)
            End If
            Return _DocGenRequestData
        End Get
    End Property

    ''' <summary>
    ''' Set only by LoadRequestList, which resets it to 0 on each call and then takes the first
    ''' column of the first PendingJobView_v row.
    ''' </summary>
    Private _NoOfCurrentJob As Integer
    Friend ReadOnly Property NoOfCurrentJob() As Integer
        Get
            Return _NoOfCurrentJob
        End Get
    End Property

    Private _Username As String
    Friend Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal Value As String)
            _Username = Value
        End Set
    End Property

    Private _MyWebService As DocGenWebReference.DocGenServices
    Friend ReadOnly Property MyWebService() As DocGenWebReference.DocGenServices
        Get
            ' Created once and reused across calls; DisposeService clears it so the next read
            ' builds a fresh proxy.
            If _MyWebService Is Nothing Then
                _MyWebService = New DocGenWebReference.DocGenServices
                _MyWebService.Credentials = New Net.NetworkCredential(WEBSERVICECREDENTIALUSERNAME, WEBSERVICECREDENTIALPASSWORD)
                _MyWebService.Url = WebServiceDisco
            End If
            Return _MyWebService
        End Get
    End Property

    Friend ReadOnly WEBSERVICECREDENTIALUSERNAME As String = System.Configuration.ConfigurationManager.AppSettings("DocGenWebServiceUsername")
    Friend ReadOnly WEBSERVICECREDENTIALPASSWORD As String = System.Configuration.ConfigurationManager.AppSettings("DocGenWebServicePassword")

    Private _WebServiceDisco As String
    Friend ReadOnly Property WebServiceDisco() As String
        Get
            If _WebServiceDisco Is Nothing Then
                _WebServiceDisco = System.Configuration.ConfigurationManager.AppSettings("DocGenWebService")
            End If

            Return _WebServiceDisco
        End Get
    End Property

    Private Sub LoadNewDocumentList()
        Try
            LoadData()
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub
    Private Sub LoadData()
        ' Disposes the previous dataset before replacing it, so any reference still held to the
        ' old DocGenData points at a disposed object.
        If _DocGenData IsNot Nothing Then _DocGenData.Dispose()
        _DocGenData = New DocGenData
        Try
            _DocGenData.Merge(MyWebService.GetFullDataset)
        Catch
            _DocGenData.Dispose()
            _DocGenData = Nothing
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the parameterless LoadData, a failed fetch here leaves the new empty DocGenData
    ''' cached, so OTIISDocGenData will not reload it.
    ''' </summary>
    Friend Sub LoadData(ByVal CountryCode As String)
        If _DocGenData IsNot Nothing Then _DocGenData.Dispose()
        _DocGenData = New DocGenData
        _DocGenData.Merge(MyWebService.GetFullDatasetByCountry(CountryCode))
    End Sub

    Friend Sub DisposeService()
        If MyWebService IsNot Nothing Then
            MyWebService.Dispose()
            _MyWebService = Nothing
        End If
    End Sub
    Friend Sub LoadRequestList(ByVal FromDate As Date)
        Dim ds As DataSet = Nothing
        ' Builds a year/month/day string with two-digit month and day; for example, month 3 and
        ' day 5 become 03 and 05.
        Dim aDateString As String = CStr(FromDate.Year) & "/" & Format(FromDate.Month, "00") & "/" & Format(FromDate.Day, "00")
        _NoOfCurrentJob = 0
        Try
            ds = MyWebService.GetRequestViewByFromDate(_Username, aDateString)
        Catch exp As Exception

        End Try
        ' A failed call leaves ds as Nothing, so any earlier request data is kept and the job
        ' count stays 0.
        If ds IsNot Nothing Then
            _DocGenRequestData = New DataSet
            _DocGenRequestData.Merge(ds)
        End If

        If _DocGenRequestData IsNot Nothing AndAlso _DocGenRequestData.Tables("PendingJobView_v") IsNot Nothing Then

            Dim rows() As DataRow = _DocGenRequestData.Tables("PendingJobView_v").Select("")

            For Each aRow As DataRow In rows
                ' Val turns a non-numeric value into 0, and Exit For keeps only the first row; an
                ' empty table leaves the count at 0.
                _NoOfCurrentJob = CInt(Val(aRow.Item(0)))
                Exit For
            Next
        End If

    End Sub

End Module
