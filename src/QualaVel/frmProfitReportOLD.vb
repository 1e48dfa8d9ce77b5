' A Windows form that shows a vehicle profit report for a date range. The constructor sets up a
' "Params" record in the shared dms store. ChooseDate writes the two dates into that record, and
' both ChooseDate and the report button then call Load_Data. Load_Data sends the record to a
' server routine that fills the DmsReport1 grid. Selecting a row opens a Vehicle screen for that
' stock number, and the closing handler later disposes of every screen opened this way.
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmProfitReportOLD

    Private _threads As New Collection
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer

    Sub New()
        InitializeComponent()

        ' Builds the "Params" record that ChooseDate fills and that Load_Data and the print
        ' heading read, so it must exist before either of them runs.
        dms.createrecord("Params", "PARAMETERS", "JUNK", ReadAction.Delete)
        dms.data("Params", 5, 0, 0) = 1 ' used to identify each parameter record

    End Sub

    Public Sub ChooseDate(ByVal DateFrom As String, ByVal DateTo As String)
        Try
            ' Slot 1 holds the start date and slot 2 the end date; mnuPrint_Click reads the same
            ' slots for its heading.
            dms.dataDate("Params", 1, 0, 0) = DateFrom
            dms.dataDate("Params", 2, 0, 0) = DateTo
            Call Load_Data()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_ChooseDate Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        Try

            Call Load_Data()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_btnReport_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Each row selection creates a new Vehicle screen, keyed by the row's STOCK column.
            Dim vehicleScreen As New Vehicle
            vehicleScreen.showVehicle(DmsReport1.Item(RowNo, "STOCK"))
            ' Keeping the screen in _threads lets the closing handler dispose of it along with the
            ' form.
            _threads.Add(vehicleScreen)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.load_Data Error :" & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuExit Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs)
        Try

            ' The heading is rebuilt just before each print, so it always shows the dates
            ' currently in the Params record.
            DmsReport1.Heading = "Vehicle Profit Report from " & dms.dataDate("Params", 1, 0, 0) & " to " & dms.dataDate("Params", 2, 0, 0)
            DmsReport1.Print("")
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuPrint_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExport_Click(sender As Object, e As EventArgs)
        Try
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuExport_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmProfitReport_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Disposes of each Vehicle screen opened from this form, then drops the collection.
            For Each thread As Vehicle In _threads
                thread.Dispose()
            Next
            _threads = Nothing
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_Closing Error :" & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Async Sub Load_Data()
        Try
            ' Totals and the read-only setting are set before the data call, so they are in place
            ' when the grid is populated.
            DmsReport1.TotalCols = {6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19}
            DmsReport1.AllowUpdate = False
            ' Because Load_Data is Async Sub, callers return at once, and errors after this await
            ' are caught only by this Try.
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.SALESMEN.PROFIT.REPORT.RUN", dms.record("Params"), False)
            ' The aggregate changes run after the await, once population has finished: columns 3
            ' to 12 show counts and column 2 shows no aggregate.
            For i = 3 To 12
                DmsReport1.Columns(i, -1).Aggregate("") = DorleVo.DmsReport.AggregateEnum.Count
            Next
            DmsReport1.Columns(2, -1).Aggregate("") = DorleVo.DmsReport.AggregateEnum.None
            DmsReport1.FilterBar = False
            DmsReport1.Refresh()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.load_Data Error :" & ex.Message, Nothing)
        End Try

    End Sub

End Class
