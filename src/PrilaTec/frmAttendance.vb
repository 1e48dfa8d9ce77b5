' Drives a technician clock-in and clock-out screen. When the technician number changes, the
' technician is checked by a remote program call whose reply fills the Details record. Details
' field 5 then sets the button to Clock In, with the non-productive entry shown, or to Clock Out.
' The button reads the same field to choose ClockIn or ClockOut. Each sends a ClockIn record to
' WIN.ATTENDANCE and, on success, resets Attendance and Details for the next technician.
Imports DorleVo

Public Class frmAttendance

    Private Sub txtTechNo_DmsUpdated() Handles txtTechNo.DmsUpdated
        ' Runs only once a technician number is present; an empty number leaves Details and the
        ' button unchanged.
        If Not dms.data("Attendance", 1, 0, 0) = "" Then
            dms.CreateRecordOnly("Details")
            dms.record("Details") = dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.record("Attendance"))
            ' Rejected when verification returns "0" in field 1 or a branch in field 4 that
            ' differs from the user's branch; for example, branch 3 against user branch 1 clears
            ' the entered Attendance data.
            If dms.data("Details", 1, 0, 0) = "0" Or Not dms.datanumeric("Details", 4, 0, 0) = dmsuser.BranchNo Then
                clsDmsData.DmsMsgbox("Invalid Technician Number for this branch", MsgBoxStyle.OkOnly, Nothing)
                dms.resetrecord("Attendance")
            End If
            ' A field 5 of "0" means the technician is not clocked in, so the non-productive entry
            ' is offered only for clocking in. This still runs after a rejection above.
            If dms.data("Details", 5, 0, 0) = "0" Then
                btnClock.Text = "Clock In"
                lblNonProductive.Visible = True
                txtNonProductive.Visible = True
            Else
                btnClock.Text = "Clock Out"
                lblNonProductive.Visible = False
                txtNonProductive.Visible = False
            End If


        End If
    End Sub

    Private Sub frmAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClock_Click(sender As Object, e As EventArgs) Handles btnClock.Click
        Try
            If dms.data("Details", 5, 0, 0) = "0" Then
                ClockIn()
                ' ClockIn reports its own errors and does not throw; Details is only reset when
                ' the clock-in was accepted.
                If Not dms.data("Details", 5, 0, 0) = "0" Then
                    lblNonProductive.Visible = False
                    txtNonProductive.Visible = False
                End If
            Else
                ClockOut()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmAttendance.vb_btnClock_Click - Error: " & ex.Message, Nothing)
        End Try


    End Sub
    Private Sub ClockIn()
        Try

            If dms.data("Attendance", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Technician No not entered", MsgBoxStyle.Exclamation, "Attendance")
            ElseIf dms.data("Attendance", 2, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Password not entered", MsgBoxStyle.Exclamation, "Attendance")
            Else
                dms.CreateRecordOnly("ClockIn")
                dms.data("ClockIn", 1, 0, 0) = dms.data("Attendance", 1, 0, 0)
                ' Field 2 is the direction flag: 1 clocks in, and ClockOut sends 0 in the same
                ' record layout.
                dms.data("ClockIn", 2, 0, 0) = 1
                dms.data("ClockIn", 3, 0, 0) = dms.data("Attendance", 2, 0, 0)
                ' Only the clock-in request carries Attendance field 3, sent as field 4.
                dms.data("ClockIn", 4, 0, 0) = dms.data("Attendance", 3, 0, 0)
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.ATTENDANCE", dms.record("ClockIn"))

                ' A result field 1 of "0" means failure, with the message in field 2. The entered
                ' data is kept so the user can correct it.
                If dms.data("Result", 1, 0, 0) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Attendance")
                Else
                    ' Resetting Details changes field 5 from "0", which btnClock_Click checks
                    ' before hiding the non-productive controls.
                    dms.resetrecord("Attendance")
                    dms.resetrecord("Details")
                    dms.RefreshControls()
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("frmAttendance.vb_ClockIn - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Attendance")
        End Try

    End Sub
    Private Sub ClockOut()
        Try
            If dms.data("Attendance", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Technician No not entered", MsgBoxStyle.Exclamation, "Attendance")
            ElseIf dms.data("Attendance", 2, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Password not entered", MsgBoxStyle.Exclamation, "Attendance")
            Else

                dms.CreateRecordOnly("ClockIn")
                dms.data("ClockIn", 1, 0, 0) = dms.data("Attendance", 1, 0, 0)
                dms.data("ClockIn", 2, 0, 0) = 0
                dms.data("ClockIn", 3, 0, 0) = dms.data("Attendance", 2, 0, 0)

                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.ATTENDANCE", dms.record("ClockIn"))
                If dms.data("Result", 1, 0, 0) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Attendance")
                Else
                    dms.resetrecord("Attendance")
                    dms.resetrecord("Details")
                    ' Set here because the button text is otherwise chosen only during technician
                    ' verification.
                    btnClock.Text = "Clock In"
                    dms.RefreshControls()
                End If
            End If
        Catch ex As Exception
            ' Unlike ClockIn, an exception here is only logged and is not shown to the user.
            WriteDiagnostics("frmAttendance.vb_ClockOut - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
