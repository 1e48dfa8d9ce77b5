''' <summary>
''' Shows a vehicle debtors report and handles printing it, exporting it and opening a selected
''' vehicle. Load_Data runs when the form is first shown and again on each report button click. It
''' writes two fields of the Params record, which the constructor creates, and passes that record to
''' the awaited report call. Any exception in a handler is caught and written with WriteDiagnostics.
''' </summary>
Public Class frmDebtorsList
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Private _isActivated As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.createrecord("Params", "PARAMETERS", "JUNK")
    End Sub

#End Region


    Private Sub frmProfitReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub btnReport_Click(sender As Object, e As EventArgs)


    End Sub
    Private Sub DisplayVehicle(ByVal stockNo As String)
        Dim frmViewVehicles As New FrmViewVehicleStatus(stockNo)
        frmViewVehicles.WindowState = FormWindowState.Maximized
        frmViewVehicles.Show()
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        ' The key joins StockNo, a dot, and the column 1 value, so stock "123" with column 1 "A"
        ' gives "123.A".
        DisplayVehicle(DmsReport1.Item(RowNo, "StockNo") & "." & DmsReport1.Item(RowNo, 1))
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Try

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDebtorsList_mnuExit_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Try

            ' The heading is rebuilt on each print, so it always shows the current user's branch
            ' number.
            DmsReport1.Heading = "Vehicle Debtors List for Branch " & dmsuser.BranchNo
            DmsReport1.Print()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDebtorsList_mnuPrint_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_Click(sender As Object, e As EventArgs) Handles DmsReport1.Click

    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        Try

            DmsReport1.ExportCsv()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDebtorsList_mnuExport_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnReport_Click_1(sender As Object, e As EventArgs) Handles btnReport.Click
        Load_Data()
    End Sub

    Private Sub frmDebtorsList_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Load_Data()
    End Sub

    ''' <summary>
    ''' As an Async Sub its callers don't wait, so a second click can start a new load while one is
    ''' running.
    ''' </summary>
    Private Async Sub Load_Data()
        Try
            DmsReport1.TotalCols = New String() {8, 9, 10, 11}

            ' Both fields are reset to "1" before every call, replacing any earlier values.
            dms.data("Params", 1) = "1"
            dms.data("Params", 2) = "1"

            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.LEDGER.DEBTORS", dms.record("Params"))
            ' These steps run only after the awaited population has finished.
            DmsReport1.FilterBar = False
            DmsReport1.Refresh()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDebtorsList_Load_Data Error :" & ex.Message)
        End Try
    End Sub

End Class
