''' <summary>
''' The customer the part is working on: CustomerId as chosen (customer, or customer.vehicle, or a
''' "VL" vehicle id) and MainCustomerId, the customer number alone (the part before the first dot).
''' Customer keeps the two in step when its CustomerId is set.
''' </summary>
Friend Module modCustomer

    Public CustomerId As String = ""
    Public MainCustomerId As String = ""

End Module
