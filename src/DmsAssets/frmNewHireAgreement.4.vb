' Handles the button, field and table events of the new hire agreement form, and reads and writes
' positions of the shared "Hire" record through dms.data before calling Calculate or the populate
' routines. Drivers are stored at parallel value positions in that record, and txtDriverNo.Vmc
' marks which driver the driver controls show. setDriver moves all of those controls together and
' swaps the working "DriverAddress" record in and out of field 29. Cancelling, availability checks
' and asset lookups go through dms.CallProg with a scratch record, and a "0" in field 1 of the
' returned "Result" record counts as failure, with the message in field 2.
Imports DorleVo.clsDmsData
Imports DmsObjects.Functions
Imports DevExpress.XtraEditors
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports JalriTo.Customer
Imports DevExpress.XtraBars
Imports System.IO
Imports PrilaTec.JobCard

Partial Public Class frmNewHireAgreement
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The search needs field 11 set, because that value is passed to the insurance search form; on
    ''' OK the chosen company, policy number, reference and expiry go into fields 37 to 40.
    ''' </summary>
    Private Sub btnSearchInsurance_Click(sender As Object, e As EventArgs) Handles btnSearchInsurance.Click
        If dms.data("Hire", 11) = "" Then
            DmsMsgbox("No Insurances saved for this customer!", MsgBoxStyle.Exclamation, "Insurance")
        Else
            Dim svForm = New frmHireInsuranceSearch(dms.data("Hire", 11))
            If svForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                dms.data("Hire", 37) = svForm.InsuranceCo
                dms.data("Hire", 38) = svForm.InsurancePolicyNo
                dms.data("Hire", 39) = svForm.InsuranceRef
                dms.dataDate("Hire", 40) = svForm.InsuranceExpiry
            End If
            svForm.Dispose()
            svForm = Nothing
        End If
    End Sub

    Private Sub txtVehicleGroup_DmsChanged() Handles txtVehicleGroup.DmsChanged
        ' A new group only matters once field 63 holds a value. When field 49 is "Q", field 63 is
        ' cleared without asking; otherwise the user is asked first. Calculate runs in every case,
        ' including when field 63 was already empty.
        If dms.data("Hire", 63) <> "" Then
            If dms.data("Hire", 49) = "Q" Then
                dms.data("Hire", 63) = ""
                btnViewAvailability.Visible = True
            Else
                btnViewAvailability.Visible = False
                Select Case DmsMsgbox("Reprice Hire to new rate?", MsgBoxStyle.YesNo, "Reprice?")
                    Case MsgBoxResult.Yes
                        dms.data("Hire", 63) = ""
                End Select
            End If
        End If

        Calculate()


    End Sub

    ''' <summary>
    ''' The agreement key (Hire field 1) and the staff number go in positions 1 and 2 of the "tmp"
    ''' record sent to the cancel program.
    ''' </summary>
    Private Sub btnCancelAppointment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelAppointment.ItemClick
        If DmsMsgbox("Cancel Agreement?", MsgBoxStyle.YesNo, "Cancel?") = MsgBoxResult.Yes Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Hire", 1)
            dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.HIRE.CANCEL.AGREEMENT", dms.record("tmp"))
            ' The form closes only when the cancel program does not report failure; on failure it
            ' stays open and shows the returned message.
            If dms.data("Result", 1, 0, 0) = "0" Then
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cancel Appointment")
                Exit Sub
            End If
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The endorsement dialog's values go to the current driver's value position in fields 23, 24
    ''' and 80 to 82, all at the same subvalue, so the five fields stay aligned row by row. The
    ''' dialog is disposed whatever the result.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim Frm As New frmHireEndorsement
        Dim vmc As Integer
        If Frm.ShowDialog() = DialogResult.OK Then
            'update
            vmc = txtDriverNo.Vmc
            ' The new entry is written one past the count Dcount returns, so a driver with 3
            ' offence codes gets the new one at subvalue 4.
            Dim svm As Integer = dms.Dcount("Hire", 23, vmc) + 1
            dms.data("Hire", 23, vmc, svm) = Frm.Code
            dms.data("Hire", 24, vmc, svm) = Frm.Date
            dms.data("Hire", 80, vmc, svm) = Frm.Points
            dms.data("Hire", 81, vmc, svm) = Frm.Fine
            dms.data("Hire", 82, vmc, svm) = Frm.Ban
            populateOffenses()
        End If
        Frm.Dispose()
    End Sub


    ''' <summary>
    ''' Accident entries follow the same scheme as offences, using fields 83 to 87 at one shared
    ''' subvalue. Any exception from the dialog or the writes is shown instead of being raised.
    ''' </summary>
    Private Sub btnAddAccidents_Click(sender As Object, e As EventArgs) Handles btnAddAccidents.Click
        Dim vmc As Integer
        Try
            Dim Frm As New frmHireAccidents
            If Frm.ShowDialog() = DialogResult.OK Then
                'update
                vmc = txtDriverNo.Vmc
                Dim svm As Integer = dms.Dcount("Hire", 83, vmc) + 1
                dms.data("Hire", 83, vmc, svm) = Frm.Date
                dms.data("Hire", 84, vmc, svm) = Frm.Description
                dms.data("Hire", 85, vmc, svm) = Frm.OwnClaim
                dms.data("Hire", 86, vmc, svm) = Frm.thirdPartyClaim
                dms.data("Hire", 87, vmc, svm) = Frm.Fault
                populateAccidents()
            End If
            Frm.Dispose()
        Catch ex As Exception
            DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Accidents")
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a row removes that subvalue from all five offence fields together, which keeps the
    ''' parallel lists aligned, and then redraws the table; no confirmation is asked.
    ''' </summary>
    Private Sub tblOffences_RowSelected(RowNo As Integer) Handles tblOffences.RowSelected
        Dim vmc As Integer = txtDriverNo.Vmc
        dms.Delete("Hire", 23, vmc, RowNo)
        dms.Delete("Hire", 24, vmc, RowNo)
        dms.Delete("Hire", 80, vmc, RowNo)
        dms.Delete("Hire", 81, vmc, RowNo)
        dms.Delete("Hire", 82, vmc, RowNo)
        populateOffenses()
    End Sub
    ''' <summary>
    ''' Selecting a row removes that subvalue from all five accident fields, in the same way as
    ''' offences.
    ''' </summary>
    Private Sub tblAccidents_RowSelected(RowNo As Integer) Handles tblAccidents.RowSelected
        Dim vmc As Integer = txtDriverNo.Vmc
        dms.Delete("Hire", 83, vmc, RowNo)
        dms.Delete("Hire", 84, vmc, RowNo)
        dms.Delete("Hire", 85, vmc, RowNo)
        dms.Delete("Hire", 86, vmc, RowNo)
        dms.Delete("Hire", 87, vmc, RowNo)
        populateAccidents()
    End Sub


    ''' <summary>
    ''' The licence number, driver group, name and address of the current driver must be present
    ''' before moving on, and the first missing one stops the move with a message.
    ''' </summary>
    Private Sub btnNextDriver_Click(sender As Object, e As EventArgs) Handles btnNextDriver.Click
        If dms.data("Hire", 15, txtDriverNo.Vmc) = "" Then
            DmsMsgbox("Licence no missing!", vbOKOnly, "Details Missing")
            Exit Sub
        End If
        If dms.data("Hire", 19, txtDriverNo.Vmc) = "" Then
            DmsMsgbox("Driver group missing!", vbOKOnly, "Details Missing")
            Exit Sub
        End If
        If dms.data("Hire", 28, txtDriverNo.Vmc) = "" Then
            DmsMsgbox("Driver Name missing!", vbOKOnly, "Details Missing")
            Exit Sub
        End If
        If dms.data("Hire", 29, txtDriverNo.Vmc) = "" Then
            DmsMsgbox("Driver address missing!", vbOKOnly, "Details Missing")
            Exit Sub
        End If
        ' Moves to the next value position, so a form showing driver 2 now shows driver 3, which
        ' may still be empty.
        setDriver(txtDriverNo.Vmc + 1)
    End Sub
    Private Sub setDriver(ByVal DriverVmc As Integer)
        ' The address control holds lines as values (VM) while field 29 stores them as subvalues
        ' (SVM), so the marks are converted in each direction.
        dms.data("Hire", 29, txtDriverNo.Vmc) = dms.data("DriverAddress", 1).Replace(VM, SVM)
        _driverVmc = DriverVmc
        ' Together these two checks leave field 25 at 1 when it was empty or non-zero, and at 0
        ' only when it already held zero.
        If dms.data("Hire", 25, DriverVmc) = "" Then
            dms.data("Hire", 25, DriverVmc) = 1
        End If
        If (dms.data("Hire", 25, DriverVmc)) <> 0 Then
            dms.data("Hire", 25, DriverVmc) = 1
        End If

        btnUseHirer.Visible = False
        ' Every driver-bound control is pointed at the same value position, so all of them show
        ' one driver's data.
        txtDriverNo.Vmc = DriverVmc
        txtDriverName.Vmc = DriverVmc
        txtDriverAccidents.Vmc = DriverVmc
        txtDriverClean.Vmc = DriverVmc
        txtDriverDateofBirth.Vmc = DriverVmc
        txtDriverFutureHires.Vmc = DriverVmc
        txtDriverFutureHires.Vmc = DriverVmc
        txtDriverGroups.Vmc = DriverVmc
        txtDriverHeld.Vmc = DriverVmc
        txtDriverValidFrom.Vmc = DriverVmc
        txtDriverValidTo.Vmc = DriverVmc
        txtDriverNotes.Vmc = DriverVmc
        txtDriverOccupation.Vmc = DriverVmc
        txtDriverTelHome.Vmc = DriverVmc
        txtDriverTelMobile.Vmc = DriverVmc
        txtDriverTelWork.Vmc = DriverVmc
        txtDriverEmployer.Vmc = DriverVmc
        txtDriverInsuranceRefused.Vmc = DriverVmc
        ' Loads the new driver's stored address into the working "DriverAddress" record, turning
        ' subvalue marks back into values.
        dms.data("DriverAddress", 1, 0, 0) = dms.data("Hire", 29, DriverVmc).Replace(SVM, VM)
        If DriverVmc > 1 Then
            btnPrevDriver.Enabled = True
        Else
            btnPrevDriver.Enabled = False
        End If
        populateOffenses()
        populateAccidents()
        Dim maxDrivers As Integer
        ' The label counts the larger of the new position and the stored licence numbers. With 2
        ' drivers stored, moving to position 3 shows "Driver 3 of 3", while going back to 1 shows
        ' "Main Driver of 2".
        If DriverVmc > dms.Dcount("Hire", 15) Then
            maxDrivers = DriverVmc
        Else
            maxDrivers = dms.Dcount("Hire", 15)
        End If

        If DriverVmc = 1 Then
            lblDriverNo.Text = "Main Driver of " & maxDrivers
        Else
            lblDriverNo.Text = "Driver " & DriverVmc & " of " & maxDrivers
        End If

        ' Event handling is switched back on before the controls refresh, so a NoEvents left set
        ' by btnRemoveDriver does not carry over.
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub

    Private Sub btnPrevDriver_Click(sender As Object, e As EventArgs) Handles btnPrevDriver.Click
        setDriver(txtDriverNo.Vmc - 1)
    End Sub

    Private Sub btnHistoryPrint_Click(sender As Object, e As EventArgs) Handles btnHistoryPrint.Click
        Dim frm As New DmsObjects.Functions
        ' Requests the agreement history document for the agreement key in field 1, passing the
        ' user's branch number as a string.
        frm.GetDocument("AGREEMENT_HISTORY", dms.data("Hire", 1), True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Lines whose field 75 is "Y" cannot be opened.
    ''' </summary>
    Private Sub tblCharges_RowSelected(RowNo As Integer) Handles tblCharges.RowSelected
        If dms.data("Hire", 75, RowNo) <> "Y" Then
            Dim frm As New frmHireUpdateChargeLine(dms.record("Hire"), RowNo)
            frm.ShowDialog()
            ' The dialog result is not checked, so the record the dialog returns replaces the Hire
            ' record on any close, and totals are then recalculated.
            dms.record("Hire") = frm.HireRecord
            frm.Dispose()
            Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Clears subvalue 3 of field 42 for every value counted in field 41, plus values 16 to 22 of
    ''' field 63, before recalculating. With 4 values in field 41, positions 1 to 4 are cleared.
    ''' </summary>
    Private Sub btnCalculate_Click_1(sender As Object, e As EventArgs) Handles btnCalculate.Click
        Dim upper, count As Integer

        upper = dms.Dcount("Hire", 41)
        For count = 1 To upper
            dms.data("Hire", 42, count, 3) = ""
        Next

        For count = 16 To 22
            dms.data("Hire", 63, count, 0) = ""
        Next

        Calculate()


    End Sub

    Private Sub btnViewAvailability_Click(sender As Object, e As EventArgs) Handles btnViewAvailability.Click
        ' The diary view is opened with the value in field 7.
        Dim frm As New frmHireViewDiary(dms.data("Hire", 7))
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' The whole Hire record goes to the extra items dialog, and the record it returns replaces it,
    ''' whatever the dialog result, before Calculate and populate run.
    ''' </summary>
    Private Sub btnAddAdditional_Click_1(sender As Object, e As EventArgs) Handles btnAddAdditional.Click
        Dim frm As New frmHireAdditonalItems(dms.record("Hire"))
        frm.ShowDialog()
        dms.record("Hire") = frm.HireAgreement
        frm.Dispose()
        Calculate()
        populate()

    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected

        LoadAccount()
    End Sub

    ''' <summary>
    ''' This runs on account selection and again on Leave and Validated, so it can run several
    ''' times. The customer lookup happens only while field 11 is empty or starts with "H"; after
    ''' the first run field 11 starts with "SL", so later runs only repeat the field 52 reset and
    ''' Recalculate.
    ''' </summary>
    Private Sub LoadAccount()
        If dms.data("Hire", 13) <> "" Then
            ' With an account in field 13, value 1 of field 52 is set to "0" and totals are
            ' recalculated before any customer details are loaded.
            dms.data("Hire", 52, 1, 0) = "0"
            Recalculate()
        End If
        If dms.data("Hire", 11) = "" Or dms.data("Hire", 11).StartsWith("H") Then
            If dms.data("Hire", 13) <> "" Then
                Dim cust As New JalriTo.Customer
                ' The customer id is built from the numeric account, so an account of 1234 gives
                ' "SL1234".
                dms.data("Hire", 11) = "SL" & CInt(dms.datanumeric("Hire", 13))
                cust.CustomerId = dms.data("Hire", 11)
                If dms.data("Hire", 11) <> "" And cust.BusinessName <> "" Then
                    dms.data("Hire", 12) = cust.BusinessName
                End If

                dms.createrecord("Customer", "CUSTOMERS", cust.CustomerMainId, ReadAction.Read)
                ' A non-empty value 3 of field 1 in the CUSTOMERS record selects that record.
                ' Otherwise the CUSTOMERS.BUSINESS record is read instead, and its field 1 goes
                ' only to value 3 of field 68. Both branches then replace field 13 with the
                ' customer's field 6.
                If dms.data("Customer", 1, 3) <> "" Then
                    dms.data("Hire", 68, 0, 0) = dms.data("Customer", 1)
                    dms.data("Hire", 69, 0, 0) = dms.data("Customer", 2)
                    dms.data("Hire", 70, 0, 0) = dms.data("Customer", 4, 1, 1) & " " & dms.data("Customer", 4, 1, 2)
                    dms.data("Hire", 13) = dms.data("Customer", 6)
                Else
                    dms.createrecord("Customer", "CUSTOMERS.BUSINESS", cust.CustomerMainId, ReadAction.Read)
                    dms.data("Hire", 68, 3, 0) = dms.data("Customer", 1)
                    dms.data("Hire", 69, 0, 0) = dms.data("Customer", 2)
                    dms.data("Hire", 70, 0, 0) = dms.data("Customer", 4, 1, 1) & " " & dms.data("Customer", 4, 1, 2)
                    dms.data("Hire", 13) = dms.data("Customer", 6)
                End If
            End If
        End If



    End Sub


    ''' <summary>
    ''' Confirming clears the account in field 13 and enables the payment button.
    ''' </summary>
    Private Sub btnCash_Click(sender As Object, e As EventArgs) Handles btnCash.Click
        Select Case DmsMsgbox("Remove Account", MsgBoxStyle.YesNo, "Account")
            Case MsgBoxResult.Yes
                dms.data("Hire", 13) = ""
                btnPayment.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Copies the hirer into driver 1 whichever driver is showing: the name is values 2 and 3 of
    ''' field 68 joined by a space, and the address is values 1 and 2 of field 69 joined as
    ''' subvalues.
    ''' </summary>
    Private Sub btnUseHirer_Click(sender As Object, e As EventArgs) Handles btnUseHirer.Click
        dms.data("Hire", 28, 1, 0) = dms.data("Hire", 68, 2, 0) & " " & dms.data("Hire", 68, 3, 0)
        dms.data("Hire", 29, 1, 0) = dms.data("Hire", 69, 1, 0) & SVM & dms.data("Hire", 69, 2, 0)
        dms.data("Hire", 30, 1, 0) = dms.data("Hire", 70, 1, 0)
        ' The working address record is filled as well, so the address control shows the copied
        ' address.
        dms.data("DriverAddress", 1, 0, 0) = dms.data("Hire", 29, 1, 0).Replace(SVM, VM)
        btnUseHirer.Visible = False
    End Sub

    ''' <summary>
    ''' The search needs at least three characters of the current driver's licence number, and fewer
    ''' stops it with a message. On OK the chosen licence number is stored and LookupDriver runs.
    ''' </summary>
    Private Sub btnSearchLicence_Click(sender As Object, e As EventArgs) Handles btnSearchLicence.Click
        'search enteries in Hire Drivers file
        If dms.data("Hire", 15, txtDriverNo.Vmc).Length < 3 Then
            DmsMsgbox("Must enter more than 3 characters in driver number to search", MsgBoxStyle.Exclamation, "Driver Search")
            Exit Sub
        End If
        Dim searchForm = New frmHireLicenceSearch(dms.data("Hire", 15, txtDriverNo.Vmc))
        If searchForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            dms.data("Hire", 15, txtDriverNo.Vmc) = searchForm.LicenceNo
            LookupDriver()
        End If
        searchForm.Dispose()
    End Sub

    Private Sub DmsAccountList1_Leave(sender As Object, e As EventArgs) Handles DmsAccountList1.Leave, DmsAccountList1.Validated
        LoadAccount()
    End Sub

    ''' <summary>
    ''' The asset number must be stored in field 8 before the availability check, because the whole
    ''' Hire record is what is sent to that program.
    ''' </summary>
    Private Sub txtRegNo_DmsUpdated() Handles txtRegNo.DmsUpdated
        Dim search As New frmAssetSearch("", "", "", dms.data("Hire", 9))
        If search.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            dms.data("Hire", 8) = search.AssetNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.HIRE.CHECK.AVAILABLE", dms.record("Hire"))
            If dms.data("Result", 1, 0, 0) = "0" Then
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cannot Confirm Booking")
                ' When the check fails, the asset number, the registration field and the text box
                ' are all cleared, so no unavailable vehicle stays on the agreement.
                dms.data("Hire", 8) = ""
                dms.data("Hire", 9) = ""
                txtRegNo.Text = ""
            Else
                ' On success the asset is fetched by number, and its fields 3, 172 and 19 are
                ' copied into Hire fields 9, 10 and 57.
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = search.AssetNo
                dms.CreateRecordOnly("Asset")
                dms.record("Asset") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))
                dms.data("Hire", 9) = dms.data("Asset", 3)
                dms.data("Hire", 10) = dms.data("Asset", 172)
                dms.data("Hire", 57) = dms.data("Asset", 19)
            End If

        End If
        search.Dispose()
    End Sub

    ''' <summary>
    ''' Clearing field 63 before Calculate matches the Yes answer in the vehicle group reprice
    ''' prompt.
    ''' </summary>
    Private Sub txtPlanCode_DmsChanged() Handles txtPlanCode.DmsChanged
        'User has changed plan code so time to recalculate
        dms.data("Hire", 63) = ""
        Calculate()
    End Sub

    Private Sub btnRemoveDriver_Click(sender As Object, e As EventArgs) Handles btnRemoveDriver.Click
        Dim vmc As Integer
        If DmsMsgbox("Remove Driver ?", MsgBoxStyle.YesNo, "Remove Driver from Agreement") = MsgBoxResult.No Then
            Exit Sub
        End If
        vmc = txtDriverNo.Vmc
        ' Events are switched off while the current driver's value position is deleted from fields
        ' 15 to 35 and 80 to 87, which covers all the offence and accident fields. After that the
        ' working address is cleared and events are restored before the refresh.
        dms.NoEvents = True
        For i As Integer = 15 To 35
            dms.Delete("Hire", i, vmc, 0)
        Next
        For i As Integer = 80 To 87
            dms.Delete("Hire", i, vmc, 0)
        Next
        dms.data("DriverAddress", 1, 0, 0) = ""
        dms.NoEvents = False
        dms.RefreshControls()

    End Sub

    ''' <summary>
    ''' The use-hirer button is offered only while the first driver name value is empty.
    ''' </summary>
    Private Sub txtDriverName_DmsUpdated() Handles txtDriverName.DmsUpdated
        If dms.data("Hire", 28) <> "" Then
            btnUseHirer.Visible = False
        Else
            btnUseHirer.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The declaration text box is shown only while the box is checked, and any error from toggling
    ''' it is ignored.
    ''' </summary>
    Private Sub chkHealthIssueDeclare_CheckedChanged(sender As Object, e As EventArgs) Handles chkHealthIssueDeclare.CheckedChanged
        Try
            If chkHealthIssueDeclare.Checked Then
                txtHeathIssueDeclare.Visible = True
            Else
                txtHeathIssueDeclare.Visible = False
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Both address controls save on validation without being reset, so focus can move between
    ''' lines without losing the address.
    ''' </summary>
    Private Sub DmsAddress2_Validated(sender As Object, e As EventArgs) Handles DmsAddress2.Validated
        DmsAddress2.SaveAddressNoReset()

    End Sub

    Private Sub txtDriverAddress_Validated(sender As Object, e As EventArgs) Handles txtDriverAddress.Validated
        'create new address record on validation of any address line
        txtDriverAddress.SaveAddressNoReset()
    End Sub

    ''' <summary>
    ''' An update to any of these nine text boxes sets value 25 of field 45 to "1".
    ''' </summary>
    Private Sub DmsTextBox27_DmsUpdated() Handles DmsTextBox11.DmsUpdated, DmsTextBox6.DmsUpdated, DmsTextBox33.DmsUpdated, DmsTextBox32.DmsUpdated,
                                                  DmsTextBox31.DmsUpdated, DmsTextBox30.DmsUpdated, DmsTextBox29.DmsUpdated, DmsTextBox28.DmsUpdated, DmsTextBox27.DmsUpdated
        dms.data("Hire", 45, 25, 0) = "1"
    End Sub

End Class
