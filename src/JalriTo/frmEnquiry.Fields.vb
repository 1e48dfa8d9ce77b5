Partial Friend Class frmEnquiry

    ''' <summary>
    ''' Attribute numbers of the Enquiry and Customer records, as frmEnquiryNew reads them by number
    ''' (enq... = "Enquiry", cus... = "Customer"; enqStockVehicle is read from the vehicle chooser's
    ''' Enquiry record).
    ''' </summary>
    Private Enum fld
        enqCustomerType = 2
        enqStockVehicle = 8
        enqEstimatedDespatchDate = 10
        enqModelcode = 11
        enqPrebooking = 12
        enqRegno = 13
        enqVehicleRegNo = 15
        enqLostDate = 34
        enqFgaNumber = 71
        enqHistory = 115
        enqCISNumber = 123
        enqVehicleDetails = 131
        cusTitle = 1
        cusMobileNumber1 = 3
    End Enum

End Class
