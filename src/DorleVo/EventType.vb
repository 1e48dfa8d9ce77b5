''' <summary>
''' Field positions in a stock vehicle record (the "Vehicle" record of the vehicle screens):
''' attribute 1 the model code the manufacturer's lists hang off ("MAKE.MODEL..."), 24 the sales
''' invoice (docket) number, 100 the stock number, which is also the vehicle's number in
''' CUSTOMERS.VEHICLES ("VL." &amp; number).
''' </summary>
Public Enum EventType
    Manufacturer_Code = 1
    Invoice_Docket_No = 24
    Vehicle_No = 100
    Stock_No = 100
End Enum
