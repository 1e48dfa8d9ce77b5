''' <summary>
''' Form that shows the PDI/prep status for one stock number in three tables: jobs/orders in
''' progress, mechanical requirements, and non-mechanical prep requirements. The constructor stores
''' the stock number and builds the controls, then populate fetches the vehicle record through
''' WIN.VEHICLE.DETAILS and hands off to PopulateMechanical, which reads parallel multi-valued
''' fields from that record into the tables. Selecting a job row opens either a purchase order or
''' job progress. The button opens the full vehicle status dialog and raises pressed once it closes.
''' </summary>
Public Class frmPDIPrepvehiclestatus 'Shows PDI/Prep Mechanical status


    Dim stockNo As String
    Public Sub New(stockNo As String)

        ' This call is required by the designer.
        Me.stockNo = stockNo
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        populate(stockNo)

    End Sub
    Sub populate(stockNo As String)

        Me.stockNo = stockNo

        dms.CreateRecordOnly("vehicle")

        dms.CreateRecordOnly("res")

        dms.CreateRecordOnly("param")
        ' The stock number goes into field 1 of the parameter record, which is the only input
        ' passed to the server program.
        dms.data("param", 1, 0, 0) = stockNo

        ' The returned record replaces the empty vehicle record, and PopulateMechanical reads all
        ' of its fields from it.
        dms.record("vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("param"))

        PopulateMechanical()
    End Sub


    Private Sub btnCreateSubContract_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub frmMotUpdate_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnNonMechComplete_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnAddMech_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub tableNonMechPrep_RowSelected(RowNo As Integer)

    End Sub

    Private Sub tableNonMechPrep_RowClick(RowNo As Integer)
    End Sub

    Private Sub btnNonMechRequest_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnCreateJob_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnAssignCosts_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub tableJobs_RowSelected(RowNo As Integer) Handles tableJobs.RowSelected
        ' Empty cells are skipped so StartsWith is never called on Nothing.
        If tableJobs.data(RowNo, 1) IsNot Nothing Then
            ' A leading "S" marks a purchase order: "S1234" opens purchase order "1234" for the
            ' user's branch, while any other value goes whole to the job progress display.
            If tableJobs.data(RowNo, 1).StartsWith("S") Then
                Dim pobj As New DmsObjects.Functions
                pobj.GetDocument("PURCHASEORDER", tableJobs.data(RowNo, 1).Remove(0, 1), True, dmsuser.BranchNo)
            Else
                PrilaTec.JobCard.DisplayJobProgress(tableJobs.data(RowNo, 1))
            End If
        End If

    End Sub
    Private Sub PopulateMechanical()
        Try
            WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Begin...")

            'Update Jobs/Orders in Progress Grid
            Dim jobs As Integer = dms.Dcount("Vehicle", 98, 0) 'Get Jobs/Orders
            ' Fields 98 and 99 are parallel lists, so index i gives one job number and its status;
            ' the count of field 98 sets the row count.
            With tableJobs
                .Cols = 2

                .ColHeaderDesc(1) = "Job/Order Number"
                .ColWidth(1) = 100

                .ColHeaderDesc(2) = "Status"
                .ColWidth(2) = 100
                .resizeTable()

                For i As Integer = 1 To jobs
                    ' Each row has its own Try, so one bad entry is logged and skipped without
                    ' stopping the rest of the load.
                    Try
                        .AddRow(New String(1) {dms.data("Vehicle", 98, i, 0), dms.data("Vehicle", 99, i, 0)})
                    Catch ex As Exception
                        WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: " & ex.Message)
                    End Try
                Next
            End With

            'Mechanical Requirements
            Dim reqs As Integer = dms.Dcount("Vehicle", 103, 0) 'Get requirements
            With tableMechRequirements
                .ClearTable()
                .Cols = 2

                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200

                .ColHeaderDesc(2) = "Requested?"
                .ColWidth(2) = 50
                .resizeTable()

                For i As Integer = 1 To reqs
                    Try

                        Dim requested As String 'Convert requested value
                        ' Only the value "2" in field 116 shows as "Yes"; any other value leaves
                        ' the cell blank.
                        If dms.data("Vehicle", 116, i, 0) = "2" Then
                            requested = "Yes"
                        Else
                            requested = ""
                        End If
                        .AddRow(New String(1) {dms.data("Vehicle", 103, i, 0), requested})
                    Catch ex As Exception
                        WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: " & ex.Message)
                    End Try
                Next
            End With

            'Update non mechanical table
            With tableNonMechPrep
                .Cols = 3

                .ColHeaderDesc(1) = "Requirement"
                .ColWidth(1) = 100

                .ColHeaderDesc(2) = "Requested?"
                .ColWidth(2) = 80

                .ColHeaderDesc(3) = "Completed?"
                .ColWidth(3) = 80

                'Load non-mechanical prep requirements
                Dim prepReqs As Integer = dms.Dcount("Vehicle", 108, 0)
                ' Field 108 drives the count; fields 110 and 112 at the same index are read as
                ' dates, so these columns show request and completion dates rather than yes/no.
                For i As Integer = 1 To prepReqs
                    Try
                        Dim requirement As String = dms.data("Vehicle", 108, i, 0)
                        Dim requested As String = dms.dataDate("Vehicle", 110, i, 0)
                        Dim completed As String = dms.dataDate("Vehicle", 112, i, 0)

                        .AddRow(New String() {requirement, requested, completed})
                    Catch ex As Exception
                        WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: " & ex.Message)
                    End Try
                Next
            End With


        Catch ex As Exception
            ' A failure outside the per-row handlers is only logged, so any tables filled before
            ' it keep their rows.
            WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        'View full stock record
        Dim vehview As New FrmViewVehicleStatus(stockNo)
        vehview.ShowDialog()
        ' ShowDialog blocks until the dialog closes, so the form is disposed only after the user
        ' has finished with it.
        vehview.Dispose()

        ' Raised after the dialog closes, so handlers run once the user has left the full record.
        RaiseEvent pressed()

    End Sub
    Public Event pressed()

    Private Sub tableMechRequirements_RowSelected(RowNo As Integer) Handles tableMechRequirements.RowSelected

    End Sub
End Class
