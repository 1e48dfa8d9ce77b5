' On load, requests cash account balances for the user's branch into rptDebtors; selecting a row
' opens a frmCashAccountView for that row in a new, selected tab page.
Imports TalvoTia.frmDmsBase
Imports DorleVo

Imports DevExpress.XtraTab

Public Class frmCashAccounts
    Private Sub frmCashAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' The branch number goes into field 1 of the temporary record passed to the call
            ' below.
            dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)

            rptDebtors.PopulateCallAsync("WIN.PARTS.CASH.ACCOUNT.BALANCES", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmCashAccounts_frmCashAccounts_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptDebtors_RowSelected(ByVal RowNo As Integer) Handles rptDebtors.RowSelected
        Try
            Dim xTab As New XtraTabPage
            ' Columns 0 and 1 of the selected row go to the view, and column 0 also titles the
            ' tab.
            Dim frmCashAccountView As New frmCashAccountView(rptDebtors.Item(RowNo, 0), rptDebtors.Item(RowNo, 1))
            frmCashAccountView.MakeContained(xTab)

            frmCashAccountView.Show()
            xTab.Text = rptDebtors.Item(RowNo, 0)

            ' Each selection adds another tab, even for a row that was opened before.
            TabControl1.TabPages.Add(xTab)
            TabControl1.SelectedTabPage = xTab
        Catch ex As Exception
            WriteDiagnostics("frmCashAccounts_rptDebtors_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
