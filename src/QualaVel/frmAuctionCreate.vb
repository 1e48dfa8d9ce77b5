' Creates an auction from the "Auction" record and requires fields 1 and 2 (house and date) to be
' filled first. It then stamps the user's branch into field 3 and sends the record to
' WIN.AUCTION.CREATE. The reply is kept in the "Result" record and the form closes with OK; on an
' error it only logs and stays open.
Imports DorleVo

Public Class frmAuctionCreate

    Private Sub frmAuctionCreate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            ' Or evaluates both lookups, and either empty value alone blocks creation before any
            ' record is written.
            If dms.get_data("Auction", 1, 0, 0) = "" Or dms.get_data("Auction", 2, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Auction House and date must both be selected", MsgBoxStyle.Exclamation, "Create Auction")
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            dms.set_data("Auction", 3, 0, 0, dmsUser.BranchNo)
            ' The reply replaces the freshly created "Result" record, so callers read it after OK.
            dms.set_record("Result", dms.CallProg("WIN.AUCTION.CREATE", dms.get_record("Auction")))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionCreate_btnCreate_Click. Error :" & ex.Message)
        End Try
    End Sub
End Class
