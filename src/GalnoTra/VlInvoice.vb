''' <summary>
''' Carries six invoice header values, all as strings, which LoadInvoice copies into the form's
''' record.
''' </summary>
Public Class VlInvoice
    Public Property Supplier As String
    Public Property InvoiceNo As String
    Public Property InvoiceDate As String
    Public Property InvoiceTotal As String
    Public Property InvoiceTax As String
    Public Property FilingRef As String

End Class
