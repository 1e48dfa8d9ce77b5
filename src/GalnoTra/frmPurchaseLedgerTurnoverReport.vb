' Reports purchase ledger turnover per supplier account for a date range held in a tmp record. The
' two date boxes are bound by RecordName and Amc to fields 2 and 3 of tmp, so typed dates land
' directly in the record the Report button sends. Load must create tmp first. Selecting a row
' opens the account through ShowAccount, a shared method that the held-invoice and supplier-list
' forms also call.
Imports DorleVo.clsDmsData
''' <summary>
''' Purchase ledger turnover report: turnover per supplier account between two dates, filled by the
''' server program WIN.PL.TURNOVER.REPORT (name inferred from WIN.SL.TURNOVER.REPORT). The form was
''' not in the tree; it is written like frmSalesLedgerTurnoverReport.
''' </summary>
Public Class frmPurchaseLedgerTurnoverReport
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblFrom As DorleVo.DmsLabel
    Friend WithEvents txtFrom As DorleVo.DmsTextBox
    Friend WithEvents lblTo As DorleVo.DmsLabel
    Friend WithEvents txtTo As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents DmsReport As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblFrom = New DorleVo.DmsLabel
        Me.txtFrom = New DorleVo.DmsTextBox
        Me.lblTo = New DorleVo.DmsLabel
        Me.txtTo = New DorleVo.DmsTextBox
        Me.btnReport = New DorleVo.DmsButton
        Me.dmsBtnExport = New DorleVo.DmsButton
        Me.DmsReport = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.lblFrom.Text = "Date From"
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(12, 15)
        Me.txtFrom.RecordName = "tmp"
        Me.txtFrom.Amc = 2
        Me.txtFrom.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.txtFrom.Location = New System.Drawing.Point(80, 12)
        Me.txtFrom.Size = New System.Drawing.Size(100, 24)
        Me.lblTo.Text = "Date To"
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(196, 15)
        Me.txtTo.RecordName = "tmp"
        Me.txtTo.Amc = 3
        Me.txtTo.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.txtTo.Location = New System.Drawing.Point(250, 12)
        Me.txtTo.Size = New System.Drawing.Size(100, 24)
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(370, 12)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.Location = New System.Drawing.Point(451, 12)
        Me.dmsBtnExport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Enabled = False
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.lblFrom, Me.txtFrom, Me.lblTo, Me.txtTo, Me.btnReport, Me.dmsBtnExport, Me.DmsReport})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmPurchaseLedgerTurnoverReport"
        Me.Text = "Purchase Ledger Turnover Report"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmPurchaseLedgerTurnoverReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        ' Field 2 (Date From) is left empty and field 3 (Date To) defaults to today, so From must
        ' be typed before Report will run.
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        dms.data("tmp", 3, 0, 0) = clsDmsData.[Date]()
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Either date being empty stops the request before the button is disabled or the grid is
        ' touched.
        If dms.data("tmp", 2, 0, 0) = "" Or dms.data("tmp", 3, 0, 0) = "" Then
            DmsMsgbox("Both Date from and to must be entered!", MsgBoxStyle.Exclamation, "Turnover Report")
            Exit Sub
        End If
        Try
            btnReport.Enabled = False
            Await DmsReport.PopulateCallAsync("WIN.PL.TURNOVER.REPORT", dms.record("tmp"), False)
            btnReport.Enabled = True
            ' The heading reads fields 2 and 3 back through dataDate after the call, so it names
            ' the dates that were sent.
            DmsReport.Heading = "Purchase Ledger Turnover " & dms.dataDate("tmp", 2, 0, 0) & " to " & dms.dataDate("tmp", 3, 0, 0)
            dmsBtnExport.Enabled = True
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics($"frmPurchaseLedgerTurnoverReport.btnReport_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub dmsBtnExport_Click(sender As Object, e As EventArgs) Handles dmsBtnExport.Click
        Try
            DmsReport.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("Error exporting report: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        ShowAccount(Me, DmsReport.Item(RowNo, 0))
    End Sub

    ''' <summary>
    ''' Opens a supplier account beside the report, as frmPurchaseLedgerCreditors does: the account
    ''' number is set after Show, then the controls are refreshed.
    ''' </summary>
    Friend Shared Sub ShowAccount(Owner As Form, AccountNo As String)
        Dim frm As New frmPurchaseLedgerAccount()
        ' An Owner that is not an MDI child gives Nothing here, and the account form then opens as
        ' its own window.
        frm.MdiParent = Owner.MdiParent
        frm.Show()
        frm.AccountNo = AccountNo
        frm.RefreshControls()
    End Sub
End Class
