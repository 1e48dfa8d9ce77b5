''' <summary>
''' Vehicle type codes kept in DmsModel.VehicleType: "1" car, "2" caravan (as frmVehicle reads them).
''' </summary>
Public Enum VehicleTypes
    Car = 1
    Caravan = 2
End Enum
