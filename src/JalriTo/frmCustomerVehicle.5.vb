' Loads, edits and saves the customer's vehicle. The fields live in the shared dms record
' "Vehicle", with ReadRecord's "VehicleBak" copy kept for change detection. SaveVehicleRecord
' copies the form-only state (contract flags and service alerts) into the record and writes it.
' Which server program it uses depends on whether _regNumN is set. btnHpi.Text acts as a mode
' switch. "Update" sends a click to the replace-vehicle flow, and any other label runs the VRM
' lookup and duplicate check. That lookup fills the record and sets _regNumN. The remaining
' handlers edit single fields (mileage, service plan, finance expiry, leasing company) or start
' email and SMS from values held in the record.
Imports TalvoTia
Imports DorleVo
Imports EvlaTo
Imports MinoZa
Imports DmsObjects
Imports PrideRel

Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

#Region "Events"
#End Region

#Region "Members"
#End Region

#Region "Methods"

    ''' <summary>
    ''' Returns without writing when Cancel has set _cancel, or when fields 1 and 2 are both empty.
    ''' A change against the backup copy stamps field 33 with the date and field 32 with the staff
    ''' number. The flags and alerts are then copied into the record.
    ''' </summary>
    Private Sub SaveVehicleRecord()
        Try
            If _cancel Then Exit Sub

            If (dms.Data("Vehicle", 1) = "") And (dms.Data("Vehicle", 2) = "") Then
                Exit Sub
            End If

            ' The comparison runs before SaveContractPlanFlags and SaveServiceAlerts copy their
            ' values in, so it sees only edits already held in the record.
            If dms.Record("Vehicle").StringVal <> dms.Record("VehicleBak").StringVal Then
                dms.data("Vehicle", 33) = clsDmsData.Date
                dms.data("Vehicle", 32) = dmsuser.StaffNo
            End If

            SaveContractPlanFlags()
            SaveServiceAlerts()

            If _regNumN <> String.Empty Then
                dms.CreateRecordOnly("tmp")
                ' Customer id, registration and the whole vehicle record are packed into one
                ' record, separated by the VM and AM marks of clsDmsData, so the server program
                ' receives all three in a single argument.
                dms.Record("tmp").StringVal = _customerId & clsDmsData.VM & _regNumN & clsDmsData.AM & dms.Record("Vehicle").StringVal
                dms.CallProg("WIN.WRITE.CUSTOMER.VEHICLE", dms.Record("tmp"))
            Else
                dms.WriteRecord("Vehicle")
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.SaveRecord - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Arguments go in this order: customer, field 2 of the Warranty record, then Vehicle field 22
    ''' value 7 and value 5, in that order.
    ''' </summary>
    Private Sub SaveVehicleWarrantyDetails()
        dms.CreateRecordOnly("writeWarranty")
        dms.data("writeWarranty", 1) = _customerId
        dms.data("writeWarranty", 2) = dms.Data("Warranty", 2)
        dms.data("writeWarranty", 3) = dms.Data("Vehicle", 22, 7)
        dms.data("writeWarranty", 4) = dms.data("Vehicle", 22, 5)

        dms.CallProg("WIN.SET.WARRANTY.DETAILS", dms.Record("writeWarranty"))
    End Sub

    ''' <summary>
    ''' Acts only when a make was already cached and the make in value 1 of field 1 has changed.
    ''' Field 1 is rewritten from that value, the form is repopulated and the cached model is
    ''' cleared. An empty cached make means a first choice of make does nothing here.
    ''' </summary>
    Private Sub DmsLookup1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles QualaVelType1.Validated
        Try
            If (_vehicleMake <> "") AndAlso (_vehicleMake <> dms.Data("Vehicle", 1, 1)) Then
                dms.data("Vehicle", 1) = dms.Data("Vehicle", 1, 1)
                PopulateData()
                _vehicleMake = dms.Data("Vehicle", 1, 1)
                _vehicleModel = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsLookup1_Validated - Error: " & ex.Message)
        End Try
    End Sub

#Region "Hpi"
    Private Sub BtnHpi_Click(sender As Object, e As EventArgs) Handles btnHpi.Click
        HpiLookUp()
    End Sub

    ''' <summary>
    ''' With the button labelled "Update", the click goes to UpdateVehicle. Otherwise a registration
    ''' is needed. A successful lookup builds a new record, keeps selected local fields and runs the
    ''' duplicate check before replacing the Vehicle record.
    ''' </summary>
    Private Sub HpiLookUp()
        Try
            If btnHpi.Text = "Update" Then
                UpdateVehicle()
                Exit Sub
            End If

            If dms.Data("Vehicle", 2) = "" Then
                clsDmsData.DmsMsgbox("Enter Registration No first")
                Exit Sub
            End If

            ' _lastRegChecked is set before the lookup runs. So clicking again with the same
            ' registration does nothing even after a failed check, until the registration changes.
            If dms.Data("Vehicle", 2) = _lastRegChecked Then Exit Sub

            _lastRegChecked = dms.Data("Vehicle", 2)

            ' These fields are saved from the current record and written back into the looked-up
            ' record, so they survive the record replacement below. They include fields 71 to 74,
            ' which DmsButton1 clears as the service plan.
            Dim lItems As Integer() = {71, 72, 73, 74, 75, 83}
            Dim lData(lItems.Length - 1) As String
            _hpi.DescriptiveCheck(dms.Data("Vehicle", 2), False, True)
            If _hpi.HpiSuccessful Then
                dms.CreateRecordOnly("tmpVeh")
                For lLoop = 0 To lItems.Length - 1
                    lData(lLoop) = dms.data("Vehicle", lItems(lLoop))
                Next
                dms.Record("tmpVeh") = _hpi.BuildCustomerRecord(_customerId)
                For lLoop = 0 To lItems.Length - 1
                    Dim lItm As Integer = lItems(lLoop)
                    ' A failed write for one field is ignored so the remaining fields are still
                    ' restored.
                    Try
                        dms.Data("tmpVeh", lItm) = lData(lLoop)
                    Catch
                        'Ignore 
                    End Try
                Next

            Else
                clsDmsData.DmsMsgbox("VRM Check Unsuccessful!", MsgBoxStyle.Exclamation, "VRM Lookup")
                Exit Sub
            End If

            ' The duplicate check is sent the registration, the customer and value 1 of field 7
            ' from the looked-up record.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dms.Data("Vehicle", 2)
            dms.Data("tmp", 2) = _customerId
            dms.Data("tmp", 3) = dms.Data("tmpVeh", 7, 1)
            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.CUSTOMER.CHECK.REG.DUPLICATION", dms.Record("tmp"))
            If dms.Data("Result", 1) = "1" Then
                'Customer Is Already On the Database.  Tell Operator and ask if use new Customer Data
                Using lFrm = New frmDuplicateVehicle(dms.Record("Result"), dms.Data("tmp", 1), dms.Data("tmp", 2), dms.Data("tmp", 3))

                    ' Cancel clears the registration and exits before _regNumN and the button
                    ' label change. OK takes the vehicle chosen in the dialog. Ignore keeps the
                    ' looked-up record. Any other result leaves the Vehicle record as it was, but
                    ' the steps after the Select still run.
                    Select Case lFrm.ShowDialog
                        Case DialogResult.Cancel
                            dms.Data("Vehicle", 2) = ""
                            Exit Sub
                        Case DialogResult.OK
                            dms.Record("Vehicle") = lFrm.Vehicle
                            ' CreateRecordFromDatabase discards a loaded record when field 37
                            ' value 1 is "1", so this field is cleared on the chosen vehicle.
                            dms.data("Vehicle", 37) = ""
                            txtReg.Select()
                            dms.RefreshControls()
                        Case DialogResult.Ignore
                            dms.Record("Vehicle") = dms.Record("tmpVeh")
                    End Select

                End Using

            Else
                dms.Record("Vehicle") = dms.Record("tmpVeh")
            End If

            ' With _regNumN set, SaveVehicleRecord writes through WIN.WRITE.CUSTOMER.VEHICLE. The
            ' button label switches the next click to UpdateVehicle.
            _regNumN = dms.Data("Vehicle", 2)
            btnHpi.Text = "Update"
            dms.NoEvents = False
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnHpi_Click - Error: " & ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The record is written first so the replace dialog starts from saved data. Afterwards the
    ''' customer id is taken from the dialog and announced through VehicleIdChanged. The record is
    ''' then reread under that id and the make and model cache is refreshed.
    ''' </summary>
    Private Sub UpdateVehicle()
        Try
            dms.WriteRecord("Vehicle")
            frmReplaceVehicle = New frmCustomerReplaceVehicle(_customerId, dms.Record("Vehicle"))
            frmReplaceVehicle.ShowDialog()

            If IsNothing(dms) Then Exit Sub

            _customerId = frmReplaceVehicle.CustomerId

            RaiseEvent VehicleIdChanged(_customerId)
            ' Unlike CreateRecordFromDatabase, no ReadAction is passed and field 37 is not checked
            ' here.
            dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", _customerId)
            _vehicleMake = dms.Data("Vehicle", 1, 1)
            _vehicleModel = dms.Data("Vehicle", 1, 2)

            Try
                frmReplaceVehicle.Dispose()
                frmReplaceVehicle = Nothing
            Catch
            End Try

            dms.NoEvents = False
            dms.RefreshControls()
            PopulateHistory()

            ' Without a registration, the VRM lookup is offered again and the registration can be
            ' typed; otherwise it stays locked.
            If dms.Data("Vehicle", 2) = "" Then
                txtReg.Enabled = True
                btnHpi.Text = "VRM Check"
            Else
                txtReg.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.UpdateVehicle - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' amc and vmc arrive as text and pick the field and value written. A non-numeric value makes
    ''' CInt throw, which is logged.
    ''' </summary>
    Private Sub ManInterfaces_UpdateCustomerVehicle(amc As String, vmc As String, data As String) Handles ManInterfaces.UpdateCustomerVehicle
        Try
            dms.NoEvents = True
            dms.Data("Vehicle", CInt(amc), CInt(vmc)) = data
            dms.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.ManInterfaces_UpdateCustomerVehicle - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub btnClearLeasingCo_Click(sender As Object, e As EventArgs) Handles btnClearLeasingCo.Click
        Try
            dms.Data("Vehicle", 26) = ""
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.btnClearLeasingCo_Click - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' History is rebuilt on every visit to the tab, and PopulateData selects this tab when it
    ''' runs.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            If TabControl1.SelectedTabPage Is tbHistory Then
                PopulateHistory()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.TabControl1_SelectedIndexChanged - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saving first lets the appraisal form work from current data. ReadRecord afterwards reloads
    ''' the record and takes a new backup copy, so later change stamping compares against the
    ''' reloaded state.
    ''' </summary>
    Private Sub btnCreateAppraisal_Click(sender As Object, e As EventArgs)

        SaveVehicleRecord()
        Dim lfrm As New frmAppraisal(_customerId)
        lfrm.ShowDialog()
        Try
            lfrm.Dispose()
            lfrm = Nothing
        Catch
        End Try
        ReadRecord()
    End Sub

    ''' <summary>
    ''' _cancel makes every later SaveVehicleRecord call return without writing.
    ''' </summary>
    Public Sub Cancel()
        Try
            _cancel = True
            dms.ReleaseRecord("Vehicle")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.Cancel - Error: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Field 23 holds one mileage per value and field 24 the matching date. txtMileage.Vmc points
    ''' at the latest reading, which PopulateData sets to the count. For example, with 3 readings
    ''' the new one goes to value 4 with today's date, and both boxes move to value 4. A figure
    ''' above the Integer range makes CInt throw, which is logged.
    ''' </summary>
    Private Sub btnEnterMileage_Click(sender As Object, e As EventArgs) Handles btnEnterMileage.Click
        Try
            Dim lNewMileage = dms.InputBox("New Mileage", "Enter Up to date Mileage", "")
            If Not IsNumeric(lNewMileage) Then
                clsDmsData.DmsMsgbox("Error: Mileage is not numeric", MsgBoxStyle.Exclamation, "Mileage")
                Exit Sub
            End If
            If CInt(lNewMileage) < dms.DataNumeric("Vehicle", 23, txtMileage.Vmc) Then
                Dim lResponse = clsDmsData.DmsMsgbox("Mileage is less than last known mileage! Is this correct?", MsgBoxStyle.YesNo, "Mileage")
                If lResponse = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            Dim lVmc = txtMileage.Vmc + 1
            dms.DataNumeric("Vehicle", 23, lVmc) = CLng(lNewMileage)
            dms.Data("Vehicle", 24, lVmc) = clsDmsData.Date()
            txtMileage.Vmc = lVmc
            txtMileageDate.Vmc = lVmc
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnEnterMileage_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears fields 71 to 73 and values 1 and 2 of field 74. Fields 75 and 83, which the VRM
    ''' lookup also preserves, are left as they are.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            If clsDmsData.DmsMsgbox("Reset Service Plan?", MsgBoxStyle.YesNo, "Reset Service Plan") = MsgBoxResult.No Then
                Exit Sub
            End If

            dms.Data("Vehicle", 71) = ""
            dms.Data("Vehicle", 72) = ""
            dms.Data("Vehicle", 73) = ""
            dms.Data("Vehicle", 74, 1) = ""
            dms.Data("Vehicle", 74, 2) = ""

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the Leave handlers, this does not clear field 20 value 3 first, so FinExpCalc only
    ''' fills it when it is empty.
    ''' </summary>
    Private Sub DmsTextBox13_DmsUpdated()
        FinExpCalc()
    End Sub

    ''' <summary>
    ''' Runs only when field 20 value 3 is empty and field 16 value 1 holds a term. It passes the
    ''' date from field 13 value 1, formatted by Oconv with code "D4/", and the term to
    ''' WIN.GET.FINANCE.EXPIRY. Value 1 of the result becomes the expiry. ReadRecord computes the
    ''' same value locally on load.
    ''' </summary>
    Private Sub FinExpCalc()
        Try
            If dms.Data("Vehicle", 20, 3) = "" Then
                If dms.Data("Vehicle", 16, 1) <> "" Then
                    ' The argument and result records are created once and reused on later calls.
                    If Not dms.RecordExists("finargs") Then dms.CreateRecordOnly("finargs")
                    If Not dms.RecordExists("calcres") Then dms.CreateRecordOnly("calcres")
                    dms.data("finargs", 1) = ""
                    dms.data("finargs", 2) = dms.Oconv(dms.Data("Vehicle", 13, 1), "D4/")
                    dms.data("finargs", 3) = dms.Data("Vehicle", 16, 1)
                    dms.record("calcres") = dms.callprog("WIN.GET.FINANCE.EXPIRY", dms.record("finargs"))
                    dms.data("Vehicle", 20, 3) = dms.Data("calcres", 1)
                    dms.refreshcontrols()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.FinExpCalc - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox18_DmsUpdated()
        FinExpCalc()
    End Sub

    ''' <summary>
    ''' Clearing value 3 first forces a fresh calculation, because FinExpCalc leaves a value that is
    ''' already filled.
    ''' </summary>
    Private Sub DmsTextBox18_Leave(sender As Object, e As EventArgs)
        Try
            dms.Data("Vehicle", 20, 3) = String.Empty
            FinExpCalc()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsTextBox18_Leave - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox13_Leave(sender As Object, e As EventArgs)
        Try
            dms.Data("Vehicle", 20, 3) = String.Empty
            FinExpCalc()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsTextBox13_Leave - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewServicePlan_Click(sender As Object, e As EventArgs) Handles btnViewServicePlan.Click
        Try

            ' Shell runs the text in field 73 value 2 as a command line. PopulateData shows this
            ' button only when that value is non-empty.
            Shell(dms.Data("Vehicle", 73, 2))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnViewServicePlan_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The message class is loaded by name at run time and sendsms is called late bound with field
    ''' 29 value 3 and the customer id. Any failure while loading or sending shows one generic
    ''' message and is not logged.
    ''' </summary>
    Private Sub btnSms_Click(sender As Object, e As EventArgs) Handles btnSms.Click
        Try
            Dim ObjFx As New Functions
            Try
                Dim ObjAssembly As Object = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
                ObjAssembly.sendsms(dms.Data("Vehicle", 29, 3), _customerId)
            Catch
                clsDmsData.DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation)
            End Try
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnSms_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Field 29 value 4 must hold an address; value 1 supplies the name shown with it.
    ''' </summary>
    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        Try
            If dms.Data("Vehicle", 29, 4) = "" Then
                clsDmsData.DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email")
                Exit Sub
            End If


            Dim lfrm As New frmEmail
            lfrm.AddTo(dms.Data("Vehicle", 29, 1), dms.Data("Vehicle", 29, 4))
            lfrm.CustomerId = _customerId
            lfrm.ShowDialog()
            Try
                lfrm.Dispose()
                lfrm = Nothing
            Catch
            End Try
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnEmail_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' _cancel is set before raising CloseCustomer and closing, so a later SaveVehicleRecord call
    ''' returns without writing.
    ''' </summary>
    Private Sub frmReplaceVehicle_CloseCustomer() Handles frmReplaceVehicle.CloseCustomer
        Try
            _cancel = True
            RaiseEvent CloseCustomer()
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.frmReplaceVehicle_CloseCustomer - Error: " & ex.Message)
        End Try


    End Sub

    'Email and Text

#Region "Email"
    ''' <summary>
    ''' The four authorisation buttons pair a name field with an address field: 87 with 89 or 90,
    ''' and 91 with 93 or 94.
    ''' </summary>
    Private Sub dmsBtnJobAuthorisationEmailOne_Click(sender As Object, e As EventArgs)
        Try

            If dms.data("Vehicle", 87) = "" Then
                clsDmsData.DmsMsgbox("Name Cannot Be Blank")
                Exit Sub
            End If

            If dms.data("Vehicle", 89) = "" Then
                clsDmsData.DmsMsgbox("Email Address Cannot Be Blank")
                Exit Sub
            End If

            SendEmail(_customerId, dms.data("Vehicle", 87), dms.data("Vehicle", 89))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.dmsBtnJobAuthorisationEmailOne_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnJobAuthorisationEmailTwo_Click(sender As Object, e As EventArgs)
        Try

            If dms.data("Vehicle", 87) = "" Then
                clsDmsData.DmsMsgbox("Name Cannot Be Blank")
                Exit Sub
            End If

            If dms.data("Vehicle", 90) = "" Then
                clsDmsData.DmsMsgbox("Email Address Cannot Be Blank")
                Exit Sub
            End If

            SendEmail(_customerId, dms.data("Vehicle", 87), dms.data("Vehicle", 90))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.dmsBtnJobAuthorisationEmailTwo_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs)
        Try

            If dms.data("Vehicle", 91) = "" Then
                clsDmsData.DmsMsgbox("Name Cannot Be Blank")
                Exit Sub
            End If

            If dms.data("Vehicle", 93) = "" Then
                clsDmsData.DmsMsgbox("Email Address Cannot Be Blank")
                Exit Sub
            End If

            SendEmail(_customerId, dms.data("Vehicle", 91), dms.data("Vehicle", 93))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsButton3_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs)
        Try

            If dms.data("Vehicle", 91) = "" Then
                clsDmsData.DmsMsgbox("Name Cannot Be Blank")
                Exit Sub
            End If

            If dms.data("Vehicle", 94) = "" Then
                clsDmsData.DmsMsgbox("Email Address Cannot Be Blank")
                Exit Sub
            End If

            SendEmail(_customerId, dms.data("Vehicle", 91), dms.data("Vehicle", 94))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any empty argument is logged and the call returns without opening the email form.
    ''' </summary>
    Private Sub SendEmail(ByVal CustomerId As String, ByVal CustomerName As String, ByVal EmailAddress As String)
        Try
            If CustomerId = "" Or CustomerName = "" Or EmailAddress = "" Then
                WriteDiagnostics("Missing ID,CustomerName or EmailAddress in SendEmail()")
                Exit Sub
            End If

            Dim lfrm As New EvlaTo.frmEmail

            lfrm.AddTo(CustomerName, EmailAddress)
            lfrm.CustomerId = CustomerId
            lfrm.ShowDialog()
            lfrm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("Error Sending Email from frmCustomerVehicle.SendEmail(): " & ex.Message)
        End Try
    End Sub
#End Region

End Class
