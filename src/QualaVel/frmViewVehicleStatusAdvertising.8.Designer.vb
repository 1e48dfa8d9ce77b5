Partial Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

End Class
