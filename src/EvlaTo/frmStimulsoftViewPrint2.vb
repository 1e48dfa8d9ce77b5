' Shows a Stimulsoft report in a single-page preview window where the user can page through it,
' zoom in 25-point steps, print it, save it as a PDF or email it as a PDF attachment. The report
' given to the constructor is held by the preview control, and every ribbon handler reads it back
' from there. Each handler catches its own exceptions and passes the message to LogError, tagged
' with the handler's name, so a failed action leaves the form open. Zoom is tracked in _Zoom,
' apart from the preview control's own zoom state.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports System.IO
Imports Navigator.Core.Common.Helpers
Imports Stimulsoft.Report.Export

Friend Class frmStimulsoftViewPrint2

    Inherits frmDmsBase

    ''' <summary>
    ''' Zoom percentage last sent by the zoom buttons. It starts at 100 even though the constructor
    ''' sets a fit-one-page zoom, so the first zoom-in always sets 125, whatever was on screen.
    ''' </summary>
    Private _Zoom As Double = 100

    ''' <summary>
    ''' Sets the preview to show one page at a time and then hands it the report. The form keeps no
    ''' other reference to rpt.
    ''' </summary>
    Public Sub New(ByVal rpt As Stimulsoft.Report.StiReport)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.StiPreviewControl1.SetZoomOnePage()
        Me.StiPreviewControl1.PageViewMode = Stimulsoft.Report.Viewer.StiPageViewMode.SinglePage
        Me.StiPreviewControl1.Report = rpt

        Me.StiPreviewControl1.AllowDrop = False
    End Sub

    ''' <summary>
    ''' Closing from the preview control's own toolbar closes the whole form, the same as btnClose.
    ''' </summary>
    Private Sub StiPreviewControl1_Close(sender As Object, e As EventArgs) Handles StiPreviewControl1.Close
        Me.Close()
    End Sub


#Region "Ribbon Controls"
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub


    Private Sub btnEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmail.ItemClick
        Try
            Dim strGuid As String = Guid.NewGuid().ToString()
            ' Only the first six characters of a new GUID go into the name, giving something like
            ' "Statement-3f2a9c.pdf" in the temp forms directory.
            Dim strFileName As String = "Statement-" + strGuid.Substring(0, 6)
            Dim strEmail As String = FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory, strFileName + ".pdf")
            Dim pdfExport As New StiPdfExportService()
            pdfExport.ExportPdf(StiPreviewControl1.Report, strEmail)
            ' The exported file's path becomes the email form's attachment. ShowDialog is modal,
            ' so the email form is disposed only after the user closes it.
            Dim f As New frmHTMLEmail() With {
                .attachment = strEmail
            }
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnEmail_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrevPage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrevPage.ItemClick
        Try
            Me.StiPreviewControl1.PrevPage()
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnPrevPage_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNextPage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNextPage.ItemClick
        Try
            Me.StiPreviewControl1.NextPage()
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnNextPage_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnZoomIn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZoomIn.ItemClick
        Try
            ' There is no upper bound: each click adds 25, so the zoom goes 100, 125, 150 and so
            ' on.
            _Zoom = _Zoom + 25
            StiPreviewControl1.SetZoom(_Zoom)
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnZoomIn_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnZoomOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZoomOut.ItemClick
        Try
            _Zoom = _Zoom - 25
            ' Floor of 25. From 25, a click computes 0, which is clamped back to 25.
            If (_Zoom < 25) Then _Zoom = 25
            StiPreviewControl1.SetZoom(_Zoom)
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnZoomOut_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintInvoice.ItemClick
        Try
            PrintInvoice()
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnPrintInvoice_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PrintInvoice()
        Try
            ' Prints without a dialog to the invoice printer read from a new PersistentSettings on
            ' every call.
            Dim objSettings As New PrinterSettings()
            Dim objPersistentSettings As New DorleVo.PersistentSettings
            objSettings.PrinterName = (objPersistentSettings).Settings.InvoicePrinter
            ' Only the presence of a "DuplexPrint" variable in the report is checked, not its
            ' value. The invoice and portrait report printers use Vertical, while the dialog
            ' print path uses Horizontal.
            If Me.StiPreviewControl1.Report.IsVariableExist("DuplexPrint") Then objSettings.Duplex = Duplex.Vertical
            Me.StiPreviewControl1.Report.Print(False, objSettings)
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_PrintInvoice" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintToReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintToReport.ItemClick
        Try
            Dim objSettings As New PrinterSettings()
            Dim objPersistentSettings As New DorleVo.PersistentSettings
            ' Same steps as PrintInvoice, except that the printer name comes from
            ' PortraitReportPrinter.
            objSettings.PrinterName = (objPersistentSettings).Settings.PortraitReportPrinter
            If Me.StiPreviewControl1.Report.IsVariableExist("DuplexPrint") Then objSettings.Duplex = Duplex.Vertical
            Me.StiPreviewControl1.Report.Print(False, objSettings)
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnPrintToReport_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintWithDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintWithDialog.ItemClick
        Try
            Dim objSettings As New PrinterSettings()
            Dim objPersistentSettings As New DorleVo.PersistentSettings
            Dim pp As New PrintDialog()
            ' Lets the user pick a page range, which reaches the print call inside
            ' pp.PrinterSettings.
            pp.AllowSomePages = True
            ' Cancel returns without printing, and any other result goes on to print.
            If pp.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
            ' The dialog's settings replace the empty PrinterSettings, so the printer and pages
            ' the user chose are used.
            objSettings = pp.PrinterSettings
            If Me.StiPreviewControl1.Report.IsVariableExist("DuplexPrint") Then objSettings.Duplex = Duplex.Horizontal
            Me.StiPreviewControl1.Report.Print(False, objSettings)
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnPrintWithDialog_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Dim pdfexport As New StiPdfExportService
            Dim sfd As New SaveFileDialog
            sfd.ShowHelp = True
            sfd.Filter = "PDF File|*.pdf"
            ' Allows typing a new file name. If the dialog is not confirmed with OK, nothing is
            ' exported.
            sfd.CheckFileExists = False
            If sfd.ShowDialog = DialogResult.OK Then
                pdfexport.ExportPdf(Me.StiPreviewControl1.Report, sfd.FileName)
            End If
        Catch ex As Exception
            LogError("frmStimulsoftViewPrint2_btnSave_ItemClick" & " - Error: " & ex.Message)
        End Try
    End Sub
#End Region

End Class
