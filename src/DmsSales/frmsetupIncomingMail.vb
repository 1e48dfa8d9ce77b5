''' <summary>
''' Lists the branch's incoming-mail setup lines in a grid and opens a modal editor to change or add
''' one. Loading, editing and creating each call populate afterwards, which refills the grid from
''' the server so changes appear.
''' </summary>
Public Class frmsetupIncomingMail

    Private Sub frmsetupIncomingMail_Load(sender As Object, e As EventArgs) Handles Me.Load
        populate()
    End Sub

    Private Sub populate()
        dms.CreateRecordOnly("tmp")
        ' Field 1 of the shared tmp record carries the user's branch number to the list program.
        dms.data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        rptIncomingMail.PopulateCallAsync("WIN.SALES.INCOMING.MAIL.SETUP.LIST", dms.record("tmp"), False)
    End Sub

    Private Sub rptIncomingMail_Load(sender As Object, e As EventArgs) Handles rptIncomingMail.Load

    End Sub

    Private Sub rptIncomingMail_RowSelected2(rowNo As Integer) Handles rptIncomingMail.RowSelected2
        ' Grid rows are zero-based but line numbers start at one. Only columns 0, 1, 2, 4, 6 and 8
        ' are passed.
        Dim frm As New frmUpdateIncomingMailLine(rowNo + 1, rptIncomingMail(rowNo, 0), rptIncomingMail(rowNo, 1), rptIncomingMail(rowNo, 2), rptIncomingMail(rowNo, 4), rptIncomingMail(rowNo, 6), rptIncomingMail(rowNo, 8))
        frm.ShowDialog()
        ' Reload so the grid reflects any change.
        populate()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        me.Close()
    End Sub

    Private Async Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = "1"
        ' The reply replaces tmp, and its field 1 becomes the new line's third argument.
        dms.record("tmp") = Await dms.CallProgAsync("WIN.SALES.INCOMING.EMAIL.GENERATE", dms.record("tmp"))
        ' With 5 data rows the new line is numbered 6, which keeps the same numbering as rowNo + 1
        ' for edits.
        Dim count As integer = rptIncomingMail.DataRowCount + 1

        Dim frm As New frmUpdateIncomingMailLine(count, "", dms.data("tmp", 1, 0, 0), "", "", "", "")
        frm.ShowDialog()
        populate()
    End Sub

End Class
