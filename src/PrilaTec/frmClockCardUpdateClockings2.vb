''' <summary>
''' Form that fills a "Clock" record from the technician number, date and on/off times given to its
''' constructor, then passes that record to the WIN.WORKS.CLOCK.CARD.UPDATE.CLOCK.IN program when
''' Update is clicked.
''' </summary>
Public Class frmClockCardUpdateClockings2

    Public Sub New(
        ByVal TechNo As String,
        ByVal ClockDate As String,
        ByVal TimeOn As String,
        ByVal timeoff As String)
        InitializeComponent()
        dms.CreateRecordOnly("Clock")
        dms.set_data("Clock", 1, 0, 0, TechNo)
        dms.set_data("Clock", 2, 0, 0, ClockDate)
        dms.set_data("Clock", 3, 0, 0, TimeOn)
        dms.set_data("Clock", 4, 0, 0, timeoff)
        ' Fields 5 and 6 start with the same on/off times as fields 3 and 4.
        dms.set_data("Clock", 5, 0, 0, TimeOn)
        dms.set_data("Clock", 6, 0, 0, timeoff)
    End Sub

    Private Sub frmClockCardUpdateClockings2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            dms.CallProg("WIN.WORKS.CLOCK.CARD.UPDATE.CLOCK.IN", dms.get_record("Clock"))
            ' The form closes only when the call succeeds; on an exception it stays open and the
            ' error is only logged.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmClockCardUpdateClockings2.vb_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
