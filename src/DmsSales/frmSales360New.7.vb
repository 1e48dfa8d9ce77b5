' Refreshes the sales views when the lookup or date changes. The date handler stores the date in
' the dms "Date" record and _date, then awaits the week calendar, tasks and enquiries in turn. The
' all-enquiries loader runs a server call, then reapplies formatting.
Partial Public Class frmSales360New
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

    Private Async Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Await PopulateOutstandingEnquiries()
    End Sub

    Private Async Sub barEditDate_EditValueChanged(sender As Object, e As EventArgs) Handles barEditDate.EditValueChanged
        dms.CreateRecordOnly("Date")
        dms.dataDate("Date", 1, 0, 0) = _date
        dms.dataDate("Date", 1, 0, 0) = CStr(barEditDate.EditValue)
        ' _date is read back from the record, so it holds the value as the record stores it.
        _date = dms.data("Date", 1, 0, 0)
        todayCalendar.Start = dms.dataDate("Date", 1, 0, 0).ToDateTime()
        Await PopulateWeekCalendar()
        Await PopulateTasks()
        Await PopulateOutstandingEnquiries()
    End Sub

    Private Async Sub populateAllEnquiries()
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        dms.CreateRecordOnly("tmp")
        ' The staff number goes in field 2 of the tmp record passed to the call.
        dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
        Await allEnquiriesReport.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", dms.record("tmp"), False)
        allEnquiriesReport.ClearFormatRules()
        ApplyFormatting()
    End Sub

End Class

''' <summary>
''' Exposes only the form's display and disposal members.
''' </summary>
Public Interface ifrmSales360
    Sub ShowDialog()
    Sub Show()
    Sub Dispose()
End Interface
