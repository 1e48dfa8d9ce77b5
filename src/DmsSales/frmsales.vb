' The sales form frmSales_pick fills in; it stands nowhere in the tree. Only what frmSales_pick uses.
Public Class frmsales
    Inherits System.Windows.Forms.Form

    ' Set when the picked targets allow adding sales executives.
    Public addsalesexecutive As Boolean
End Class
