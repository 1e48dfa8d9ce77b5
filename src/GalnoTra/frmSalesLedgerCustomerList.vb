' Builds the record tmp from the user's company and branch when the form loads, then sends it to
' the server list program when Report is clicked. Selecting a row opens that customer's account.
' Export stays disabled until a report call has succeeded.
Imports DorleVo.clsDmsData
''' <summary>
''' Sales ledger customer list: the company's sales ledger accounts, filled by the server program
''' WIN.SL.CUSTOMER.LIST; selecting a row opens the account. The form was not in the tree; it is
''' written like frmSalesLedgerDebtors.
''' </summary>
Public Class frmSalesLedgerCustomerList
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents DmsReport As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.btnReport = New DorleVo.DmsButton
        Me.dmsBtnExport = New DorleVo.DmsButton
        Me.DmsReport = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.btnReport.Text = "Report"
        Me.btnReport.Location = New System.Drawing.Point(12, 12)
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.Location = New System.Drawing.Point(93, 12)
        Me.dmsBtnExport.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnExport.Enabled = False
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.btnReport, Me.dmsBtnExport, Me.DmsReport})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmSalesLedgerCustomerList"
        Me.Text = "Sales Ledger Customer List"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmSalesLedgerCustomerList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Attribute 1 holds the company and attribute 2 the branch; every Report click sends this
        ' same record, so the list is not limited in any other way.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.CompanyNo
        dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
    End Sub

    Private Async Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' The button is disabled while the call runs so repeat clicks are ignored.
            btnReport.Enabled = False
            Await DmsReport.PopulateCallAsync("WIN.SL.CUSTOMER.LIST", dms.record("tmp"), False)
            btnReport.Enabled = True
            DmsReport.Heading = "Sales Ledger Customer List"
            dmsBtnExport.Enabled = True
        Catch ex As Exception
            ' After a failure the button is enabled again, but Export keeps its previous state.
            ' The error is only logged, not shown to the user.
            btnReport.Enabled = True
            WriteDiagnostics($"frmSalesLedgerCustomerList.btnReport_Click - Error: {ex.Message}", Nothing)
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
        Dim a As New SalesLedgerCustomer
        ' Column 0 of the report row is taken as the account number.
        a.AccountNo = DmsReport.Item(RowNo, 0)
        a.DisplayAccount()
    End Sub
End Class
