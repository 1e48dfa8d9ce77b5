' Records one customer contact by filling the shared "Contact" record through dms calls. It saves
' the contact through a back-end program and forwards the activities that come back to the
' manufacturer interfaces the branch is licensed for. The constructor seeds the record and staff
' number, and HandleCreated sets defaults and clears _isInit so calendar events act only after
' setup. Saving starts from the Save button or from closing the form; _isClosing stops the two
' paths from saving twice and tells the Closing handler whether to cancel. Two scheduler tabs, the
' staff member's week of appointments and a chosen demo vehicle's diary, load on first view and
' reload when their visible dates move. They open frmCustomerAppointment to view or book slots,
' and send dragged appointments back to the server.
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports DmsManufacturerInterfaces
Imports System.ComponentModel

''' <summary>
''' The form edits the "Contact" record by field number: 1 holds notes, 3 the next contact date, 4 a
''' time, 5 value 1 and 10 the staff number, 7 the follow-up type text, 8 value 1 the contact type
''' code, 11 the customer, 15 extra reviewers, 16 the enquiry, and 18 and 19 licence flags.
''' </summary>
Public Class frmRecordCustomerContact

    ''' <summary>
    ''' True when the form was opened as a follow-up. HandleCreated then ticks chkFollowUp, and with
    ''' an enquiry number it locks the enquiry-type boxes.
    ''' </summary>
    Private _followUp As Boolean = False
    ''' <summary>
    ''' Written to field 16 on save and passed to every appointment form. When it is non-empty,
    ''' HandleCreated sets which enquiry-type boxes are enabled.
    ''' </summary>
    Private _enquiryNo As String
    ''' <summary>
    ''' The customer id exactly as the caller passed it, which may carry a "."-suffix.
    ''' MainCustomerid strips the suffix for field 11. The letter and manufacturer paths use the
    ''' full value.
    ''' </summary>
    Private _customerid As String
    ''' <summary>
    ''' Guard shared by SaveContact, the Closing handler and the buttons. Once true, a later Close
    ''' skips the save; SaveContact resets it to false when a save fails before the back-end stores
    ''' the contact, which makes the Closing handler cancel.
    ''' </summary>
    Private _isClosing As Boolean = False
    ''' <summary>
    ''' Raised only after a saved contact has gone through the manufacturer updates, just before the
    ''' form closes.
    ''' </summary>
    Public Event contactCreated()

    ''' <summary>
    ''' Set after the appointment tab is first shown, so switching back to that tab does not query
    ''' the server again.
    ''' </summary>
    Private _calAppointmentLoaded As Boolean = False
    ''' <summary>
    ''' This holds the internal date of the first day last loaded into the appointment calendar.
    ''' </summary>
    Private _date As String = ""
    ''' <summary>
    ''' Internal date of the first visible test-drive day at the last load.
    ''' CalTestDrive_VisibleIntervalChanged compares against it to decide whether to reload.
    ''' </summary>
    Private _testDriveDate As String = ""
    ''' <summary>
    ''' Staff number that calendar queries, new appointments and field 10 of the saved contact use.
    ''' The constructor sets it to the current user, or to the salesman when one is given.
    ''' </summary>
    Private _staffno As String = ""

    ''' <summary>
    ''' Vehicle id from column 0 of the selected test-drive row. It is empty until a row is picked,
    ''' and new test-drive bookings are refused while it is empty.
    ''' </summary>
    Private _vehId As String = ""
    ''' <summary>
    ''' Set after the demo-vehicle list has been requested once. Because PopulateTestDrive is Async
    ''' Sub, this flag is set as soon as the first await begins, not when loading ends.
    ''' </summary>
    Private _rptTestDriveLoaded As Boolean = False
    ''' <summary>
    ''' The interval last picked or dropped on either calendar. The booking and drop handlers read
    ''' its start to work out the day of the week and to block past dates.
    ''' </summary>
    Private _selectedTime As TimeInterval
    ''' <summary>
    ''' True until HandleCreated finishes, so the VisibleIntervalChanged and caption handlers ignore
    ''' events raised while the calendars are first positioned.
    ''' </summary>
    Private _isInit As Boolean = True
    ''' <summary>
    ''' Registration from column 4 of the selected test-drive row, passed to a new test-drive
    ''' booking.
    ''' </summary>
    Private _regNo As String

    ''' <summary>
    ''' Only builds the in-memory Contact record; nothing is read from the form here, because the
    ''' controls are set up later in HandleCreated. A non-empty salesman replaces the logged-in user
    ''' everywhere the form uses a staff number.
    ''' </summary>
    Public Sub New(ByVal custid As String, ByVal followUp As Boolean, ByVal enquiryNo As String, ByVal salesman As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Starts _date at today so it holds a date number before any calendar load replaces it.
        _date = dms.Date
        _staffno = dmsuser.StaffNo


        ' Add any initialization after the InitializeComponent() call.
        _customerid = custid

        ' A fresh "Contact" record is built from the TEMP entry of the PARAMETERS file. All later
        ' field writes in this form go into this record until SaveContact sends it.
        dms.createrecord("Contact", "PARAMETERS", "TEMP", DorleVo.clsDmsData.ReadAction.CreateRecordOnly)

        _followUp = followUp ' True = Followup, False = New task

        _enquiryNo = enquiryNo

        ' HandleCreated fills field 5 value 1 only when it is empty, so the salesman written here
        ' is not overwritten by the current user.
        If Not salesman = "" Then
            dms.set_data("Contact", 5, 1, 0, salesman)
            dms.set_data("Contact", 10, 0, 0, salesman)

            _staffno = salesman
        End If

    End Sub
    ''' <summary>
    ''' Shows a message through User.Diag only when both dmsuser and User.Diag exist. Any failure is
    ''' logged and never reaches the caller.
    ''' </summary>
    Private Sub Diagnostics(ByVal text As String)
        Try
            If Not IsNothing(dmsuser) AndAlso Not IsNothing(User.Diag) Then User.Diag.ShowMsg(text)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.Diagnostics - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Base customer id used for field 11. For example, "1234.2" gives "1234", and an id without a
    ''' dot is returned unchanged. A null id throws inside the Try, so the property returns Nothing.
    ''' </summary>
    Private ReadOnly Property MainCustomerid() As String
        Get
            Try

                If _customerid.IndexOf(".") <> -1 Then
                    Return _customerid.Split("."c)(0)
                End If

                Return _customerid
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerContact.MainCustomerid - Error: " & ex.Message, Nothing)

                Return Nothing
            End Try

        End Get
    End Property


    ''' <summary>
    ''' Validates the follow-up date, fills the remaining Contact fields, and writes the notes in
    ''' chunks. It calls WIN.CUSTOMER.CONTACT, which returns the "fgaAct" record. Unless field 1 of
    ''' that record is "0", it sends the activities to each licensed manufacturer interface, raises
    ''' contactCreated and closes the form.
    ''' </summary>
    Private Sub SaveContact()
        Dim contactSaved As Boolean = False
        Try

            WriteDiagnostics("Saving Contact...", Nothing)

            ' A missing review date on a contact that is neither a lost sale nor a note does not
            ' save. The user is asked whether to throw the contact away.
            If CheckForFollowUpDate() = False Then
                ' When reached from the Closing handler, _isClosing is already true, so the form
                ' closes without asking and nothing is saved.
                If _isClosing Then Return
                ' Answering No keeps the form open and turns Save back on, because BtnSave_Click
                ' disabled it before calling here.
                If dms.DMSMsgbox("All non lost sale contacts must have a future review date, reject this Contact?", MsgBoxStyle.YesNo, "Customer Contact") = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Return
                End If

                ' Set before Close so the Closing handler lets the form go without trying to save
                ' again.
                _isClosing = True
                Me.Close()
            Else
                ' These fields are written only here, at save time, so the final staff number,
                ' base customer id and enquiry number apply even if the fields were changed
                ' earlier.
                dms.set_data("Contact", 10, 0, 0, _staffno)
                dms.set_data("Contact", 11, 0, 0, MainCustomerid)
                dms.set_data("Contact", 16, 0, 0, _enquiryNo)

                ' Built before the back-end call. It is used only later, when the FGAUK licence is
                ' present, to check the dealer and send activities.
                Dim nfga As NavigatorFga = New NavigatorFga(dmsuser.BranchNo, "", "")

                ' Fields 18 and 19 tell the back-end program which manufacturer interfaces are
                ' licensed, as "1" or "0". The same licence checks choose the NavigatorNrca and
                ' NavigatorSGB steps further down.
                If CBool(dms.hasLicence("NRCA")) = True Then
                    dms.set_data("Contact", 18, 0, 0, "1")
                Else
                    dms.set_data("Contact", 18, 0, 0, "0")
                End If

                If CBool(dms.hasLicence("SUZUKICA")) = True Then
                    dms.set_data("Contact", 19, 0, 0, "1")
                Else
                    dms.set_data("Contact", 19, 0, 0, "0")
                End If

                ' An empty "fgaAct" record is prepared before the notes are written, so it exists
                ' even if the back-end call below fails.
                dms.CreateRecordOnly("fgaAct")
                ' The notes are read back from field 1 value 0 and rewritten as one value per
                ' chunk, starting at value 1. The record is written after each chunk.
                Dim def As String = dms.get_data("Contact", 1, 0, 0)
                Dim lines As New List(Of String)
                Dim indexCnt As Integer = 0
                ' Empty notes skip the loop, so field 1 is not rewritten and no chunk is written.
                ' For 100 characters with spaces at 55 and 70, the chunks are 0-54 and 56-99
                ' (see NoteLines).
                For Each chunk As String In NoteLines(def)
                    indexCnt += 1
                    lines.Add(chunk)
                    dms.set_data("Contact", 1, indexCnt, 0, chunk)
                    dms.WriteRecord("Contact")
                Next

                ' The whole Contact record goes to WIN.CUSTOMER.CONTACT, and the reply replaces
                ' "fgaAct". From this point the contact counts as stored, so a later exception no
                ' longer reopens the form for another try.
                dms.set_record("fgaAct", dms.CallProg("WIN.CUSTOMER.CONTACT", dms.get_record("Contact")))
                contactSaved = True


                '-------------------------------------------------------------------------
                '    ROUTINE: CheckError
                '
                ' DESCRIPTION: If we are the calling program, see if there was an error
                '-------------------------------------------------------------------------
                If CStr(dms.get_data("fgaAct", 1, 0, 0)) = "0" Then
                    ' If field 1 of the returned record is "0", the save stops here. No
                    ' manufacturer update runs and contactCreated is not raised. When shown
                    ' modally, _isClosing is set so the close that follows does not save again.
                    If Modal Then _isClosing = True
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Return
                End If

                ' FGAUK activities are sent only when the licence is present and nfga reports the
                ' branch's dealer as active. An inactive dealer is only logged.
                If CBool(dms.hasLicence("FGAUK")) = True Then

                    If nfga.DealerIsActive Then

                        ' Field 3 of the reply holds the number of activities. If it is missing or
                        ' not a number, the count stays 0 and nothing is sent.
                        Dim count As Integer = 0

                        Try
                            count = Integer.Parse(dms.get_data("fgaAct", 3, 0, 0))

                        Catch

                        End Try

                        ' Any error while sending is logged and swallowed. PleaseWaitClear runs
                        ' after the Try, so the wait message is always removed.
                        If count > 0 Then
                            dms.PleaseWait("Updating FGAUK with customer contact details...")
                            Try

                                WriteDiagnostics("FGAUK interactions are active for this dealer:", Nothing)
                                WriteDiagnostics("FGAUK end-point url: " & nfga.EndPointUrl, Nothing)
                                WriteDiagnostics(count & " activities returned", Nothing)
                                ' Codes already sent during this save are kept in a 1-based
                                ' Collection. Only the first activity with each FGA code is sent;
                                ' for codes A, B, A the first two go out and the third is skipped.
                                ' An empty code is never sent.
                                Dim fgaCodeUsed As New Collection()

                                For actIdx As Integer = 1 To count
                                    Dim leadId As String = dms.get_data("fgaAct", 4, actIdx, 0)
                                    Dim description As String = dms.get_data("fgaAct", 5, actIdx, 0)
                                    Dim dateTime As String = dms.get_data("fgaAct", 6, actIdx, 0)
                                    Dim dispo As String = dms.get_data("fgaAct", 7, actIdx, 0)
                                    Dim fgaCode As String = dms.get_data("fgaAct", 8, actIdx, 0)
                                    Dim nextContactDate As String = dms.get_data("fgaAct", 9, actIdx, 0)
                                    Dim nextContactReason As String = dms.get_data("fgaAct", 10, actIdx, 0)

                                    If Not fgaCode = "" Then
                                        Dim usedAlready As Boolean = False
                                        For i As Integer = 1 To fgaCodeUsed.Count
                                            If fgaCode = fgaCodeUsed(i) Then
                                                usedAlready = True
                                            End If
                                        Next

                                        If Not usedAlready Then
                                            fgaCodeUsed.Add(fgaCode)

                                            Dim logStr As String = "Sending activity number " & actIdx & " with FGACODE=" & fgaCode
                                            logStr &= " described as " & description & " LEADID=" & leadId & " DATESTAMP=" & dateTime
                                            WriteDiagnostics(logStr, Nothing)

                                            ' Each activity is sent alone, as a one-element array.
                                            ' The returned dispositions are only written to the
                                            ' diagnostics and never change the flow of the save.
                                            Dim activity As DmsAdf.Activity = nfga.MakeFgaActivity(leadId, NavigatorFga.GetActivityType(fgaCode), description, dispo, nextContactDate, nextContactReason)

                                            Dim dispoResult As NavigatorFga.DispositionResult = nfga.SendActivity(New DmsAdf.Activity() {activity})

                                            WriteDiagnostics("Response from FGA:", Nothing)
                                            WriteDiagnostics(nfga.LastResponseText, Nothing)

                                            WriteDiagnostics("Returned from FGAUK send disposition, Result:", Nothing)
                                            WriteDiagnostics("Count of responses = " + dispoResult.ResponseCount.ToString(), Nothing)
                                            For responseItemCounter = 1 To dispoResult.ResponseCount
                                                WriteDiagnostics("Response Item " & responseItemCounter & " Response Code : " & dispoResult(responseItemCounter).ResponseCode, Nothing)
                                                WriteDiagnostics("Response Item " & responseItemCounter & " Success       : " & dispoResult(responseItemCounter).Successful.ToString(), Nothing)
                                                WriteDiagnostics("Response Item " & responseItemCounter & " Message       : " & dispoResult(responseItemCounter).ErrorMessage, Nothing)
                                            Next

                                        End If

                                    End If
                                Next

                                ' Terminate runs only when every send got through. An exception
                                ' skips it and goes straight to the catch.
                                WriteDiagnostics("Terminating FGA class...", Nothing)
                                nfga.Terminate()

                            Catch ex As Exception
                                WriteDiagnostics("Error with FGAUK Activity: " & ex.Message, Nothing)
                            End Try

                            dms.PleaseWaitClear()
                        End If

                    Else
                        WriteDiagnostics("FGAUK is not active for this dealer", Nothing)
                    End If

                End If


                'NRCA begin -----------------------------------------------------------------------------------------------------
                If CBool(dms.hasLicence("NRCA")) = True Then
                    ' The customer id is put in front of the reply's contents, separated by the
                    ' attribute mark, so the first field of "nrca" is the full _customerid and
                    ' each reply field moves up by one.
                    Dim act As String = dms.get_record("fgaAct").StringVal
                    Dim acts() As String = act.Split(CChar(DorleVo.clsDmsData.AM))
                    dms.CreateRecordOnly("nrca")
                    dms.get_record("nrca").StringVal = _customerid & dms.AM & dms.get_record("fgaAct").StringVal

                    ' The interface is built for the current user's branch and staff number, not
                    ' for the salesman in _staffno. The wait message is cleared in Finally, but an
                    ' error from addActivity still goes to SaveContact's catch.
                    Dim API As NavigatorNrca = New NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)
                    dms.PleaseWait("Updating NRCA with customer contact details...")
                    Try
                        API.addActivity(dms.get_record("nrca"))
                    Finally
                        dms.PleaseWaitClear()
                    End Try

                End If
                'NRCA end -------------------------------------------------------------------------------------------------------

                'Suzuki begin -----------------------------------------------------------------------------------------------------
                If CBool(dms.hasLicence("SUZUKICA")) = True Then
                    ' Same layout as the NRCA step: the customer id first, then the whole "fgaAct"
                    ' reply, passed to NavigatorSGB.
                    Dim act As String = dms.get_record("fgaAct").StringVal
                    Dim acts() As String = act.Split(CChar(DorleVo.clsDmsData.AM))
                    dms.CreateRecordOnly("sgb")
                    dms.get_record("sgb").StringVal = _customerid & dms.AM & dms.get_record("fgaAct").StringVal

                    Dim API As NavigatorSGB = New NavigatorSGB(dmsuser.BranchNo, dmsuser.StaffNo)
                    dms.PleaseWait("Updating Suzuki with customer contact details...")
                    Try
                        API.addActivity(dms.get_record("sgb"))
                    Finally
                        dms.PleaseWaitClear()
                    End Try
                End If
                'Suzuki end -------------------------------------------------------------------------------------------------------

                Diagnostics("Invoking Event: contactCreated()")

                ' Listeners hear about the contact only after every licensed manufacturer update
                ' has run without throwing.
                RaiseEvent contactCreated()

                ' _isClosing is set before Close, so the Closing handler does not save the same
                ' contact a second time.
                _isClosing = True
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.SaveContact - Error: " & ex.Message, Nothing)
            ' Only a contact the back-end has not yet stored is kept open for another try.
            If Not contactSaved Then
                _isClosing = False
                btnSave.Enabled = True
                dms.DMSMsgbox("The contact could not be saved: " & ex.Message, MsgBoxStyle.OkOnly, "Customer Contact")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns False only when field 3 is empty, the lost-sale box is clear, and field 8 value 1 is
    ''' not "7", the code chkNote writes. Any exception also returns False, so SaveContact then
    ''' treats the contact as having no review date.
    ''' </summary>
    Private Function CheckForFollowUpDate() As Boolean
        Try
            Dim nextContactDate As String = dms.get_data("Contact", 3, 0, 0)
            Dim isLostSale As Boolean = chkLostSale.Checked
            ' res is False for a note, and notes are let through without a date.
            Dim res As Boolean = dms.get_data("Contact", 8, 1, 0) <> "7"

            If nextContactDate.Equals(String.Empty) And isLostSale = False And res = True Then Return False

            Return True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.CheckForFollowUpDate - Error: " & ex.Message, Nothing)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs once the window handle exists, so the checkbox changes made here fire
    ''' ChkColdCall_CheckedChanged and write field 8.
    ''' </summary>
    Private Sub FrmRecordCustomerContact_HandleCreated(sender As Object, e As System.EventArgs) Handles Me.HandleCreated
        Try

            ' Field 5 value 1 is filled only when empty, keeping a salesman the constructor
            ' already set.
            If dms.get_data("Contact", 5, 1, 0) = "" Then
                dms.set_data("Contact", 5, 1, 0, _staffno)
            End If

            ' Starts the contact type as "2", the new-enquiry code. A follow-up moves it to "3",
            ' and the stored default may move it to "4" through the checkbox handler.
            dms.set_data("Contact", 8, 1, 0, "2")

            If _followUp = True Then
                chkFollowUp.Checked = True
            Else
                ' For a new contact, the PARAMETERS entry DEFAULT.ENQUIRY.VEHICLE.TYPE decides the
                ' starting box: "1" ticks used enquiry, any other value ticks new enquiry.
                dms.createrecord("newOrUsed", "PARAMETERS", "DEFAULT.ENQUIRY.VEHICLE.TYPE", DorleVo.clsDmsData.ReadAction.ReadRecord)
                If dms.get_data("newOrUsed", 1, 0, 0) = "1" Then
                    chkUsedEnquiry.Checked = True
                Else
                    chkNewEnquiry.Checked = True
                End If
            End If

            ' Keeps a copy of the current "Customer" record's string in Tag.
            Me.Tag = dms.get_record("Customer").StringVal

            ' Weeks start on Monday, which the drop handlers rely on when they turn a day into a
            ' week start and a day number from 1 to 7.
            calAppointment.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday
            calTestDrive.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday

            ' These moves raise VisibleIntervalChanged while _isInit is still true, so no calendar
            ' is loaded before its tab is chosen.
            calAppointment.GoToToday()
            calTestDrive.GoToToday()

            ' With an enquiry number, a follow-up keeps its type fixed by disabling the type
            ' boxes, while a new contact leaves them enabled. Order taken is enabled in both
            ' cases.
            If Not _enquiryNo = "" Then
                If _followUp Then
                    chkColdCall.Enabled = False
                    chkNewEnquiry.Enabled = False
                    chkUsedEnquiry.Enabled = False
                    chkOrderTaken.enabled = True
                Else
                    chkColdCall.Enabled = True
                    chkNewEnquiry.Enabled = True
                    chkUsedEnquiry.Enabled = True
                    chkOrderTaken.enabled = True
                End If

            End If

            ' Cleared last so the calendar handlers start acting only after all defaults above are
            ' in place. If an earlier step throws, it stays true.
            _isInit = False

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Save is disabled first so a second click cannot start another save. SaveContact turns it
    ''' back on only when the contact stays open.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            btnSave.Enabled = False

            SaveContact()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form any other way, such as the window's close box, also saves. _isClosing is
    ''' set before the save so SaveContact can tell it was called while closing.
    ''' </summary>
    Private Sub FrmCustomerContact_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            If _isClosing = False Then
                _isClosing = True
                SaveContact()
                ' SaveContact resets _isClosing to false only when a save fails before the
                ' back-end stores the contact, so the close is cancelled and the form stays open.
                If Not _isClosing Then e.Cancel = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Marks the form as closing first, so the Closing handler neither saves nor checks the review
    ''' date.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            _isClosing = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The user picks a letter file on the server. WIN.MAILSHOT.SEND.LETTER builds the "Letters"
    ''' record from it, and WordMerge prints that record. Any failure is only logged.
    ''' </summary>
    Private Sub BtnSendLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendLetter.Click
        Try
            Dim wm As New EvlaTo.WordMerge()

            Dim letter As String = wm.ChooseLetterFileOnServer("", Nothing)

            dms.CreateRecordOnly("Letters")

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "")
            ' "tmp" fields: 2 is the chosen letter, 3 and 4 are the logged-in user's number and
            ' name, and 5 is the full customer id with any "."-suffix. Field 1 is sent empty.
            dms.set_data("tmp", 2, 0, 0, letter)
            dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffName)
            dms.set_data("tmp", 5, 0, 0, _customerid)
            dms.set_record("Letters", dms.CallProg("WIN.MAILSHOT.SEND.LETTER", dms.get_record("tmp")))

            wm.PrintLetters(dms.get_record("Letters"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnSendLetter_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Field 15 is replaced by the chosen staff list only when the picker returns OK. Cancelling
    ''' leaves any earlier list in place.
    ''' </summary>
    Private Sub BtnMoreReviews_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreReviews.Click
        Try
            Using frm As ChooseStaff = New ChooseStaff
                If frm.ShowDialog = DialogResult.OK Then
                    dms.set_data("Contact", 15, 0, 0, frm.StaffList)
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnMoreReviews_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each tab loads its data the first time it is selected. Later changes to the visible dates
    ''' are handled by the calendars' VisibleIntervalChanged handlers, not here.
    ''' </summary>
    Private Sub TabEnquiry_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabEnquiry.SelectedPageChanged
        Try
            Select Case tabEnquiry.SelectedTabPage.Name
                Case "tabAppointment"
                    If Not _calAppointmentLoaded Then
                        PopulateAppointmentCalendar()
                        ' The flag is set only after the load returns, and the load catches its
                        ' own errors, so a failed load is not tried again on the next visit to the
                        ' tab.
                        _calAppointmentLoaded = True
                    End If

                Case "tabTestDrive"
                    If Not _rptTestDriveLoaded Then
                        PopulateTestDrive()
                        _rptTestDriveLoaded = True
                    End If

            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.tabEnquiry_TabIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Sets the work hours from the user's shift, then calls WIN.SALES.ENQUIRY.CALENDAR.WEEK for
    ''' _staffno and the first visible date. The reply is read as seven values, one per day from
    ''' that date, each holding several appointments.
    ''' </summary>
    Private Sub PopulateAppointmentCalendar()
        Try

            dms.PleaseWait("Loading Calendar")

            Dim weekStr As String
            Dim calAppStart, calAppEnd As String
            ' Shift times are seconds after midnight. For example, 30600 gives 30600 / 60 / 60 =
            ' 8.5, which truncates to 8 hours, and 510 − 480 = 30 minutes, so the day shows from
            ' 08:30.
            calAppStart = dmsuser.ShiftStartTime()
            calAppEnd = dmsuser.ShiftEndTime()

            'Create resources on transient basis for all configured members
            calAppStorage.Resources.Add(calAppointment.Storage.CreateResource("Week appointments"))

            With Me.calAppointment
                Dim hh As Integer = CInt(Math.Truncate((CInt(calAppStart) / 60) / 60))
                Dim mm As Integer = CInt((CInt(calAppStart) / 60) - (hh * 60))
                Dim hhStr As String = CStr(Math.Truncate((CInt(calAppEnd) / 60) / 60))
                Dim mmStr As Integer = CInt((CInt(calAppEnd) / 60) - (CDbl(hhStr) * 60))

                .Views.DayView.WorkTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.DayView.VisibleTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.DayView.WorkTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.DayView.VisibleTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.FullWeekView.WorkTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.FullWeekView.WorkTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.FullWeekView.VisibleTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)

            End With

            'Get the current date from the calendar control
            _date = dms.Iconv(calAppointment.Start.ToString("dd/MM/yyyy"), "D")
            ' _date now holds the internal date number of the first visible day. Day i of the
            ' reply is placed on _date + i − 1.
            Dim dayDate As Date = calAppointment.Start.Date
            weekStr = _date

            'Get the list of appointments
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("calendar")
            dms.set_data("tmp", 1, 0, 0, _staffno)
            dms.set_data("tmp", 2, 0, 0, _date)
            dms.set_record("calendar", dms.CallProg("WIN.SALES.ENQUIRY.CALENDAR.WEEK", dms.get_record("tmp")))

            ' With an empty reply the method returns before clearing, so appointments already in
            ' the storage stay on screen.
            If dms.get_Dcount("calendar", 0, 0) <= 0 Then
                dms.PleaseWaitClear()

                Return
            End If

            ' The old contents are cleared only when new data came back, so the calendar is
            ' rebuilt rather than added to.
            calAppointment.GoToDate(calAppointment.Start.Date)

            'Delete all of our minor schedulers appointments and resources
            calAppStorage.Appointments.Clear()
            calAppStorage.Resources.Clear()

            'Loop through day-appointment records and fill Calendar control
            Dim appt As DevExpress.XtraScheduler.Appointment = Nothing
            Dim resStr As String() = Nothing

            For i As Integer = 1 To 7
                Dim loopCount As Integer = dms.get_Dcount("calendar", 1, i)
                Dim currentDate As Date = calAppointment.Start.Date
                currentDate.AddDays(i - 1)
                ' weekStr is the internal date of day i. For example, with _date 20000, day 3 uses
                ' 20002, which DateOConv turns back into a displayed date.
                weekStr = CStr(CDbl(_date) + i - 1)

                For j As Integer = 1 To loopCount
                    appt = calAppStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)

                    Dim apptSubject As String = ""
                    Dim apptDescription As String = ""
                    Dim apptLabelKey As String = ""
                    Dim apptStatusKey As String = ""

                    ' Start and end are seconds after midnight. For example, 34200 gives Int(34200
                    ' / 3600) = 9 hours and (34200 Mod 3600) / 60 = 30 minutes. A zero minute
                    ' becomes "00", which CInt still reads as 0.
                    Dim startHrs As String = CStr(Int(CDbl(dms.get_datanumeric("calendar", 2, i, j)) / 3600))
                    Dim startMng As String = CStr(Int((CDbl(dms.get_datanumeric("calendar", 2, i, j)) Mod 3600) / 60))
                    If startMng = "0" Then startMng = "00"

                    Dim EndHrs As String = CStr(Int(CDbl(dms.get_datanumeric("calendar", 3, i, j)) / 3600))
                    Dim EndMng As String = CStr(Int((CDbl(dms.get_datanumeric("calendar", 3, i, j)) Mod 3600) / 60))
                    If EndMng = "0" Then EndMng = "00"

                    Dim ApptTime As String = startHrs & ":" & startMng & " - " & EndHrs & ":" & EndMng

                    apptSubject = dms.get_data("calendar", 4, i, j)
                    apptDescription = dms.get_data("calendar", 5, i, j)
                    apptStatusKey = dms.get_data("calendar", 6, i, j)
                    apptLabelKey = dms.get_data("calendar", 8, i, j)

                    ' For label "3" the subject comes from field 5 and the description is field 6
                    ' alone. Other labels put field 5, a CRLF and field 6 into the description.
                    ' The edit handler splits on the newline and reads a second part only when the
                    ' label is not "3", so the two places must keep the same layout.
                    If Not apptLabelKey = "3" Then
                        appt.Subject = apptSubject
                        appt.Description = apptDescription & vbCrLf & apptStatusKey
                        appt.Location = dms.get_data("calendar", 7, i, j)
                    Else
                        appt.Subject = apptDescription
                        appt.Description = apptStatusKey
                    End If


                    appt.LabelKey = apptLabelKey
                    ' StatusKey joins fields 1 and 10 with "-". The drop handler splits it again
                    ' at the first "-" to get the values it sends back.
                    appt.StatusKey = dms.get_data("calendar", 1, i, j) & "-" & dms.get_data("calendar", 10, i, j)

                    'convert the date
                    resStr = dms.DateOConv(weekStr).Split("/")
                    ' DateOConv is expected to give day/month/two-digit-year. "20" is put in front
                    ' of the year part, and index 0 is the day, 1 the month and 2 the year.
                    appt.Start = New Date(CInt("20" & resStr(2)), CInt(resStr(1)), CInt(resStr(0)), CInt(Int(startHrs)), CInt(startMng), CInt("0"))
                    appt.End = New Date(CInt("20" & resStr(2)), CInt(resStr(1)), CInt(resStr(0)), CInt(Int(EndHrs)), CInt(EndMng), CInt("0"))

                    'Add this appointment to the calendar storage 
                    calAppStorage.Appointments.Add(appt)
                Next

            Next

            dms.PleaseWaitClear()

        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("JalriTo.frmCustomerContact.PopulateAppointmentCalendar() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Calls WIN.DEMO.VEHICLE.DIARY for one vehicle, the first visible date and _staffno, then
    ''' rebuilds the test-drive calendar. Unlike the appointment calendar, the storage is cleared
    ''' even when the reply is empty, so a vehicle with no bookings shows nothing.
    ''' </summary>
    Private Sub PopulateTestDriveCal(ByVal vehicleId As String)
        Try
            dms.PleaseWait("Loanding Calendar")

            'Get the current date from the calendar control
            _testDriveDate = dms.Iconv(calTestDrive.Start.ToString("dd/MM/yyyy"), "D")

            'Get the list of orders
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("demoCal")
            dms.set_data("tmp", 1, 0, 0, vehicleId)
            dms.set_data("tmp", 2, 0, 0, _testDriveDate)
            dms.set_data("tmp", 3, 0, 0, _staffno)
            dms.set_record("demoCal", dms.CallProg("WIN.DEMO.VEHICLE.DIARY", dms.get_record("tmp")))

            ' The storage is cleared before the loop, so every call redraws the whole diary for
            ' the chosen vehicle.
            calTestDrive.GoToDate(calTestDrive.Start.Date)

            'Delete all of our minor schedulers appointments and resources
            calTestDriveStorage.Appointments.Clear()
            calTestDriveStorage.Resources.Clear()

            'Loop through Main day-appointment records and fill Calendar control
            Dim appt As DevExpress.XtraScheduler.Appointment = Nothing
            Dim resStr As String() = Nothing

            ' Each field of "demoCal" is one booking. Value 1 subvalue 1 is the start date,
            ' subvalue 2 an optional end date, values 2 and 3 the start and end seconds, 4 the
            ' subject, 5 the label and 7 the location.
            For iLoop As Integer = 1 To dms.get_Dcount("demoCal", 0, 0)

                Dim resolvedAs As String = ""
                Dim resStrEnd As String() = Nothing
                Dim weekStr As String = dms.DateOConv(dms.get_data("demoCal", iLoop, 1, 1))
                ' A second date lets a booking end on a later day. Without one, the booking ends
                ' on its start day.
                If Not dms.get_data("demoCal", iLoop, 1, 2) = "" Then
                    resolvedAs = dms.DateOConv(dms.get_data("demoCal", iLoop, 1, 2))
                    resStrEnd = resolvedAs.Split("/")
                End If


                appt = calTestDriveStorage.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)


                Dim apptSubject As String = ""
                Dim apptLabelKey As String = ""

                Dim startHrs As String = CStr(Int(CDbl(dms.get_datanumeric("demoCal", iLoop, 2, 0)) / 3600))
                Dim startMng As String = CStr(Int((CDbl(dms.get_datanumeric("demoCal", iLoop, 2, 0)) Mod 3600) / 60))
                If startMng = "0" Then startMng = "00"

                Dim EndHrs As String = CStr(Int(CDbl(dms.get_datanumeric("demoCal", iLoop, 3, 0)) / 3600))
                Dim EndMng As String = CStr(Int((CDbl(dms.get_datanumeric("demoCal", iLoop, 3, 0)) Mod 3600) / 60))
                If EndMng = "0" Then EndMng = "00"

                Dim ApptTime As String = startHrs & ":" & startMng & " - " & EndHrs & ":" & EndMng

                apptSubject = dms.get_data("demoCal", iLoop, 4, 0)
                apptLabelKey = dms.get_data("demoCal", iLoop, 5, 0)

                appt.Subject = apptSubject
                appt.Description = ""

                ' Bookings with label "3" get no location.
                If Not apptLabelKey = "3" Then
                    appt.Location = dms.get_data("demoCal", iLoop, 7, 0)
                End If

                appt.LabelKey = apptLabelKey

                resStr = weekStr.Split("/")

                ' Most bookings reach the storage, since this test passes when any one of the date
                ' or time parts is non-empty.
                If Not resStr(1) = "" Or Not resStr(2) = "" Or Not resStr(0) = "" Or Not startHrs = "" Or Not startMng = "" Or Not EndHrs = "" Or Not EndMng = "" Then


                    appt.Start = New Date(CInt("20" & resStr(2)), CInt(resStr(1)), CInt(resStr(0)), CInt(Int(startHrs)), CInt(startMng), CInt("0"))
                    If Not resolvedAs = "" Then
                        appt.End = New Date(CInt("20" & resStrEnd(2)), CInt(resStrEnd(1)), CInt(resStrEnd(0)), CInt(Int(EndHrs)), CInt(EndMng), CInt("0"))
                    Else
                        appt.End = New Date(CInt("20" & resStr(2)), CInt(resStr(1)), CInt(resStr(0)), CInt(Int(EndHrs)), CInt(EndMng), CInt("0"))
                    End If

                    'Add this appointment to the calendar storage 
                    calTestDriveStorage.Appointments.Add(appt)

                End If
            Next

            dms.PleaseWaitClear()

        Catch ex As Exception
            dms.PleaseWaitClear()

            WriteDiagnostics("JalriTo.frmCustomerContact.PopulateTestDriveCal() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub calAppointment_Click(sender As Object, e As EventArgs) Handles calAppointment.Click

    End Sub

    Private Sub tabEnquiry_Click(sender As Object, e As EventArgs) Handles tabEnquiry.Click

    End Sub

    ''' <summary>
    ''' Reloads only after setup, while the appointment tab is showing, and only when the first
    ''' visible day's internal date differs from the last one loaded. Scrolling within the same week
    ''' start therefore does not query the server.
    ''' </summary>
    Private Sub CalAppointment_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles calAppointment.VisibleIntervalChanged
        If Not _isInit Then
            Dim date1 As String = dms.Iconv(calAppointment.Start.ToString("dd/MM/yyyy"), "D")
            If tabEnquiry.SelectedTabPage.Name = "tabAppointment" And _date <> date1 Then
                _date = date1
                PopulateAppointmentCalendar()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Colours appointments by LabelKey "1" to "4". Any other key keeps the default look.
    ''' </summary>
    Private Sub CalAppointment_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles calAppointment.AppointmentViewInfoCustomizing
        Try

            Select Case e.ViewInfo.Appointment.LabelKey

                Case "1"
                    e.ViewInfo.Appearance.BackColor = Color.LightBlue

                Case "2"
                    e.ViewInfo.Appearance.BackColor = Color.LightSalmon

                Case "3"
                    e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow

                Case "4"
                    e.ViewInfo.Appearance.BackColor = Color.LightGray
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.calAppointment_AppointmentViewInfoCustomizing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A picked row sets the vehicle for both the booking handler and the calendar caption, then
    ''' loads that vehicle's diary.
    ''' </summary>
    Private Sub RptTestDrive_RowSelected(ByVal RowNo As Integer) Handles rptTestDrive.RowSelected
        Try
            _vehId = rptTestDrive.Item(RowNo, 0)
            _regNo = rptTestDrive.Item(RowNo, 4)
            PopulateTestDriveCal(_vehId)

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.rptTestDrive_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Same colours as the appointment calendar, plus light green for label "5", the label
    ''' CalTestDrive_AppointmentDrop refuses to move.
    ''' </summary>
    Private Sub CalTestDrive_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles calTestDrive.AppointmentViewInfoCustomizing
        Try

            Select Case e.ViewInfo.Appointment.LabelKey

                Case "1"
                    e.ViewInfo.Appearance.BackColor = Color.LightBlue

                Case "2"
                    e.ViewInfo.Appearance.BackColor = Color.LightSalmon

                Case "3"
                    e.ViewInfo.Appearance.BackColor = Color.LightGoldenrodYellow

                Case "4"
                    e.ViewInfo.Appearance.BackColor = Color.LightGray

                Case "5"
                    e.ViewInfo.Appearance.BackColor = Color.LightGreen
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.calTestDrive_AppointmentViewInfoCustomizing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' An existing appointment, one with a description, opens read from its own fields. An empty
    ''' slot on or after today opens a new type "1" appointment under a fresh MESSAGE.NUMBER.
    ''' Setting e.Handled stops the scheduler's own editor from showing, and any exception is
    ''' dropped without a log.
    ''' </summary>
    Private Sub CalAppointment_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles calAppointment.EditAppointmentFormShowing

        Try

            _selectedTime = calAppointment.SelectedInterval

            If Not e.Appointment.Description = "" Then

                ' DayOfWeek gives Sunday as 0. Mapping it to 7 gives Monday 1 to Sunday 7, which
                ' fits the Monday-first weeks.
                Dim dayWeekNum As String = CStr(_selectedTime.Start.DayOfWeek)

                If dayWeekNum = 0 Then
                    dayWeekNum = 7
                End If
                Dim selectedDay As Date = CDate(calAppointment.Start.ToShortDateString)
                ' The split depends on the CRLF layout built in PopulateAppointmentCalendar. For
                ' label "3" there is only one part, so the second part is not read.
                Dim descri() As String = e.Appointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

                Dim apptSubject = descri(0) 'Job No
                Dim apptNotes As String = ""

                If Not e.Appointment.LabelKey = "3" Then
                    apptNotes = descri(1) 'notes
                End If

                Using frm As frmCustomerAppointment = New frmCustomerAppointment(e.Appointment.Subject, e.Appointment.StatusKey, apptSubject, apptNotes, e.Appointment.Location,
                                                                                 e.Appointment.Start.ToShortDateString, e.Appointment.Start.ToShortTimeString, e.Appointment.End.ToShortTimeString, e.Appointment.LabelKey, _enquiryNo, _staffno)
                    frm.ShowDialog()
                End Using

                e.Handled = True
            Else
                ' The slot's start and today are both turned into internal date numbers, and a
                ' slot before today opens nothing.
                If dms.Iconv(_selectedTime.Start.ToShortDateString, "D") < dms.Date Then
                    e.Handled = True
                    Return
                Else
                    _selectedTime = calAppointment.SelectedInterval
                    Dim startTime As String = _selectedTime.Start.ToShortTimeString
                    Dim endTime As String = _selectedTime.End.ToShortTimeString
                    Dim dateStr As String = _selectedTime.Start.ToString("dd/MM/yyyy")
                    Dim date1 As Date

                    ' A new number is taken from MESSAGE.NUMBER each time the booking form opens,
                    ' whether or not the booking is saved.
                    Dim msgKey As String = dms.GetNextNumber("MESSAGE.NUMBER")

                    Dim dayWeek As String = CStr(_selectedTime.Start.DayOfWeek)
                    If dayWeek = 0 Then
                        dayWeek = 7
                    End If
                    date1 = CDate(calAppointment.Start.ToShortDateString)

                    Using frm As frmCustomerAppointment = New frmCustomerAppointment(dateStr, startTime, endTime, "1", msgKey, dayWeek, date1, _customerid, _enquiryNo, dms.get_data("Contact", 2, 0, 0), _staffno, "", "")
                        frm.ShowDialog()
                    End Using

                    e.Handled = True

                    ' Closes this form after the booking form, whatever the booking form returned.
                    ' The Closing handler then saves the contact unless _isClosing is already set.
                    Me.Close()
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Works like the appointment handler, but a new booking is type "2", needs a vehicle chosen in
    ''' the test-drive grid, and passes _vehId and _regNo. This form closes only when the booking
    ''' form returns OK.
    ''' </summary>
    Private Sub CalTestDrive_EditAppointmentFormShowing(sender As Object, e As AppointmentFormEventArgs) Handles calTestDrive.EditAppointmentFormShowing
        Try

            _selectedTime = calTestDrive.SelectedInterval

            If Not e.Appointment.Description = "" Then

                Dim dayWeekNum As String = CStr(_selectedTime.Start.DayOfWeek)

                If dayWeekNum = 0 Then
                    dayWeekNum = 7
                End If
                Dim selectedDay As Date = CDate(calTestDrive.Start.ToShortDateString)
                Dim descri() As String = e.Appointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

                Dim apptSubject As String = descri(0) 'Job No
                Dim apptNotes As String = ""

                If Not e.Appointment.LabelKey = "3" Then
                    apptNotes = descri(1) 'notes
                End If

                Using frm As frmCustomerAppointment = New frmCustomerAppointment(e.Appointment.Subject, e.Appointment.StatusKey, apptSubject, apptNotes, e.Appointment.Location,
                                                                                 e.Appointment.Start.ToShortDateString, e.Appointment.Start.ToShortTimeString, e.Appointment.End.ToShortTimeString, e.Appointment.LabelKey, _enquiryNo, _staffno)
                    frm.ShowDialog()
                End Using

                e.Handled = True
            Else
                If dms.Iconv(_selectedTime.Start.ToShortDateString, "D") < dms.Date Then
                    e.Handled = True
                    Return
                End If
                ' Without a selected vehicle the user is told to pick a stock number, and no
                ' booking form opens.
                If Not _vehId = "" Then
                    _selectedTime = calTestDrive.SelectedInterval
                    Dim startTime As String = _selectedTime.Start.ToShortTimeString
                    Dim endTime As String = _selectedTime.End.ToShortTimeString
                    Dim dateStr As String = _selectedTime.Start.ToString("dd/MM/yyyy")
                    Dim date1 As Date

                    Dim msgKey As String = dms.GetNextNumber("MESSAGE.NUMBER")

                    Dim dayWeek As String = CStr(_selectedTime.Start.DayOfWeek)
                    If dayWeek = 0 Then
                        dayWeek = 7
                    End If
                    date1 = CDate(calTestDrive.Start.ToShortDateString)

                    Using frm As frmCustomerAppointment = New frmCustomerAppointment(dateStr, startTime, endTime, "2", msgKey, dayWeek, date1, _customerid, _enquiryNo, dms.get_data("Contact", 2, 0, 0), _staffno, _vehId, _regNo)
                        frm.ShowDialog()

                        If frm.DialogResult = DialogResult.OK Then
                            e.Handled = True
                            Me.Close()
                        Else
                            e.Handled = True
                        End If
                    End Using
                Else
                    dms.DMSMsgbox("Please select a stock No", MsgBoxStyle.OkOnly, "")
                    e.Handled = True
                End If


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After setup, the navigation bar shows the chosen stock number before the visible range, with
    ''' both dates in long-date format.
    ''' </summary>
    Private Sub CalTestDrive_CustomizeDateNavigationBarCaption(sender As Object, e As CustomizeDateNavigationBarCaptionEventArgs) Handles calTestDrive.CustomizeDateNavigationBarCaption
        If Not _isInit Then
            e.Caption = String.Format("Stock #" & _vehId & "                  {0:D} to {1:D}", e.Interval.Start.Date, e.Interval.End.Date)
        End If

    End Sub

    ''' <summary>
    ''' Like the appointment calendar, it waits for setup to finish. It does not check the selected
    ''' tab, since this calendar only loads after a vehicle row is picked.
    ''' </summary>
    Private Sub CalTestDrive_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles calTestDrive.VisibleIntervalChanged
        If Not _isInit Then
            ' This reloads only when the first visible date differs from the last loaded test drive date.
            If dms.Iconv(calTestDrive.Start.ToString("dd/MM/yyyy"), "D") <> _testDriveDate Then
                PopulateTestDriveCal(_vehId)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends a dragged appointment's new times to WIN.SALES.CREATE.EDIT.APPOINTMENT. The reply is
    ''' not read and the calendar is not reloaded here, and any error, such as a StatusKey without
    ''' "-", is only logged.
    ''' </summary>
    Private Sub CalAppointment_AppointmentDrop(sender As Object, e As AppointmentDragEventArgs) Handles calAppointment.AppointmentDrop
        Try
            _selectedTime = e.HitInterval
            Dim dayWeek As String = CStr(_selectedTime.Start.DayOfWeek)
            If dayWeek = 0 Then
                dayWeek = 7
            End If
            ' In Day view the calendar start is the shown day, so it steps back dayWeek − 1 days
            ' to that week's Monday. For example, Thursday gives dayWeek 4 and AddDays(−3). Other
            ' views already start on Monday.
            Dim dayStart As Date = CDate(calAppointment.Start.ToShortDateString)
            If calAppointment.ActiveViewType = SchedulerViewType.Day Then
                dayStart = dayStart.AddDays(-dayWeek + 1)
            End If

            Dim descr() As String = e.EditedAppointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            ' Splits StatusKey at the first "-". For example, "12-345" gives apptStandard "12" and
            ' apptEnquiry "345", which go into fields 9 and 10.
            Dim apptStandard As String = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))
            Dim apptEnquiry As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)
            ' "eApp" fields: 1 is the description or subject, 2 the location, and 3 holds the
            ' start date, the week's Monday and the day number 1 to 7. Fields 4 to 6 are the start
            ' time and the end date and time, and 7 holds the notes. Dates use the "D" conversion
            ' and times "MT".
            dms.CreateRecordOnly("eApp")
            If Not e.EditedAppointment.LabelKey = "3" Then
                dms.set_data("eApp", 1, 0, 0, descr(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If

            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)
            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(CStr(dayStart), "D"))
            dms.set_data("eApp", 3, 3, 0, dayWeek)
            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))
            ' For labels other than "3", the notes are the second line of the description. When
            ' there is no second line, field 7 is left as created.
            If Not e.EditedAppointment.LabelKey = "3" Then
                Try
                    dms.set_data("eApp", 7, 0, 0, descr(1))
                Catch
                    'do nothing
                End Try
            Else
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, e.EditedAppointment.LabelKey)
            dms.set_data("eApp", 9, 0, 0, apptStandard)
            dms.set_data("eApp", 10, 0, 0, apptEnquiry)
            dms.set_data("eApp", 11, 0, 0, _staffno)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))

        Catch ex As Exception
            WriteDiagnostics("frmRecordCustomerContact_calAppointment_AppointmentDrop - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the appointment drop, except label "5" appointments cannot be moved here and
    ''' only a message is shown.
    ''' </summary>
    Private Sub CalTestDrive_AppointmentDrop(sender As Object, e As AppointmentDragEventArgs) Handles calTestDrive.AppointmentDrop
        Try
            If e.EditedAppointment.LabelKey = "5" Then
                dms.DMSMsgbox("Please edit the job time on the job screen.", MsgBoxStyle.OkOnly, "Can't drag a job appointment")
                Return
            End If
            _selectedTime = e.HitInterval
            Dim dayWeek As String = CStr(_selectedTime.Start.DayOfWeek)
            If dayWeek = 0 Then
                dayWeek = 7
            End If

            ' Day view steps back to Monday the same way as in CalAppointment_AppointmentDrop.
            Dim dayStart As Date = CDate(calTestDrive.Start.ToShortDateString)
            If calTestDrive.ActiveViewType = SchedulerViewType.Day Then
                dayStart = dayStart.AddDays(-dayWeek + 1)
            End If
            Dim descr() As String = e.EditedAppointment.Description.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            Dim apptStandard As String = e.EditedAppointment.StatusKey.ToString.Substring(0, e.EditedAppointment.StatusKey.ToString.IndexOf("-"))
            Dim apptEnquiry As String = e.EditedAppointment.StatusKey.ToString.Substring(e.EditedAppointment.StatusKey.ToString.IndexOf("-"c) + 1)
            dms.CreateRecordOnly("eApp")
            If Not e.EditedAppointment.LabelKey = "3" Then
                dms.set_data("eApp", 1, 0, 0, descr(0))
            Else
                dms.set_data("eApp", 1, 0, 0, e.EditedAppointment.Subject)
            End If

            dms.set_data("eApp", 2, 0, 0, e.EditedAppointment.Location)
            dms.set_data("eApp", 3, 1, 0, dms.Iconv(e.EditedAppointment.Start.ToShortDateString, "D"))
            dms.set_data("eApp", 3, 2, 0, dms.Iconv(CStr(dayStart), "D"))
            dms.set_data("eApp", 3, 3, 0, dayWeek)
            dms.set_data("eApp", 4, 0, 0, dms.Iconv(e.EditedAppointment.Start.ToShortTimeString, "MT"))
            dms.set_data("eApp", 5, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortDateString, "D"))
            dms.set_data("eApp", 6, 0, 0, dms.Iconv(e.EditedAppointment.End.ToShortTimeString, "MT"))
            If Not e.EditedAppointment.LabelKey = "3" Then
                Try
                    dms.set_data("eApp", 7, 0, 0, descr(1))
                Catch
                    'do nothing
                End Try
            Else
                dms.set_data("eApp", 7, 0, 0, e.EditedAppointment.Description)
            End If
            dms.set_data("eApp", 8, 0, 0, e.EditedAppointment.LabelKey)
            dms.set_data("eApp", 9, 0, 0, apptStandard)
            dms.set_data("eApp", 10, 0, 0, apptEnquiry)
            dms.set_data("eApp", 11, 0, 0, _staffno)
            dms.set_data("eApp", 12, 0, 0, "")
            dms.set_data("eApp", 13, 0, 0, "False")

            dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("eApp"))
        Catch ex As Exception
            WriteDiagnostics("frmRecordCustomerContact_calTestDrive_AppointmentDrop - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Whatever the dialog returns, field 7 gets the chosen type's description and field 3 a review
    ''' date that many days after today. For example, 14 days with today's internal date 20000 gives
    ''' 20014. A missing time in field 4 is filled with the current time.
    ''' </summary>
    Private Sub BtnSelectType_Click(sender As Object, e As EventArgs) Handles btnSelectType.Click
        Try
            Using frm As frmCustomerSelectFollowUpType = New frmCustomerSelectFollowUpType
                frm.ShowDialog()
                dms.CreateRecordOnly("tmpType")
                dms.set_data("Contact", 7, 0, 0, frm.typeDescription)
                dms.set_data("Contact", 3, 0, 0, CStr(frm.typeDays + dms.Date))
                If (dms.get_data("Contact", 4, 0, 0).IsNullOrEmpty) Then
                    dms.set_data("Contact", 4, 0, 0, dms.Time)
                End If


            End Using
        Catch ex As Exception

            WriteDiagnostics("frmRecordCustomerContact_btnSelectType_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Keeps the review date from being in the past. A date before today is replaced with today
    ''' after a message.
    ''' </summary>
    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            If dms.get_data("Contact", 3, 0, 0) < dms.Date Then
                dms.DMSMsgbox("Can't select an historical date! Please reselect.", MsgBoxStyle.OkOnly, "Error")
                dms.set_data("Contact", 3, 0, 0, dms.Date)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRecordCustomerContact_DmsTextBox2_DmsUpdated - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all five contact-type boxes, picked by control name. Only a box being
    ''' ticked writes field 8 value 1: cold call "1", new enquiry "2", follow-up "3", used enquiry
    ''' "4", note "7". Unticking leaves the last code in place.
    ''' </summary>
    Private Sub ChkColdCall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNewEnquiry.CheckedChanged, chkNote.CheckedChanged, chkColdCall.CheckedChanged, chkUsedEnquiry.CheckedChanged, chkFollowUp.CheckedChanged
        Try
            Select Case sender.name

                Case "chkColdCall"
                    If chkColdCall.Checked = True Then dms.set_data("Contact", 8, 1, 0, "1")
                Case "chkNewEnquiry"
                    If chkNewEnquiry.Checked = True Then dms.set_data("Contact", 8, 1, 0, "2")
                Case "chkFollowUp"
                    If chkFollowUp.Checked = True Then dms.set_data("Contact", 8, 1, 0, "3")
                Case "chkUsedEnquiry"
                    If chkUsedEnquiry.Checked = True Then dms.set_data("Contact", 8, 1, 0, "4")
                Case "chkNote"
                    If chkNote.Checked = True Then dms.set_data("Contact", 8, 1, 0, "7")
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.chkColdCall_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The lost-sale box only shows or hides the lost-sale type entry here. Its ticked state is
    ''' read by CheckForFollowUpDate, where it lets a contact save without a review date.
    ''' </summary>
    Private Sub ChkLostSale_CheckedChanged(sender As Object, e As EventArgs) Handles chkLostSale.CheckedChanged
        If chkLostSale.Checked = True Then
            txtLostSaleType.Visible = True

        Else
            txtLostSaleType.Visible = False


        End If

    End Sub

    Private Sub calTestDrive_Click(sender As Object, e As EventArgs) Handles calTestDrive.Click

    End Sub

    ''' <summary>
    ''' Loads the branch's demo vehicles into the test-drive grid through WIN.SALES.DEMO.VEHICLES,
    ''' then sets the calendar hours from the user's shift. Since this is Async Sub, the caller
    ''' continues at the first await, and any exception is dropped without a log.
    ''' </summary>
    Private Async Sub PopulateTestDrive()
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)

            Await rptTestDrive.PopulateCallAsync("WIN.SALES.DEMO.VEHICLES", dms.get_record("tmp"), False)

            ' Columns are sized only after the awaited call has filled the grid.
            rptTestDrive.AutoWidthColumn()

            Dim calAppStart, calAppEnd As String

            calAppStart = dmsuser.ShiftStartTime()
            calAppEnd = dmsuser.ShiftEndTime()

            'Create resources on transient basis for all configured members
            calTestDriveStorage.Resources.Add(calTestDrive.Storage.CreateResource("Test Drive Calendar"))

            ' Same work hours as the appointment calendar. Here the start hour goes through CInt,
            ' which rounds: a start of 30600 seconds gives 8.5, which banker's rounding makes 8,
            ' with 30 minutes.
            With Me.calTestDrive
                Dim hh As Integer = CInt((CInt(calAppStart) / 60) / 60)
                Dim mm As Integer = CInt((CInt(calAppStart) / 60) - (hh * 60))
                Dim hhStr As String = CStr(Math.Truncate((CInt(calAppEnd) / 60) / 60))
                Dim mmStr As Integer = CInt((CInt(calAppEnd) / 60) - (CDbl(hhStr) * 60))

                .Views.DayView.WorkTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.DayView.VisibleTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.DayView.WorkTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.DayView.VisibleTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.FullWeekView.WorkTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.FullWeekView.VisibleTime.Start = New TimeSpan(0, hh, mm, 0)
                .Views.FullWeekView.WorkTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)
                .Views.FullWeekView.VisibleTime.End = New TimeSpan(0, CInt(hhStr), mmStr, 0)

            End With

        Catch ex As Exception

        End Try
    End Sub

End Class
