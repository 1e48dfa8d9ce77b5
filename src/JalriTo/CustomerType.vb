''' <summary>
''' A customer's kind as the enquiry and customer records hold it in field 2: "1" private, "2" business.
''' </summary>
Public Enum CustomerType
    [Private] = 1
    Business = 2
End Enum
