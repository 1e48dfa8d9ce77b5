' Handles the actions on a list of telephone call items: moving between calls, booking an
' appointment through a late-bound JobCard, marking calls rejected or rescheduled, and editing the
' customer record. The call on screen is Items(_currI - 1), because _currI is a 1-based position.
' Each navigation handler calls SaveRecord for the current position before ShowCall loads another.
' Call fields live in the "CallItem" record, read and written through dms.data, with the status
' text kept in attribute 12. While pnlAdditionalFrame is visible, most actions only flash the
' panel through AdditionalFlicker and then return, so that frame must be closed with
' btnAdditionalClose first.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports JalriTo.TelephoneCallData
Imports DmsObjects
Imports PrideRel

Partial Public Class frmDmsTelephoneCalls

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Names the dms record that holds the current call's fields. The numeric attributes used below
    ''' index into it: 1 customer main id, 3 name, 4 telephone, 5 mobile, 6 address, 12 status, 14
    ''' reject reason, 16 reschedule date.
    ''' </summary>
    Private Const _DATREC As String = "CallItem"



    ''' <summary>
    ''' Books a service appointment for the current call. PrilaTec is loaded by name and called
    ''' late-bound, so renaming CreateAppointmentWithIfno, customerNumber or AppointmentDetails
    ''' there only fails at run time. GetMethod then returns Nothing, and the catch below logs the
    ''' error.
    ''' </summary>
    Private Sub BookAppointment()
        Dim APPTINFO As Object
        Dim oJobcard As Object
        Try
            ' This guard stops a booking while the additional frame is open; the panel is flashed
            ' instead.
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If

            RegisterDiagnostics("Attempting to obtain AppointmentInfo via PrilaTec...")
            Dim oDmsLoad As New Functions
            oJobcard = oDmsLoad.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")

            ' The customer number is set on the JobCard property and also passed as the only
            ' argument to the invoked method.
            oJobcard.customerNumber = Items(_currI - 1).CustomerNumber
            Dim bkGetAppointmentInfo As System.Reflection.MethodInfo = oJobcard.GetType().GetMethod("CreateAppointmentWithIfno")
            Dim args As Object() = {Items(_currI - 1).CustomerNumber}
            bkGetAppointmentInfo.Invoke(oJobcard, args)

            ' AppointmentDetails is read after the invoke. A Nothing result is treated as a failed
            ' booking.
            APPTINFO = oJobcard.AppointmentDetails

            If Not IsNothing(APPTINFO) Then
                ' Once a call is booked, clearing, rebooking and the editing group boxes are
                ' locked, and only cancellation stays available.
                btnClear.Enabled = False
                btnBookAppt.Enabled = False
                btnCancelAppt.Enabled = True
                GroupBox3.Enabled = False
                GroupBox6.Enabled = False
                GroupBox8.Enabled = False

                lblSts.Text = "Appointment Booked"
                With Items(_currI - 1)
                    .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AppointmentBooked
                    .TelephoneCallDetails.BookingRef = APPTINFO.AppointmentNumber
                    ' SVM is added only when notes already exist, so the first note never starts
                    ' with a separator. For example, notes "Left message" become "Left message" &
                    ' SVM & "Appointment Booked Appointment Number …".
                    If .TelephoneCallDetails.CallNotes <> String.Empty Then
                        .TelephoneCallDetails.CallNotes &= SVM
                    End If
                    .TelephoneCallDetails.CallNotes &= lblSts.Text & " Appointment Number " & APPTINFO.AppointmentNumber
                    ' The combined notes are copied into the "CallNotes" record so that the bound
                    ' notes control shows the same text as the item.
                    dms.data("CallNotes", 1, 0, 0) = .TelephoneCallDetails.CallNotes
                End With

                WriteDiagnostics("Appointment Booked: " & APPTINFO.DateOfAppointment & " " & APPTINFO.TimeOfAppointment & " Job No=" & APPTINFO.AppointmentNumber)
            Else
                btnCancelAppt.Enabled = False
                WriteDiagnostics("Appointment booking failed!")
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.BookAppointment - Error: {ex.Message}")
        End Try


    End Sub

    Private Sub dmsBtnBook_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Sets only the status text. Unlike dmsTxtResched_DmsUpdated, it leaves any reject reason in
    ''' attribute 14 untouched.
    ''' </summary>
    Private Sub dmsBtnResched_Click(sender As Object, e As EventArgs)
        Try
            dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rescheduled.ToString
            lblSts.Text = "Call Rescheduled"
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsBtnResched_Click - Error: {ex.Message}")
        End Try
    End Sub


    Private Sub dmsBtnReject_Click(sender As Object, e As EventArgs)
        Try
            Dim sReason As String = String.Empty
            ' The user is prompted only when no reason is stored yet. An empty reply exits before
            ' anything is written, so the status stays as it was.
            If dms.data(_DATREC, 14, 0, 0) = "" Then
                'Take in a reason why the call has been rejected
                sReason = dms.InputBox("Please enter a reason in the textbox provided", "Call Rejection Reason", "Customer not interested")
                If sReason.Length = 0 Then Exit Sub
                dms.data(_DATREC, 14, 0, 0) = sReason
                ' The controls are refreshed after the reason is stored, so the reject reason
                ' control shows it before the status changes.
                dms.RefreshControls()
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rejected.ToString
                lblSts.Text = "Customer Rejected"
            Else
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rejected.ToString
                lblSts.Text = "Customer Rejected"
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsBtnReject_Click - Error: {ex.Message}")
        End Try

    End Sub

    Private Sub ModifyCustomerRecord()

        Try
            Dim CU As New Customer
            ' The dialog is seeded with the item's VehicleId as the CustomerId. Every value
            ' written below comes from the dialog's object after it returns.
            CU.CustomerId = Items(_currI - 1).VehicleId
            CU.DisplayCustomerDialog()

            ' Both working records are created if they are missing, so the dms.data writes and the
            ' CallProg call below have a record to use.
            If dms.RecordExists("custadd") = False Then dms.CreateRecordOnly("custadd")
            If dms.RecordExists("addres") = False Then dms.CreateRecordOnly("addres")

            With CU
                dms.data(_DATREC, 3, 0, 0) = .CustomerName
                lblCustomerName.Text = .CustomerName

                dms.data(_DATREC, 4, 0, 0) = .CustomerTelephoneNo
                lblMainTel.Text = .CustomerTelephoneNo

                dms.data(_DATREC, 5, 0, 0) = .CustomerMobileNo
                lblMobNo.Text = .CustomerMobileNo

                dms.data(_DATREC, 1, 0, 0) = .CustomerMainId
                dms.data("custadd", 1, 0, 0) = .CustomerId


                ' The "WIN.CUSTOMER.ADDRESS" program receives the custadd record, which carries
                ' the chosen CustomerId, and its result replaces the addres record. Attribute 2 of
                ' the result is the address and attribute 1 is the postcode.
                dms.record("addres") = dms.CallProg("WIN.CUSTOMER.ADDRESS", dms.record("custadd"))
                dms.data(_DATREC, 6, 0, 0) = dms.data("addres", 2, 0, 0)


                Dim sPostcode As String = dms.data("addres", 1, 0, 0)
                ' VM separators in the stored address become line breaks, so each address part
                ' shows on its own line, with the postcode on the last line.
                lblAddress.Text = dms.data(_DATREC, 6, 0, 0).Replace(VM, vbNewLine) & vbNewLine & sPostcode
                dms.RefreshControls()
            End With

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.ModifyCustomerRecord - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub dmsBtnModifyCust_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dmsBtnNext_Click(sender As Object, e As EventArgs) Handles dmsBtnNext.Click

        Try

            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If

            ' Save and move happen only when a later item exists. For example, with Items.Count =
            ' 5 and _currI = 4, record 4 is saved and item 5 is shown.
            If _currI <= Items.Count - 1 Then
                SaveRecord(_currI)
                ShowCall(_currI + 1)
            End If
            ' Next stays enabled until _currI equals Items.Count, the last 1-based position. This
            ' check runs after ShowCall.
            If _currI = Items.Count Then
                dmsBtnNext.Enabled = False
            Else
                dmsBtnNext.Enabled = True
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.dmsBtnNext_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub dmsButtonPrev_Click(sender As Object, e As EventArgs) Handles dmsButtonPrev.Click

        Try
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If

            ' On the first item nothing is saved or shown, so pressing Previous there has no
            ' effect.
            If _currI <= 1 Then Exit Sub

            SaveRecord(_currI)
            ShowCall(_currI - 1)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.dmsButtonPrev_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ViewCustomerServiceHistory()
        Dim sCustomerMainId As String
        Dim sRegno As String
        Dim JobCard As Object
        Try
            sCustomerMainId = Items(_currI - 1).CustomerNumber
            sRegno = Items(_currI - 1).VehicleRegistrationMark
            ' The registration mark and the customer number are passed together, so the service
            ' history is for that customer's vehicle.
            JobCard = Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")
            JobCard.customerNumber = sCustomerMainId
            Dim bkViewServiceHistory As System.Reflection.MethodInfo = JobCard.GetType().GetMethod("viewServiceHistory")
            Dim args As Object() = {sCustomerMainId, sRegno}
            bkViewServiceHistory.Invoke(JobCard, args)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.ViewCustomerServiceHistory - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dmsTxtResched_DmsUpdated() Handles dmsTxtResched.DmsUpdated

        Try

            ' Status is derived from the fields in a fixed priority: a reschedule date first, then
            ' a reject reason, then attribute 15, and otherwise AwaitingCall. For example, with
            ' both a date and a reason set, the call becomes Rescheduled and the reason is
            ' cleared.
            If dms.dataDate(_DATREC, 16, 0, 0).Length > 0 Then
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rescheduled.ToString
                lblSts.Text = "Call Rescheduled"
                dms.data(_DATREC, 14, 0, 0) = String.Empty   ' Clear Reject Reason

            ElseIf dms.data(_DATREC, 14, 0, 0).Length > 0 Then
                lblSts.Text = "Customer Rejected"
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rejected.ToString
            ElseIf dms.data(_DATREC, 15, 0, 0).Length > 0 Then
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.AppointmentBooked.ToString
                lblSts.Text = "Appointment Booked"
            Else
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.AwaitingCall.ToString
                lblSts.Text = "Awaiting Call"
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsTxtResched_DmsUpdated - Error: {ex.Message}")
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same priority rules as dmsTxtResched_DmsUpdated. The two methods need to be changed
    ''' together or the status will depend on which control fired.
    ''' </summary>
    Private Sub DmsComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

        Try
            If dms.dataDate(_DATREC, 16, 0, 0).Length > 0 Then
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rescheduled.ToString
                lblSts.Text = "Call Rescheduled"
                dms.data(_DATREC, 14, 0, 0) = String.Empty   ' Clear Reject Reason

            ElseIf dms.data(_DATREC, 14, 0, 0).Length > 0 Then
                lblSts.Text = "Customer Rejected"
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rejected.ToString
            ElseIf dms.data(_DATREC, 15, 0, 0).Length > 0 Then
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.AppointmentBooked.ToString
                lblSts.Text = "Appointment Booked"
            Else
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.AwaitingCall.ToString
                lblSts.Text = "Awaiting Call"
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.DmsComboBox1_SelectedIndexChanged - Error: {ex.Message}")
        End Try


    End Sub

    Private Sub DmsCboRejectReason_DmsChanged() Handles DmsCboRejectReason.DmsChanged
        Try
            ' The status is set only when a reason is present. Clearing the reason here leaves the
            ' previous status in place.
            If dms.data(_DATREC, 14, 0, 0).Length > 0 Then ' Customer Rejected
                dms.data(_DATREC, 12, 0, 0) = CallItem.CallStatuses.Rejected.ToString
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.DmsCboRejectReason_DmsChanged - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub frmDmsTelephoneCalls_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Closing saves the current call. Any exception is logged rather than raised, so the
            ' form still closes.
            SaveCallItem()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.frmDmsTelephoneCalls_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ClearValues()
        Try

            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If

            ' A booked call cannot be cleared. If the item is not a MimetoDataItem, DirectCast
            ' throws, and the catch below logs the error.
            If DirectCast(Items(_currI - 1), MimetoDataItem).TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AppointmentBooked Then Exit Sub

            ' Unchecking these boxes can run their CheckedChanged handlers, which clear the
            ' related dms fields and refresh the controls.
            dmsChkIncorrect.Checked = False
            dmsChkRejected.Checked = False
            dmsChkResched.Checked = False
            dmsChkNoAnswer.Checked = False
            cmdChkComplete.Checked = False

            ' The reschedule, reject and notes records are emptied and the item is reset to
            ' AwaitingCall, returning the call to its starting state.
            dms.data("Reschedule", 1, 0, 0) = String.Empty
            dms.data("RejectReason", 1, 0, 0) = String.Empty
            dms.data("CallNotes", 1, 0, 0) = String.Empty
            Items(_currI - 1).TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AwaitingCall
            lblSts.Text = "Awaiting Call"
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.ClearValues - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub dmsBtnReschedClear_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dmsChkRejected_CheckedChanged(sender As Object, e As EventArgs) Handles dmsChkRejected.CheckedChanged
        Try
            ' _whichChk tells HandleCheckBoxes which box changed: 2 is reschedule, 3 is rejected
            ' and 4 is incorrect.
            _whichChk = 3
            HandleCheckBoxes()
            If dmsChkRejected.Checked = False Then
                ' Unticking Rejected removes the stored reason, so the status logic no longer sees
                ' a rejection.
                dms.data(_DATREC, 14, 0, 0) = String.Empty
                dms.RefreshControls()
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsChkRejected_CheckedChanged - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub dmsChkResched_CheckedChanged(sender As Object, e As EventArgs) Handles dmsChkResched.CheckedChanged
        Try
            _whichChk = 2
            HandleCheckBoxes()
            If dmsChkResched.Checked = False Then
                ' Unticking Reschedule clears the reschedule date in attribute 16, which the
                ' status logic checks first.
                dms.data(_DATREC, 16, 0, 0) = String.Empty
                dms.RefreshControls()
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsChkResched_CheckedChanged - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub dmsChkIncorrect_CheckedChanged(sender As Object, e As EventArgs) Handles dmsChkIncorrect.CheckedChanged
        Try
            _whichChk = 4
            HandleCheckBoxes()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.dmsChkIncorrect_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub dmsTxtCallNotes_DmsUpdated() Handles dmsTxtCallNotes.DmsUpdated
        Try
            If dms.data(_DATREC, 13, 0, 0) = String.Empty Then

            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmDmsTelephoneCalls.dmsTxtCallNotes_DmsUpdated - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If
            ' The current call is saved before jumping to the last position, which is Items.Count.
            SaveRecord(_currI)
            _currI = Items.Count
            ShowCall(_currI)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If
            ' The current call is saved before jumping to the first position, 1.
            SaveRecord(_currI)
            _currI = 1
            ShowCall(_currI)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.DmsButton1_Click_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnErrors_Click(sender As Object, e As EventArgs) Handles btnErrors.Click
        Try
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If

            ' Opens the additional list. The handlers that start with the pnlAdditionalFrame check
            ' are blocked until it is closed.
            ShowAdditionalList()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.btnErrors_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdditionalClose_Click(sender As Object, e As EventArgs) Handles btnAdditionalClose.Click
        Try
            ' Hiding the frame and calling DimForm(False) together return the form to normal use.
            pnlAdditionalFrame.Visible = False
            DimForm(False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.btnAdditionalClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles GroupBox1.MouseDown
        Try
            ' Clicks inside GroupBox1 while the frame is open only flash the panel, as a reminder
            ' to close it.
            If pnlAdditionalFrame.Visible Then
                AdditionalFlicker()
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.GroupBox1_MouseDown - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub FlickerRed()
        Try
            ' Red is the warning colour that AdditionalFlicker shows briefly.
            pnlAdditional.BackColor = Color.Red
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.FlickerRed - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub FlickerNormal()
        Try
            ' LightSteelBlue is the panel's resting colour, which AdditionalFlicker restores.
            pnlAdditional.BackColor = Color.LightSteelBlue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.FlickerNormal - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub AdditionalFlicker()
        Dim thdFlickerRed As System.Threading.Thread
        Dim thdFlickerNormal As System.Threading.Thread

        Try
            thdFlickerRed = New System.Threading.Thread(AddressOf FlickerRed)
            thdFlickerNormal = New System.Threading.Thread(AddressOf FlickerNormal)
            ' Refresh forces the red to paint at once. Sleep then blocks the UI thread for 500 ms,
            ' so without the refresh the red would never be seen before FlickerNormal restores the
            ' normal colour.
            pnlAdditional.BackColor = Color.Red
            pnlAdditional.Refresh()
            System.Threading.Thread.Sleep(500)
            FlickerNormal()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.AdditionalFlicker - Error: " & ex.Message)
        End Try
    End Sub

End Class
