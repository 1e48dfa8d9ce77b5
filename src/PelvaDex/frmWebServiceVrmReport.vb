''' <summary>
''' On load, puts the user's branch number in field 1 of a new pars record and passes that record to
''' the asynchronous WIN.WEBSVC.VRM.REPORT report call.
''' </summary>
Public Class frmWebServiceVrmReport
    Inherits TalvoTia.fmDmsBaseReport

    Private Sub frmWebServiceVrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("pars")
            dms.data("pars", 1, 0, 0) = dmsuser.BranchNo
            DmsReport.PopulateCallAsync("WIN.WEBSVC.VRM.REPORT", dms.record("pars"), False)
        Catch ex As Exception
            WriteDiagnostics("frmWebServiceVrmReport_frmWebServiceVrmReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
