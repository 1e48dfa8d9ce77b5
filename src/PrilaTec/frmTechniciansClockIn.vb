' Clocks a technician in through backend program calls. The constructor verifies the technician
' and stores the reply in the "Technician" record, and on load a field 5 of "1" closes the form.
' Clock In builds a "ClockIn" record from the stored number and the "Password" record, sends it to
' the attendance program, and closes only on success.
Imports DorleVo.clsDmsData

Public Class frmTechniciansClockIn

    Sub New(TechnicianNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Technician")
        dms.CreateRecordOnly("tmp")
        ' The technician number goes in field 1 of a scratch record, which is the verification
        ' call's argument.
        dms.data("tmp", 1, 0, 0) = TechnicianNo
        dms.record("Technician") = dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.record("tmp"))

        _TechNo = TechnicianNo
    End Sub


    Private Sub frmTechniciansClockIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If dms.data("Technician", 5, 0, 0) = "1" Then
                DmsMsgbox("Technician already clocked in", MsgBoxStyle.Exclamation, "Technician Clock")
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockIn.vb_frmTechniciansClockIn_Load - Error: " & ex.Message, Nothing)
        End Try


    End Sub
    Private ReadOnly _TechNo As String

    Private Sub btnClockIn_Click(sender As Object, e As EventArgs) Handles btnClockIn.Click
        Try
            ' An empty password ends the click silently, with nothing sent.
            If dms.data("Password", 1, 0, 0) = "" Then
                Exit Sub
            End If
            dms.data("ClockIn", 1, 0, 0) = _TechNo
            dms.data("ClockIn", 2, 0, 0) = 1
            dms.data("ClockIn", 3, 0, 0) = dms.data("Password", 1, 0, 0)
            dms.data("ClockIn", 4, 0, 0) = 1

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.ATTENDANCE", dms.record("ClockIn"))

            ' "0" in field 1 marks failure, and field 2 then holds the message shown; the form
            ' stays open so the user can retry.
            If dms.data("Result", 1, 0, 0) = "0" Then
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Attendance")
            Else
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockIn.vb_btnClockIn_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockIn.vb_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
