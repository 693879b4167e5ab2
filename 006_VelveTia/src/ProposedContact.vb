''' <summary>
''' Holds the details of a proposed contact as ten independently settable strings: title, position
''' title, first and last name, alternate first and last name, username, default e-mail, phone and
''' mobile. Each backing field starts as String.Empty, so a property read before any assignment
''' yields an empty string rather than Nothing, unless a caller stores Nothing explicitly. No setter
''' validates, trims or normalizes its value. DefaultEmail reads and writes the field _Email. The
''' constructor is Friend and does nothing, so instances can only be created inside the same
''' assembly and are then filled through the setters.
''' </summary>
Public Class ProposedContact
#Region "Declarations"
    Private _Title As String = String.Empty
    Private _PositionTitle As String = String.Empty
    Private _Firstname As String = String.Empty
    Private _Lastname As String = String.Empty
    Private _AltFirstname As String = String.Empty
    Private _AltLastname As String = String.Empty
    Private _Username As String = String.Empty
    Private _Email As String = String.Empty
    Private _Phone As String = String.Empty
    Private _Mobile As String = String.Empty
#End Region

#Region "Properties"
    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal value As String)
            _Title = value
        End Set
    End Property

    Public Property PositionTitle() As String
        Get
            Return _PositionTitle
        End Get
        Set(ByVal value As String)
            _PositionTitle = value
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return _Firstname
        End Get
        Set(ByVal value As String)
            _Firstname = value
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return _Lastname
        End Get
        Set(ByVal value As String)
            _Lastname = value
        End Set
    End Property

    Public Property AltFirstname() As String
        Get
            Return _AltFirstname
        End Get
        Set(ByVal value As String)
            _AltFirstname = value
        End Set
    End Property

    Public Property AltLastname() As String
        Get
            Return _AltLastname
        End Get
        Set(ByVal value As String)
            _AltLastname = value
        End Set
    End Property

    Public Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal value As String)
            _Username = value
        End Set
    End Property

    Public Property DefaultEmail() As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            _Email = value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return _Phone
        End Get
        Set(ByVal value As String)
            _Phone = value
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return _Mobile
        End Get
        Set(ByVal value As String)
            _Mobile = value
        End Set
    End Property

#End Region

#Region "Consructor"
    Friend Sub New()
        'do nothing
    End Sub

#End Region


End Class
