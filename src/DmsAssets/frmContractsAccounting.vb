Public Class frmContractsAccounting
    Private Sub frmAssetMonthlyAccrual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the parameter record holding the previous accrual run date into "LastRunDate",
        ' which the process button checks against.
        dms.createrecord("LastRunDate", "PARAMETERS", "CONTRACTS.LAST.ACCRUAL", DorleVo.clsDmsData.ReadAction.Read)
    End Sub

    Private Sub btnPrrocess_Click(sender As Object, e As EventArgs) Handles btnPrrocess.Click
        ' Without a run date there is nothing to process, so the click does nothing.
        If dms.get_data("RunDate", 1, 0, 0) = "" Then
            Exit Sub
        End If

        If dms.get_data("LastRunDate", 1, 0, 0) <> "" Then
            ' Checked only when a previous run exists: with a last run date of 1000, a run date of
            ' 1031 passes and 1032 is rejected.
            If dms.get_datanumeric("RunDate", 1, 0, 0) > dms.get_datanumeric("LastRunDate", 1, 0, 0) + 31L Then
                DorleVo.clsDmsData.DmsMsgbox("Run Date cannot be more than one month after previous run date!", MsgBoxStyle.Exclamation, "Monthlay Accrual")
                Exit Sub
            End If
        End If

        dms.PleaseWait("Processing Monthly Accounting...")
        ' Fields 2 and 3 of the run date record carry the user's branch and staff number to the
        ' accrual program.
        dms.set_data("RunDate", 2, 0, 0, CStr(dmsuser.BranchNo))
        dms.set_data("RunDate", 3, 0, 0, dmsuser.StaffNo)

        dms.set_record("Result", dms.CallProg("WIN.CONTRACTS.MONTHLY.ACCRUAL", dms.get_record("RunDate")))

        dms.PleaseWaitClear()
        ' "0" in field 1 of the result means the run failed, with the reason in field 2.
        If dms.get_data("Result", 1, 0, 0) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Monthly Accrual")
            Exit Sub
        End If
        ' The form closes only when the run did not report failure.
        Me.Close()
    End Sub
End Class
