' Written here: field numbers that frmPartsSales.5.vb names and that nothing in the tree defines.
' Each value is taken from the part's other files, which read and write the same fields by number
' (FrmPartsSales.9.vb, frmConfirmCustomer.vb, frmConfirmJob.vb, frmPartsGoodsIn.4.vb, frmPartsSales.6.vb/.7.vb),
' except those marked "guessed": no file gives their number.

''' <summary>
''' Fields of the parts invoice record ("PartsInvoice") that the counter sale sends with WIN.PARTS.INVOICE.
''' </summary>
Public Enum PartsInvoiceFields
    PartNo = 1
    Description = 2
    ProductQuantity = 3
    ProductRetail = 4
    ProductPrice = 5
    ProductVat = 6
    ProductVatRate = 7
    BinLocation = 8
    OriginalInvNo = 9
    ProductNote = 10
    InvoiceType = 24
    ' Value 1 of field 25 is the customer, value 2 its type (1 private, 2 business).
    CustomerMainId = 25
    CustomerType = 25
    JobCardMainId = 26
    VehicleMainId = 27
    PaymentType = 29
    BranchNo = 32
    StaffNo = 33
    AmountTendered = 42
    LoyaltyPointsAllocated = 56
    LoyaltyPointsRedeemed = 57 ' guessed
    PrepickBoxNo = 58 ' guessed
    QuoteRef = 59
    LoyaltyPointsAvailable = 60
    LinkMethodNo = 66
End Enum

''' <summary>
''' Field of the recalled customer order ("Order") holding the customer order number. Guessed.
''' </summary>
Public Enum CreateOrderO
    CONumber = 18
End Enum

''' <summary>
''' Field of the WIN.PARTS.LOYALTY.POINTS.CALCULATE reply holding the points balance. Guessed.
''' </summary>
Public Enum LoyaltyGames
    LoyaltyPointsBalance = 1
End Enum

''' <summary>
''' Privilege codes the parts screens check; 720 is the code FrmPartsSales checks before it opens
''' the part view (part locations) with DmsButton2.
''' </summary>
Public Enum IPrivilegeType
    PartLocations = 720
End Enum
