''' <summary>
''' Technicians Time Analysis: the branch's rows as the server program WIN.WORKS.TECHS.TIME.ANALYSIS returns them, in the report grid of
''' the base report form. Opened from the service managers toolkit.
''' </summary>
Public Class frmTechsTimeAnalysis
    Inherits TalvoTia.fmDmsBaseReport

    Private Sub frmTechsTimeAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Technicians Time Analysis"
            ' Field 1 of the parameters is the user's branch, as the part's other report forms send it.
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.BranchNo
            DmsReport.DmsDataControl = dms
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("frmTechsTimeAnalysis.vb_frmTechsTimeAnalysis_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Populate()
        Try
            DmsReport.PopulateCallAsync("WIN.WORKS.TECHS.TIME.ANALYSIS", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmTechsTimeAnalysis.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
