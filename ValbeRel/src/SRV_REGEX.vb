''' <summary>
''' Holds shared regular-expression patterns and length limits as constants, with no behaviour, so
''' callers pass these strings to a regex engine themselves. The username pattern's 6 to 20 range
''' matches MIN_USERNAME_LENGTH and MAX_USERNAME_LENGTH, so a change to one must be made in the
''' others.
''' </summary>
Public Class SRV_REGEX

    Public Const REGEX_EMAIL As String = "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$"
    Public Const REGEX_USERNAME As String = "^[a-zA-Z0-9]{6,20}$"
    Public Const REGEX_PHONE As String = "^[0-9]{5,20}$"
    Public Const REGEX_MOBILE As String = "^[0-9]{5,20}$"
    Public Const REGEX_FIRSTNAME As String = "[a-zA-Z]"
    Public Const REGEX_LASTNAME = "[a-zA-Z]"
    Public Const REGEX_POSTCODE As String = "[a-zA-Z]*(\d{1,10})(-\d{1,10})?$"
    Public Const REGEX_COMPANYJP As String = "^[ァ-ヴー 　]*$"
    Public Const REGEX_CREDITCARDNUMBER As String = "^[a-zA-Z ]+$"

    Public Const MIN_USERNAME_LENGTH As Integer = 6
    Public Const MAX_USERNAME_LENGTH As Integer = 20

    Public Const CREDITCARD_LENGTH As Integer = 16
    Public Const AMEX_CREDITCARD_LENGTH As Integer = 15
    Public Const DINERS_CREDITCARD_LENGTH As Integer = 14
End Class
