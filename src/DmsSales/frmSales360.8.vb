' Refreshes the activity lists when the user switches tabs, and handles a selected reminder by
' loading its MESSAGES record and either viewing it as a task or creating a customer contact from
' it, then reloading the reminders.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraCharts
Imports DevExpress.XtraScheduler
Imports WinFormHtmlEditor

Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

    Private Async Sub XtraTabControl1_SelectedPageChanged(sender As System.Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabActivity.SelectedPageChanged
        ' Only the overdue and reminders pages trigger a reload; other pages do nothing.
        Select Case Me.tabActivity.SelectedTabPage.Name
            Case "tpgOverdue"
                Me.rptOutstandingEnquiries.ClearSavedFilter()
                Await PopulateOutstandingEnquiries()
            Case "tpgReminders"
                Await PopulateReminders()
            Case Else
        End Select
    End Sub


    Private Async Sub RtpReminders_RowSelected(RowNo As Integer) Handles rtpReminders.RowSelected
        Dim cust As New JalriTo.Customer

        ' Column 0 of the selected row holds the record ID; CInt later requires it to be numeric.
        Dim ID As String = Me.rtpReminders(RowNo, 0)

        ' Loads the record into the "Activity" data set so the following reads refer to it.
        dms.createrecord("Activity", "MESSAGES", ID, DorleVo.clsDmsData.ReadAction.Read)
        Dim Typ As String = dms.data("Activity", 1, 0, 0)
        ' Tasks return early after viewing, so no contact is created for them.
        If Typ = "11" Then  'task
            Dim tasks As New DmsDiary.Message
            tasks.ViewTask(ID)
            Await PopulateReminders()
            Exit Sub
        End If

        Dim AcNo As String = dms.data("Activity", 7, 1, 0)
        If IsNothing(cust) Then cust = New JalriTo.Customer
        ' The contact uses the account number read from the record and the current user's staff
        ' number.
        cust.CreateContact(AcNo, CInt(ID), dmsuser.StaffNo)
        Await PopulateReminders()

    End Sub

End Class
