''' <summary>
''' Builds an "Invoice" record stamped with the asset, the current user's staff number and the time,
''' then on the button sends it to WIN.ASSETS.RECHARGE.INVOICE once fields 10 to 12 are filled. The
''' form closes only when the reply's first field is "1".
''' </summary>
Public Class frmAssetManualRecharge


    Private Sub frmAssetManualRecharge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New(ByVal AssetNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Invoice")

        dms.set_data("Invoice", 13, 0, 0, AssetNo)
        dms.set_data("Invoice", 17, 0, 0, dmsuser.StaffNo)
        dms.set_data("Invoice", 18, 0, 0, Date.Now)

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click

        ' Or evaluates all three checks, and any single empty field blocks the call.
        If dms.get_data("Invoice", 10, 0, 0) = "" Or dms.get_data("Invoice", 11, 0, 0) = "" Or dms.get_data("Invoice", 12, 0, 0) = "" Then
            dms.DmsMsgbox("All fields need to be filled in!", MsgBoxStyle.Information, "Manual Recharge")
        Else
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.ASSETS.RECHARGE.INVOICE", dms.get_record("Invoice")))

            ' Any value other than "1" in field 1, including an empty one, counts as failure and
            ' keeps the form open.
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                dms.DmsMsgbox("Error! " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Manual Recharge")
            Else
                Me.Close()
            End If
        End If
    End Sub

End Class
