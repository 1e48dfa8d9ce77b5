''' <summary>
''' Form that fills two report grids from separate server calls when the report button is clicked,
''' and opens a vehicle status window for the row chosen in the first grid.
''' </summary>
Public Class frmVehiclesStockingFinanceReport

    Private Sub frmVehiclesStockingFinanceReport_Load(sender As Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnReport_Click(sender As Object, e As System.EventArgs) Handles btnReport.Click

        Try
            ' Each call has its own Try, so a failure here is logged and the funding grid below is
            ' still populated; both calls pass the same record.
            DmsReport.PopulateCallAsync("WIN.CASHFLOW.CURTAILMENTS", dms.record("Report"), False)
        Catch ex As Exception

            WriteDiagnostics("QualaVel.Reports.frmVehiclesStockingFinanceReport.btnReport_Click Error :" & ex.Message, Nothing)

        End Try

        Try
            rptFunding.PopulateCallAsync("WIN.STOCK.PLAN.FUNDING.LINES", dms.record("Report"), False)
        Catch ex As Exception

            WriteDiagnostics("QualaVel.Reports.frmVehiclesStockingFinanceReport.btnReport_Click Error :" & ex.Message, Nothing)

        End Try

    End Sub


    Private Sub DmsReport_RowSelected2(rowNo As Integer) Handles DmsReport.RowSelected2
        Dim vehicleno As String
        Try
            ' Column 0 with no "." part makes index 1 throw, so the Catch builds the number
            ' instead: "1234.05" is kept as is, while "1234" with column 1 "07" becomes "1234.07".
            Dim branchno As String = DmsReport(rowNo, 0).ToString.Split(".")(1)
            vehicleno = DmsReport(rowNo, 0)
        Catch ex As Exception
            If DmsReport(rowNo, 1) <> "" Then
                vehicleno = DmsReport(rowNo, 0) & "." & DmsReport(rowNo, 1)
            Else
                ' An empty column 1 falls back to the current user's branch.
                vehicleno = DmsReport(rowNo, 0) & "." & dmsuser.BranchNo
            End If
        End Try

        Dim statusForm As New FrmViewVehicleStatus(vehicleno)
        statusForm.Show()
    End Sub

End Class
