''' <summary>
''' How a raised order goes to the customer by email: frmRaiseOrder picks it from the SIGNABLE and
''' PAYLINK licences and SalesOrder.SendEmail acts on it. None sends nothing.
''' </summary>
Public Enum SendEmailType
    None
    PaymentOnly
    ContractOnly
    ContractAndPayment
End Enum
