' Must be inherited; adds only an empty constructor to the DevExpress LookUpEdit it extends.
Imports DevExpress.XtraEditors



Public MustInherit Class AbstractLookup
    Inherits LookUpEdit

    Public Sub New()
    End Sub

End Class
