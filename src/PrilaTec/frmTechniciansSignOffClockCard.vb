' Signs off technicians' clock cards for a branch. On load it builds a "tmp" record holding the
' branch number and that branch's date from PARAMETERS WORKS.CLOSED.PERIOD. On sign-off it rejects
' future dates, sends "tmp" to WIN.WORKS.CLOSE.PAYROLL and reports the reply.
Imports DorleVo.clsDmsData
Imports TalvoTia
Public Class frmTechniciansSignOffClockCard
    Inherits TalvoTia.frmDmsBase

    Private Sub frmTechniciansSignOffClockCard_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.createrecord("Date", "PARAMETERS", "WORKS.CLOSED.PERIOD", ReadAction.WholeRecord)
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            ' The branch number is used as the field index, so each branch's date sits in its own
            ' field of the "Date" record.
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Date", dmsuser.BranchNo, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansSignOffClockCard.vb_frmTechniciansSignOffClockCard_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSignOff_Click(sender As Object, e As EventArgs) Handles btnSignOff.Click
        Try
            ' With no date in field 2 the click does nothing.
            If dms.get_data("tmp", 2, 0, 0) = "" Then
                Exit Sub
            End If
            ' Only future dates are refused; today's date passes.
            If dms.get_datanumeric("tmp", 2, 0, 0) > [Date]() Then
                DmsMsgbox("Date must be historic!", MsgBoxStyle.Exclamation, "Clock Card Signoff")
            Else
                dms.CreateRecordOnly("Result")
                dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOSE.PAYROLL", dms.get_record("tmp")))
                ' Field 1 of the reply is a status where "0" means failure, and field 2 then
                ' carries the message shown.
                If dms.get_data("Result", 1, 0, 0) = "0" Then
                    DmsMsgbox(dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Sign off Technicians Clock")
                Else
                    DmsMsgbox("Clock Card Signed off", MsgBoxStyle.Information, "Clock Card Sign off")
                    Me.Close()
                End If

            End If
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansSignOffClockCard.vb_btnSignOff_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
