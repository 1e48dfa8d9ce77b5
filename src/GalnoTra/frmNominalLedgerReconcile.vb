' Runs a nominal ledger reconcile report, with paging backward and forward by a stepped value.
' Load builds a Report record holding the company number in field 1 and, in field 2, one less than
' DorleVo.clsDmsData.Date. The Report button, Back and Forward all repopulate the grid from that
' shared record, and Back and Forward first shift field 2 by one. Selecting a grid row opens a
' modal detail report for that row.
Imports DorleVo
Imports DmsObjects.clsDms
Imports TalvoTia.frmDmsBase
Partial Public Class frmNominalLedgerReconcile
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    Private Sub FrmNominalLedgerReconcile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            dms.CreateRecordOnly("Report")
            dms.data("Report", 1) = dmsuser.CompanyNo
            ' For example, if that value were 100, the first report uses 99 and one Back click
            ' uses 98.
            dms.data("Report", 2) = DorleVo.clsDmsData.Date - 1

        Catch ex As Exception
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile_Load() - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

        Try

            ' Column 1 goes first and column 0 second to the detail form, and Using disposes the
            ' dialog once it closes.
            Using SalesLedgerDetalisReport As New frmNominalScheduleDetailReport(DmsReport1.Item(RowNo, 1), DmsReport1.Item(RowNo, 0))
                SalesLedgerDetalisReport.ShowDialog()
            End Using

        Catch ex As Exception
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile.DmsReport1_RowSelected() - Error: " & ex.Message)
        End Try

    End Sub

    Private Async Sub BtnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Try

            ' Disabling stops a second click from starting another populate while this one is
            ' awaited; both exit paths re-enable the button.
            btnReport.Enabled = False

            Await PopulateReport()

            btnReport.Enabled = True

        Catch ex As Exception
            btnReport.Enabled = True
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile_BtnReport_Click() - Error: " & ex.Message)
        End Try

    End Sub

    Private Async Function PopulateReport() As Task


        Try


            btnBack.Enabled = True
            btnForward.Enabled = True

            ' The whole Report record is sent, so the call always sees the current value of field
            ' 2.
            Await DmsReport1.PopulateCallAsync("WIN.NOMINAL.RECONCILE.REPORT", dms.record("Report"), False)

        Catch ex As Exception
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile.report() - Error: " & ex.Message)
        End Try

    End Function

    Private Async Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Try

            ' Field 2 is stepped as a number with no bound, so repeated clicks keep moving it.
            dms.datanumeric("Report", 2) = dms.datanumeric("Report", 2) - 1

            Await PopulateReport()

        Catch ex As Exception
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile.btnBack_Click() - Error: " & ex.Message)
        End Try

    End Sub

    Private Async Sub BtnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click

        Try

            dms.datanumeric("Report", 2) = dms.datanumeric("Report", 2) + 1

            Await PopulateReport()

        Catch ex As Exception
            WriteDiagnostics("DmaAccounts.frmNominalLedgerReconcile.btnForward_Click() - Error: " & ex.Message)
        End Try

    End Sub

End Class
