' Fills two stats tables on load from named server routines, and opens reports or a sales toolkit
' when a row is clicked. Load builds one temporary parameter record and puts the staff number in
' its first field for the salesman stats call. It then overwrites that field with the branch
' number for the department call, so the calls must stay in that order. Each handler logs errors
' instead of raising them.
Imports DmsObjects.Functions
Public Class frmCrmStats
    Inherits TalvoTia.frmDmsBase

    Private Sub frmCrmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            dms.createrecord("Temp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Create)
            dms.data("Temp", 1, 0, 0) = dmsuser.StaffNo
            tblCrmStats.PopulateCall("WIN.CRM.SALESMAN.STATS", CType(dms.get_record("Temp").StringVal, PrideRel.DynamicArray))

            dms.data("Temp", 1, 0, 0) = CStr(dmsuser.BranchNo)
            tblKeyStats.PopulateCall("WIN.SALES.DEPT.STATS", dms.get_record("Temp"))

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmCrmStats.frmCrmStats_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblKeyStats_RowSelected(ByVal RowNo As Integer) Handles tblKeyStats.RowSelected
        Try

            Select Case RowNo

                Case 1 'Outstanding Debtors

                    Dim rp As New QualaVel.VehicleReports()
                    Dim oThread As New System.Threading.Thread(AddressOf rp.DisplayDebtorsList)
                    ' The apartment state has to be set before Start, and many Windows UI
                    ' components need a single-threaded apartment.
                    oThread.SetApartmentState(System.Threading.ApartmentState.STA)
                    oThread.Start()

                Case 2 'Stock Analysis
                    Dim rp As New QualaVel.VehicleReports()
                    Dim oThread As New System.Threading.Thread(AddressOf rp.DisplayStockAnalysis)
                    oThread.SetApartmentState(System.Threading.ApartmentState.STA)
                    oThread.Start()

                Case 4 'Profitability Report (Current Month)
                    Dim rp As New QualaVel.VehicleReports()
                    ' This report runs on the calling thread, and rows other than 1, 2 and 4 do
                    ' nothing.
                    rp.DisplayProfitReportCurrentMonth()

            End Select

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmCrmStats.tblKeyStats_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblCrmStats_RowSelected(ByVal RowNo As Integer) Handles tblCrmStats.RowSelected
        Try
            ' The toolkit is loaded by name at run time, so the call below is late-bound and a
            ' missing member fails only when it runs.
            Dim x As Object = LoadMeByName("DMSSales.dll", "DMSSales.DmsSalesToolkit", Nothing)
            x.DisplaySalesToolkit(tblCrmStats.data(RowNo, 1, 1))
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmCrmStats.tblCrmStats_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
