' Sends the aftersales reminders checked in the grid through one of three channels: transactional
' email through the JangoMail API, SMS through a DMSDiary component loaded at run time, or a modal
' telephone-call screen. Each contact that completes adds one value-mark-delimited line to the
' shared "MimetoUpdate" record, at positions 1, 2, 3 and so on. Each channel then posts that
' record in one call to the host program WIN.MIMETO.UPDATE and reloads its list with "E", "S" or
' "T". Grid rows in dmsTblData are numbered from 1 while _mimetoClass data items are numbered from
' 0, so every loop offsets by one. _notes supplies the note text per channel (0 email, 1 SMS, 2
' telephone), and _actionList supplies the JangoMail settings. Other members build email tabs from
' branch credentials and fill parameter records for letter and print host programs.
#Region "Imports"

Imports System.Text
Imports System.IO
Imports DorleVo
Imports DmsObjects
Imports DmsObjects.Functions

Imports JalriTo.jangomail_api

Imports System.Reflection

#End Region

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

#Region "Email processing code"

    ''' <summary>
    ''' The order of checks matters: authenticate, confirm the action-list user, require rows and a
    ''' valid _jmail, build the shared options, then send. Only a successful send adds an update
    ''' line, so rows that fail or are skipped are not posted back.
    ''' </summary>
    Private Sub JangoMail()
        Dim EmailCount As Integer = 0
        Dim FailedCount As Integer = 0
        Dim ItemCount As Integer = dmsTblData.RowCount
        Dim strupdate As System.Text.StringBuilder = Nothing
        Dim jmTransEmailOptions As JangomailTransactionalEmailOptions
        Dim jmTransEmailResult As TransactionalEmailResult = Nothing
        Dim objSender As DmsJangoMailSender = Nothing
        Dim objRecipient As DmsJangoMailRecipient = Nothing
        Dim blkAttachments As String = String.Empty
        Dim Config As New JangoMailConfig(dmsuser.BranchNo)
        Dim jmAuthResult As JangoMailAuthenticatedUser
        ' authenticate jangomail user:
        Try
            ' A thrown exception and a result with Success = False both stop the send with the
            ' same message, before any row is touched.
            jmAuthResult = (New JangoMailBaseClass(_actionList.JangomailUserName, _actionList.JangomailPassword)).AuthenticateUser
        Catch ex As Exception
            Call clsDmsData.DmsMsgbox("There was a problem connecting with the remote email server, please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.Exclamation, "Remote Email Server Error")
            Exit Sub
        End Try
        If jmAuthResult.Success = False Then
            Call clsDmsData.DmsMsgbox("There was a problem connecting with the remote email server, please contact the Navigator Helpdesk for assistance", MsgBoxStyle.Exclamation, "Remote Email Server Error")
            Exit Sub
        End If
        ' check that JangoMail is set up correctly:
        Try
            ' Unlike the authentication step, an exception here is only written to diagnostics,
            ' and the user sees no message.
            If Not _actionList.JangomailUserValid Then
                Call clsDmsData.DmsMsgbox("Missing email user details, please contact Navigator Helpdesk for assistance!", MsgBoxStyle.Critical, "Email Configuration Error")
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("Error in frmAftersalesContactManager,JangoMail(): " & ex.Message, Nothing)
            Exit Sub
        End Try
        ' Set the Booking URL to see if it comes from the ActionList or from the Branch...
        Dim strBranchOnlineBookingUrl = _actionList.BranchOnlineBookingURL

        ' With no rows the method returns without any message. The _jmail.valid check below is
        ' reached only when there are rows and _jmail exists.
        If ItemCount = 0 Or IsNothing(_jmail) Then
            ' No Items selected to send / or JangoMail is not set up for this branch
            If IsNothing(_jmail) Then
                WriteDiagnostics(" MIMETO: Unable to create JangoMail interface", Nothing)
                Exit Sub
            Else
                Exit Sub
            End If
        Else
            If _jmail.valid = False Then
                WriteDiagnostics(" MIMETO: Invalid parameters for JangoMail interface: " & _jmail.lastError, Nothing)
                Exit Sub
            End If
            'Set Email Options:
            jmTransEmailOptions = New JangomailTransactionalEmailOptions
            ' One options instance is shared by every recipient in the batch. Only groupId is
            ' changed per row, just before it is assigned to that row's recipient.
            If Not IsNothing(jmTransEmailOptions) Then
                jmTransEmailOptions.priority = _actionList.JangomailEmailPriority
                jmTransEmailOptions.encoding = _actionList.JangomailEmailEncoding
                jmTransEmailOptions.bcc = _actionList.JangomailBCCEmailAddress
                jmTransEmailOptions.cc = _actionList.JangomailCCEmailAddress
                jmTransEmailOptions.replyToAddress = _actionList.JangomailReplyToEmailAddress
                jmTransEmailOptions.clickTrack = _actionList.JangomailTrackUrlClicks
                jmTransEmailOptions.openTrack = _actionList.JangomailTrackEmailOpened
                jmTransEmailOptions.readReceipt = _actionList.JangomailSendReadReceipt
            Else
                WriteDiagnostics(" MIMETO: Unable to read email options & configuration", Nothing)
            End If

            ' tplPars and tplRes are only created if missing.
            If Not dms.RecordExists("tplPars") Then dms.CreateRecordOnly("tplPars")
            If Not dms.RecordExists("tplRes") Then dms.CreateRecordOnly("tplRes")
            ' MimetoUpdate is emptied first so lines left from an earlier batch are not posted again.
            dms.record("MimetoUpdate").StringVal = String.Empty

            Try
                dms.PleaseWait("Sending emails via Remote Server...")
                ' rowIndex runs from 1 to match dmsTblData.RowChecked, while DataItem takes
                ' rowIndex - 1. For example, grid row 1 is data item 0.
                For rowIndex As Integer = 1 To ItemCount
                    Dim ReminderDetail As MimetoDataItem = _mimetoClass.DataItem(rowIndex - 1)
                    Dim ReminderEmail As String = String.Empty
                    'First try and get the alternate email address from the vehicle otherwise replace with customer email address if non zero....
                    dms.createrecord("VehEmail", "CUSTOMERS.VEHICLES", ReminderDetail.VehicleID, clsDmsData.ReadAction.ReadWait)
                    If dms.Data("VehEmail", 89, 0, 0) <> "" Then
                        ReminderDetail.CustomerEmailAddress = dms.Data("VehEmail", 89, 0, 0)
                    End If
                    If dms.Data("VehEmail", 93, 0, 0) <> "" Then
                        ReminderDetail.CustomerEmailAddress = dms.Data("VehEmail", 93, 0, 0)
                    End If
                    ReminderEmail = ReminderDetail.CustomerEmailAddress
                    Dim VehEmailList = ReminderEmail.Split("ü")
                    ReminderDetail.CustomerEmailAddress = VehEmailList(0).Replace(" ", "").Trim
                    ' A checked row whose cleaned address is empty is skipped silently, with no
                    ' diagnostics line and no update line.
                    If ReminderDetail.CustomerEmailAddress.Length > 0 Then
                        If dmsTblData.RowChecked(rowIndex) Then
                            ' get the transactional group attached to this contact (ie Service, MOT, VHC, PMI)
                            Dim FollowUpTransGroup As JangoMailTransactionGroup = _actionList.JangoMailTransGroup(ReminderDetail.JobCode)
                            objRecipient = New DmsJangoMailRecipient(ReminderDetail.CustomerFirstName & " " & ReminderDetail.CustomerSurname, ReminderDetail.CustomerEmailAddress)
                            objSender = New DmsJangoMailSender(dmsuser.StaffName, dmsuser.Email)

                            'sendDetail
                            If Not IsNothing(jmTransEmailOptions) Then
                                ' An online group sends with its own ID. Otherwise the group's
                                ' DefaultTransactionalGroupId is used.
                                If FollowUpTransGroup.IsOnline Then
                                    ' 20230421
                                    ' There must be a Group set up for this branch associated with the follow up type:
                                    jmTransEmailOptions.groupId = FollowUpTransGroup.ID
                                Else
                                    jmTransEmailOptions.groupId = FollowUpTransGroup.DefaultTransactionalGroupId
                                End If
                                objRecipient.EmailOptions = jmTransEmailOptions
                            End If
                            Dim SMTPSettings() As String = {dmsuser.StaffName, dmsuser.Email}

                            ' The same template is used to send the email and, below, to produce
                            ' the plain text stored in the update line.
                            Dim jmHtmlTemplate As JangoMailHTMLTemplate = _actionList.GetJangoMailHtmlTemplate(FollowUpTransGroup.HtmlTemplateNumber)

                            WriteDiagnostics(" MIMETO: Sending email to " & ReminderDetail.CustomerEmailAddress, Nothing)
                            Try
                                Dim PleaseWaitText As String = "Sending " & ReminderDetail.FollowUpType & " email reminder to " & ReminderDetail.CustomerFullName & " " & ReminderDetail.VehicleRegistrationMark & " via " & ReminderDetail.CustomerEmailAddress
                                dms.PleaseWait(PleaseWaitText)
                                '20230420
                                ' we now pick up the transactiona group ID by Follow up type from the Action List record for this branche's JangoMailTransactionGroups
                                jmTransEmailResult = _jmail.SendTransactionalEmail(objRecipient, ReminderDetail.JobCode, objSender, "", jmHtmlTemplate, ReminderDetail)
                                dms.PleaseWaitClear()
                                ' A result with success = False adds no line and raises no
                                ' message. Only an exception from the send reaches the Catch
                                ' below.
                                If jmTransEmailResult.success Then
                                    strupdate = New System.Text.StringBuilder
                                    ' we need to build the afterdiaryupdate string for writing back to the vehicles file:
                                    ' For more examples of this, see the routine function MIMETOChangeReminderStatus (WIN.MIMETO.CHANGEREMINDERSTATUS)
                                    ' and  writeDocmailSentUpdates in ScreenDocMail.
                                    ' This is the record coming in / out of this routine:
                                    ' AM, 0, NextFieldValue, Sub-value 1, Sub-value 2, Sub-value3, Sub-value etc...
                                    ' RB, 0, NextFieldValue, Sub-value 1, Sub-value 2, Sub-value3, Sub-value etc...
                                    strupdate.Append(ReminderDetail.VehicleID & clsDmsData.VM & jmTransEmailResult.transcationID) ' field 0
                                    ' The email line starts with the vehicle ID and transaction
                                    ' ID, while the text and telephone lines start with the
                                    ' customer number, so WIN.MIMETO.UPDATE must tell them apart by
                                    ' the type letter (E, S or T).
                                    strupdate.Append(clsDmsData.VM & _notes(0)) ' field 1 - notes are build in sub new, subsequently modified based on the reminder type
                                    strupdate.Append(clsDmsData.VM & "E" & clsDmsData.VM & dmsuser.StaffName & clsDmsData.VM) 'field 2 and 3
                                    ''Replace the HTML...
                                    Dim sHtml = jmHtmlTemplate.InsertFieldsPlainText(ReminderDetail)
                                    ' Newlines in the plain text become "|" so the text stays
                                    ' within one field. For example, "Dear Sam" + NewLine +
                                    ' "Service due" is stored as "Dear Sam|Service due".
                                    strupdate.Append(sHtml.Replace(Environment.NewLine, "|") & clsDmsData.VM & ReminderDetail.CustomerNumber) ' field 4 and 5 
                                    EmailCount = EmailCount + 1
                                    ' EmailCount is incremented before the write, so the first
                                    ' successful email lands at position 1 with no gaps between
                                    ' lines.
                                    dms.Data("MimetoUpdate", EmailCount, 0, 0) = strupdate.ToString
                                End If

                                dms.PleaseWaitClear()
                            Catch ex As Exception
                                Dim MsgText As String = " MIMETO: There was a problem connecting to the Email Service - " & ex.Message
                                dms.PleaseWaitClear()
                                WriteDiagnostics(ex.Message, Nothing)
                                FailedCount = FailedCount + 1
                            End Try
                        End If
                    End If
                Next
                ' WIN.MIMETO.UPDATE is called once for the whole batch, and only when at least one
                ' line was written. Its reply is stored in "updateResult" but not inspected before
                ' the "E" list is reloaded.
                If dms.Dcount("MimetoUpdate", 0, 0) > 0 Then
                    'Try and call an update to the vehicles...
                    dms.record("updateResult") = dms.CallProg("WIN.MIMETO.UPDATE", dms.record("MimetoUpdate"))
                    WriteDiagnostics("Reloading email list...", Nothing)
                    LoadMimetoDataTable("E")
                End If
            Catch ex As Exception
                WriteDiagnostics("Error in JangoMail: " & ex.Message, Nothing)
            Finally
                ' The Finally block clears the wait display even when the loop throws part way
                ' through. Lines written before the failure are then not posted, because the
                ' update call sits inside the same Try.
                Call DestroyThis(strupdate)
                Call DestroyThis(jmTransEmailResult)
                dms.PleaseWaitClear()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only shows an information message. Any exception from the message box is written to
    ''' diagnostics.
    ''' </summary>
    Private Sub JangoMailReports()
        Try
            Call clsDmsData.DmsMsgbox("This feature is not available, please use the JangoMail online services", MsgBoxStyle.Information, "Email")
        Catch ex As Exception
            WriteDiagnostics("Error in JangoMailReports: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Displays element 2 of the error array, so the event must supply at least three elements.
    ''' </summary>
    Private Sub _jmail_Processing_Error(ByVal ErrorMsg() As String) Handles _jmail.Processing_Error
        MessageBox.Show(ErrorMsg(2), "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

#End Region

    ''' <summary>
    ''' Matches the description case-insensitively. Any description that is not one of the four
    ''' listed, including an empty one, maps to "5". For example, "mot" returns "2".
    ''' </summary>
    Private Function FollowUpCodeFromDesc(ByVal Desc As String) As String
        Select Case Desc.ToUpper
            Case "SERVICE"
                Return "1"
            Case "MOT"
                Return "2"
            Case "VHC"
                Return "3"
            Case "PMI"
                Return "4"
            Case Else
                Return "5"
        End Select
    End Function
    ''' <summary>
    ''' The _smsInProcess flag makes a call that arrives while a send is under way return without
    ''' doing anything. The flag is always reset in Finally. Each checked row that sends without an
    ''' exception adds one line at position SmsCount, and the batch is then posted and the "S" list
    ''' reloaded.
    ''' </summary>
    Private Sub TextMessages()

        Dim objSMS As Object = Nothing
        Dim objDmsFunctions As New Functions
        Dim ItemCount As Integer = dmsTblData.RowCount
        Dim strUpdate As New System.Text.StringBuilder
        Dim SmsCount As Integer = 0
        Dim CheckCount As Integer = 0
        If _smsInProcess = False Then
            WriteDiagnostics("Begin MIMETO send text messages...", Nothing)
            Try
                _smsInProcess = True
                WriteDiagnostics("Loading DmsDiary functions...", Nothing)

                ' objSMS is typed Object, so sendsms is resolved by late binding at run time. A
                ' failing call is therefore caught by the per-row Try and logged for that row
                ' only.
                objSMS = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
                Dim CustIdentifer As String = String.Empty

                dms.record("MimetoUpdate").StringVal = String.Empty
                Dim smsFields As SmsTextFields = Nothing
                ' The loop is bounded by MimetoItemCount rather than the grid row count. Grid row
                ' rowIndex + 1 corresponds to data item rowIndex.
                For rowIndex As Integer = 0 To _mimetoClass.MimetoItemCount - 1
                    Try
                        If dmsTblData.RowChecked(rowIndex + 1) Then
                            CheckCount = CheckCount + 1 '////CUSTOMER / REMINDER DETAIL////
                            Dim ReminderDetail As MimetoDataItem = _mimetoClass.DataItem(rowIndex)
                            With ReminderDetail
                                CustIdentifer = .VehicleID & " - " & .CustomerFullName & " - " & .CustomerMobileNumber
                                ' As with email, only the first "ü"-separated number is used, with
                                ' spaces removed. A row with no number or no customer number is
                                ' logged and skipped, and no text is sent.
                                Dim mobileNo = .CustomerMobileNumber.Split("ü")
                                Dim CellNumber = mobileNo(0).Replace(" ", "").Trim
                                If CellNumber.Length = 0 Or .CustomerNumber.Length = 0 Then
                                    writediagnostics("Customer [" & .CustomerFullName & "] has no mobile number or customer ID!", Nothing)
                                    Continue For
                                End If
                                ' SmsMsgText is tested straight after this call, so an empty body
                                ' at that point means nothing is sent for the row.
                                CreateSmsMessage(ReminderDetail, smsFields)
                                'Dont send sms if the body is empty;
                                If .SmsMsgText.Length > 0 Then
                                    Try
                                        'SendSms(string Reciever,string Sender,string Text,bool AddToDiary,int Diary)
                                        objSMS.sendsms(Trim(CellNumber), .CustomerNumber, .SmsMsgText, True)
                                        strUpdate = New System.Text.StringBuilder
                                        'Reminder Update
                                        strUpdate.Append(.CustomerNumber & clsDmsData.VM & .CustomerMobileNumber)
                                        strUpdate.Append(clsDmsData.VM & _notes(1))
                                        ' Value marks inside the message text are replaced with
                                        ' sub-value marks, so the text cannot split into extra
                                        ' fields and push the vehicle ID out of the last position.
                                        strUpdate.Append(clsDmsData.VM & "S" & clsDmsData.VM & dmsuser.StaffName & clsDmsData.VM & .SmsMsgText.Replace(clsDmsData.VM, clsDmsData.SVM) & clsDmsData.VM & .VehicleID)
                                        SmsCount = SmsCount + 1
                                        ' A line is stored only if sendsms returned without
                                        ' throwing, so a failed send is logged but not posted.
                                        dms.Data("MimetoUpdate", SmsCount, 0, 0) = strUpdate.ToString
                                    Catch ex As Exception
                                        WriteDiagnostics(" - Customer: " & CustIdentifer, Nothing)
                                        writediagnostics(" - Unexpected error sending SMS: " & ex.Message, Nothing)
                                    End Try
                                Else
                                    writediagnostics(" - error for customer " & CustIdentifer & " :", Nothing)
                                    writediagnostics(" - no sms body generated!", Nothing)
                                    ' The logged template name is built from the branch number and
                                    ' the row's follow-up type.
                                    writediagnostics(" - possible missing template FL80 MIMETO.SMSBODY." & dmsuser.BranchNo & "." & .FollowUpType, Nothing)
                                End If
                            End With
                        End If
                    Catch ex As Exception
                        Dim MsgText As String = String.Empty
                        MsgText = " -- An error occurred sending SMS to " & CustIdentifer & " - " & ex.Message
                        WriteDiagnostics(MsgText, Nothing)
                    End Try
                Next
                ' these are posted back to the relevant vehicle for entry in the remindertransactions table and Vehicle transtexts.
                If dms.Dcount("MimetoUpdate", 0, 0) > 0 Then
                    Dim MsgText As String = " -- Calling WIN.MIMETO.UPDATE..."
                    WriteDiagnostics(MsgText, Nothing)
                    dms.record("updateResult") = dms.CallProg("WIN.MIMETO.UPDATE", dms.record("MimetoUpdate"))
                    ' The "S" list is reloaded only when something was posted.
                    LoadMimetoDataTable("S")
                End If
            Catch ex As Exception
                WriteDiagnostics("Error sending SMS in Sub TextMessages() - " & ex.Message, Nothing)
            Finally
                ' Resetting the flag here means an exception cannot leave later SMS sends blocked.
                _smsInProcess = False
                Call DestroyThis(objDmsFunctions)
                Call DestroyThis(objSMS)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the checked items into a list and shows the telephone screen modally. It then reads
    ''' the items back from that screen. If the user cancelled, nothing is posted and the "T" list
    ''' is reloaded. Otherwise one update line is written for each item whose call status is neither
    ''' AwaitingCall nor NoAnswer.
    ''' </summary>
    Private Sub TelephoneCalls()
        Dim telForm As New frmDmsTelephoneCalls
        Dim items As New ArrayList
        Dim error_list As New StringBuilder
        Dim Updates As New StringBuilder
        Dim TelUpdates As Integer = 0
        Dim Abandoned As Boolean = False
        Dim reminderList As ArrayList
        Dim strTelephoneNumber As String = String.Empty
        Dim strCustomerName As String = String.Empty
        Dim strCustomerID As String = String.Empty
        Dim strVehicleID As String = String.Empty

        Dim ItemCount As Integer = 0
        Dim ErrCount As Integer = 0
        Call WriteDiagnostics(" MIMETO: Processing items for Telephone Calls...", Nothing)
        Try
            ' Clear the data files just to be sure.
            dms.CreateRecordOnly("MimetoUpdate")
            dms.CreateRecordOnly("updateResult")
            ' Add each selected Reminder Detail to the ArrayList passed to the TelephoneForm
            For rowIndex As Integer = 0 To _mimetoClass.MimetoItemCount - 1
                ' Add each selected record to the ArrayList.
                ' This is so if the user then *cancels* the action you don't come back and find you have auto-updated the whole batch!
                If dmsTblData.RowChecked(rowIndex + 1) Then
                    ItemCount = ItemCount + 1
                    Try
                        ' If adding an item throws, that item's vehicle ID goes into error_list,
                        ' separated by AM marks. The list is handed to the telephone screen as
                        ' ErrorList.
                        items.Add(_mimetoClass.DataItem(rowIndex))
                    Catch  ' Add exception  
                        ErrCount = ErrCount + 1
                        If error_list.Length > 0 Then error_list.Append(clsDmsData.AM)
                        error_list.Append(_mimetoClass.DataItem(rowIndex).VehicleID)
                    End Try
                End If
            Next
            WriteDiagnostics(" -- " & ItemCount & " items selected for processing", Nothing)
            WriteDiagnostics(" -- " & ErrCount & " errors encountered so far", Nothing)
            ' With nothing checked, a message is shown and the method exits. The Finally block
            ' still runs.
            If items.Count > 0 Then
                reminderList = New ArrayList
                With telForm
                    .ErrorList = error_list
                    .Items = items
                    Call WriteDiagnostics(" -- transferring " & items.Count & " items to Telephone Screen...", Nothing)
                    .ShowDialog()
                    ' get the Items back from the telephone screen and copy back from it
                    For Each itm As MimetoDataItem In .Items
                        reminderList.Add(itm)
                    Next
                    WriteDiagnostics(" -- received " & reminderList.Count & " items back from Telephone Screen", Nothing)
                    ' clear the Items array:
                    items.Clear()
                    Abandoned = .Cancelled
                    .Dispose()
                End With

                telForm = Nothing
            Else
                Call clsDmsData.DmsMsgbox("Please select at least one item to process.", MsgBoxStyle.Information, "No Items Selected")
                Exit Sub
            End If
            ' A cancelled screen posts nothing and only reloads the telephone list.
            If Abandoned Then
                Call WriteDiagnostics(" -- All items cancelled", Nothing)
                LoadMimetoDataTable("T")
            Else
                Call WriteDiagnostics(" -- processing " & reminderList.Count & " items for updates...", Nothing)
                ' process each item in the updated array.
                For rn = 0 To reminderList.Count - 1
                    ' Scan the items for the updates.
                    With CType(reminderList.Item(rn), MimetoDataItem)
                        ' The number is chosen in order: home, then mobile, then work, with spaces
                        ' removed. For example, an empty home number and a mobile of "0123 456"
                        ' give "0123456".
                        strTelephoneNumber = .CustomerHomeTelephoneNumber.Replace(" ", "")
                        strCustomerName = .CustomerFullName
                        strCustomerID = .CustomerNumber
                        strVehicleID = .VehicleID
                        If strTelephoneNumber = String.Empty Then
                            strTelephoneNumber = .CustomerMobileNumber.Replace(" ", "")
                        End If
                        If strTelephoneNumber = String.Empty Then
                            strTelephoneNumber = .CustomerWorkTelephoneNumber.Replace(" ", "")
                        End If
                        ' Items still AwaitingCall, or marked NoAnswer, produce no line and keep
                        ' their reminder unchanged.
                        If CType(reminderList.Item(rn), MimetoDataItem).TelephoneCallDetails.Status <> TelephoneCallData.CallStatuses.AwaitingCall Then
                            With CType(reminderList.Item(rn), MimetoDataItem).TelephoneCallDetails
                                ' Get the Telephone Data object.
                                If .Status <> TelephoneCallData.CallStatuses.NoAnswer Then
                                    Updates = New StringBuilder
                                    Updates.Append(strCustomerID & clsDmsData.VM & strTelephoneNumber) ' Field 0 and 1
                                    Updates.Append(clsDmsData.VM & _notes(2)) ' field 2
                                    Updates.Append(clsDmsData.VM & "T" & clsDmsData.VM & dmsuser.StaffName & clsDmsData.VM & .CallNotes) ' field 3 and 4 And 5
                                    ' RescheduleDate and the other values are concatenated as
                                    ' strings, so their text form is what WIN.MIMETO.UPDATE receives.
                                    Updates.Append(clsDmsData.VM & .BookingRef & clsDmsData.VM & .Rejected & clsDmsData.VM & .RescheduleDate) '6,7 and 8
                                    Updates.Append(clsDmsData.VM & .RejectedReason & clsDmsData.VM & strVehicleID) ' 9 And 10
                                    ' CStr on the enum yields its numeric value as text, not the
                                    ' status name.
                                    Updates.Append(clsDmsData.VM & CStr(.Status)) ' 11
                                    TelUpdates = TelUpdates + 1
                                    dms.Data("MimetoUpdate", TelUpdates, 0, 0) = Updates.ToString
                                End If
                            End With
                        End If
                    End With
                Next rn
                Call WriteDiagnostics(" -- out of " & reminderList.Count & " items " & TelUpdates & " are listed for update", Nothing)
                If dms.Dcount("MimetoUpdate", 0, 0) > 0 Then
                    Call WriteDiagnostics(" -- Calling WIN.MIMETO.UPDATE...", Nothing)
                    dms.record("updateResult") = dms.CallProg("WIN.MIMETO.UPDATE", dms.record("MimetoUpdate"))
                    ' Unlike the email and SMS paths, the list is reloaded only when
                    ' WIN.MIMETO.UPDATE returned something in "updateResult".
                    If dms.Dcount("updateResult", 0, 0) > 0 Then
                        Call WriteDiagnostics("Reloading telephone list...", Nothing)
                        LoadMimetoDataTable("T")
                    End If
                End If
            End If
        Catch ex As Exception
            Call WriteDiagnostics(" MIMETO: Error in TelephoneCalls: " & ex.Message, Nothing)
        Finally
            error_list = Nothing
            If Not IsNothing(items) Then
                items.Clear()
            End If
            Call DestroyThis(telForm)
            Call DestroyThis(items)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds every tab on Host. First comes a "Default List" tab tagged "DEFAULT". Then comes
    ''' one tab per transactional group name returned by WIN.MIMETO.JANGOMAIL.CREDENTIALS for this
    ''' branch. A name whose group ID lookup throws is logged and gets no tab. The selection handler
    ''' is attached last.
    ''' </summary>
    Private Sub CreateEmailTransactionsTabs(ByVal Host As DorleVo.NavTabControl)
        Dim TransactionalEmailGroup As String = String.Empty
        Dim Defaultarguments As String = String.Empty
        Dim jmTransLists As New jangomail_api.JangoMail
        Dim pwd As String = String.Empty
        Dim uname As String = String.Empty
        Dim Transactionargs() As String = {}
        Dim TabNames As String = String.Empty
        ' The pages are copied into a list before removal, because removing from the collection
        ' while enumerating it directly would fail.
        For Each tb As DevExpress.XtraTab.XtraTabPage In CType(Host, DevExpress.XtraTab.XtraTabControl).TabPages.Cast(Of DevExpress.XtraTab.XtraTabPage)().ToList()
            CType(Host, DevExpress.XtraTab.XtraTabControl).TabPages.Remove(tb)
        Next
        Dim DefaultPage As New DevExpress.XtraTab.XtraTabPage
        With DefaultPage
            .Name = "DefaultList"
            .Text = "Default List"
            .Tag = "DEFAULT"
        End With
        CType(Host, DevExpress.XtraTab.XtraTabControl).TabPages.Add(DefaultPage)

        If Not dms.RecordExists("jmCreds") Then dms.CreateRecordOnly("jmCreds")

        If Not dms.RecordExists("temp") Then
            dms.CreateRecordOnly("temp")
        Else
            dms.resetrecord("temp")
        End If

        ' The credentials program receives the branch number in field 1 of "temp".
        dms.Data("temp", 1, 0, 0) = dmsuser.BranchNo


        dms.record("jmCreds") = dms.CallProg("WIN.MIMETO.JANGOMAIL.CREDENTIALS", dms.record("temp"))
        Try
            Dim JmServer As String = dms.Data("jmCreds", 1, 0, 0)
            ' The reply holds the user name in field 2, the password in field 3, and the
            ' value-mark-separated group names in field 4.
            uname = dms.Data("jmCreds", 2, 0, 0)
            pwd = dms.Data("jmCreds", 3, 0, 0)

            TabNames = dms.Data("jmCreds", 4, 0, 0)

            ' An empty field 4 still splits into one empty name, so one lookup is attempted with
            ' "".
            Transactionargs = TabNames.Split(clsDmsData.VM)
            For Each strTabname In Transactionargs
                Try
                    ' it is possible the request fails on this branch.
                    ' If a name has an invalid character - like a full stop "." then the transation Id cannot be obtained.
                    Dim GroupId As String = jmTransLists.GetTransactionalGroupID(pwd, uname, strTabname)
                    Dim NewTabPage As New DevExpress.XtraTab.XtraTabPage
                    With NewTabPage
                        .Text = strTabname
                        ' The tag packs group ID, password and user name joined by "^", and
                        ' LoadEmailReport splits it on "^". A "^" inside any of these values would
                        ' shift the later parts.
                        .Tag = GroupId & "^" & pwd & "^" & uname
                        CType(Host, DevExpress.XtraTab.XtraTabControl).TabPages.Add(NewTabPage)
                    End With
                Catch ex As Exception
                    WriteDiagnostics("Error in CreateEmailTransactionsTabs, tab [" & strTabname & "]: " & ex.Message, Nothing)
                End Try

            Next
            ' Removing before adding keeps exactly one subscription when tabs are rebuilt more
            ' than once. RemoveHandler does nothing if the handler was not attached.
            RemoveHandler CType(Host, DevExpress.XtraTab.XtraTabControl).SelectedPageChanged, AddressOf EmailTab_SelectedPageChanged
            AddHandler CType(Host, DevExpress.XtraTab.XtraTabControl).SelectedPageChanged, AddressOf EmailTab_SelectedPageChanged


        Catch ex As Exception
            WriteDiagnostics("Error in CreateEmailTransactionsTabs: " & ex.Message, Nothing)
        End Try
        jmTransLists = Nothing
    End Sub

    Private Sub EmailTab_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs)
        LoadEmailReport(sender, e)
    End Sub

    ''' <summary>
    ''' sender is used through late binding as the tab control. Splitting the selected tab's Tag on
    ''' "^" gives group ID, password and user name, or the single element "DEFAULT" for the first
    ''' tab.
    ''' </summary>
    Private Sub LoadEmailReport(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim True_Index As Integer = sender.SelectedIndex
        Dim args As String() = sender.TabPages(True_Index).Tag.Split("^")
    End Sub

    Private Sub ManualPrinting()
    End Sub

    Private Function ValidateMimetoSetup() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' WIN.DOCMAIL.PARAMS is called with a one-field record holding "dum", and its reply is kept in
    ''' "docmailparams".
    ''' </summary>
    Private Sub GetDocmailParams()
        dms.CreateRecordOnly("docmailparams")
        dms.CreateRecordOnly("dummy")
        dms.Data("dummy", 1, 0, 0) = "dum"
        dms.record("docmailparams") = dms.CallProg("WIN.DOCMAIL.PARAMS", dms.record("dummy"))
    End Sub
    ''' <summary>
    ''' The branch number is sent in field 1 of "targs", and the reply is kept in "letterparams".
    ''' </summary>
    Private Sub GetLetterParameters()
        dms.CreateRecordOnly("targs")
        dms.CreateRecordOnly("letterparams")
        dms.Data("targs", 1, 0, 0) = dmsuser.BranchNo
        dms.record("letterparams") = dms.CallProg("WIN.DOCMAIL.GET.LETTERNAME", dms.record("targs"))
    End Sub

    ''' <summary>
    ''' Fills "printpars" with field 1 branch, field 2 "0", field 3 staff number, and in field 4 the
    ''' vehicle ID of each checked row at value positions 1 to Cnt. For example, if grid rows 2 and
    ''' 5 are checked, value 1 holds DataItem(1).VehicleID, value 2 holds DataItem(4).VehicleID, and
    ''' 2 is returned.
    ''' </summary>
    Private Function BuildPrintArgs() As Integer  ' Returns the number of items in the array.
        Dim Cnt As Integer = 0

        dms.CreateRecordOnly("printpars")
        dms.CreateRecordOnly("printres")

        dms.Data("printpars", 1, 0, 0) = dmsuser.BranchNo
        dms.Data("printpars", 2, 0, 0) = "0"
        dms.Data("printpars", 3, 0, 0) = dmsuser.StaffNo
        ' Field 4 is set to empty before the loop writes its values from position 1.
        dms.Data("printpars", 4, 0, 0) = ""
        For x As Integer = 1 To dmsTblData.RowCount
            If dmsTblData.RowChecked(x) Then
                Cnt = Cnt + 1
                dms.Data("printpars", 4, Cnt, 0) = _mimetoClass.DataItem(x - 1).VehicleID
            End If
        Next
        Return Cnt
    End Function
End Class
