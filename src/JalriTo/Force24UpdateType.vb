''' <summary>
''' The kind of customer change Force24Repository.SaveForce24Update reports to WIN.FORCE24.SAVE.UPDATE
''' (sent as its integer value in request field 5).
''' </summary>
Public Enum Force24UpdateType
    VehicleOfInterestUpdated = 1
    EnquiryCancelled = 2
    GdprDealerEmailOn = 3
    GdprDealerSmsOn = 4
End Enum
