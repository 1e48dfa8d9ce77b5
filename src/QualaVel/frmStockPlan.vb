''' <summary>
''' Edits a vehicle's stock plan held in the dms record "Vehicle", whose bound text boxes and
''' payment table change that record directly. The constructor copies the passed vehicle into
''' "Vehicle" and into a "VehicleBak" baseline. Payment lines are kept as paired values in fields
''' 137 (date) and 138 (amount), and Populate redraws the table after each change. Update checks the
''' required fields, then UpdateData sends the key from field 100 plus only the fields that differ
''' from the baseline to the server program. Remove sends just the key to a separate clearing
''' program.
''' </summary>
Public Class frmStockPlan

    Public Sub New(Vehicle As PrideRel.DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")
        dms.set_record("Vehicle", Vehicle)
        dms.CreateRecordOnly("VehicleBak")
        ' The baseline is taken before any edit, so UpdateData can detect which fields the user
        ' changed.
        dms.set_record("VehicleBak", dms.get_record("Vehicle"))
        Me.DmsNewFileLibrary1.SetId("Vehicle_Stock_Plan_Inv_" & dms.get_data("Vehicle", 100, 0, 0))
        ' Once field 128 holds a plan, the file library is disabled for this vehicle.
        If dms.get_data("Vehicle", 128, 0, 0) <> "" Then Me.DmsNewFileLibrary1.Enabled = False

    End Sub

#Region "Events"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Remove Stock Plan from Vehicle?", MsgBoxStyle.YesNo, "Remove Stock Plan") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                ' Only the vehicle key goes to the clearing program, and the form closes without
                ' checking what the call returns.
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Vehicle", 100, 0, 0))
                dms.CallProg("WIN.VEHICLE.STOCK.PLAN.CLEAR", dms.get_record("tmp"))
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.btnRemove_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            ' The plan, start date and end date are checked in that order, and the first empty one
            ' stops the update.
            If dms.get_data("Vehicle", 128, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must Select a plan!", MsgBoxStyle.Exclamation, "Stock Plan")
                Exit Sub
            End If
            If dms.get_data("Vehicle", 130, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must Select a start date!", MsgBoxStyle.Exclamation, "Stock Plan")
                Exit Sub
            End If
            If dms.get_data("Vehicle", 132, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must Select an End Date!", MsgBoxStyle.Exclamation, "Stock Plan")
                Exit Sub
            End If

            If dms.get_data("Vehicle", 131, 0, 0) <> "" Then
                ' This compares the fields as numbers and only runs when field 131 is set; e.g.
                ' 132 = 100 against 131 = 120 is rejected.
                If dms.get_datanumeric("Vehicle", 132, 0, 0) < dms.get_datanumeric("Vehicle", 131, 0, 0) Then
                    DorleVo.clsDmsData.DmsMsgbox("End Date must be after end of Interest Free Period!", MsgBoxStyle.Exclamation, "Stock Plan")
                    Exit Sub
                End If
            End If


            ' UpdateData traps its own errors, so the form closes here even when the server call
            ' fails.
            UpdateData()
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub frmStockPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.frmStockPlan_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnAddPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPayment.Click
        Try
            With New frmVehicleStockPlanPayment
                If .ShowDialog() = DialogResult.OK Then
                    Dim line As Integer = dms.get_Dcount("Vehicle", 137, 1) + 1
                    dms.set_data("Vehicle", 137, 1, line, .Date)
                    dms.set_data("Vehicle", 138, 1, line, .Amount)
                    Populate()
                End If
                .Dispose()
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.btnAddPayment_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles tblPaymentSchedule.RowSelected
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Delete Payment Line?", MsgBoxStyle.YesNo, "Remove Payment Line") = MsgBoxResult.Yes Then
                ' Both fields are deleted at the same index to keep dates and amounts paired; the
                ' row number matches the value index because Populate adds rows in order from 1.
                dms.Delete("Vehicle", 137, 1, RowNo)
                dms.Delete("Vehicle", 138, 1, RowNo)
                Populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Functions"

    Private Sub Populate()
        Try
            With tblPaymentSchedule

                ' The table is cleared and rebuilt on each call, so repeated calls do not
                ' duplicate rows.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Date"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Amount"
                .ColWidth(2) = 50
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                ' The row count comes from field 137 alone, and amounts are read at the same
                ' index.
                For i As Integer = 1 To dms.get_Dcount("Vehicle", 137, 1)
                    .AddRow(New String() {dms.get_dataDate("Vehicle", 137, 1, i), dms.get_datamr2("Vehicle", 138, 1, i)}, False, False)
                Next i

            End With

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub UpdateData()
        Try

            dms.createrecord("VehicleUpdate", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Response)

            ' Position 1 carries the key, so Vehicle field i is written to position i + 1 (field
            ' 100 goes to 101).
            dms.set_data("VehicleUpdate", 1, 0, 0, dms.get_data("Vehicle", 100, 0, 0))

            ' The loop bound is Vehicle's field count, so fields past it in VehicleBak are never
            ' compared.
            For i As Integer = 1 To dms.get_Dcount("Vehicle", 0, 0)
                If dms.get_data("Vehicle", i, 0, 0) <> dms.get_data("VehicleBak", i, 0, 0) Then dms.set_data("VehicleUpdate", i + 1, 0, 0, dms.get_data("Vehicle", i, 0, 0))
            Next

            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.VEHICLE.STOCK.PLAN", dms.get_record("VehicleUpdate")))

            ' A "1" in position 1 means success, and any other value shows position 2 as the error
            ' text.
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Critical, "Stock Plan Error")
            End If
            ' The baseline is refreshed even after a reported error, so those changes will not be
            ' resent unless they are edited again.
            dms.set_record("VehicleBak", dms.get_record("Vehicle"))


        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmStockPlan.UpdateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated, DmsTextBox6.DmsUpdated, DmsTextBox7.DmsUpdated, DmsTextBox8.DmsUpdated
        ' Value 1 of field 135 is recomputed as the sum of values 2 to 5 whenever one of the four
        ' boxes changes; e.g. 10 + 20 + 0 + 5 gives 35.
        dms.set_datanumeric("Vehicle", 135, 1, 0, dms.get_datanumeric("Vehicle", 135, 2, 0) + dms.get_datanumeric("Vehicle", 135, 3, 0) + dms.get_datanumeric("Vehicle", 135, 4, 0) + dms.get_datanumeric("Vehicle", 135, 5, 0))
    End Sub

    Private Sub DmsNewFileLibrary1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsNewFileLibrary1.Load

    End Sub

#End Region

End Class
