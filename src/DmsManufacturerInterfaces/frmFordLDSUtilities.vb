' Loads the LdsDefaults parameter record on construction, shows it in the bound controls, and
' writes it back on submit. The rejects report is filled by a host program call with an empty
' request record, both on load and after a delete. A delete sends the selected row's Id to another
' host program, then reloads the report and refreshes the controls.
Imports DorleVo.clsDmsData
Imports TalvoTia

Public Class frmFordLDSUtilities
    Inherits frmDmsBase

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        ReadDefaults()
    End Sub

    Private Async Sub UpdateErrorsReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateErrorsReport.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "")
            ' A failure is only written to diagnostics, so the grid stays unfilled and the user
            ' sees no message.
            Await UpdateErrorsReport.PopulateCallAsync("WIN.FORD.LDS.UPDATE.REJECTS.REPORT", dms.get_record("tmp"), False)
        Catch exception1 As Exception
            WriteDiagnostics("frmFordLDSUtilities_UpdateErrorsReport_Load - Error: " & exception1.Message, Nothing)
        End Try
    End Sub

    Private Sub ReadDefaults()
        ' SubmitLabourCodeButton_Click later writes this same record back.
        dms.createrecord("LdsDefaults", "PARAMETERS", "FORD.LDS.DEFAULT", ReadAction.acReadAction)
        ' Controls are refreshed with NoEvents cleared, and NoEvents is then left True.
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub SubmitLabourCodeButton_Click(sender As Object, e As EventArgs) Handles SubmitLabourCodeButton.Click
        dms.WriteRecord("LdsDefaults")
        DmsMsgbox("Settings Updated", MsgBoxStyle.OkOnly, Nothing)
    End Sub

    Private Async Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        dms.CreateRecordOnly("RequestDelete")
        dms.CreateRecordOnly("ResponseDelete")
        Dim selectedRowIndex = UpdateErrorsReport.SelectedRowIndex
        Dim id As String = UpdateErrorsReport(selectedRowIndex, "Id")
        If id = "" Then Exit Sub 'happens when no row selected
        dms.set_data("RequestDelete", 1, 0, 0, id) 'Store Id of record we are marking as deleted

        ' The report is reloaded after this call whatever ResponseDelete holds.
        dms.set_record("ResponseDelete", dms.CallProg("WIN.FORD.LDS.UPDATE.REJECTS.DELETE", dms.get_record("RequestDelete")))

        dms.PleaseWait("Reloading Report...")
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, "")
        Try
            Await UpdateErrorsReport.PopulateCallAsync("WIN.FORD.LDS.UPDATE.REJECTS.REPORT", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmFordLDSUtilities_btnDelete_Click - Error: " & ex.Message, Nothing)
        Finally
            ' Runs on success or failure, so the wait message is always cleared.
            dms.PleaseWaitClear()
        End Try
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

End Class
