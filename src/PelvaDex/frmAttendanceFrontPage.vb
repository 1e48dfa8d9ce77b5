''' <summary>
''' On load, fills the report control with the workshop sign-off display for the logged-in user,
''' passing their staff number as field 1 of a "tmp" record.
''' </summary>
Public Class frmAttendanceFrontPage


    Private Sub frmAttendanceFrontPage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            DmsReport1.PopulateCallAsync("WIN.ATTENDANCE.DISPLAY.WORKSHOP.SIGNOFF", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceFrontPage_frmAttendanceFrontPage_Load - Error: " + ex.Message, Nothing)
        End Try
    End Sub


End Class
