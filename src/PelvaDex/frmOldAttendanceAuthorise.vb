' Lists attendance for the date held in the Date record in a report grid, filtered by the current
' user's staff number. Selecting a row opens that row's clock card as a modal dialog and then
' reloads the report.
#Region "Using"
Imports Navigator.Core.Common
Imports TalvoTia.frmDmsBase
#End Region

Public Class frmOldAttendanceAuthorise

    Public Sub New()

        InitializeComponent()

    End Sub

#Region "FormLoad"

    Private Sub frmAttendanceAuthorise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Populate"

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Populate()

    End Sub

    Private Sub Populate()

        ' Errors are written to diagnostics and shown to the user.
        Try

            dms.CreateRecordOnly("tmp")

            ' Field 2 carries the date, field 5 the staff number and field 4 the value 1 to the
            ' report program.
            dms.data("tmp", 2) = dms.data("Date", 1)
            dms.data("tmp", 5) = dmsuser.StaffNo
            dms.data("tmp", 4) = 1

            DmsReport.PopulateCallAsync("WIN.ATTENDANCE.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmAttendanceAuthorise_Populate - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

#End Region

#Region "Row Selected"

    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected

        Try

            ' Column 0 of the selected row and the same date used for the report are passed to the
            ' clock card form.
            Dim ClockCardForm As New frmClockCard(DmsReport(RowNo, 0), dms.data("Date", 1), False, False)
            ClockCardForm.ShowDialog()
            ClockCardForm.Dispose()
            ' Two collect-and-finalize passes run after disposal, before the report is rebuilt.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()

            ' Repopulating after the dialog closes shows any changes made in the clock card.
            Populate()

        Catch ex As Exception
            ' Unlike Populate, errors here are only logged and not shown to the user.
            WriteDiagnostics("frmAttendanceAuthorise_DmsReport_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

#End Region


End Class
