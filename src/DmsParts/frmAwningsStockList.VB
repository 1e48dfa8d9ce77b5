Imports TalvoTia
Imports DorleVo
Imports PrideRel

Public Class frmAwningsStockList
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmAwningsStockList_Load(sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.PleaseWait("Generating Report")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            rptAwnings.Heading = "Awnings Stock List for Branch " & dmsuser.BranchNo
            rptAwnings.PopulateCallAsync("WIN.PARTS.AWNINGS.STOCK.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmAwningsStockList_frmAwningsStockList_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptAwnings_RowSelected(ByVal RowNo As Integer) Handles rptAwnings.RowSelected
        Try
            Parts.ViewPart(rptAwnings.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmAwningsStockList_rptAwnings_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExportCSV_Click(sender As Object, e As EventArgs) Handles mnuExportCSV.Click
        Try
            rptAwnings.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmAwningsStockList_mnuExportCSV_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        Try
            rptAwnings.Print("")
        Catch ex As Exception
            WriteDiagnostics("frmAwningsStockList_mnuPrint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
