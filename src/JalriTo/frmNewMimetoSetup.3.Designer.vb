Partial Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

End Class
