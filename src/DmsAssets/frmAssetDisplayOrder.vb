Public Class frmAssetDisplayOrder

    Public Sub New(ByVal OrderNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Order")
        ' Load sends this key to the retrieve call.
        dms.data("Order", 1) = OrderNo

    End Sub

    Private Sub frmAssetDisplayOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Retrieve Purchase Order Paperwork
        dms.record("Order") = dms.CallProg("WIN.ASSETS.RETRIEVE.PURCHASE.ORDER", dms.record("Order"))
        ' Scheduled Service
        If dms.data("Order", 8) = "1" Then
            ' Yes/No labels share a position and start hidden; only one shows, and any value but
            ' "1", even empty, shows No.
            Label10.Visible = True
            'YES
        Else
            ' No
            Label16.Visible = True
        End If
        ' MOT
        If dms.data("Order", 9) = "1" Then
            Label15.Visible = True
            'YES
        Else
            ' No
            Label17.Visible = True
        End If

    End Sub

End Class
