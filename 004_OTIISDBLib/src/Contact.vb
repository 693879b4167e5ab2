''' <summary>
''' Serializable record of one contact person, tied to a client by ClientId, with alternate names,
''' mobile, email and a flag marking the primary contact.
''' </summary>
<Serializable()> Public Class Contact
    Public Property ClientId As String
    Public Property FirstName As String
    Public Property LastName As String
    Public Property AltFirstname As String
    Public Property AltLastname As String
    Public Property ContactMobile As String
    Public Property ContactEmail As String
    Public Property IsPrimary As Boolean
End Class
