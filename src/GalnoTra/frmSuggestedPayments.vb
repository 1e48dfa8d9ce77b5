' Lets a user pick a due-by date, run a server report of suggested payments for the user's branch,
' and confirm one payment from a chosen row. Load seeds a "tmp" record with the branch number and
' today's date. The Report button sends that record to the server and fills the grid. Choosing a
' row opens a confirmation dialog, then runs the report again.
Imports DorleVo.clsDmsData
''' <summary>
''' Purchase ledger suggested payments: the payments suggested for supplier invoices due by a date,
''' listed by the server program WIN.PL.SUGGESTED.PAYMENTS (name inferred). Selecting a row passes
''' its reference (column 0) to frmPurchaseLedgerConfirmSuggestedPayment, which posts it through
''' WIN.PL.PAY.SUGGESTED; the list is then run again. The form was not in the tree; it is written
''' like frmSalesLedgerTurnoverReport.
''' </summary>
Public Class frmSuggestedPayments
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblDate As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents DmsReport As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblDate = New DorleVo.DmsLabel
        Me.txtDate = New DorleVo.DmsTextBox
        Me.btnReport = New DorleVo.DmsButton
        Me.DmsReport = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.lblDate.Text = "Due By"
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(12, 15)
        Me.txtDate.RecordName = "tmp"
        Me.txtDate.Amc = 2
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.Date_
        Me.txtDate.Location = New System.Drawing.Point(80, 12)
        Me.txtDate.Size = New System.Drawing.Size(100, 24)
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(196, 12)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.lblDate, Me.txtDate, Me.btnReport, Me.DmsReport})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmSuggestedPayments"
        Me.Text = "Suggested Payments"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmSuggestedPayments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        dms.data("tmp", 2, 0, 0) = clsDmsData.[Date]()
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Disabled during the await so a second click can't start an overlapping call. Both
            ' paths re-enable it.
            btnReport.Enabled = False
            Await DmsReport.PopulateCallAsync("WIN.PL.SUGGESTED.PAYMENTS", dms.record("tmp"), False)
            btnReport.Enabled = True
            DmsReport.Heading = "Suggested Payments due by " & dms.dataDate("tmp", 2, 0, 0)
        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics($"frmSuggestedPayments.btnReport_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        Using frm As New frmPurchaseLedgerConfirmSuggestedPayment(DmsReport.Item(RowNo, 0))
            frm.ShowDialog()
        End Using
        ' Runs the report again once the modal dialog closes, so the grid reflects the confirmed
        ' payment.
        btnReport.PerformClick()
    End Sub
End Class
