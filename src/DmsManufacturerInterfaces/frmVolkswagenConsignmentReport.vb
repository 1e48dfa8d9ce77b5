' Shows three branch-filtered vehicle lists fetched from named server calls and lets the user act
' on a row in each. On load, one temporary record carrying the user's branch number is passed to
' all three report populations. Selecting a row hands that row's values to a vehicle object loaded
' by name at run time, which posts a consignment, posts an invoice or adds a new vehicle by order
' number. The export button writes the list on the current tab to CSV. Each handler catches its
' own exceptions and only writes them to diagnostics, so a failure ends that handler without
' rethrowing.
Imports Navigator.Core.Common
Imports TalvoTia
Imports DorleVo
Imports frmDmsBase = TalvoTia.frmDmsBase


Public Class frmVolkswagenConsignmentReport
    Inherits frmDmsBase

    Private Sub frmVolkswagenConsignmentReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Field 1 of the "tmp" record holds the branch number, and that same record is the
            ' argument for all three calls below.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = CType(frmDmsBase.dmsuser.BranchNo, String)
            DmsReport1.PopulateCallAsync("WIN.VW.VEHICLES.CONSIGNMENT.LIST", dms.record("tmp"), False)
            DmsReport2.PopulateCallAsync("WIN.VW.VEHICLES.INVOICE.LIST", dms.record("tmp"), False)
            DmsReport3.PopulateCallAsync("WIN.VW.VEHICLES.SLI.LIST", dms.record("tmp"), False)


        Catch ex As Exception

            WriteDiagnostics("frmVolkswagenConsignmentReport_frmVolkswagenConsignmentReport_Load - Error: " + ex.Message)

        End Try

    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim lobjCase As New DmsObjects.Functions
            Dim lobjCase_Vehicle As Object = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")


            ' The stock key joins the stock number and the branch with a dot, so stock 1234 at
            ' branch 2 becomes "1234.2"; because the vehicle object is typed Object, this member
            ' is resolved at run time.
            lobjCase_Vehicle.PostAutoConsignment(DmsReport1(RowNo, "Stock No") & "." & frmDmsBase.dmsuser.BranchNo, DmsReport1(RowNo, "Consignment No"))

        Catch ex As Exception

            WriteDiagnostics("frmVolkswagenConsignmentReport_DmsReport1_RowSelected - Error: " + ex.Message)

        End Try

    End Sub

    Private Sub DmsReport2_RowSelected(ByVal RowNo As Integer) Handles DmsReport2.RowSelected
        Try
            Dim lobjCase As New DmsObjects.Functions
            Dim lobjCase_Vehicle As Object = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")

            lobjCase_Vehicle.PostAutoInvoice(DmsReport2(RowNo, "Stock No") & "." & frmDmsBase.dmsuser.BranchNo, DmsReport2(RowNo, "Invoice No"))
        Catch ex As Exception

            WriteDiagnostics("frmVolkswagenConsignmentReport_DmsReport2_RowSelected - Error: " + ex.Message)

        End Try

    End Sub

    Private Sub DmsReport3_RowSelected(ByVal RowNo As Integer) Handles DmsReport3.RowSelected
        Try
            Dim lobjCase As New DmsObjects.Functions
            Dim lobjCase_Vehicle As Object = DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.Vehicle")

            ' The model code is not an argument to AddNewVehicle, so it is set on the object
            ' before that call.
            lobjCase_Vehicle.ModelCode = DmsReport3(RowNo, "Model Code")

            lobjCase_Vehicle.AddNewVehicle(DmsReport3(RowNo, "Order No"))

        Catch ex As Exception

            WriteDiagnostics("frmVolkswagenConsignmentReport_DmsReport3_RowSelected - Error: " + ex.Message)

        End Try

    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            ' Tab order differs from report numbering: tab 0 exports report 3, tab 1 exports
            ' report 1 and tab 2 exports report 2, while any other index exports nothing.
            Select Case CStr(TabControl1.SelectedTabPageIndex)
                Case "0"
                    DmsReport3.ExportCsv()
                Case "1"
                    DmsReport1.ExportCsv()
                Case "2"
                    DmsReport2.ExportCsv()
            End Select
        Catch ex As Exception

            WriteDiagnostics("frmVolkswagenConsignmentReport_btnExport_Click - Error: " + ex.Message)

        End Try

    End Sub
End Class
