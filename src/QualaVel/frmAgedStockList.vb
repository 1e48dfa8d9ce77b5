''' <summary>
''' Aged Stock List: the branch's stock vehicles by days in stock, from the server program WIN.VEHICLES.AGED.STOCK.REPORT with the user's branch. A row opens the vehicle
''' whose stock number is in column 0, as the other vehicle reports do.
''' </summary>
Partial Public Class frmAgedStockList

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim vh As New Vehicle
            vh.showVehicle(DmsReport1.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmAgedStockList.DmsReport1_RowSelected Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub frmAgedStockList_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.PleaseWait()
        Try
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLES.AGED.STOCK.REPORT", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmAgedStockList.frmAgedStockList_Shown Error :" & ex.Message, Nothing)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

End Class
