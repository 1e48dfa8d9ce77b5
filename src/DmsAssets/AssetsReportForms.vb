' Written here: report windows that frmDmsAssetsMaintenance, frmHireSystemMain and frmContractsMenu
' open, whose own files are not in the tree. Each runs one server program on the "Report" record
' (field 1 date from, 2 date to, 3 branch, as 007's other report forms bind them, e.g.
' frmHireInvoiceReport); the program names are inferred from the form names (none of them is named
' anywhere in the code).

''' <summary>
''' A fmDmsBaseReport with the date range, branch and Report button of 007's report forms; the
''' button sends the "Report" record to the server program the screen names.
''' </summary>
Public Class frmAssetsReportBase
    Inherits TalvoTia.fmDmsBaseReport

    Private ReadOnly _program As String
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents btnReport As DorleVo.DmsButton

    Public Sub New(ByVal Program As String, ByVal Title As String)
        MyBase.New()
        _program = Program
        Me.Label1 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsBranchList1 = New DorleVo.DmsBranchList
        Me.btnReport = New DorleVo.DmsButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.Text = "Date From"
        Me.DmsTextBox1.Location = New System.Drawing.Point(90, 5)
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.Label2.Location = New System.Drawing.Point(200, 8)
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "Date To"
        Me.DmsTextBox2.Location = New System.Drawing.Point(264, 5)
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.RecordName = "Report"
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.Label3.Location = New System.Drawing.Point(376, 8)
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.Text = "Branch"
        Me.DmsBranchList1.Location = New System.Drawing.Point(440, 5)
        Me.DmsBranchList1.Size = New System.Drawing.Size(192, 24)
        Me.DmsBranchList1.RecordName = "Report"
        Me.DmsBranchList1.Amc = 3
        Me.btnReport.Location = New System.Drawing.Point(656, 4)
        Me.btnReport.Size = New System.Drawing.Size(88, 24)
        Me.btnReport.Text = "Report"
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.DmsTextBox1, Me.Label2, Me.DmsTextBox2, Me.Label3, Me.DmsBranchList1, Me.btnReport})
        Me.Text = Title
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        dms.CreateRecordOnly("Report")
        ' The branch starts as the user's own, as frmDmsAssetsTerminationReport's args do.
        dms.set_data("Report", 3, 0, 0, CStr(dmsuser.BranchNo))
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        DmsReport.PopulateCallAsync(_program, dms.record("Report"), False)
    End Sub

End Class

''' <summary>Assets sold in the period (frmDmsAssetsMaintenance.SalesReport, frmHireSystemMain.SalesReport).</summary>
Public Class frmAssetSalesReport
    Inherits frmAssetsReportBase

    Public Sub New()
        MyBase.New("WIN.ASSETS.SALES.REPORT", "Asset Sales Report")
    End Sub

End Class

''' <summary>Payment schedules of the assets (frmDmsAssetsMaintenance.SchedulesReport).</summary>
Public Class frmAssetSchedulesReport
    Inherits frmAssetsReportBase

    Public Sub New()
        MyBase.New("WIN.ASSETS.SCHEDULES.REPORT", "Asset Schedules Report")
    End Sub

End Class

''' <summary>The menu's "Accounting Schedule" (frmContractsMenu.ContractsSchedule).</summary>
Public Class frmContractsSchedule
    Inherits frmAssetsReportBase

    Public Sub New()
        MyBase.New("WIN.CONTRACTS.SCHEDULE", "Contracts Accounting Schedule")
    End Sub

End Class

''' <summary>The menu's "Expiry Report" (frmContractsMenu.ContractsExpiry).</summary>
Public Class frmContractsExpiry
    Inherits frmAssetsReportBase

    Public Sub New()
        MyBase.New("WIN.CONTRACTS.EXPIRY", "Contracts Expiry Report")
    End Sub

End Class
