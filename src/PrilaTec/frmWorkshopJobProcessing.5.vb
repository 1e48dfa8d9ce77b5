' Runs the workshop job actions on the shared "Jobcard" record in the dms store: booking a job in,
' confirming and rescheduling appointments, completing MOT and job status changes, payee checks,
' notes, loan car booking and spreading hours. Most actions follow the same path: UpdateJob, then
' a dialog or a CallProg to a backend routine with a scratch record, then ReloadData and Populate
' to refresh the screen. Backend results carry "1" in field 1 on success (the loan car update is
' checked for "0") and a message in field 2. State is shared through named records and fields.
' RescheduleJob must fill "Reschedule" before CheckLoanCar reads it, and CheckLoanCar reads the
' "loancar" record that btnLoanCar_Click fills.
Imports DorleVo
Imports DmsObjects
Imports DevExpress.XtraExport.Helpers

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase


    Private Sub AutoAcceptJobProc()
        ' decides whether job needs to be accepted or reaccepted and prints docs
        If dms.Data("Jobcard", 51, 2, 0) <= 2 Then
            UpdateJob()
            ' The staff number and the copy of field 135 value 2 into value 1 are set before the
            ' call so that they travel in the record passed to WIN.WORKS.BOOK.IN.
            dms.Data("Jobcard", 37, 0, 0) = dmsuser.StaffNo
            dms.Data("JobCard", 135, 1, 0) = dms.Data("JobCard", 135, 2, 0)
            dms.CreateRecordOnly("Result")
            ' The whole Jobcard record is sent; the returned record has "1" in field 1 on success,
            ' otherwise field 2 holds the message shown below.
            dms.Record("Result") = dms.CallProg("WIN.WORKS.BOOK.IN", dms.Record("Jobcard"))
            If dms.Data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Accept Job")
            Else
                Dim libFunc As New Functions
                Dim jobCardDoc As New JobCard
                ' Printing happens only after a successful book-in, and it uses the job number in
                ' field 47.
                JobCard.PrintJobCard(dms.Data("Jobcard", 47, 0, 0))

                Dim regParts As String() = dms.Record("Jobcard").StringVal.Split(clsDmsData.AM)

                ' A loan car form is printed as well only when field 14 value 7 is 1 and a loan
                ' car key is present in field 14 value 1, the subvalue that btnLoanCar_Click
                ' writes.
                If dms.Datanumeric("Jobcard", 14, 7, 0) = 1 And dms.Data("Jobcard", 14, 1, 0) <> "" Then
                    Dim lFunc As New Functions
                    lFunc.Printer = DmsObjects.Functions.PrintType.mdifDocPrinter
                    lFunc.GetDocument("LOANCARFORM", dms.Data("Jobcard", 47, 0, 0), False, talvotia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
                End If
            End If
        End If
    End Sub

    Private Sub AutoAcceptJob()
        ' Any exception in either pass is swallowed with no diagnostic or message.
        Try
            ' Field 80 is set before acceptance so it is part of the record sent to the book-in
            ' call.
            dms.Data("Jobcard", 80, 0, 0) = "1"
            AutoAcceptJobProc()
            ' When field 159 holds a linked job, that job is loaded and booked in too. Its screen
            ' data replaces Jobcard, so the current card is first copied to "oldJobCard" and seven
            ' fields are carried across. After this block the form's Jobcard holds the linked job.
            If dms.Data("JobCard", 159, 0, 0) <> "" Then
                dms.CreateRecordOnly("oldJobCard")
                dms.Record("oldJobCard").StringVal = dms.Record("JobCard").StringVal
                dms.CreateRecordOnly("tmp")
                ' WIN.WORKS.SCREEN.DATA takes the job key in field 1 of a scratch record and
                ' returns the full job record.
                dms.Data("tmp", 1, 0, 0) = dms.Data("Jobcard", 159, 0, 0)
                dms.Record("Jobcard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.Record("tmp"))

                dms.Data("JobCard", 18, 0, 0) = dms.Data("oldJobCard", 18, 0, 0)
                dms.Data("JobCard", 19, 0, 0) = dms.Data("oldJobCard", 19, 0, 0)
                dms.Data("JobCard", 78, 0, 0) = dms.Data("oldJobCard", 78, 0, 0)
                dms.Data("JobCard", 24, 0, 0) = dms.Data("oldJobCard", 24, 0, 0)
                dms.Data("JobCard", 25, 0, 0) = dms.Data("oldJobCard", 25, 0, 0)
                dms.Data("JobCard", 26, 0, 0) = dms.Data("oldJobCard", 26, 0, 0)
                dms.Data("JobCard", 151, 0, 0) = dms.Data("oldJobCard", 151, 0, 0)
                AutoAcceptJobProc()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ConfirmAppointment()
        Try

            ' Only a job whose status equals "0.6" can be confirmed; any other status returns
            ' silently without saving.
            If dms.Data("JobCard", 51, 2, 0) <> "0.6" Then
                Exit Sub
            End If


            ' Edits are saved before the dialog receives the Jobcard record. The form is reloaded
            ' after the dialog closes so it shows the stored job.
            UpdateJob()

            Using carAppointment As New frmConfirmAppointment(dms.Record("Jobcard"))
                carAppointment.ShowDialog()
            End Using

            ReloadData()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ConfirmAppointment - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PrintJobCard()
        Try

            ' The form is saved and refreshed first, so the job number printed comes from the
            ' reloaded record.
            UpdateJob()
            ReloadData()
            Populate()

            JobCard.PrintJobCard(dms.Data("Jobcard", 47, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_PrintJobCard - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub viewJobCard()
        Try
            ' Same save-and-refresh sequence as PrintJobCard, ending in a preview instead of a
            ' print.
            UpdateJob()
            ReloadData()
            Populate()
            JobCard.viewJobCard(dms.Data("Jobcard", 47, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_viewJobCard - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub RescheduleJob()
        Try
            Dim resch As New frmDiaryDisplay
            ' Cancelling the diary jumps to TidyUpAndExit, which disposes the dialog and still
            ' reloads the form without sending anything.
            If resch.ShowDialog() <> DialogResult.OK Then GoTo TidyUpAndExit

            ' Reschedule layout: 1 job number, 2 and 4 the new date, 3 and 5 from Jobcard fields
            ' 17 and 19, 6 from field 15, 7 the chosen shift, 8 the staff number, 9 the reminder
            ' flag set below.
            dms.CreateRecordOnly("Reschedule")
            dms.Data("Reschedule", 1, 0, 0) = dms.Data("Jobcard", 47, 0, 0)
            dms.Data("Reschedule", 2, 0, 0) = resch.Date
            dms.Data("Reschedule", 3, 0, 0) = dms.Data("Jobcard", 17, 0, 0)
            dms.Data("Reschedule", 4, 0, 0) = resch.Date
            dms.Data("Reschedule", 5, 0, 0) = dms.Data("Jobcard", 19, 0, 0)
            dms.Data("Reschedule", 6, 0, 0) = dms.Data("Jobcard", 15, 0, 0)
            dms.Data("Reschedule", 7, 0, 0) = resch.Shift
            dms.Data("Reschedule", 8, 0, 0) = dmsuser.StaffNo

            dms.CreateRecordOnly("Result")

            ' CheckLoanCar reads Reschedule field 2, so the record must be filled first. A clash
            ' disposes the dialog and returns without saving or reloading.
            If CheckLoanCar() = False Then
                Try
                    resch.Dispose()
                    resch = Nothing
                Catch
                End Try
                Exit Sub
            End If

            UpdateJob()

            ' The reminder flag defaults to 0 and becomes 1 only when the user answers Yes.
            dms.Data("Reschedule", 9, 0, 0) = 0
            If MsgBox("Do you want to send a reminder to the customer?", MsgBoxStyle.YesNo, "Send Reminder?") = MsgBoxResult.Yes Then dms.Data("Reschedule", 9, 0, 0) = 1
            dms.Record("Result") = dms.CallProg("WIN.WORKS.ALTER.APPOINTMENT.DATE", dms.Record("Reschedule"))

            ' On failure the backend message is shown, but the form is still reloaded below.
            If dms.Data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Rescheduling Job")
            End If


TidyUpAndExit:
            Try
                resch.Dispose()
                resch = Nothing
            Catch
            End Try

            ReloadData()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_RescheduleJob - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Asks WIN.LOANCARS.RESCHEDULE.CHECK whether the car in loancar field 1 is free on the date in
    ''' Reschedule field 2 for _jobNo. It returns True only when field 1 of the result is "1".
    ''' Otherwise it lists the clashing jobs from field 3 with value marks replaced by ", ", so two
    ''' jobs J1 and J2 show as "J1, J2".
    ''' </summary>
    Private Function CheckLoanCar() As Boolean
        ' Scratch records are created only when missing, so they are reused across calls.
        If dms.RecordExists("loancarCheck") = False Then dms.CreateRecordOnly("loancarCheck")
        If dms.RecordExists("checkRes") = False Then dms.CreateRecordOnly("checkRes")

        dms.Data("loancarCheck", 1, 0, 0) = dms.Data("loancar", 1, 0, 0)
        dms.Data("loancarCheck", 2, 0, 0) = dms.Data("Reschedule", 2, 0, 0)
        dms.Data("loancarCheck", 3, 0, 0) = ""
        dms.Data("loancarCheck", 4, 0, 0) = _jobNo
        dms.Record("checkRes") = dms.CallProg("WIN.LOANCARS.RESCHEDULE.CHECK", dms.Record("loancarCheck"))


        Dim isAvailable As Boolean
        isAvailable = dms.Data("checkRes", 1, 0, 0) = "1"

        If isAvailable = False Then clsDmsData.DmsMsgbox(dms.Data("checkRes", 2, 0, 0) & Environment.NewLine & Environment.NewLine & "Already booked onto the following job/jobs: " & Environment.NewLine & dms.Data("checkRes", 3, 0, 0).Replace(clsDmsData.VM, ", ") & Environment.NewLine & Environment.NewLine & "Please remove/change the currently allocated loan car", MsgBoxStyle.OkOnly, "Loan Car Double Bookings")

        Return isAvailable
    End Function


    ''' <summary>
    ''' True only for an MOT job with no completion entry and a status from 3 up to but not
    ''' including 10. For example, status 6 gives True and status 10 gives False. Errors are logged
    ''' and treated as False.
    ''' </summary>
    Private Function MotOutstanding() As Boolean
        Try
            If dms.Data("Jobcard", 145, 0, 0) <> "2" Then Return False ' Not a Mot Job
            If dms.Data("Jobcard", 148, 0, 0) <> "" Then Return False ' Already Completed

            Return dms.Data("Jobcard", 51, 2, 0) >= 3 And dms.Data("Jobcard", 51, 2, 0) < 10
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_MotOutstanding - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs in two stages: an outstanding MOT is first completed through its dialog, then the job
    ''' status is advanced. Paths that do not exit early, including caught exceptions, end with
    ''' UpdateJob, ReloadData and Populate.
    ''' </summary>
    Private Sub changeStatus()

        Dim mnuCreateInvClose As Boolean
        ' The flag is reset on each call and set only when the MOT dialog returns OK; the mileage
        ' prompt below is skipped when it is set.
        _motCompleted = False

        Try
            If MotOutstanding() Then
                ' Recorded before the dialog: if the status was already 6 or more, the method
                ' stops after the MOT step and leaves the status alone.
                mnuCreateInvClose = dms.Data("Jobcard", 51, 2, 0) >= 6

                Dim cm As New frmCompleteMot(dms.Record("Jobcard"))
                If cm.ShowDialog() = DialogResult.OK Then
                    dms.Record("Jobcard") = cm.Jobcard
                    _motCompleted = True
                    UpdateJob()
                    ReloadData()
                    ' After the reload, status "5" means a technician is clocked on. The method
                    ' refreshes and stops without saving again.
                    If dms.Data("JobCard", 51, 2, 0) = "5" Then
                        clsDmsData.DmsMsgbox("Technician Clocked on!", MsgBoxStyle.Exclamation, "Complete MOT")
                        Try
                            cm.Dispose()
                            cm = Nothing
                        Catch
                        End Try
                        Populate()
                        Exit Sub
                    ElseIf cm.InvoiceJob Then

                        ' Before invoicing, field 135 is copied to field 91 when it is set. Any
                        ' entry in field 143 blocks the invoice.
                        If dms.Data("Jobcard", 135, 0, 0) <> "" Then dms.Data("Jobcard", 91, 0, 0) = dms.Data("Jobcard", 135, 0, 0)
                        If dms.Data("Jobcard", 143, 0, 0) <> "" Then
                            clsDmsData.DmsMsgbox("There are outstanding parts order on this job!", MsgBoxStyle.OkOnly, "Cant't Invoice")
                            cm.Dispose()
                            Exit Sub
                        Else
                            Dim i As New frmCreateInvoice(dms.Record("Jobcard"))
                            i.InvoiceJob()
                            i.ShowDialog()
                            Try
                                i.Dispose()
                                i = Nothing
                            Catch
                            End Try
                            ReloadData()
                        End If

                    End If
                    Populate()
                End If

                Try
                    cm.Dispose()
                    cm = Nothing
                Catch
                End Try

                If mnuCreateInvClose = True Then Exit Sub
            End If

            ' A status below 6 sets value 3 to 6, unless it is "5" (clocked on). A status of 6 or
            ' more sets value 3 to 4. For example, status 3 leads to 6 and status 7 leads to 4.
            If dms.Data("Jobcard", 51, 2, 0) < 6 Then
                If dms.Data("JobCard", 51, 2, 0) = "5" Then
                    clsDmsData.DmsMsgbox("Technician Clocked on!", MsgBoxStyle.Exclamation, "Complete Job")
                    Exit Sub
                End If

                dms.Data("Jobcard", 51, 3, 0) = 6


                ' A non-numeric entry leaves mileage at 0 because the parse error is swallowed. 0
                ' is then lower than any positive recorded mileage, so it needs confirming. For
                ' example, recorded 42000 and entered 41000 prompts the user, while 42500 is
                ' stored directly.
                Dim mileage As Integer = 0
                If _motCompleted = False Then
                    Try
                        mileage = Integer.Parse(dms.InputBox("Mileage", "Update Mileage", ""))
                    Catch
                    End Try
                    If mileage >= dms.Datanumeric("Jobcard", 135, 0, 0) Then
                        dms.Datanumeric("Jobcard", 135, 0, 0) = mileage
                        dms.Data("JobCard", 135, 2, 0) = 1
                    ElseIf clsDmsData.DmsMsgbox("Mileage of " & mileage.ToString & " is lower than previously recorded mileage of " & dms.Datanumeric("Jobcard", 135, 0, 0).ToString & "  is this correct?", MsgBoxStyle.YesNo, "Mileage Error") = vbYes Then
                        dms.Datanumeric("Jobcard", 135, 0, 0) = mileage
                        dms.Data("JobCard", 135, 2, 0) = 1
                    Else
                        ' Declining exits before UpdateJob, so the value 3 set above is not saved
                        ' by this call.
                        Exit Sub
                    End If
                End If
            Else
                dms.Data("Jobcard", 51, 3, 0) = 4
            End If
        Catch ex As Exception
            ' After an exception the flag is cleared and control still falls through to the save
            ' and refresh.
            _motCompleted = False
            WriteDiagnostics("frmWorkshopJobProcessing.vb_changeStatus - Error: " & ex.Message)
        End Try
        UpdateJob()
        ReloadData()
        Populate()

    End Sub

    Private Sub txtPayee_DmsChanged() Handles txtPayee.DmsChanged
        Try
            ' Payee "2" needs an account in field 99 value 1 and payee "4" one in value 2; without
            ' it the payee is reset to 1. Payees "1" and "3" are not checked.
            Select Case dms.Data("Jobcard", 115, 0, 0)
                Case "1"
                    ' Private
                Case "2"
                    If dms.Data("Jobcard", 99, 1, 0) = "" Then
                        clsDmsData.DmsMsgbox("No Private Account Set up!", MsgBoxStyle.Exclamation, "Change Payee")
                        dms.Data("Jobcard", 115, 0, 0) = 1
                    End If
                Case "3"
                    ' Warranty
                Case "4"
                    ' Business
                    If dms.Data("Jobcard", 99, 2, 0) = "" Then
                        clsDmsData.DmsMsgbox("No Business Account Set up!", MsgBoxStyle.Exclamation, "Change Payee")
                        dms.Data("Jobcard", 115, 0, 0) = 1
                    End If
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_txtPayee_DmsChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNote.Click
        Try
            Dim n As New frmJobCardNote(dms.Record("Jobcard"))
            If n.ShowDialog() = DialogResult.OK Then

                ' Notes are appended at the next index across parallel fields 121 to 127, so every
                ' field stays aligned by position. With 3 existing notes in field 121, the new
                ' note goes into value 4 of each field. Fields 121 and 126 use subvalue 1 for the
                ' date and subvalue 2 for the time.
                Dim count = dms.Dcount("Jobcard", 121, 0) + 1
                dms.Data("Jobcard", 121, count, 1) = clsDmsData.Date()
                dms.Data("Jobcard", 121, count, 2) = clsDmsData.Time()

                dms.Data("Jobcard", 122, count, 0) = n.Type
                dms.Data("Jobcard", 123, count, 0) = dmsuser.StaffNo
                dms.Data("Jobcard", 124, count, 0) = dmsuser.StaffName

                dms.Data("Jobcard", 125, count, 0) = n.Note


                dms.Data("Jobcard", 126, count, 1) = n.followUpDate
                dms.Data("Jobcard", 126, count, 2) = n.followUpTime


                dms.Data("Jobcard", 127, count, 0) = n.Address

                ' Type "1" notes are also sent by SMS to the note address. The sender is
                ' DMSDiary.Message, loaded by name at runtime and called late-bound with Jobcard
                ' field 1.
                If n.Type = "1" Then
                    Dim libFunc As New DmsObjects.Functions
                    libFunc.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).sendsms(n.Address, dms.Data("Jobcard", 1, 0, 0), n.Note)

                End If
            End If

            Try
                n.Dispose()
                n = Nothing
            Catch
            End Try

            ' The notes list is refreshed whether or not the dialog was accepted.
            populateNotes()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnAddNote_Click - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the invoice form for the current Jobcard with its second argument True and disposes it
    ''' afterwards; the job record is not reloaded.
    ''' </summary>
    Private Sub mnuInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ci As New frmCreateInvoice(dms.Record("Jobcard"), True)
        ci.ShowDialog()
        Try
            ci.Dispose()
            ci = Nothing
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Books a loan car. The job is written, jobs with status 11 or above are refused, and the
    ''' calendar picks a vehicle. A "loancar" record is then built and posted to
    ''' WIN.LOANCARS.SCHEDULING.UPDATE.
    ''' </summary>
    Private Sub btnLoanCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoanCar.Click
        Dim regParts As String() = dms.Record("Jobcard").StringVal.Split(clsDmsData.AM)
        Try
            WriteJob()

            ' check job status is correct
            If dms.Data("Jobcard", 51, 2, 0) >= 11 Then Exit Sub

            ' The calendar receives field 16 value 1 and fields 18, 17 and 19, and the time taken
            ' from field 17.
            Dim lc As New frmLoanCarCalendar(dms.Data("Jobcard", 16, 1, 0), dms.Data("Jobcard", 18, 0, 0), dms.Data("Jobcard", 17, 0, 0), dms.Data("Jobcard", 19, 0, 0))
            lc.ApptTime = dms.DataTime("Jobcard", 17, 0, 0).ToString()

            lc.ShowDialog()

            If lc.DialogResult <> DialogResult.OK Then
                Try
                    lc.Dispose()
                    lc = Nothing
                Catch

                End Try

                Exit Sub ' no valid loan car selected
            End If


            regParts = dms.Record("Jobcard").StringVal.Split(clsDmsData.AM)

            Me.Update()
            regParts = dms.Record("Jobcard").StringVal.Split(clsDmsData.AM)

            ' Index 0 of the vehicle array is the key or "TEMP", indexes 1 and 2 are shown joined
            ' by " - " in Temp field 3, and indexes 3 to 6 are fallbacks for Jobcard field 14
            ' values 27 to 30.
            _locanCar = lc.SelectedVehicle
            _loanCarDateTime = lc.SelectedDateTime
            lc.Dispose()
            dms.Data("Temp", 3, 0, 0) = _locanCar(1) & " - " & _locanCar(2)
            dms.RefreshControls()


            If dms.RecordExists("loancar") = False Then dms.CreateRecordOnly("loancar")
            If dms.RecordExists("loancarRes") = False Then dms.CreateRecordOnly("loancarRes")

            ' The vehicle values are joined by attribute marks and the job number is appended.
            ' Field 9 is then set to _jobNo explicitly, whatever the number of vehicle values.
            Dim loanCarRecord As String = String.Join(clsDmsData.AM, _locanCar) & clsDmsData.AM & _jobNo

            dms.Record("loancar").StringVal = loanCarRecord
            ' A "TEMP" vehicle writes no key here; its key can come back from the backend at the
            ' end of this method.
            If _locanCar(0) <> "TEMP" Then dms.Data("JobCard", 14, 1, 0) = _locanCar(0)
            dms.Data("loancar", 9, 0, 0) = _jobNo

            ' Date and time values from the calendar take precedence over the vehicle's own
            ' values. Whichever source is used, the four values are then copied into loancar
            ' fields 4 to 7.
            If _loanCarDateTime IsNot Nothing AndAlso _loanCarDateTime.Length > 0 Then
                dms.Data("JobCard", 14, 27, 0) = _loanCarDateTime(0)
                dms.Data("JobCard", 14, 28, 0) = _loanCarDateTime(1)
                dms.Data("JobCard", 14, 29, 0) = _loanCarDateTime(2)
                dms.Data("JobCard", 14, 30, 0) = _loanCarDateTime(3)
            Else
                dms.Data("JobCard", 14, 27, 0) = _locanCar(3)
                dms.Data("JobCard", 14, 28, 0) = _locanCar(4)
                dms.Data("JobCard", 14, 29, 0) = _locanCar(5)
                dms.Data("JobCard", 14, 30, 0) = _locanCar(6)
            End If

            dms.Data("loancar", 4, 0, 0) = dms.Data("JobCard", 14, 27, 0)
            dms.Data("loancar", 5, 0, 0) = dms.Data("JobCard", 14, 28, 0)
            dms.Data("loancar", 6, 0, 0) = dms.Data("JobCard", 14, 29, 0)
            dms.Data("loancar", 7, 0, 0) = dms.Data("JobCard", 14, 30, 0)

            ' Flag 11 is "1" once the status is above 2, the same threshold above which
            ' AutoAcceptJobProc no longer books the job in.
            If dms.Data("JobCard", 51, 2, 0) > 2 Then
                dms.Data("loancar", 11, 0, 0) = "1"
            Else
                dms.Data("loancar", 11, 0, 0) = "0"
            End If

            dms.Record("loancarRes") = dms.CallProg("WIN.LOANCARS.SCHEDULING.UPDATE", dms.Record("loancar"))
            If dms.Data("loancarRes", 1, 0, 0) = "0" Then clsDmsData.DmsMsgbox("Error Scheduling Loan Car Update " & dms.Data("loancarRes", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
            ' For a "TEMP" vehicle, a non-empty message returned by a successful update becomes
            ' the loan car key in field 14 value 1.
            If _locanCar(0) = "TEMP" AndAlso dms.Data("loancarRes", 1, 0, 0) <> "0" AndAlso dms.Data("loancarRes", 2, 0, 0) <> "" Then dms.Data("JobCard", 14, 1, 0) = dms.Data("loancarRes", 2, 0, 0)

            ReloadData()
            Populate()
            UpdateJob()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnLoanCar_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ManInterfaces_UpdateJobCard(ByVal Amc As String, ByVal Data As String) Handles ManInterfaces.UpdateJobCard
        Try
            ' CInt turns Amc into the field number; a non-numeric value throws and is logged here.
            ' Data is written at value and subvalue 0.
            dms.Data("Jobcard", CInt(Amc), 0, 0) = Data
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ManInterfaces_UpdateJobCard - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves, reloads and repaints. Errors are logged under the btnSaveJob_Click tag.
    ''' </summary>
    Private Sub reload()
        Try
            UpdateJob()
            ReloadData()
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnSaveJob_Click - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub tabLoading_RowSelected(ByVal RowNo As Integer) Handles tabLoading.RowSelected
        Try
            reload()

            ' RowNo selects the loading row. On OK, the dialog's returned jobcard replaces the
            ' current record and the reload below saves it.
            Dim spreadHrs As frmSpreadHours = New frmSpreadHours(dms.Record("Jobcard"), RowNo)
            If spreadHrs.ShowDialog = DialogResult.OK Then
                dms.Record("Jobcard") = spreadHrs.jobcard
            End If

            Try
                spreadHrs.Dispose()
                spreadHrs = Nothing
                ' This second reload sits in a Try whose empty Catch swallows its errors, so only
                ' populateLoading failures reach the outer handler.
                reload()
            Catch
            End Try
            populateLoading()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_tabLoading_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

End Class
