''' <summary>
''' Shows a vehicle stock report for the user's branch, which the user can view, export to CSV, and
''' use to open the status of one vehicle. The constructor creates the "Params" record. When the
''' form loads, Load_Data fills that record and passes it to the report's asynchronous call.
''' ReportType decides which report variant is sent.
''' </summary>
Public Class frmStockAnalysis
    Inherits TalvoTia.frmDmsBase
    Public Enum ReportTypeList As Byte
        SalesManager = 0
        Salesman = 1
        VehicleAdministrator = 2
    End Enum
    ''' <summary>
    ''' This value is sent as field 6 of the Params record, so it must be set before the form loads.
    ''' The default of 0 is SalesManager.
    ''' </summary>
    Public ReportType As ReportTypeList = 0
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()



        'Add any initialization after the InitializeComponent() call

        dms.createrecord("Params", "PARAMETERS", "JUNK")


    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

        ' The vehicle key is the row's Stock value, a dot, then the branch number: stock "A123" at
        ' branch 4 gives "A123.4".
        Dim dlgStockStatus As New FrmViewVehicleStatus(CStr(DmsReport1.Item(RowNo, "Stock")) & "." & CStr(dmsuser.BranchNo))
        dlgStockStatus.Show()


    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Try
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockAnalysis.mnuExit_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub mnuPrint_Click(sender As System.Object, e As System.EventArgs) Handles mnuPrint.Click


    End Sub

    Private Sub frmStockAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Load_Data()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockAnalysis.frmStockAnalysis_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        Try

            DmsReport1.ExportCsv()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockAnalysis.mnuExport_Click - Error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The Load handler does not wait for this Async Sub. Errors raised before or after the await
    ''' are caught by this Try block.
    ''' </summary>
    Private Async Sub Load_Data()

        Try

            dms.Data("Params", 1) = ""
            dms.Data("Params", 2) = dmsuser.BranchNo
            dms.Data("Params", 6) = CByte(ReportType)
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", dms.Record("Params"))
            ' These display settings are applied only after the awaited call has filled the
            ' report.
            DmsReport1.FilterBar = False
            DmsReport1.Refresh()
            DmsReport1.Heading = "Vehicle Stock List"

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockAnalysis.Load_Data - Error: " & ex.Message)

        End Try

    End Sub
End Class
