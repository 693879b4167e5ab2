''' <summary>
''' Exceptions that the data layer throws while saving or logging in and that the client catches.
''' </summary>
Public Class LoginFailedException
    Inherits Exception
    ''' <summary>
    ''' The username is kept so a handler can refill or highlight the login field without parsing
    ''' the message.
    ''' </summary>
    Private _username As String
    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property
    Sub New(ByVal username As String)
        ' The message is fixed here from the username, so Message already reads complete when the
        ' client shows it.
        MyBase.New("Login failed for '" & username & "'. Please check your username and password.")
        _username = username
    End Sub
End Class

Public Class InvalidUsernameException
    Inherits Exception
    Private _username As String
    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property
    Sub New(ByVal username As String)
        ' This one means the username is taken by another user account;
        ' HottdeskUserAlreadyExistException below covers a clash among online users.
        MyBase.New("Username '" & username & "' is already used by another user. Please choose another username.")
        _username = username
    End Sub
End Class

Public Class HottdeskUserAlreadyExistException
    Inherits Exception
    Private _username As String
    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property
    Sub New(ByVal username As String)
        MyBase.New("The online user '" & username & "' already exists. Please choose another username.")
        _username = username
    End Sub
End Class

Public Class ExtensionInUseException
    Inherits Exception
    Private _ExtensionNo As String
    Private _LocationCode As String
    Public ReadOnly Property ExtensionNo() As String
        Get
            Return _ExtensionNo
        End Get
    End Property
    Public ReadOnly Property LocationCode() As String
        Get
            Return _LocationCode
        End Get
    End Property
    Sub New(ByVal ExtensionNo As String, ByVal LocationCode As String)
        ' The text spans three lines joined with vbCrLf. Extension and location are also kept as
        ' properties, so a caller can refresh or offer another extension without reading the
        ' message.
        MyBase.New("Extension " & ExtensionNo & " at " & LocationCode & " is currently in use and not available. " & vbCrLf & _
        "It might have been taken by other users. " & vbCrLf & "Please refresh your data and try other Extension")
        _ExtensionNo = ExtensionNo
        _LocationCode = LocationCode
    End Sub
End Class

Public Class ExtensionNotFoundException
    Inherits Exception
    Sub New()
        ' Carries no data: it only signals that the search for a free extension found none.
        MyBase.New("No free extension could be found.")
    End Sub
End Class

Public Class ClientAlreadyExistException
    Inherits Exception
    Private _ClientID As String
    Public ReadOnly Property ClientID() As String
        Get
            Return _ClientID
        End Get
    End Property
    ''' <summary>
    ''' The client code is made of the 6-letter client name part and the 5-letter site part.
    ''' </summary>
    Sub New(ByVal ClientID As String, ByVal ClientCode As String, ByVal SiteID As String)
        ' ClientCode and SiteID appear only in the message; ClientID is the only one kept as a
        ' property.
        MyBase.New("Client code " & ClientCode & " already exists at " & SiteID & " (" & ClientID & "). Please choose another client code.")
        _ClientID = ClientID
    End Sub
End Class

Public Class LeaseAlreadyReviewedException
    Inherits Exception
    Private _RefNo As Integer
    Private _ClientID As String
    Private _SuiteNo As Integer
    Private _SiteID As String
    Public ReadOnly Property RefNo() As Integer
        Get
            Return _RefNo
        End Get
    End Property
    Public ReadOnly Property ClientID() As String
        Get
            Return _ClientID
        End Get
    End Property
    Public ReadOnly Property SuiteNo() As Integer
        Get
            Return _SuiteNo
        End Get
    End Property
    Public ReadOnly Property SiteID() As String
        Get
            Return _SiteID
        End Get
    End Property
    ''' <summary>
    ''' RefNo is stored for the caller but does not appear in the message, which names only the
    ''' suite, site and client.
    ''' </summary>
    Sub New(ByVal RefNo As Integer, ByVal ClientID As String, ByVal SuiteNo As Integer, ByVal SiteID As String)
        MyBase.New("The lease of suite " & SuiteNo & " at " & SiteID & " for " & ClientID & " has already been reviewed by another user.")
        _RefNo = RefNo
        _ClientID = ClientID
        _SuiteNo = SuiteNo
        _SiteID = SiteID
    End Sub
End Class

Public Class InvalidReceiptException
    Inherits Exception
    Private _ReceiptNo As String
    Public ReadOnly Property ReceiptNo() As String
        Get
            Return _ReceiptNo
        End Get
    End Property
    ''' <summary>
    ''' The receipt number is held as a string, so whatever form the caller passes is shown
    ''' unchanged.
    ''' </summary>
    Sub New(ByVal ReceiptNo As String)
        MyBase.New("Receipt " & ReceiptNo & " is no longer valid. It might have been changed by other users.")
        _ReceiptNo = ReceiptNo
    End Sub
End Class

Public Class ConcurrentDepositRefundException
    Inherits Exception
    ''' <summary>
    ''' Like the exceptions that follow with no arguments, this has a fixed message and no
    ''' properties; the exception type alone tells the client what happened.
    ''' </summary>
    Sub New()
        MyBase.New("This security deposit has already been refunded by another user.")
    End Sub
End Class

Public Class BookingAlreadyPostedException
    Inherits Exception
    Sub New()
        MyBase.New("This booking has already been posted as a transaction and cannot be changed.")
    End Sub
End Class

Public Class ResourceAlreadyBookedException
    Inherits Exception
    Sub New()
        MyBase.New("The resource is already booked for this time.")
    End Sub
End Class

Public Class SiteNotAllocatedException
    Inherits Exception
    Private _username As String
    Public ReadOnly Property Username() As String
        Get
            Return _username
        End Get
    End Property
    Sub New(ByVal username As String)
        ' The user is named so the administrator knows whom to allocate a site to.
        MyBase.New("User '" & username & "' has no site allocated. Please ask your administrator to allocate a site.")
        _username = username
    End Sub
End Class

Public Class InvalidDebtorFileFormatException
    Inherits Exception
    Sub New(ByVal message As String)
        ' The caller supplies the whole message, so its wording varies with the point where the
        ' debtor file was rejected.
        MyBase.New(message)
    End Sub
End Class

Public Class PymentTransactionFailedException
    Inherits Exception
    Sub New()
        MyBase.New("The payment transaction failed.")
    End Sub
End Class
