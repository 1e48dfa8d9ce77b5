' Contract for setting up a product by type and registering its record.
Imports PrideRel

Public Interface iValueAddedProducts
    Sub SetupProduct(productType As String)
    Sub RegisterProduct(record As DynamicArray)
End Interface
