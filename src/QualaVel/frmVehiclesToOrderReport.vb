' On show, the form stores the user's branch number in a temporary "tmp" record and passes it to a
' named report call while a wait indicator shows, then sorts the results; choosing a row passes
' that row's column 0 value to Vehicle.showVehicle.
Partial Public Class frmVehiclesToOrderReport
    Private Sub frmVehiclesToOrderReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim vh As New Vehicle
            vh.showVehicle(DmsReport1.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehiclesToOrderReport.DmsReport1_RowSelected Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub frmVehiclesToOrderReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.PleaseWait()
        Try
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.MANUFACTURER.ORDER.REPORT", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehiclesToOrderReport.frmVehiclesToOrderReport_Shown Error :" & ex.Message, Nothing)
            ' Returning on failure skips the sort, but the Finally block still clears the wait
            ' indicator.
            Return
        Finally
            dms.PleaseWaitClear()
        End Try
        ' Runs only after a successful population, so there are rows to sort by column 3.
        DmsReport1.SortDescending(3)
    End Sub

End Class
