''' <summary>
''' On construction, fetches the Project record for the given customer by passing the id in the tmp
''' record to WIN.DMS.PROJECT.GET.
''' </summary>
Public Class frmDmsProject
    
    Private Sub frmDmsProject_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New(ByVal CustomerId As String)
        InitializeComponent()
        dms.CreateRecordOnly("Project")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = CustomerId
        dms.record("Project") = dms.CallProg("WIN.DMS.PROJECT.GET", dms.record("tmp"))
    End Sub
End Class
