Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' AutoTrader Leads API, opened by autotrader.ShowAutoTraderLeedsAPI and
''' ShowInterfaces.ShowAutoTraderLeedsManagementSettings: the lead summaries, the chosen lead's
''' messages, a message sent to it and its status set, all through AutoTraderLeads.
''' </summary>
Public Class frmAutotraderLeadsAPI

    Private _leads As AutoTraderLeads

    Private Async Sub frmAutotraderLeadsAPI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _leads = New AutoTraderLeads

        Dim result = Await _leads.SearchLeadsSummary(New ArrayList)
        If result(0) = True Then
            ' The status list offers the statuses the leads already carry.
            For Each row As DataRow In CType(result(1), DataView).ToTable(True, "Status").Rows
                cboStatus.Properties.Items.Add(row("Status"))
            Next
            grdLeads.DataSource = result(1)
        End If
    End Sub

    Private Async Sub gvLeads_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvLeads.FocusedRowChanged
        Dim leadId = gvLeads.GetFocusedRowCellValue("Id")
        If leadId Is Nothing Then Exit Sub

        Dim lead = Await _leads.RetrieveLead(leadId)
        If lead(0) = True Then cboStatus.EditValue = lead(1).status

        Dim messages = Await _leads.RetrieveMessage(leadId)
        If messages(0) = True Then grdMessages.DataSource = messages(1)
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        _leads.CreateMessage(gvLeads.GetFocusedRowCellValue("Id"), txtMessage.Text)
    End Sub

    Private Async Sub btnStatus_Click(sender As Object, e As EventArgs) Handles btnStatus.Click
        If Await _leads.UpdateLeadStatus(gvLeads.GetFocusedRowCellValue("Id"), cboStatus.Text) Then
            gvLeads.SetRowCellValue(gvLeads.FocusedRowHandle, "Status", cboStatus.Text)
        End If
    End Sub

    Private Sub frmAutotraderLeadsAPI_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        _leads?.Dispose()
    End Sub

End Class
