''' <summary>
''' Technicians Report: the branch's rows as the server program WIN.WORKS.TECHNICIANS.REPORT returns them, in the report grid of
''' the base report form. Opened from the service managers toolkit.
''' </summary>
Public Class frmTechniciansReport
    Inherits TalvoTia.fmDmsBaseReport

    Private Sub frmTechniciansReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Technicians Report"
            ' Field 1 of the parameters is the user's branch, as the part's other report forms send it.
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.BranchNo
            DmsReport.DmsDataControl = dms
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansReport.vb_frmTechniciansReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Populate()
        Try
            DmsReport.PopulateCallAsync("WIN.WORKS.TECHNICIANS.REPORT", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansReport.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
