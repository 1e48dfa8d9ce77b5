' Shows a per-branch KPI table built from the result of the server program WIN.RETAIL.KPI.INFO.
' Loading the form fills the shared "Report" record with empty field 1 and [Date]() in fields 2
' and 3, then runs Populate, which the button and timer also run. Populate stops the timer,
' fetches "Data" from the "Report" record, and adds one table row per branch plus a totals row. It
' restarts the timer only while field 3 of "Report" still equals [Date]().
Imports DorleVo.clsDmsData
Imports PrideRel
Imports DorleVo
Public Class frmKpiReport

    Private Sub frmKpiReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The "Report" record must hold these fields before Populate, because it is the
            ' argument passed to the server program.
            dms.data("Report", 1, 0, 0) = ""
            dms.data("Report", 2, 0, 0) = [Date]()
            dms.data("Report", 3, 0, 0) = [Date]()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmKpiReport_frmKpiReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Populate()
    End Sub
    Private Sub Populate()
        Try
            ' Stopping the timer first keeps a tick from starting another Populate while this one
            ' is still fetching and filling the table.
            Timer1.Enabled = False
            Timer1.Stop()
            dms.CreateRecordOnly("Data")
            ' A failure while fetching or filling the table is logged and caught here, so the timer state
            ' below is still set.
            Try
                dms.record("Data") = dms.CallProg("WIN.RETAIL.KPI.INFO", dms.record("Report"))
                With DmsTable1
                    .Cols = 6
                    .ColHeaderDesc(1) = "Branch"
                    .ColWidth(1) = 250
                    .ColHeaderDesc(2) = "No Of Invoices"
                    .ColWidth(2) = 80
                    .ColJustification(2) = HorizontalAlignment.Right
                    .ColHeaderDesc(3) = "Turnover"
                    .ColJustification(3) = HorizontalAlignment.Right
                    .ColWidth(3) = 120
                    .ColHeaderDesc(4) = "Avg Transaction Value"
                    .ColWidth(4) = 120
                    .ColJustification(4) = HorizontalAlignment.Right
                    .ColHeaderDesc(5) = "Units per Trans."
                    .ColWidth(5) = 120
                    .ColJustification(5) = HorizontalAlignment.Right
                    .ColJustification(6) = HorizontalAlignment.Right
                    .ColHeaderDesc(6) = "Profit"
                    .ColJustification(6) = HorizontalAlignment.Right
                    .ColWidth(6) = 120
                    ' The count of values in field 1 sets how many branch rows are read, so fields
                    ' 2 to 8 are read at indexes 1 through that count.
                    Dim branchCount As Integer = dms.Dcount("Data", 1, 0)
                    ' The row array holds six values at indexes 0 to 5, which map to table columns
                    ' 1 to 6, and it is reused for every row.
                    Dim Row(5) As String
                    For I As Integer = 1 To branchCount
                        Row(0) = dms.data("Data", 2, I, 0) 'Branch Name
                        Row(1) = dms.datanumeric("Data", 3, I, 0) 'No of Invoices
                        Row(2) = dms.datamr2("Data", 4, I, 0) 'Turnover
                        Row(3) = dms.datamr2("Data", 5, I, 0) 'Avg Transaction
                        Row(4) = dms.FormatCurrency(dms.data("Data", 8, I, 0)) 'Units per Transaction
                        Row(5) = dms.datamr2("Data", 6, I, 0) 'Total Profit
                        .AddRow(Row, False, False)
                    Next
                    ' A totals row is added only when there are two or more branches.
                    If branchCount > 1 Then
                        Row(0) = "Totals"
                        Row(1) = .SumColumn(2)
                        Row(2) = .SumColumn(3)

                        Try
                            ' The average is turnover divided by invoices, rounded to two places,
                            ' for example 1000 / 3 = 333.333, times 100 plus 0.5 gives 33333.83,
                            ' Int gives 33333, and dividing by 100 gives 333.33.
                            Row(3) = dms.FormatCurrency(Int(CDbl(.SumColumn(3)) / CDbl(.SumColumn(2)) * 100 + 0.5) / 100)
                        Catch ex As Exception
                            Row(3) = "0.00"
                        End Try
                        Try
                            ' The total units figure is field 7 summed over field 3 summed, not an
                            ' average of the per-branch field 8 values.
                            Row(4) = dms.FormatCurrency(dms.sumdata("Data", 7, 0, 0) / dms.sumdata("Data", 3, 0, 0))
                        Catch ex As Exception
                            Row(4) = 0
                        End Try
                        Row(5) = .SumColumn(6)
                        .AddRow(Row, False, False)
                    End If
                End With
            Catch ex As Exception
                WriteDiagnostics("frmKpiReport_Populate - Data Error: " & ex.Message, Nothing)
            End Try
            ' Auto-refresh stays on only while field 3 of "Report" still equals [Date]().
            If dms.datanumeric("Report", 3, 0, 0) = [Date]() Then
                Timer1.Enabled = True
                Timer1.Start()
            Else
                Timer1.Enabled = False
                Timer1.Stop()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmKpiReport_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Populate()
    End Sub
End Class
