''' <summary>
''' On load the form creates an "UpApps" record holding the user's branch number, and the report
''' button sends that record to an asynchronous report call, showing any error in a message box.
''' </summary>
Public Class frmUpcomingAppointments

    Private Sub frmUpcomingAppointments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("UpApps")
            dms.data("UpApps", 1, 0, 0) = CStr(dmsuser.BranchNo)
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Upcoming Appointments")
            ' Closing here keeps the report button from running without the record.
            Me.Close()
        End Try
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Uses the record made at load.
            Await rptUpcomingAppointments.PopulateCallAsync("WIN.WORKS.UPCOMING.APPOINTMENTS", dms.record("UpApps"), False)

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Upcoming Appointments")
        End Try


    End Sub

End Class
