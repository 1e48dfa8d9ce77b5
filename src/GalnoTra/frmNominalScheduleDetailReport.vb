''' <summary>
''' Shows a detail report for one nominal code: the constructor keeps the code and a reference and
''' appends the code to the window title, then on load the reference is sent through the
''' WIN.NOMINAL.SCHEDULE.DETAIL call to fill the report control, whose content the toolbar buttons
''' can print or export as CSV.
''' </summary>
Public Class frmNominalScheduleDetailReport

    Private _NominalCode As String
    Private _ref As String

    Public Sub New(NominalCode As String, ref As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text &= " " & NominalCode

        _NominalCode = NominalCode
        _ref = ref
    End Sub

    Private Sub frmNominalScheduleDetailReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dms.PleaseWait("Generating Report")
        Try
            dms.CreateRecordOnly("tmp")
            ' The reference goes into the first field of the fresh "tmp" record, which is then
            ' passed as the call's argument.
            dms.data("tmp", 1, 0, 0) = _ref
            DmsReport1.PopulateCallAsync("WIN.NOMINAL.SCHEDULE.DETAIL", dms.record("tmp"), False)
        Catch ex As Exception
            ' Errors are only logged here, so the form still opens.
            WriteDiagnostics("GalnoTra.frmNominalScheduleDetailReport_Load() - Error: " & ex.Message, Nothing)
        Finally
            ' Runs whether or not the report call throws, so the wait message never stays up.
            dms.PleaseWaitClear()
        End Try

    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        DmsReport1.Print("")
    End Sub

    Private Sub btnExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExport.ItemClick
        DmsReport1.ExportCsv()
    End Sub
End Class
