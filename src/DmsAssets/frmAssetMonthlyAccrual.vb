''' <summary>
''' Runs the monthly asset accrual. On load it reads the previous run date from the parameters
''' store. On Process it checks the entered run date, sends it to a server program with the user's
''' branch and staff numbers, and closes on success.
''' </summary>
Public Class frmAssetMonthlyAccrual
    Private Sub frmAssetMonthlyAccrual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecord("LastRunDate", "PARAMETERS", "ASSETS.LAST.ACCRUAL", DorleVo.clsDmsData.ReadAction.Read)
    End Sub

    Private Sub btnPrrocess_Click(sender As Object, e As EventArgs) Handles btnPrrocess.Click
        If dms.Data("RunDate", 1, 0, 0) = "" Then Exit Sub
        ' The gap check is skipped when no previous date is stored; otherwise the run date may
        ' exceed it by at most 31, so last 100 allows 131 but rejects 132.
        If dms.Data("LastRunDate", 1, 0, 0) <> "" AndAlso dms.DataNumeric("RunDate", 1, 0, 0) > dms.DataNumeric("LastRunDate", 1, 0, 0) + 31 Then
            DorleVo.clsDmsData.DmsMsgbox("Run Date cannot be more than one month after previous run date!", MsgBoxStyle.Exclamation, "Monthlay Accrual")
            Exit Sub
        End If

        dms.PleaseWait("Processing Monthly Accounting...")
        ' Fields 2 and 3 go into the RunDate record itself, so the single record passed to
        ' CallProg carries date, branch and staff together.
        dms.Data("RunDate", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.Data("RunDate", 3, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.Record("Result") = dms.CallProg("WIN.ASSETS.MONTHLY.ACCRUAL", dms.Record("RunDate"))
        dms.PleaseWaitClear()
        ' "0" in field 1 of the result means the run failed, with the reason in field 2.
        If dms.Data("Result", 1, 0, 0) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Monthly Accrual")
            Exit Sub
        End If
        Me.Close()

    End Sub
End Class
