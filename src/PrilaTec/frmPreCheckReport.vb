''' <summary>
''' The pre-check report: the branch's jobs due for a pre-check, as WIN.WORKS.PRECHECK.REPORT lists
''' them. Selecting a row returns its job number (first column) in _JobNo with DialogResult OK.
''' </summary>
Public Class frmPreCheckReport
    Inherits TalvoTia.fmDmsBaseReport

    Public _JobNo As String = ""

    Private Sub frmPreCheckReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Pre-Check Report"
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.BranchNo
            DmsReport.PopulateCallAsync("WIN.WORKS.PRECHECK.REPORT", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPreCheckReport.vb_frmPreCheckReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        Try
            _JobNo = DmsReport.Item(RowNo, 0)
            If _JobNo <> "" Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPreCheckReport.vb_DmsReport_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
