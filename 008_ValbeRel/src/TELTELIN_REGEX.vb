''' <summary>
''' Holds validation patterns and length limits as constants. Most patterns are anchored at both
''' ends. FIRSTNAME and LASTNAME have no anchors, so they accept any string containing one ASCII
''' letter, and POSTCODE is anchored only at the end. The username pattern's 6 to 20 range matches
''' MIN_USERNAME_LENGTH and MAX_USERNAME_LENGTH, so change them together.
''' </summary>
Public Class TELTELIN_REGEX
    Public Const REGEX_EMAIL As String = "^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$"

    Public Const REGEX_USERNAME As String = "^[a-zA-Z0-9.]{6,20}$"

    Public Const REGEX_PHONE As String = "^[0-9]{5,20}$"

    Public Const REGEX_MOBILE As String = "^[0-9]{5,20}$"

    Public Const REGEX_FIRSTNAME As String = "[a-zA-Z]"

    Public Const REGEX_LASTNAME As String = "[a-zA-Z]"

    Public Const REGEX_POSTCODE As String = "[a-zA-Z]*(\d{1,10})(-\d{1,10})?$"

    ''' <summary>
    ''' accepted Katagana and space
    ''' </summary>
    Public Const REGEX_COMPANYJP As String = "^[ァ-ヴー 　]*$"

    ''' <summary>
    ''' accepted Alphabets and space
    ''' </summary>
    Public Const REGEX_CREDITCARDNUMBER As String = "^[a-zA-Z ]+$"

    Public Const REGEX_US_CA_POSTCODE As String = "^((\d{5}-\d{4})|(\d{5})|([A-Z]\d[A-Z]\s\d[A-Z]\d))$"

    Public Const MIN_USERNAME_LENGTH As Integer = 6

    Public Const MAX_USERNAME_LENGTH As Integer = 20

    Public Const CREDITCARD_LENGTH As Integer = 16

    Public Const AMEX_CREDITCARD_LENGTH As Integer = 15

    Public Const DINERS_CREDITCARD_LENGTH As Integer = 14
End Class
