''' <summary>
''' Shows the detail behind one trial balance line for a nominal code in a given period and year.
''' The constructor prefixes the code with the user's company number and fetches its composite code
''' into dms's "CompositeCode" record. The Close button sends that record back through the matching
''' SET program before closing. The Report button loads transactions into rptTransRpt and then
''' enables export and print, and selecting a row opens that transaction in its own dialog. The
''' schedule grid is filled when its tab is selected, using a report type worked out from the parts
''' of the composite code, and errors are logged through WriteDiagnostics rather than raised.
''' </summary>
Public Class frmNominalLedgerTrialBalanceDetail

    Private _Code As String
    Private _Period As String
    Private _Year As String
    Private _isSchedulePopulated As Boolean = False         ' needed so that we only populate it once

    Public Sub New(ByVal Code As String, ByVal Period As String, ByVal year As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Period = Period
        ' For example, code "10.3100.5.1" with company number 2 gives "2.10.3100.5.1", while the
        ' window title shows only the bare code.
        _Code = TalvoTia.frmDmsBase.dmsuser.CompanyNo & "." & Code
        _Year = year
        Me.Text = "Trial Balance Detail - " & Code


        ' "tmp" carries the prefixed code as its first field to the GET program, whose reply fills
        ' the "CompositeCode" record.
        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("CompositeCode")

        dms.data("tmp", 1) = _Code

        dms.record("CompositeCode") = dms.CallProg("WIN.NOMINAL.COMPOSITE.CODE.GET", dms.record("tmp"))

    End Sub

    Private Sub frmNominalLedgerTrialBalanceDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail_Load() - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Writes back whatever the text box left in the record; the form closes only once this
            ' call has gone through.
            dms.CallProg("WIN.NOMINAL.COMPOSITE.CODE.SET", dms.record("CompositeCode"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail.btnClose_Click() - Error: " & ex.Message)
            ' On failure Me.Close is skipped, so the form stays open and the record is kept for
            ' another try.
            DorleVo.clsDmsData.DmsMsgbox("The composite code could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Trial Balance Detail")
        End Try
    End Sub

    Private Sub rptTransRpt_RowSelected(ByVal RowNo As Integer) Handles rptTransRpt.RowSelected

        Try
            ' Column 0 of the selected row is what the transaction view is opened with, and the
            ' view is disposed once the modal dialog returns.
            Dim view As New frmNominalTransactionView(rptTransRpt(RowNo, 0))
            view.ShowDialog()
            view.Dispose()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail.rtpTransRpt_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportTransactions.Click

        rptTransRpt.ExportCsv()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        rptTransRpt.Print("")
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' Only the schedule page triggers a load; switching to any other page does nothing
            ' here.
            If TabControl1.SelectedTabPage Is tabSchedule Then
                PopulateSchedule()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail.TabControl1_SelectedIndexChanged() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateSchedule()
        Try
            ' Already populated - the user is clicking the schedule tab again!
            If _isSchedulePopulated Then
                Exit Sub
            End If

            dms.CreateRecordOnly("Report")

            dms.data("Report", 1) = _Code

            ' Note. composite code is Company Code . Cost centre . Code . Dept . Project
            ' So for a revenue account, sub code is the third item in the above (hence 3.1.xxxx)
            If _Code.Split(".")(2).StartsWith("3") Then ' - revenue
                dms.data("Report", 2) = 1
            End If
            ' Checks run in order and a later match overwrites an earlier one: for
            ' "2.10.3100.5.1", part 2 starts with "3" giving 1, then part 4 "1" overrides it to 2;
            ' a code with fewer than five parts throws and is only logged.
            If _Code.Split(".")(4) = "1" Then ' - expense
                dms.data("Report", 2) = 2
            End If
            If _Code.Split(".")(4) = "2" Then ' - fixed asset
                dms.data("Report", 2) = 3
            End If

            '               BALANCE SHEET
            If _Code.Split(".")(4) = "8" Then ' - asset
                dms.data("Report", 2) = 3
            End If

            ' When no check matched, the user is warned and sent back to the composite tab, so the
            ' schedule program is never called.
            If dms.data("Report", 2) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Account cannot be scheduled", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Schedule")
                TabControl1.SelectedTabPage = tabComposite
                Exit Sub
            End If

            ' Period and year go in fields 4 and 5 here, whereas the transaction report takes them
            ' in fields 5 and 6.
            dms.data("Report", 4) = _Period
            dms.data("Report", 5) = _Year

            ' The call is not awaited, so PopulateSchedule returns before the rows arrive.
            rptSchedule.PopulateCallAsync("WIN.RETRO.NOMINAL.LIST", dms.record("Report"), False)

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail.PopulateSchedule() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportSchedule.Click

        rptSchedule.ExportCsv()

    End Sub

    Private Async Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Try
            ' Only fields 1, 5, 6 and 18 of the shared "Report" record are set here; other fields
            ' keep whatever an earlier schedule load left in them.
            dms.data("Report", 1) = _Code
            dms.data("Report", 5) = _Period
            dms.data("Report", 6) = _Year
            dms.data("Report", 18) = 1

            Await rptTransRpt.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", dms.record("Report"), False)

            ' These buttons are enabled only after the awaited load finishes without an exception.
            btnExportTransactions.Enabled = True
            btnPrint.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerTrialBalanceDetail.btnReport_Click() - Error: " & ex.Message)
        End Try

    End Sub
End Class
