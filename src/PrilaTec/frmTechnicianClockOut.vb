''' <summary>
''' Clocks a technician out through the attendance program: the constructor keeps the technician
''' identifier and writes the given name into a Technician record. The clock-out button then sends
''' the identifier, the value 0 and the entered password to WIN.ATTENDANCE, and closes the form only
''' when the call reports success.
''' </summary>
Public Class frmTechnicianClockOut
    Private ReadOnly _Technician As String

    Public Sub New(Technician As String, Name As String)
        InitializeComponent()

        _Technician = Technician

        dms.CreateRecordOnly("Technician")
        dms.set_data("Technician", 1, 0, 0, Name)
    End Sub

    Private Sub frmTechnicianClockOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnClockOut_Click(sender As Object, e As EventArgs) Handles btnClockOut.Click
        Try
            ' An empty password ends the click silently, with no message and the form left open.
            If dms.get_data("Password", 1, 0, 0) = "" Then
                Exit Sub
            End If

            dms.CreateRecordOnly("ClockIn")
            dms.set_data("ClockIn", 1, 0, 0, _Technician)
            dms.set_data("ClockIn", 2, 0, 0, CStr(0))
            dms.set_data("ClockIn", 3, 0, 0, dms.get_data("Password", 1, 0, 0))

            dms.CreateRecordOnly("Result")
            ' The whole ClockIn record goes to WIN.ATTENDANCE, and the record it returns replaces
            ' Result.
            dms.set_record("Result", dms.CallProg("WIN.ATTENDANCE", dms.get_record("ClockIn")))

            ' A "0" in Result field 1 marks failure: field 2 holds the reason shown to the user,
            ' and the form stays open.
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox($"Error: {dms.get_data("Result", 2, 0, 0)}", MsgBoxStyle.Exclamation, "Attendance")
                Exit Sub
            End If

            Me.Close()

        Catch ex As Exception
            ' Failures are logged and shown; the form stays open for another try.
            WriteDiagnostics($"frmTechnicianClockOut.vb_btnClockOut_Click - Error: {ex.Message}", Nothing)
            DorleVo.clsDmsData.DmsMsgbox($"Error: {ex.Message}", MsgBoxStyle.Exclamation, "Attendance")
        End Try

    End Sub
End Class
