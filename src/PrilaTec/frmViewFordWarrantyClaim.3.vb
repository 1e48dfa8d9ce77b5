Imports DorleVo
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports TalvoTia

Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

End Class
