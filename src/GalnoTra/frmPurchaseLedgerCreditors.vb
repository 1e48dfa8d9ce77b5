' Shows a purchase ledger creditors report, in a summary or a detailed form chosen by the
' DetailedCreditors property, which also sets the window caption. On load, the form fills a record
' named "tmp" with the company number, branch number and date. The report button passes that
' record to the server call that matches the mode. Picking a report row opens that account in its
' own tab, using the date from the same record as the aging date. Print and export go through the
' report control.
Option Explicit On
Imports DorleVo

Public Class frmPurchaseLedgerCreditors

    Private _DetailedCreditors As Boolean = False


    Public Property DetailedCreditors() As Boolean
        Get
            Return Me._DetailedCreditors
        End Get
        Set(ByVal Value As Boolean)
            ' Set this before the user clicks the report button, because BtnReport_Click reads the
            ' flag to choose between the two calls.
            Me._DetailedCreditors = Value
            If Value Then
                Me.Text = "Detailed Creditors List"
            Else
                Me.Text = "Creditors List"
            End If
        End Set
    End Property

    Private Sub frmPurchaseLedgerCreditors_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' "tmp" is the parameter record shared by BtnReport_Click and DmsReport_RowSelected.
            ' Field 1 holds the company and branch as sub-values, and field 2 holds the date. Any
            ' error is ignored, so the record can end up partly filled.
            Dms.CreateRecordOnly("tmp")
            Dms.Data("tmp", 1, 1, 0) = Me.dmsUser.CompanyNo
            Dms.Data("tmp", 1, 2, 0) = Me.dmsUser.BranchNo
            Dms.Data("tmp", 2, 0, 0) = clsDmsData.Date
        Catch
        End Try
    End Sub

    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Try
            ' Column 0 of the selected row is the account number, which becomes the tab's name and
            ' caption.
            Dim sAccNo As String = Me.DmsReport.Item(RowNo, 0)
            Dim tp As New DevExpress.XtraTab.XtraTabPage
            For Each tp In Me.TabControl1.TabPages
                ' If this account already has a tab, the handler returns without opening another
                ' tab or switching to the existing one.
                If tp.Name = sAccNo Then Exit Sub
            Next
            tp = New DevExpress.XtraTab.XtraTabPage
            Me.TabControl1.TabPages.Add(tp)
            Me.TabControl1.SelectedTabPage = tp
            Dim new_frmPurchaseLedgerAccount As New frmPurchaseLedgerAccount()
            ' TopLevel must be False before the form can be added to the tab page's controls as a
            ' child.
            new_frmPurchaseLedgerAccount.TopLevel = False
            new_frmPurchaseLedgerAccount.FromCreditors = True
            new_frmPurchaseLedgerAccount.Dock = DockStyle.Fill
            new_frmPurchaseLedgerAccount.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            new_frmPurchaseLedgerAccount.ControlBox = False
            new_frmPurchaseLedgerAccount.Text = ""
            tp.Name = sAccNo
            tp.Text = sAccNo
            tp.Controls.Add(new_frmPurchaseLedgerAccount)
            new_frmPurchaseLedgerAccount.Show()
            ' The aging date and account number are set after Show, and RefreshControls runs last,
            ' once both values are in place.
            new_frmPurchaseLedgerAccount.AgingDate = Dms.Data("tmp", 2, 0, 0)
            new_frmPurchaseLedgerAccount.AccountNo = sAccNo
            new_frmPurchaseLedgerAccount.RefreshControls()
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Exception : " & ex.Message & "-" & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ""), MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Errors are ignored silently here, whereas btnPrint_Click logs them and also shows a
        ' message box.
        Try
            Me.DmsReport.Print("")
        Catch
        End Try
    End Sub

    Private Sub mnuExportCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.DmsReport.ExportCsv()
        Catch
        End Try
    End Sub


    Private Sub dmsBtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnExport.Click
        Try
            Me.DmsReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("Error exporting report: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Me.DmsReport.Print("")
        Catch ex As Exception
            WriteDiagnostics("Error printing report: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Exception : " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub



    Private Sub DmsReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsReport.Load

    End Sub

    Private Async Sub BtnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' The button stays disabled while the population is awaited, which prevents
            ' overlapping runs. Both the success path and the error path enable it again.
            btnReport.Enabled = False

            If Me.DetailedCreditors Then
                Await Me.DmsReport.PopulateCallAsync("WIN.PL.DETAILED.CREDITORS", Dms.Record("tmp"), False)
                Me.DmsReport.Heading = "Purchase Ledger Detailed Creditors List"
            Else
                Await Me.DmsReport.PopulateCallAsync("WIN.PL.CREDITORS", Dms.Record("tmp"), False)
                Me.DmsReport.Heading = "Purchase Ledger Creditors List"
            End If

            btnReport.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            Me.WriteDiagnostics($"frmPurchaseLedgerCreditors.vb_btnReport_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

End Class
