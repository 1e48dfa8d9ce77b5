' Runs a pipeline profit report. On load, the form sets a default value in the "Data" record. The
' report button then passes that record to the call "EXPECTED.PROFIT.REPORT.RUN" to fill
' DmsReport1. Choosing a result row opens the vehicle named in its first column, and the menu
' items print, export to CSV or close the form. Each handler catches its own exceptions and writes
' the message to diagnostics rather than letting it reach the caller.
Imports System.Data.SqlClient
Imports QualaVel.FrmViewVehicleStatus
Imports System.ComponentModel
Imports TalvoTia
Imports DmsObjects
Imports DorleVo
Imports JalriTo
Imports MinoZa
Imports Navigator.Core.Common

Public Class frmPipelineProfitReport
    Inherits TalvoTia.frmDmsBase

    Private isActivated2 As Boolean = False
    Private _includeNonInvoiced As Boolean = False

    Private Class Vehicle
        Inherits TalvoTia.frmDmsBase
        Sub ShowVehicle(ByVal Stock_No As String)
            Dim frmVehicle As Control = New FrmViewVehicleStatus(Stock_No)
            frmVehicle.BringToFront()
            frmVehicle.Show()
        End Sub
    End Class

    ''' <summary>
    ''' After the designer setup, this creates the "Params" record using the read-with-lock action,
    ''' so it exists before the Load handler runs.
    ''' </summary>
    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.createrecord("Params", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ReadDataWithLockAutoStart)
    End Sub

#Region " UI Event Handlers "

    Private Sub frmProfitReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            load_Data()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_Load Error :" & ex.Message)
        End Try
    End Sub

    Private Sub load_Data()
        Try
            ' Sets row 1, column 7 of the "Data" record to "1" as a default value; btnReport_Click
            ' later passes this same record as the report's input.
            dms.set_data("Data", 1, DmsColumnNo.Column7, DmsValueParameter.DefaultValue, "1")
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_load_Data Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column0 of the chosen row supplies the value handed to DisplayVehicle.
            VehicleReports.DisplayVehicle(DmsReport1(RowNo, DmsColumn.Column0))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_DmsReport1_RowSelected Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_mnuExit_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Try
            ' The heading is built at print time, so each printout carries the current date in
            ' long format.
            DmsReport1.Heading = "Pipeline Profit Report as at " & Now.ToLongDateString
            DmsReport1.Print()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_mnuPrint_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        Try
            Me.DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_mnuExport_Click Error :" & ex.Message)
        End Try
    End Sub

#End Region

    Private Async Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        Try
            ' When PopulateCallAsync returns False the handler exits, and the form stays on the
            ' current tab page.
            If Not Await DmsReport1.PopulateCallAsync("EXPECTED.PROFIT.REPORT.RUN", dms.record("Data")) Then Exit Sub
            TabControl1.SelectedTabPage = tabReport
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmPipelineProfitReport_Load Error :" & ex.Message)
        End Try
    End Sub

End Class
