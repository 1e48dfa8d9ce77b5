' Loads one vehicle stock record from the back end into the status form and handles its reserve,
' release, deliver and un-deliver actions. _populateData sends the stock number to
' WIN.VEHICLE.DETAILS, keeps the reply as the "Vehicle" record, then runs the branch, status,
' mechanical, stock plan, receipts, privilege and advertising steps before looking up the
' appraisal. The actions change the vehicle through a Vehicle object or a back-end program and
' then reload the form. The methods share _stockNo, _enquiryNo, _isPopulating and the named dms
' records. dms.NoEvents stays True while data is read and is turned off before the appraisal
' lookup.
Imports System.Threading.Tasks

Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider

Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.ControlExtensions
Imports DorleVo.GridViewExtensions

Imports DmsObjects

Imports JalriTo

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Does nothing when _stockNo is empty. The Asynchronous flag chooses between awaiting
    ''' CallProgAsync and the blocking CallProg, and both store the reply in "Vehicle". Any
    ''' exception is caught and ignored, after which _isPopulating is still cleared.
    ''' </summary>
    Private Async Function _populateData(ByVal Asynchronous As Boolean) As Task(Of Task())
        '--- Populates the screen

        If Not _stockNo = "" Then
            Try
                With dms
                    '--- Read Vehicle data
                    .NoEvents = True
                    ' The scratch "tmp" record carries the stock number in field 1 as the argument
                    ' to the back-end program.
                    .CreateRecordOnly("tmp")
                    .set_data("tmp", 1, 0, 0, _stockNo)
                    ' Stays True until the end of the load; both the normal path and the
                    ' invalid-stock exit clear it again.
                    _isPopulating = True
                    If Asynchronous Then
                        .set_record("Vehicle", Await dms.CallProgAsync("WIN.VEHICLE.DETAILS", .get_record("tmp")))
                    Else
                        .set_record("Vehicle", dms.CallProg("WIN.VEHICLE.DETAILS", .get_record("tmp")))
                    End If
                    .RefreshControls()

                    ' An empty field 100, the stock number, means the back end found no vehicle.
                    ' Exit Function skips the cleanup at the end, so this path resets both
                    ' records, re-enables events and clears the flag itself.
                    If dms.get_data("Vehicle", 100) = "" Then
                        clsDmsData.DmsMsgbox("Invalid Stock Record!", MsgBoxStyle.Exclamation, "Stock Record")
                        .resetrecord("Vehicle")
                        .resetrecord("VehicleBak")
                        .NoEvents = False
                        _isPopulating = False
                        Exit Function
                    End If

                    ' Only a value of 1 in field 206 turns the Autotrader flag on; any other value
                    ' turns it off.
                    If .get_datanumeric("Vehicle", 206) = 1 Then
                        _advertiseOnAutotrader = True
                    Else
                        _advertiseOnAutotrader = False
                    End If

                    '--- Check branch No of the Stock with the user's branch
                    Me.CheckBranch()

                    ' _stockNo is re-read from the reply before the backup is taken, so the later
                    ' steps use the back end's form of the number, which may carry a branch suffix
                    ' after a dot.
                    _stockNo = dms.get_data("Vehicle", 100)   '--- Store Stock No
                    CreateRecordBackup()
                    ' The enquiry number from field 157 is sent to the appraisal lookup, which may
                    ' replace it.
                    _enquiryNo = dms.get_data("Vehicle", 157)

                    '--- Get any empty spaces
                    dms.set_data("Vehicle", 184, 0, 0, Trim(dms.get_data("Vehicle", 184)))

                    dms.CreateRecordOnly("StockNo")
                    ' The text box and the "StockNo" record first get the part before the first
                    ' dot, so "1234.5" becomes "1234". With no dot they are set to the whole
                    ' number, which is the same value. With a dot, a diagnostic line is written
                    ' and the shortened value stays.
                    txtStockNo.Text = _stockNo.Split(CType(".", Char))(0)
                    dms.set_data("StockNo", 1, 0, 0, _stockNo.Split(CType(".", Char))(0))
                    If _stockNo.IndexOf(".") < 0 Then
                        txtStockNo.Text = _stockNo
                        dms.set_data("StockNo", 1, 0, 0, _stockNo)
                    Else
                        WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Unable to interpret _StockNo " & _stockNo, Nothing)
                    End If

                    dms.CreateRecordOnly("VehicleOptions")

                    '--- Update title
                    Dim x As String = CStr(dmsuser.BranchNo)
                    ' The title's branch defaults to the user's branch. For "1234.5" the suffix 5
                    ' replaces it. With no dot, index 1 does not exist and the exception is
                    ' ignored, so the default stays.
                    Try
                        x = _stockNo.Split(CType(".", Char))(1)
                    Catch
                    End Try
                    dms.createrecord("status", "PROFILE.TABLES", "VEHICLE.PREP.PIC.STATUS", clsDmsData.ReadAction.SILENTWRITE)
                    Me.Text = "View Status for Stock No " & dms.get_data("StockNo", 1, 0, 0) & " - Branch " & x

                    '--- Update Odometer
                    Dim mindTemp3 As Integer = CInt(CDbl(dms.get_data("Vehicle", 186, 1, 0)) + 1)
                    If dms.get_data("Vehicle", 186, 2, 0) <> "0" Then
                        '--- Should always be true
                        '--- Make Odometer option
                        dms.DateOConv(dms.get_data("Vehicle", 186, 2, 0))
                    End If

                    selectNewAdvertise()

                    CheckVehicleStatus()

                    '--- Populates Mechanical Report
                    Me.PopulateMechanical()
                    '--- Populates the Stock Plan
                    Me.PopulateStockPlan()
                    '--- Populates Receipts and Subsidy
                    Me.PopulateReceiptsSubsidy()
                    '--- Check the privileges of the user
                    Me.CheckPrivileges()
                    ConfigureOptions()
                    '--- Check PX
                    CheckPx(txtPxSIV.Vmc)

                    CheckSpareKey()

                    '--- Check if we need to display print sales order form button
                    SetPrintSalesOrderFormVisibility()

                    '--- Enable Autotrader buttons
                    SetAutoTraderButtonAccess()

                    selectNewAdvertise()

                    ' The advertising sub-form is refreshed only while it is open.
                    If frmAdvertising IsNot Nothing Then
                        Await frmAdvertising.populateData()
                    End If

                    ' Events come back on only after every sub-populator has written its data.
                    dms.NoEvents = False
                    dms.RefreshControls()

                    Await FindAppraisalAsync()
                    dms.createrecord("HideReg", "PARAMETERS", "HIDE.REG.FLAG", clsDmsData.ReadAction.SILENTWRITE)
                    ' The registration controls are hidden only when the HIDE.REG.FLAG parameter
                    ' is "1" and vehicle field 125 is "2" or "4". Nothing here makes them visible
                    ' again.
                    If dms.get_data("HideReg", 1) = "1" And (dms.get_data("Vehicle", 125) = "2" Or dms.get_data("Vehicle", 125) = "4") Then
                        Label108.Visible = False
                        DmsTextBox15.Visible = False
                        txtRegNo.Visible = False
                        Label34.Visible = False

                    End If
                End With

            Catch
            End Try

            _isPopulating = False
        End If
    End Function

    ''' <summary>
    ''' Sends the stock number and enquiry number to WIN.FIND.APPRAISAL.NUMBER. Reply field 1 is the
    ''' appraisal number and field 2 replaces _enquiryNo, so both values must already be loaded. The
    ''' findargs and findres records are created once and then reused.
    ''' </summary>
    Private Async Function FindAppraisalAsync() As Task(Of Task())

        If Not dms.RecordExists("findargs") Then
            dms.CreateRecordOnly("findargs")
        End If

        If Not dms.RecordExists("findres") Then
            dms.CreateRecordOnly("findres")
        End If

        dms.set_data("findargs", 1, 0, 0, _stockNo)
        dms.set_data("findargs", 2, 0, 0, _enquiryNo)
        dms.set_record("findres", Await dms.CallProgAsync("WIN.FIND.APPRAISAL.NUMBER", dms.get_record("findargs")))
        _appraisalNumber = dms?.get_data("findres", 1)
        ' The menu is enabled for any value other than "0" or empty. It is never disabled here, so
        ' it stays enabled after an earlier load.
        If Not (_appraisalNumber = "0") And Not (_appraisalNumber = "") Then
            rmnuViewAppraisal.Enabled = True
        End If

        _enquiryNo = dms?.get_data("findres", 2)
    End Function

    ''' <summary>
    ''' A non-empty field 34 marks the vehicle as reserved, so the same button releases the
    ''' reservation instead.
    ''' </summary>
    Private Async Sub BtnReserve_Click(sender As Object, e As EventArgs) Handles btnReserve2.ItemClick
        '---Reserve a vehicle.This is available when a vehicle is in stock,not reserved and it is within a valid branch

        If dms.get_data("Vehicle", 34) <> String.Empty Then
            '-- Release Reserve
            Await ReleaseReserved()

        Else
            Dim selectedCustomer As New Customer()
            ' If the search returns no customer, CustomerId is empty and the handler leaves
            ' without any change.
            selectedCustomer.SearchCustomer("")

            If selectedCustomer?.CustomerId = "" Then
                Exit Sub
            End If

            Using veh = New Vehicle()
                TalvoTia.FormProgressPanel.ShowProgressPanel(Me)

                veh.StockNo = _stockNo
                ' Reserves the vehicle under the current user's staff number for the chosen
                ' customer, then reloads the form before closing the progress panel.
                veh.ReserveVehicle(dmsuser.StaffNo, selectedCustomer.CustomerName, selectedCustomer.CustomerMainId)

                Await Me.PopulateDataAsync()
                TalvoTia.FormProgressPanel.CloseProgressPanel(Me)
            End Using
        End If
    End Sub

    Private Async Function ReleaseReserved() As Task
        '-- Releases Vehicle from Reseve 
        If dms.get_data("Vehicle", 34) <> String.Empty Then
            Using veh = New Vehicle()
                TalvoTia.FormProgressPanel.ShowProgressPanel(Me)

                veh.StockNo = _stockNo
                veh.ReservedRelease()

                Await Me.PopulateDataAsync()
                TalvoTia.FormProgressPanel.CloseProgressPanel(Me)
            End Using
        End If
    End Function

    Private Async Sub Deliver()
        'NOTE THAT WE ARE USING FRMDELIVERVEHICLE NOT FRMVEHICLEDELIVERY WHICH IS THE MECHANICAL INTAKE FORM AS OF 14/04/05
        Try
            ' A field 26 value of 0 opens the delivery dialog and reloads the form afterwards.
            ' Otherwise, when field 29 is empty, the user is asked whether to reverse the
            ' delivery. Both branches call UpdateData before the change.
            If dms.get_datanumeric("Vehicle", 26) = 0 Then
                'This Sales Form is not fully loaded therefore, we need to update it
                UpdateData()
                ' Field 20 is passed to the delivery form as its second argument, next to the
                ' stock number.
                Dim c_stockno As String = dms.get_data("Vehicle", 20)
                Using formDeliver As New QualaVel.frmDeliverVehicle(_stockNo, c_stockno)
                    formDeliver.ShowDialog()
                End Using
                PopulateData()
            ElseIf dms.get_data("Vehicle", 29) = "" Then
                If clsDmsData.DmsMsgbox("Un-Deliver Vehicle?", MsgBoxStyle.YesNo, "Un-Deliver Vehicle") = MsgBoxResult.Yes Then
                    'This Sales Form is not fully loaded therefore, we need to update it
                    UpdateData()
                    dms.CreateRecordOnly("tmp")
                    dms.set_data("tmp", 1, 0, 0, _stockNo)
                    dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
                    ' Reverses the delivery using the stock number and the user's staff number
                    ' taken from "tmp".
                    Await dms.CallProgAsync("WIN.VEHICLES.REVERSE.DELIVERY", dms.get_record("tmp"))
                    PopulateData()
                End If
            End If

        Catch ex As Exception
            ' Errors are only written to diagnostics and are not shown to the user.
            WriteDiagnostics("QualaVel.ViewVehicleStatus.Deliver - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
