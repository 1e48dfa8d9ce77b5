''' <summary>
''' Shows one technician's pay summary for a month and lets the user step between months and open
''' detail dialogs. The form keeps the technician number and the current month's date as its own
''' state. Load writes the technician number into a "tmp" record and takes the starting date from
''' clsDmsData.Date. Retrieve sends "tmp" to the bonus summary program and keeps the reply in
''' "Bonus". The month buttons change the date and retrieve again.
''' </summary>
Public Class frmTechniciansPaySummary

    ''' <summary>
    ''' Set once by the constructor, then placed in field 1 of "tmp" and passed to both detail
    ''' dialogs.
    ''' </summary>
    Private ReadOnly _TechNo As String
    ''' <summary>
    ''' Written and read back only through set_data and get_data, so it keeps the form that
    ''' clsDmsData.Date gave at Load.
    ''' </summary>
    Private _date As String

    Sub New(TechNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _TechNo = TechNo

    End Sub

    Private Sub frmTechniciansPaySummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' "tmp" holds the parameters for the bonus program, so Load must create it before any
            ' retrieve adds the date to it.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _TechNo)

            _date = DorleVo.clsDmsData.Date

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_frmTechniciansPaySummary_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnRetrieve_Click(sender As Object, e As EventArgs) Handles btnRetrieve.Click

        Try

            dms.CreateRecordOnly("Bonus")

            ' The date is written just before each call, so after a month change the program gets
            ' the new month.
            dms.set_data("tmp", 4, 0, 0, _date)

            dms.set_record("Bonus", dms.CallProg("WIN.CLOCK.CARD.BONUS.SUMMARY", dms.get_record("tmp")))

            ' The detail buttons appear only after a retrieve that threw no exception.
            btnAnalysis.Visible = True
            btnClockings.Visible = True

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_btnRetrieve_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnAnalysis_Click(sender As Object, e As EventArgs) Handles btnAnalysis.Click

        Try

            Dim frm As New frmTechniciansPayAnalysis(_TechNo, _date)
            frm.ShowDialog()

            Try
                ' Disposal has its own Try, so a failure there is not logged.
                frm.Dispose()
                frm = Nothing
            Catch
            End Try

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_btnAnalysis_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btnClockings_Click(sender As Object, e As EventArgs) Handles btnClockings.Click

        Try

            Dim frm As New frmTechniciansClockAnalysis(_TechNo, _date)
            frm.ShowDialog()

            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_btnClockings_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnPrevMonth_Click(sender As Object, e As EventArgs) Handles btnPrevMonth.Click

        Try

            dms.CreateRecordOnly("date")

            dms.set_data("date", 1, 0, 0, _date)

            Dim _mydate As Date
            ' The day/month/year string is split on "/", with index 2 as the year, 1 as the month
            ' and 0 as the day.
            _mydate = New Date(dms.get_dataDate("date", 1, 0, 0).Split("/")(2), dms.get_dataDate("date", 1, 0, 0).Split("/")(1), dms.get_dataDate("date", 1, 0, 0).Split("/")(0))

            Dim _month As Integer = _mydate.Month
            Dim _year As Integer = _mydate.Year

            ' January wraps to December of the year before, so 15/01/2024 becomes 01/12/2023.
            If _month = 1 Then
                _month = 12
                _year -= 1
            Else
                _month -= 1
            End If

            ' The day is always set to 1, so a day such as 31 never has to fit into a shorter
            ' month.
            dms.set_dataDate("date", 1, 0, 0, "01/" & _month & "/" & _year)

            _date = dms.get_data("date", 1, 0, 0)

            btnRetrieve.PerformClick()

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_btnPrevMonth_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnNextMonth_Click(sender As Object, e As EventArgs) Handles btnNextMonth.Click

        Try

            dms.CreateRecordOnly("date")

            dms.set_data("date", 1, 0, 0, _date)

            Dim _mydate As Date
            _mydate = New Date(dms.get_dataDate("date", 1, 0, 0).Split("/")(2), dms.get_dataDate("date", 1, 0, 0).Split("/")(1), dms.get_dataDate("date", 1, 0, 0).Split("/")(0))

            Dim _month As Integer = _mydate.Month
            Dim _year As Integer = _mydate.Year

            ' December wraps to January of the next year, so 20/12/2023 becomes 01/01/2024.
            If _month = 12 Then
                _month = 1
                _year += 1
            Else
                _month += 1
            End If

            dms.set_dataDate("date", 1, 0, 0, "01/" & _month & "/" & _year)

            _date = dms.get_data("date", 1, 0, 0)

            btnRetrieve.PerformClick()

        Catch ex As Exception

            WriteDiagnostics("frmTechniciansPaySummary.vb_btnNextMonth_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
