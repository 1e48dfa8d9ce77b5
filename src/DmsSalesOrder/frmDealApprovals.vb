' Shows the sales manager approval list for the logged-in user's staff number and branch, reloaded
' through PopulateReport on load and on refresh. Selecting a row recalls that approval, and the
' new buttons open a sales order approval display. Handler errors go to diagnostics instead of
' being raised.
Imports TalvoTia.frmDmsBase

Public Class frmDealApprovals
  Inherits TalvoTia.frmDmsBase
  Private Sub frmDealApprovals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    PopulateReport()
  End Sub
  Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
    Try

      ' Tag 99 closes, 0 opens a new sales order approval, 1 reloads the list; any other tag does
      ' nothing.
      Select Case e.Button.Tag
        Case "99"
          Me.Close()
        Case "0"
          Dim bu As New SalesOrder
          bu.DisplayApproval()
        Case "1"
          PopulateReport()
      End Select
      Exit Sub

    Catch ex As Exception
      Me.WriteDiagnostics("frmDealApprovals_ToolBar1_ButtonClick - Error: " & ex.Message, Nothing)
    End Try
  End Sub
  Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
    Try
      Dim appr As New Approval
      ' Column 0 of the selected row holds the key passed to Recall.
      appr.Recall(DmsReport1.Item(RowNo, 0))

    Catch ex As Exception
      Me.WriteDiagnostics("frmDealApprovals_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
  End Sub

  Private Sub btnNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNew.ItemClick
    Try
      Dim bu As New SalesOrder
      bu.DisplayApproval()
    Catch ex As Exception
      Me.WriteDiagnostics("frmDealApprovals_btnNew_ItemClick - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub btnRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
    PopulateReport()
  End Sub

  Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
    Me.Close()
  End Sub
  Private Async Sub PopulateReport()
    Try
      ' The timer is restarted only after a successful reload, so an exception leaves it stopped.
      Timer1.Stop()
      ' The temporary record carries the staff number in field 1 and the branch number as a string
      ' in field 2.
      dms.CreateRecordOnly("tmp")
      dms.data("tmp", 1, 0, 0) = dmsuser.StaffNo
      dms.data("tmp", 2, 0, 0) = CStr(dmsuser.BranchNo)
      Await DmsReport1.PopulateCallAsync("WIN.SALESMANAGER.APPROVAL.LIST", dms.record("tmp"), False)
      ' Sorts the returned rows descending on column 1.
      DmsReport1.SortDescending(1)
      Timer1.Start()
    Catch ex As Exception
      Me.WriteDiagnostics("frmDealApprovals_PopulateReport - Error: " & ex.Message, Nothing)
    End Try

  End Sub


End Class
