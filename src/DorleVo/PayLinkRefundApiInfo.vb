''' <summary>
''' Holds transaction result fields and card and billing details as public string fields, nesting
''' the billing address as an AddressDetails instance.
''' </summary>
Public Class PayLinkRefundApiInfo

    Public TransactionDateTime As String
    Public statusCode As String
    Public message As String
    Public crossReference As String
    Public authCode As String

    Public CardNumber As String
    Public CardType As String
    Public CardName As String
    ''' <summary>
    ''' Nothing until an AddressDetails instance is assigned, so check it before reading its fields.
    ''' </summary>
    Public BillingAddress As AddressDetails

End Class

Public Class AddressDetails
    Public Address1 As String
    Public Address2 As String
    Public Address3 As String
    Public Address4 As String
    Public City As String
    Public State As String
    Public Postcode As String
    Public CountryCode As String

End Class
