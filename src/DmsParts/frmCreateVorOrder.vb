' Builds a "Data" record on load from the user's branch and staff numbers plus order-type flags.
' Create passes that record to the WIN.PARTS.CREATE.VOR.ORDER program and stores the reply in
' "Result". Load must run first, because Create sends the "Data" record it fills.
Imports DorleVo
Imports TalvoTia
Imports DevExpress

Partial Public Class frmCreateVorOrder


    Private Sub frmCreateVorOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Field 3 is left unset.
            dms.CreateRecordOnly("Data")
            dms.data("Data", 1) = dmsuser.BranchNo
            dms.data("Data", 2) = dmsuser.StaffNo
            dms.data("Data", 4) = "1"              'include VOR orders
            dms.data("Data", 5) = "0"              'dont include stock orders
        Catch ex As Exception
            WriteDiagnostics("frmCreateVorOrder_frmCreateVorOrder_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            dms.PleaseWait("Creating Customer Order")
            dms.CreateRecordOnly("Result")
            'A RESULT RECORD IS RETURNED WITH MESSAGE STRING
            dms.record("Result") = dms.CallProg("WIN.PARTS.CREATE.VOR.ORDER", dms.record("Data"))

            dms.PleaseWaitClear()

            ' The returned "Result" record is not checked here before the form closes.
            Me.Close()
        Catch ex As Exception
            ' The wait message is cleared on failure too, and the form stays open because Close is
            ' skipped.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmCreateVorOrder_btnCreate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
