''' <summary>
''' Serializable data holder for one client: its ID and code, main and alternate company names,
''' phone, mobile and email, default site, integer language and type codes, and primary address.
''' </summary>
<Serializable()> Public Class Client
    Public Property ClientID As String
    Public Property ClientCode As String
    Public Property CompanyName As String
    Public Property AltCompanyName As String
    Public Property Phone As String
    Public Property ContacMobile As String
    Public Property Email As String
    Public Property DefaultSite As String
    Public Property DefaultLanguage As Integer
    Public Property ClientType As Integer
    Public Property PrimaryAddress As String
End Class
