''' <summary>
''' Sets up a reporting form with a date range and branch, and with a summary grid whose selected
''' row fills a detail report. On load, the shared "reportargs" record gets a start date in field 1
''' and an end date in field 2. A button click adds the user's branch as field 3 and fills the
''' summary grid from that record. Selecting a summary row builds a separate "detailrep" record and
''' fills the second report from it. Each handler catches exceptions and writes them to diagnostics
''' instead of raising them.
''' </summary>
Public Class frmMimetoReports
    Inherits TalvoTia.frmDmsBase
    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Loads the specified sender.
    ''' </summary>
    ''' <param name="sender">The sender.</param>
    ''' <param name="e">The <see cref="System.EventArgs"/> instance containing the event data.</param>
    '''-----------------------------------------------------------------------------
    Private Sub frmMimetoReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' The record is created only when missing, so an existing record keeps its other
            ' fields, but fields 1 and 2 are overwritten on every load.
            If Not dms.RecordExists("reportargs") Then
                dms.CreateRecordOnly("reportargs")
            End If
            With dms
                ' The dates are stored as short date strings, and the detail report later copies
                ' them unchanged.
                .dataDate("reportargs", 1) = clsDmsData.FirstOfMonth.ToShortDateString
                .dataDate("reportargs", 2) = clsDmsData.LastOfMonth.ToShortDateString

                .RefreshControls()
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoReports.frmMimetoReports_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            SummaryReport()
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoReports.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub SummaryReport()
        Try

            With dms
                ' The branch is written just before each summary call rather than on load, so
                ' every click sends the current user's branch.
                .data("reportargs", 3) = Me.dmsuser.BranchNo
                '' Call the routine
                .CreateRecordOnly("temp")
                .record("temp") = .CallProg("WIN.MIMETO.REPORTS.SUMMARY", .record("reportargs"))
                Dim s As String() = .record("reportargs").StringVal.Split(clsDmsData.AM)
                s = .record("temp").StringVal.Split(clsDmsData.AM)
                s = .record("reportargs").StringVal.Split(clsDmsData.AM)

                dmsRepSummary.PopulateCallAsync("WIN.MIMETO.REPORTS", .record("reportargs"), False)

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoReports.SummaryReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub ShowDetailReport(ByVal RowNumber As Integer)
        Try
            ' Column 0 of the selected row holds the title that the Select Case below matches, so
            ' a row titled "Letters" sends "L".
            Dim ColTitle As String = dmsRepSummary.Item(RowNumber, 0)
            Dim forType As String = String.Empty
            If Not dms.RecordExists("detailrep") Then
                dms.CreateRecordOnly("detailrep")
            End If
            ' The detail request copies the summary's date range, so both reports cover the same
            ' dates.
            dms.data("detailrep", 1) = dms.data("reportargs", 1)
            dms.data("detailrep", 2) = dms.data("reportargs", 2)
            dms.data("detailrep", 3) = Me.dmsuser.BranchNo
            ' Titles must match exactly, so a blank or unlisted title falls to "FAIL", which is
            ' still sent as field 4.
            Select Case ColTitle
                Case "Email"
                    forType = "E"
                Case "Text Messages"
                    forType = "S"
                Case "Telephone Calls"
                    forType = "T"
                Case "Letters"
                    forType = "L"
                Case "Agency Records"
                    forType = "A"
                Case "Waiting"
                    forType = "WAIT"
                Case Else
                    forType = "FAIL"
            End Select
            dms.data("detailrep", 4) = forType

            Me.DmsReport1.PopulateCallAsync("WIN.MIMETO.REPORTS.DETAIL", dms.record("detailrep"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoReports.ShowDetailReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsRepSummary_RowSelected(ByVal RowNo As Integer) Handles dmsRepSummary.RowSelected
        Try
            ' ShowDetailReport catches its own errors, so this catch sees only failures outside
            ' that method.
            ShowDetailReport(RowNo)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoReports.dmsRepSummary_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
