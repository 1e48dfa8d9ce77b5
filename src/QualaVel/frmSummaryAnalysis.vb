' Shows a summary analysis report for one stock number. The constructor keeps the stock number,
' and on load the number is put into a temporary dms record that is handed to an asynchronous
' report call. The export and print handlers then act on that loaded report.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmSummaryAnalysis
    Inherits TalvoTia.frmDmsBase
    Private _stockNo As String

    Public Sub New(ByVal stockNo As String)
        MyBase.New()
        _stockNo = stockNo
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Private Sub frmSummaryAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            rptSummary.AutoSize = True
            dms.CreateRecordOnly("tmp")
            ' A stock number without a dot gets the user's branch appended, so 1234 becomes
            ' 1234.<branch>; a number that already holds a dot is kept as given.
            If _stockNo.IndexOf(".") = "-1" Then

                dms.data("tmp", 1, 0, 0) = _stockNo & "." & dmsuser.BranchNo
            Else
                dms.data("tmp", 1, 0, 0) = _stockNo
            End If
            ' The title keeps only the part before the first dot, so 1234.05 is titled 1234.
            Me.Text = "Summary Analysis for Stock No " & dms.data("tmp", 1, 0, 0).Split(CType(".", Char()))(0)
            rptSummary.PopulateCallAsync("WIN.VEHICLE.SUMMARY.ANALYSIS", dms.record("tmp"), False)


        Catch ex As Exception
            ' A failure is written to diagnostics instead of being shown, so the form still opens.
            WriteDiagnostics("frmSummaryAnalysis_frmSummaryAnalysis_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnExport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            rptSummary.ExportCsv()
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCostsAnalysis.btnExport_ItemClick() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' The heading uses the stock number as passed in, which may lack the branch suffix
            ' sent with the report call.
            rptSummary.Heading = "Summary analysis for Stock No " & _stockNo
            rptSummary.Print("")
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCostsAnalysis.btnPrint_ItemClick() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
