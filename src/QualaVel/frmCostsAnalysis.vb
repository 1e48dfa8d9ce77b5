' Shows a costs analysis report for one stock number and lets the user export it to CSV, print it,
' or open archived documents for a row. On load, the stock number goes into field 1 of a temporary
' "tmp" record, which is passed to an asynchronous call that fills the report. Each handler writes
' errors to diagnostics instead of raising them.
Imports Navigator.Core.Common
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class frmCostsAnalysis
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Stock number exactly as passed in; the print heading uses it without the branch suffix that
    ''' load may add.
    ''' </summary>
    Dim _StockNo As String

    Public Sub New(ByVal StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me._StockNo = StockNo

    End Sub

    Private Sub frmCostsAnalysis_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.rptCostsAnalysis.AutoSize = True
            dms.createrecord("tmp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Existing)
            ' Example: "1234" with branch 2 becomes "1234.2", while "1234.5" is stored unchanged.
            If Me._StockNo.IndexOf(".") = "-1" Then
                dms.Data("tmp", 1, 0, 0) = Me._StockNo & "." & dmsuser.BranchNo
            Else
                dms.Data("tmp", 1, 0, 0) = Me._StockNo
            End If
            ' The title keeps only the text before the first dot, so "1234.2" shows as "1234".
            Me.Text = "Costs Analysis for Stock No " + dms.Data("tmp", 1, 0, 0).Split(".")(0)
            Me.rptCostsAnalysis.PopulateCallAsync("WIN.VEHICLES.POSTING.DETAILS", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCostsAnalysis.Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnExport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExport.ItemClick
        Try
            Me.rptCostsAnalysis.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCostsAnalysis.btnExport_ItemClick() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            Me.rptCostsAnalysis.Heading = "Costs analysis for Stock No " + Me._StockNo
            Me.rptCostsAnalysis.Print("")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCostsAnalysis.btnPrint_ItemClick() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptCostsAnalysis_RowSelected(ByVal RowNo As Integer) Handles rptCostsAnalysis.RowSelected
        Try
            ' Calling prog to Display Attachments
            Dim Reference As String = String.Empty
            ' Column 7 of the selected row holds the reference used to list the stock's files; an
            ' empty value opens no dialog.
            Reference = rptCostsAnalysis.Item(RowNo, 7)

            If Reference <> String.Empty Then
                Dim attach As New DorleVo.DmsNewFileLibrary
                attach.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.ForStock
                attach.refershList(Reference)

                Dim args As New DevExpress.XtraEditors.XtraDialogArgs(Nothing, attach, "Archive Documents", New System.Windows.Forms.DialogResult() {System.Windows.Forms.DialogResult.OK}, 0)
                ' Attached before Show so the OK button is already hidden when the dialog appears.
                AddHandler args.Showing, AddressOf OnShowing
                DevExpress.XtraEditors.XtraDialog.Show(args)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCostsAnalysis.rptCostsAnalysis_RowSelected() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs as the attachments dialog is shown.
    ''' </summary>
    Public Sub OnShowing(sender As Object, e As XtraMessageShowingArgs)
        ' Get the 'OK' button and make it invisible.
        e.Buttons(System.Windows.Forms.DialogResult.OK).Visible = False
    End Sub
End Class
