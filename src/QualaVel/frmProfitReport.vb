' Runs a vehicle profit report for a date range and shows it in DmsReport1. The constructor
' creates a "Params" record, and ChooseDate stores the from and to dates in its fields 1 and 2.
' ChooseDate and the report button both call Load_Data, which passes that record to a server
' report call. Selecting a row opens a Vehicle for its stock value, and each opened Vehicle is
' kept until the form closes.
#Region " Imports "
Imports DorleVo.clsDmsData
#End Region


'-------------------------------------------------------------------------------
Partial Public Class frmProfitReport
#Region " Variables "
    ''' <summary>
    ''' Holds each Vehicle opened from a selected row so that Closing can dispose of them.
    ''' </summary>
    Private _threads As New Collection
#End Region

#Region " Interface "
    ''' <summary>
    ''' The dates are written into Params before Load_Data runs, because the report call reads them
    ''' from that record. Errors are logged, not rethrown.
    ''' </summary>
    Public Sub ChooseDate(ByVal DateFrom As String, ByVal DateTo As String)
        Try

            dms.set_dataDate("Params", 1, 0, 0, DateFrom)
            dms.set_dataDate("Params", 2, 0, 0, DateTo)

            Load_Data()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_ChooseDate Error :" & ex.Message)
        End Try
    End Sub

#Region " New "
    Public Sub New()
        ' Initialise
        InitializeComponent()
        ' Params must exist before ChooseDate, Load_Data or the print heading read or write its
        ' fields.
        dms.createrecord("Params", "PARAMETERS", "JUNK", ReadAction.AUDIT)

        dms.set_data("Params", 5, 0, 0, 1)

    End Sub
#End Region'New
#End Region 'Interface
#Region "Control"

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            Load_Data()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_btnReport_Click Error :" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each selection opens a new Vehicle, so choosing the same row twice gives two Vehicles, both
    ''' held in _threads.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim threadVehicle As Vehicle
            Cursor.Current = Cursors.WaitCursor
            threadVehicle = New Vehicle
            threadVehicle.showVehicle(DmsReport1(RowNo, "STOCK"))
            _threads.Add(threadVehicle)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.load_Data Error :" & ex.Message)
        End Try
    End Sub
    Private Sub mnuExit_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuExit Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuPrint_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' The heading shows the same Params fields 1 and 2 that ChooseDate set.
            Me.DmsReport1.Heading = "Vehicle Profit Report from " & dms.get_dataDate("Params", 1, 0, 0) & " to " & dms.get_dataDate("Params", 2, 0, 0)
            Me.DmsReport1.Print()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuPrint_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuExport_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.mnuExport_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub frmProfitReport_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            For Each aVehicle As Vehicle In _threads
                aVehicle.Dispose()
            Next
            ' After this, _threads is Nothing, so it can no longer hold any Vehicle.
            _threads = Nothing
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport_Closing Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region 'Control
#Region " Functions "
    ''' <summary>
    ''' Async Sub returns to its caller at the first Await. Any error raised after that point is
    ''' caught and logged here.
    ''' </summary>
    Private Async Sub Load_Data()
        Try
            ' Fourteen columns, 6 through 19, are marked for totals.
            DmsReport1.TotalCols = New String() {6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19}
            DmsReport1.AllowUpdate = False


            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.SALESMEN.PROFIT.REPORT.RUN", dms.record("Params"))
            ' These settings come after the Await, so they apply to the columns that the call has
            ' just filled: columns 3 to 12 are summed, and column 2 is not aggregated.
            For C = 3 To 12
                DmsReport1.Columns(C).Aggregate = DorleVo.DmsReport.AggregateEnum.Sum
            Next
            DmsReport1.Columns(2).Aggregate = DorleVo.DmsReport.AggregateEnum.None
            DmsReport1.FilterBar = False
            DmsReport1.Refresh()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmProfitReport.load_Data Error :" & ex.Message)
        End Try
    End Sub
#End Region
End Class
