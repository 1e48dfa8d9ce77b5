' Builds a "Data" record at construction holding the asset number and the current user's branch
' and staff numbers. Post sends that record to the WIN.ASSETS.POST.PURCHASE.INVOICE program and
' stores the reply in "Result", while Cancel closes without posting.
Partial Public Class frmAssetPurchaseInvoice

    Public Sub New(ByVal AssetNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Data")
        dms.set_data("Data", 1, 0, 0, AssetNo)
        dms.set_data("Data", 8, 0, 0, dmsuser.BranchNo)
        dms.set_data("Data", 9, 0, 0, dmsuser.StaffNo)
    End Sub

    Private Sub frmAssetPurchaseInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        dms.CreateRecordOnly("Result")
        ' The form closes without examining the reply.
        dms.set_record("Result", dms.CallProg("WIN.ASSETS.POST.PURCHASE.INVOICE", dms.get_record("Data")))
        Me.Close()
    End Sub
End Class
