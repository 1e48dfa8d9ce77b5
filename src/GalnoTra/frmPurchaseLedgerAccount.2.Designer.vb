Partial Class frmPurchaseLedgerAccount
    Inherits TalvoTia.frmDmsBase

End Class
