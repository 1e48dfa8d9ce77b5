Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase
End Class
