' Form that runs, prints and exports a detailed debtors report. On load it fills a temporary "tmp"
' record with the user's branch number and the current date, and the report button later passes
' that record to the report's asynchronous population call. Export and print act on the report
' control's current contents.
Imports DorleVo
Imports Navigator.Core.Common
Imports DevExpress.XtraBars
Public Class frmSalesLedgerDetailedDebtors
#Region "Methods"
    Private Sub frmPurchaseLedgerCreditors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rem fill the temp record with the branch and todays date
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0) = dmsuser.BranchNo
        dms.data("tmp", 2, 0) = clsDmsData.Date
        ' The based-on label and box are made visible only here, for users holding privilege 60.
        If dmsuser.HasPrivilege(60) Then lblBasedOn.Visible = True : txtBasedOn.Visible = True
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            Me.rptDetailedDebtorListReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerDetailedDebtors.vb_btnExport_Click - Error: {ex.Message}", Nothing)
            clsDmsData.DmsMsgbox($"Export failed: {ex.Message}", MsgBoxStyle.Exclamation, "Detailed Debtors")
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            Me.rptDetailedDebtorListReport.Print("")
        Catch ex As Exception
            WriteDiagnostics($"frmSalesLedgerDetailedDebtors.vb_btnPrint_Click - Error: {ex.Message}", Nothing)
            clsDmsData.DmsMsgbox($"Print failed: {ex.Message}", MsgBoxStyle.Exclamation, "Detailed Debtors")
        End Try
    End Sub

    Private Async Sub BtnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Disabling the button stops a second run from starting while the await is pending,
            ' and both the success and the failure path enable it again.
            btnReport.Enabled = False
            Await rptDetailedDebtorListReport.PopulateCallAsync("WIN.SL.DEBTORS.DETAILED", dms.record("tmp"), False)
            btnReport.Enabled = True
        Catch ex As Exception
            ' Unlike export and print, a failed run is only logged and no message box is shown.
            btnReport.Enabled = True : WriteDiagnostics($"frmSalesLedgerDetailedDebtors.vb_btnReport_Click - Error: {ex.Message}", Nothing) : Exit Sub
        End Try
    End Sub
#End Region
End Class
