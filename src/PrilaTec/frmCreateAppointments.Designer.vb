Partial Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

End Class
