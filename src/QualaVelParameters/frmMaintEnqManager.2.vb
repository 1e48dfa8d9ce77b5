Partial Public Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

End Class
