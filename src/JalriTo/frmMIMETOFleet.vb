' Lists fleet records for the current user's branch in the FleetReport grid and runs actions on
' the selected row, using column 0 as the record key. Listing sends the WIN.GET.MIMETO.FLEET call
' with the branch number in field 1 of a record in the shared dms "fl" slot. Creating an
' appointment and opening service history go through a JobCard object loaded by name from
' PrilaTec.dll. Appointment creation and deletion call refreshrep afterwards to reload the grid
' and reapply column settings.
Imports DorleVo
Imports DmsObjects
Public Class frmMIMETOFleet
    Private Sub CRJob_Click(sender As Object, e As EventArgs) Handles CRJob.Click
        Try
            Dim mArgs() As Object
            Dim iCust As Integer
            iCust = FleetReport.SelectedRowIndex()
            ' SelectedRowIndex gives -1 when no row is selected, so the handler exits before the
            ' DLL is loaded.
            If iCust = -1 Then Exit Sub
            Dim myfunction = New Object()
            ' The object is late bound, so CustomerId and CreateAppointment are resolved at run
            ' time, and a missing member throws into the Catch below.
            myfunction = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")
            myfunction.CustomerId = FleetReport.Item(iCust, 0)
            myfunction.CreateAppointment(FleetReport.Item(iCust, 0))
            ' refreshrep is an Async Sub and is not awaited, so this handler returns before the
            ' grid has reloaded.
            refreshrep()
        Catch ex As Exception
            Me.WriteDiagnostics("frmAftersales.CRJob_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub jobhistory_Click(sender As Object, e As EventArgs) Handles jobhistory.Click
        Try
            Dim myJobFunction As Object = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")
            Dim iCust As Integer = FleetReport.SelectedRowIndex()
            ' customerNumber gets only the text before the first dot, so a key of "1234.2" gives
            ' "1234", while viewServiceHistory still receives the full column 0 value together
            ' with column 2.
            Dim S() As String = FleetReport.Item(iCust, 0).Split(".")
            myJobFunction.customerNumber = S(0)
            Dim myType As System.Type = myJobFunction.GetType()
            ' If the type has no such method, GetMethod returns Nothing and the Invoke line
            ' throws, which the Catch logs.
            Dim myPropertyInfo As Reflection.MethodInfo = myType.GetMethod("viewServiceHistory")
            Dim mArgs() As Object = {FleetReport.Item(iCust, 0), FleetReport.Item(iCust, 2)}
            myPropertyInfo.Invoke(myJobFunction, mArgs)
        Catch ex As Exception
            Me.WriteDiagnostics("frmAftersales.jobhistory_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub addnote_Click(sender As Object, e As EventArgs) Handles addnote.Click
        Dim iReport As Integer = FleetReport.SelectedRowIndex()
        If Not iReport = -1 Then
            Dim adnote As New frmAddFleetNote(FleetReport.Item(iReport, 0))
            adnote.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            adnote.Dispose()
        End If
    End Sub

    Private Async Sub frmMIMETOFleet_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' CreateRecordOnly resets the "fl" record before field 1 is set, so nothing from an
            ' earlier request is carried over.
            dms.CreateRecordOnly("fl")
            dms.data("fl", 1) = dmsuser.BranchNo
            Await FleetReport.PopulateCallAsync("WIN.GET.MIMETO.FLEET", dms.record("fl"))
            ' Columns 1 and 14 are not passed to EditColumn, so they keep the grid's own setting.
            FleetReport.EditColumn(0, False)
            FleetReport.EditColumn(2, False)
            FleetReport.EditColumn(3, False)
            FleetReport.EditColumn(4, False)
            FleetReport.EditColumn(5, False)
            FleetReport.EditColumn(6, False)
            FleetReport.EditColumn(7, False)
            FleetReport.EditColumn(8, False)
            FleetReport.EditColumn(9, False)
            FleetReport.EditColumn(10, False)
            FleetReport.EditColumn(11, False)
            FleetReport.EditColumn(12, False)
            FleetReport.EditColumn(13, False)
            FleetReport.EditColumn(15, False)
            FleetReport.EditColumn(16, False)
            FleetReport.EditColumn(17, False)
        Catch ex As Exception
            WriteDiagnostics("Error in refrash Fleet: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the Load sequence. Callers cannot await an Async Sub, so code after a call runs
    ''' before the grid has been repopulated.
    ''' </summary>
    Private Async Sub refreshrep()
        Try
        dms.CreateRecordOnly("fl")
        dms.data("fl", 1) = dmsuser.BranchNo
        Await FleetReport.PopulateCallAsync("WIN.GET.MIMETO.FLEET", dms.record("fl"))
        FleetReport.EditColumn(0, False)
        FleetReport.EditColumn(2, False)
        FleetReport.EditColumn(3, False)
        FleetReport.EditColumn(4, False)
        FleetReport.EditColumn(5, False)
        FleetReport.EditColumn(6, False)
        FleetReport.EditColumn(7, False)
        FleetReport.EditColumn(8, False)
        FleetReport.EditColumn(9, False)
        FleetReport.EditColumn(10, False)
        FleetReport.EditColumn(11, False)
        FleetReport.EditColumn(12, False)
        FleetReport.EditColumn(13, False)
        FleetReport.EditColumn(15, False)
        FleetReport.EditColumn(16, False)
        FleetReport.EditColumn(17, False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmMIMETOFleet.refreshrep - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub FLdel_Click(sender As Object, e As EventArgs) Handles FLdel.Click
        If FleetReport.SelectedRowIndex() = -1 Then Exit Sub
        If clsDmsData.DmsMsgbox("Delete selected records?", MsgBoxStyle.YesNo, "Delete Records") <> MsgBoxResult.Yes Then Exit Sub
        dms.CreateRecordOnly("del")
        dms.data("del", 1) = dmsuser.BranchNo
        ' The call name is the same as the listing's. Field 2 holds "D", and field 3 holds two
        ' values: the selected column 0 key and the staff number.
        dms.data("del", 2) = "D"
        dms.data("del", 3, 1) = FleetReport.Item(FleetReport.SelectedRowIndex(), 0)
        dms.data("del", 3, 2) = dmsuser.StaffNo
        Await FleetReport.PopulateCallAsync("WIN.GET.MIMETO.FLEET", dms.record("del"))
        ' Reloads the normal listing over whatever the delete call put into the grid.
        refreshrep()
    End Sub
End Class
