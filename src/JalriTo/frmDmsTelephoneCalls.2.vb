' Shows one telephone follow-up call at a time from Items, writes the user's edits back, and lists
' the customer's other vehicles. _currI is a 1-based position, so every lookup reads Items(_currI
' - 1). ShowCall fills the labels and stores the call notes in dms, then runs CheckCallStatus and
' CheckIsBooked and sets the buttons last. HandleCheckBoxes keeps the five status boxes to one
' choice, and the shared _busy flag stops it from running while CheckCallStatus resets them.
' SaveCallItem reads the boxes and the dms values "CallNotes", "RejectReason" and "Reschedule"
' back into the item, and AcceptCallItem copies an item's fields into the _DATREC record that
' CheckIsBooked and DataVal read.
Imports DorleVo
Imports DmsObjects
Imports TalvoTia
Imports DmsInterfaces
Imports System.Drawing
Imports System.Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Stimulsoft.Report.Components
Imports DmsInterfaces.Message
Imports DevExpress.Utils

Partial Public Class frmDmsTelephoneCalls
    Inherits TalvoTia.frmDmsBase
#Region "Details Updates"

    Private Sub SaveRecord(ByVal ItemNumber As Integer)
    End Sub

    ''' <exclude/>
    Private Sub SaveCallItem()
        Try
            txtHidden.Focus()
            Dim CallItm As MimetoDataItem = Items(_currI - 1)
            ' Notes held in dms under "CallNotes" take priority, and the notes text box is used
            ' only when that value is empty.
            Dim CallNotes As String = dms.get_data("CallNotes")
            If CallNotes = "" Then
                CallNotes = dmsTxtCallNotes.Text
            End If
            ' The item is found by the 1-based _currI, so when _currI is 3 the item written is
            ' Items(2).
            With Items(_currI - 1)
                .TelephoneCallDetails.CallNotes = CallNotes
                ' The boxes are tested in this order, so if more than one is checked the last one
                ' wins: Complete over Rescheduled over Rejected over Wrong Number over No Answer.
                ' If no box is checked, Status keeps its previous value.
                If dmsChkNoAnswer.Checked Then
                    .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.NoAnswer
                End If
                If dmsChkIncorrect.Checked Then
                    .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.WrongNumber
                End If
                ' RejectedReason and RescheduleDate are always overwritten from dms, whatever the
                ' status, and CheckCallStatus sets those dms values to empty unless the item is
                ' Rejected or Rescheduled.
                .TelephoneCallDetails.RejectedReason = dms.get_data("RejectReason")
                If dmsChkRejected.Checked Then .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.Rejected
                .TelephoneCallDetails.RescheduleDate = dms.get_data("Reschedule")
                If dmsChkResched.Checked Then
                    .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.Rescheduled
                End If
                If cmdChkComplete.Checked Then
                    .TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.CallComplete
                End If
            End With
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.SaveCallItem - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Display Item Details"

    ''' <summary>
    ''' ItemNumber is 1-based, like _currI. The Load handler calls this only when Items holds at
    ''' least one entry.
    ''' </summary>
    Private Sub ShowCall(ByVal ItemNumber As Integer)
        Try
            Dim MyItem As MimetoDataItem = Items(ItemNumber - 1)
            ' The status text comes from TelephoneCallDetails' default member, looked up with the
            ' item's own Status value.
            lblSts.Text = MyItem.TelephoneCallDetails(MyItem.TelephoneCallDetails.Status)
            lblFUType.Text = MyItem.FollowUpType
            lblMobNo.Text = MyItem.CustomerMobileNumber
            lblMainTel.Text = MyItem.CustomerHomeTelephoneNumber
            ' The work number is shown only when the home number is empty.
            If MyItem.CustomerHomeTelephoneNumber = "" Then lblMainTel.Text = MyItem.CustomerWorkTelephoneNumber
            lblCustomerName.Text = MyItem.CustomerFullName
            lblEmailAddress.Text = MyItem.CustomerEmailAddress
            ' SVM separators become commas and each "]" becomes a line break. The postcode is
            ' added on a line of its own.
            Dim Address As String = MyItem.CustomerFullAddress("").Replace(clsDmsData.SVM, ",").Replace("]", vbCrLf) & _
                vbCrLf & MyItem.CustomerPostCode
            lblAddress.Text = Address
            lblVeh.Text = MyItem.VehicleMake & " " & MyItem.VehicleModel
            lblMileage.Text = MyItem.VehicleMileage
            lblVrm.Text = MyItem.VehicleRegistrationMark
            lblProfile.Text = MyItem.CustomerNumber
            lblNextSvc.Text = MyItem.NextServiceDate
            lblNextMot.Text = MyItem.NextMotDate
            ' SaveCallItem reads this "CallNotes" value back and prefers it to the notes text box.
            dms.set_data("CallNotes", MyItem.TelephoneCallDetails.CallNotes)
            CheckCallStatus()
            CheckIsBooked()
            ' CheckCallStatus sets _busy and clears it only when it succeeds, so clearing it here
            ' stops a failed reset from leaving HandleCheckBoxes blocked.
            _busy = False
            'Enabled Buttons According to Data
            btnCustEmail.Enabled = lblEmailAddress.Text.IndexOf("@") > 0
            btnCustSms.Enabled = Not (lblMobNo.Text = "")
            ShowItemNumber()
            ' This runs after CheckCallStatus and CheckIsBooked, so the final state of the Book
            ' button depends only on the user's privilege and whether the call is AppointmentBooked.
            btnBookAppt.Enabled = dmsuser.HasPrivilege("980") AndAlso Not MyItem.TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AppointmentBooked
            btnCancelAppt.Enabled = MyItem.TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AppointmentBooked
            ' Previous Contact is available only when the item's history records at least one
            ' action.
            If MyItem.History.numberOfActions > 0 Then
                btnPreviousContact.Enabled = True
            Else
                btnPreviousContact.Enabled = False
            End If
            dmsTxtCallNotes.Focus()
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.ShowCall - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The position shown is 1-based, for example "3 of 10" when _currI is 3.
    ''' </summary>
    Private Sub ShowItemNumber()
        Try
            lblRecs.Text = _currI & " of " & Items.Count
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.ShowItemNumber - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The booking reference is read from the _DATREC record that AcceptCallItem fills, not from
    ''' Items. Any non-empty reference locks booking, the reject reason and the notes. ShowCall
    ''' later resets the Book button by privilege and status.
    ''' </summary>
    Private Sub CheckIsBooked()
        Try
            Dim BookingRef As String = dms.get_data(_DATREC, CallItemFields.book_ref)
            Dim BookingEnable As Boolean = (BookingRef.Length = 0)
            btnBookAppt.Enabled = BookingEnable
            DmsCboRejectReason.Enabled = BookingEnable
            dmsTxtCallNotes.Enabled = BookingEnable
            If Not BookingEnable Then
                ' This line is written only when FullLog is set, because RegisterDiagnostics
                ' filters it.
                RegisterDiagnostics("Call-Item " & _currI & " - " & DataVal(CallItemFields.customer_name) &
                                    " Booking Details: " & BookingRef)
            End If
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.CheckIsBooked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub CheckForOtherVehicles(ByVal CustomerID As String)
        Try
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.CheckForOtherVehicles - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub CheckCallStatus()
        Try
            ' While _busy is set, HandleCheckBoxes returns at once, so clearing and setting the
            ' boxes here doesn't rewrite the status label.
            _busy = True
            dmsChkIncorrect.Checked = False
            dmsChkRejected.Checked = False
            dmsChkResched.Checked = False
            cmdChkComplete.Checked = False
            dmsChkNoAnswer.Checked = False
            ' All five boxes are cleared first, so statuses with no case below, such as
            ' AwaitingCall or AppointmentBooked, show with every box unchecked.
            Dim MyItem As MimetoDataItem = Items(_currI - 1)   'Use currentitem to set values
            ' A booked call locks the booking, Clear and the three group boxes. Any other status
            ' unlocks them.
            If MyItem.TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AppointmentBooked Then
                btnBookAppt.Enabled = False
                btnClear.Enabled = False
                GroupBox3.Enabled = False
                GroupBox6.Enabled = False
                GroupBox8.Enabled = False
            Else
                btnBookAppt.Enabled = True
                btnClear.Enabled = True
                GroupBox3.Enabled = True
                GroupBox6.Enabled = True
                GroupBox8.Enabled = True
            End If
            Select Case MyItem.TelephoneCallDetails.Status
                Case TelephoneCallData.CallStatuses.CallComplete : cmdChkComplete.Checked = True
                Case TelephoneCallData.CallStatuses.NoAnswer : dmsChkNoAnswer.Checked = True
                Case TelephoneCallData.CallStatuses.WrongNumber : dmsChkIncorrect.Checked = True
            End Select
            ' The reject reason is cleared for every item and set only for a Rejected one, so a
            ' previous item's reason doesn't carry over. Reschedule follows the same rule below.
            dms.set_data("RejectReason", String.Empty)
            Select Case MyItem.TelephoneCallDetails.Status
                Case TelephoneCallData.CallStatuses.Rejected
                    dmsChkRejected.Checked = True
                    dms.set_data("RejectReason", MyItem.TelephoneCallDetails.RejectedReason)
            End Select
            dms.set_data("Reschedule", String.Empty)
            Select Case MyItem.TelephoneCallDetails.Status
                Case TelephoneCallData.CallStatuses.Rescheduled
                    dmsChkResched.Checked = True
                    dms.set_data("Reschedule", MyItem.TelephoneCallDetails.RescheduleDate)
            End Select
            _busy = False
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.CheckCallStatus - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Check Call Boxes"

    ''' <summary>
    ''' _whichChk names the box that changed: 2 is Rescheduled, 3 Rejected, 4 Wrong Number, 5
    ''' Complete and 6 No Answer. Any other value changes nothing. Checking a box unchecks the other
    ''' four and sets the status label.
    ''' </summary>
    Private Sub HandleCheckBoxes()
        Try
            ' The method also returns at once while CheckCallStatus is resetting the boxes.
            If _busy Then Exit Sub
            _busy = True
            Select Case _whichChk
                Case 3 ' Rejected
                    If dmsChkRejected.Checked Then
                        dmsChkResched.Checked = False
                        dmsChkIncorrect.Checked = False
                        cmdChkComplete.Checked = False
                        dmsChkNoAnswer.Checked = False
                        lblSts.Text = "Customer Declined"
                        ' The label shows the reason only when one has already been stored in dms.
                        If Not dms.get_data("RejectReason") = "" Then lblSts.Text &= " " & dms.get_data("RejectReason")
                    End If
                Case 2 ' Rescheduled
                    If dmsChkResched.Checked Then
                        dmsChkRejected.Checked = False
                        dmsChkIncorrect.Checked = False
                        cmdChkComplete.Checked = False
                        dmsChkNoAnswer.Checked = False
                        lblSts.Text = "Call Rescheduled " & dms.get_dataDate("Reschedule")
                    End If
                Case 4 ' Wrong number
                    If dmsChkIncorrect.Checked Then
                        dmsChkResched.Checked = False
                        dmsChkRejected.Checked = False
                        cmdChkComplete.Checked = False
                        dmsChkNoAnswer.Checked = False
                        lblSts.Text = "Wrong Number - Advance Next Method"
                    End If
                ' Complete is the only case that also handles unchecking: it puts the label back
                ' to "Awaiting Call". In the other cases, unchecking leaves the label and the
                ' other boxes as they were.
                Case 5 ' Complete
                    If cmdChkComplete.Checked Then
                        dmsChkIncorrect.Checked = False
                        dmsChkRejected.Checked = False
                        dmsChkResched.Checked = False
                        dmsChkNoAnswer.Checked = False
                        ' Marking the call complete drops any pending reschedule date, so
                        ' SaveCallItem then stores an empty RescheduleDate.
                        dms.set_data("Reschedule", String.Empty)
                        lblSts.Text = "Mark Complete - Advance Next Method"
                    Else
                        lblSts.Text = "Awaiting Call"
                    End If
                Case 6 ' No answer
                    If dmsChkNoAnswer.Checked Then
                        dmsChkResched.Checked = False
                        dmsChkRejected.Checked = False
                        cmdChkComplete.Checked = False
                        dmsChkIncorrect.Checked = False
                        lblSts.Text = "No Answer - Remains on Call List"
                    End If
            End Select
            _busy = False
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.HandleCheckBoxes - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Display Additional Data"

    ''' <summary>
    ''' _otherVehicles comes from AnyOtherVehicles. The method sends the "addnl" record to the
    ''' program named below through dms.CallProg, reads the "others" record it returns, and fills
    ''' dmsTblAdditional. The panel is shown only when that result reports a count above zero.
    ''' </summary>
    Private Sub ShowAdditionalList()
        Try
            Dim row As Integer = 1
            Dim count As Integer = 1
            ' An empty _otherVehicles splits into one empty entry, which is still written at row
            ' 2.
            Dim oStr() As String = _otherVehicles.ToString.Split(clsDmsData.AM)
            Dim CallItm As CallItem = Items(_currI - 1)
            ' An existing "addnl" record is reset, so rows from a previous customer don't remain.
            If Not dms.RecordExists("addnl") Then dms.CreateRecordOnly("addnl") Else dms.resetrecord("addnl")
            RegisterDiagnostics("Looking to load additional vehicle data for " & CallItm.customerName)
            ' Row 0 holds the MimetoId. row is incremented before each write, so entries start at row
            ' 2. For example, three entries go to rows 2, 3 and 4.
            dms.set_data("addnl", 1, 0, 0, CallItm.MimetoId)
            For Each data As String In oStr
                row += 1
                dms.set_data("addnl", 1, row, 0, data)
            Next
            If Not dms.RecordExists("others") Then dms.CreateRecordOnly("others")
            dms.set_record("others", dms.CallProg("WIN.MIMETO.TEL.MULTIVEHICLE", dms.get_record("addnl")))
            row = 0
            ' The first value of the result is parsed as the count. A value that isn't a number
            ' throws, which goes to the Catch, and no table is shown.
            row = Integer.Parse(dms.get_data("others"))
            If row > 0 Then
                Dim answer As String() = dms.get_record("others").StringVal.Split(clsDmsData.AM)
                dmsTblAdditional.ClearTable()
                ColWidths()
                For Each line As String In answer
                    ' The first attribute is skipped and each later attribute becomes one table
                    ' row. A line with fewer than ten values, or a name with fewer than three
                    ' sub-values, throws and ends the loop in the Catch.
                    If count > 1 Then
                        Dim vars() As String = line.Split(clsDmsData.VM)
                        Dim cust() As String = vars(1).Split(clsDmsData.SVM)
                        Dim EndDate As String = String.Empty
                        If vars(3).Equals(String.Empty) Then
                            EndDate = ("n/a")
                        Else
                            EndDate = clsDmsData.DateFromPick(vars(3)).ToShortDateString
                        End If
                        ' The columns are value 2, the end date, the three name parts joined with
                        ' spaces, values 4, 5 and 8, "Yes" only when value 9 is exactly "1", and
                        ' then value 1 unchanged.
                        Dim rowItems() As String = {vars(2), EndDate, cust(0) & " " & cust(1) & " " & cust(2), vars(4), vars(5), vars(8), IIf(vars(9).Equals("1"), "Yes", "No"), vars(1)}
                        dmsTblAdditional.AddRow(rowItems, False)
                    End If
                    count += 1
                Next
                ' The labels behind the panel are dimmed before it is shown.
                DimForm(True)
                pnlAdditionalFrame.Visible = True
                ' "others" is deleted only after a result with rows. When the count is zero, the
                ' record stays until the next call replaces it.
                dms.DeleteRecordOnly("others")
            End If
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.ShowAdditionalList - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub AdditionalColumns()

    End Sub

    Private Sub ColWidths()

    End Sub

#End Region

    Private Sub SetNavButtons(ByVal CurrentIndex As Integer)

    End Sub

#Region "Other Functions"

    ''' <summary>
    ''' Resets the panel colours and enables Book by privilege "980". ShowCall sets Book again for
    ''' each item, using the privilege and the booked status.
    ''' </summary>
    Private Sub SetFormControls()
        Try
            pnlStatus.BackColor = Color.White
            pnlFUType.BackColor = Color.White
            pnlMob.BackColor = Color.White
            pnlTel.BackColor = Color.White
            btnBookAppt.Enabled = dmsuser.HasPrivilege("980")
            AdditionalColumns()
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.SetFormControls - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True gives the dark scheme used while the additional-vehicles panel is open, and False gives
    ''' the normal scheme. The email label changes only its text colour.
    ''' </summary>
    Private Sub DimForm(ByVal Flag As Boolean)
        Try
            If Flag Then
                lblCustomerName.BackColor = Color.LightSlateGray
                lblVeh.BackColor = Color.LightSlateGray
                lblVrm.BackColor = Color.LightSlateGray
                lblCustomerName.ForeColor = Color.WhiteSmoke
                lblEmailAddress.ForeColor = Color.WhiteSmoke
                lblVeh.ForeColor = Color.WhiteSmoke
                lblVrm.ForeColor = Color.WhiteSmoke
            Else
                lblCustomerName.BackColor = Color.WhiteSmoke
                lblVeh.BackColor = Color.WhiteSmoke
                lblVrm.BackColor = Color.WhiteSmoke
                lblCustomerName.ForeColor = Color.DarkBlue
                lblEmailAddress.ForeColor = Color.DarkBlue
                lblVeh.ForeColor = Color.DarkBlue
                lblVrm.ForeColor = Color.DarkBlue
            End If
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.DimForm - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub RegisterDiagnostics(ByVal Text As String)
        Try
            ' Text is written only when FullLog is set. Errors are always written directly through
            ' WriteDiagnostics.
            If FullLog Then WriteDiagnostics(Text)
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.RegisterDiagnostics - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads one field of the current call from _DATREC. It returns Nothing if the read fails.
    ''' </summary>
    Private Function DataVal(ByVal Field As CallItemFields) As String
        Try
            Dim Content As String = String.Empty
            Return dms.get_data(_DATREC, Field)
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.DataVal - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Scans the AM-separated entries of ErrorList and compares the part before the first "." with
    ''' CustomerID. For example, with entries C12.1, C12.2 and C7 and CustomerID C12, it returns 2
    ''' and _otherVehicles becomes C12.1, AM, C12.2.
    ''' </summary>
    Private Function AnyOtherVehicles(ByVal CustomerID As String) As Integer
        Try
            Dim OtherVehicles As Integer = 0
            Dim actID As String = String.Empty
            ' _otherVehicles is rebuilt on every call, so it holds only the matches for the latest
            ' customer.
            _otherVehicles = New StringBuilder
            For Each record As String In ErrorList.ToString.Split(clsDmsData.AM)
                actID = record
                ' An entry that starts with "." isn't split, because IndexOf must be above 0, so
                ' the whole entry is compared.
                If record.IndexOf(".") > 0 Then
                    record = record.Split(".")(0)
                End If
                If record.Equals(CustomerID) Then
                    OtherVehicles += 1
                    If _otherVehicles.Length > 0 Then _otherVehicles.Append(clsDmsData.AM)
                    _otherVehicles.Append(actID)
                End If
            Next
            Return OtherVehicles
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.AnyOtherVehicles - Error: " & ex.Message)
            ' For an Integer result, Nothing returns 0, the same as finding no matches.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Resets _DATREC and copies the item into it field by field. Itm itself isn't changed. The
    ''' result is False only when an exception is raised, and fields written before the failure stay
    ''' in the record.
    ''' </summary>
    Private Function AcceptCallItem(ByRef Itm As MimetoDataItem) As Boolean
        Dim Success As Boolean = True
        Try
            With dms
                .resetrecord(_DATREC)
                .set_data(_DATREC, CallItemFields.customer_number, Itm.CustomerNumber)
                .set_data(_DATREC, CallItemFields.folllow_up_type, Itm.FollowUpType)
                .set_data(_DATREC, CallItemFields.customer_name, Itm.CustomerFullName)
                .set_data(_DATREC, CallItemFields.customer_telephone_number, Itm.CustomerHomeTelephoneNumber)
                .set_data(_DATREC, CallItemFields.customer_mobile_number, Itm.CustomerMobileNumber)
                .set_data(_DATREC, CallItemFields.customer_address, Itm.CustomerFullAddress("").Replace(clsDmsData.SVM, ","))
                ' call_notes and additional_notes both receive the same CallNotes text.
                .set_data(_DATREC, CallItemFields.call_notes, Itm.TelephoneCallDetails.CallNotes)
                .set_data(_DATREC, CallItemFields.rej_notes, Itm.TelephoneCallDetails.RejectedReason)
                .set_data(_DATREC, CallItemFields.vehicle_reg, Itm.VehicleRegistrationMark)
                .set_data(_DATREC, CallItemFields.vehicle_mileage, Itm.VehicleMileage)
                .set_data(_DATREC, CallItemFields.vehicle_model_codes, Itm.VehicleModelCode)
                .set_data(_DATREC, CallItemFields.call_status, Itm.TelephoneCallDetails.Status.ToString)
                .set_data(_DATREC, CallItemFields.additional_notes, Itm.TelephoneCallDetails.CallNotes)
                .set_data(_DATREC, CallItemFields.book_ref, Itm.TelephoneCallDetails.BookingRef)
                .set_dataDate(_DATREC, CallItemFields.resch_date, Itm.TelephoneCallDetails.RescheduleDate)
                .set_data(_DATREC, CallItemFields.flag_rejected, IIf(Itm.TelephoneCallDetails.Rejected, "1", "0"))
                ' Every status except AwaitingCall counts as complete here, so NoAnswer, for
                ' example, stores "1".
                .set_data(_DATREC, CallItemFields.flag_call_complete, IIf(Itm.TelephoneCallDetails.Status = TelephoneCallData.CallStatuses.AwaitingCall, "0", "1"))
                .set_data(_DATREC, CallItemFields.customer_email_address, Itm.CustomerEmailAddress)
                .set_data(_DATREC, CallItemFields.mimeto_id, Itm.VehicleID)
                ' Controls are refreshed only after every field is written, so they show the whole
                ' new record.
                .RefreshControls()
            End With
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.AcceptCallItem - Error: " & ex.Message)
            Success = False
        End Try
        Return Success
    End Function

    Private Sub frmDmsTelephoneCalls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The form controls are set up before the first item is shown, so ShowCall's button
            ' settings for that item take effect last.
            SetFormControls()
            If Not IsNothing(ErrorList) Then
                btnErrors.Enabled = ErrorList.Length > 0
            End If
            ' ShowCall is skipped when Items is empty, because Items(_currI - 1) would be out of
            ' range.
            If Items.Count > 0 Then ShowCall(_currI)
        Catch ex As System.Exception
            WriteDiagnostics("JalriTo.frmDmsTelephoneCalls.frmDmsTelephoneCalls_Load - Error: " & ex.Message)
        End Try
    End Sub

#End Region
End Class
