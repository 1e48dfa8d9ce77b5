Partial Class frmDmsTransactionSetup
    Inherits TalvoTia.frmDmsBase

End Class
