' A Windows form that books a job card in and manages its loan car. The constructor loads the
' supplied job card into the dms data control, and everything after that reads and writes named
' dms records rather than form fields. Accept sends the card to WIN.WORKS.BOOK.IN, reloads it by
' its job reference (attribute 47) and optionally prints. The loan car buttons either release the
' vehicle through WIN.LOANCARS.REMOVE or open frmLoanCarCalendar and pass the choice to the
' scheduling and timing programs. Handler exceptions are written to WriteDiagnostics instead of
' being rethrown.
Imports TalvoTia
Imports DorleVo
Imports JalriTo

Public Class frmAcceptJob


    ''' <summary>
    ''' Vehicle row chosen in the calendar. Element 0 is the vehicle key or "TEMP", elements 1 and 2
    ''' form the display text, and elements 3 to 6 are fallback timings.
    ''' </summary>
    Dim _locanCar() As String = {}
    ''' <summary>
    ''' Four timing values from the calendar. When present, they take priority over elements 3 to 6
    ''' of _locanCar for job card values 14.27 to 14.30.
    ''' </summary>
    Dim _loanCarDateTime() As String = {}
    Private _loanCarTiming As Boolean

    ''' <summary>
    ''' The job card record is created and filled before Load runs, so the contact control and the
    ''' lookups find it already populated.
    ''' </summary>
    Public Sub New(ByVal Jobcard As PrideRel.DynamicArray)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.None)
        dms.set_record("Jobcard", Jobcard)
    End Sub

    Private tbContact As DmsContactMethod

    Private Sub frmAcceptJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Add contact method
            tbContact = New DmsContactMethod
            ' The contact control is bound to the same job card record, so contact edits go
            ' straight into the card that is booked in.
            tbContact.DmsDataControl = dms
            tbContact.RecordName = "JobCard"
            grpContact.Controls.Add(tbContact)
            ' Insets the control 3 px each side and 16 px below the group caption. A 300 x 120
            ' group gives a 294 x 101 control, and anchoring to all four edges keeps it sized with
            ' the group.
            tbContact.Left = 3
            tbContact.Width = grpContact.Width - 6
            tbContact.Top = 16
            tbContact.Height = grpContact.Height - 19
            tbContact.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom

            ' The desk lookup is scoped to the logged-in user's branch by appending the branch
            ' number.
            txtDesk.LookupItemName = "WORKSHOP.DESKS." & TalvoTia.frmDmsBase.dmsuser.BranchNo

            Dim jcard As String = dms.get_record("JobCard").StringVal

            ' Display text for the loan car joins values 2, 3 and 4 of attribute 14 with spaces.
            ' With no loan car it is just two spaces.
            dms.set_data("LoanCar", 1, 0, 0, dms.get_data("Jobcard", 14, 2, 0) & " " & dms.get_data("Jobcard", 14, 3, 0) & " " & dms.get_data("Jobcard", 14, 4, 0))

            Call prepopulateNameField()
            Call populateMyautocompanion()

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmAcceptJob_Load - Error: " + ex.Message, Nothing)
        End Try

    End Sub


    Private Sub populateMyautocompanion()

        ' The group is only made visible here and never hidden, so without the licence it keeps
        ' its designer visibility.
        If TalvoTia.frmDmsBase.dmsuser.HasLicence("MYAUTOCOMPANION.CHECKIN") Then
            Me.GroupControl1.Visible = True
        End If


    End Sub
    ' Pre-populate name field
    Private Sub prepopulateNameField()

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Try

            ' A loan car is taken as present when 14.2 has a value. If 14.20 is empty, the user
            ' must confirm before booking in.
            If Me.dms.get_data("JobCard", 14, 2, 0) <> String.Empty Then
                If Me.dms.get_data("JobCard", 14, 20, 0) = "" Then
                    If clsDmsData.DmsMsgbox("No Loan car mileage entered? Continue ?", MsgBoxStyle.YesNo, "Loan Car Mileage") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            End If

            ' Attribute 80 is set to "1" before the card is sent to the booking program.
            dms.set_data("Jobcard", 80, 0, 0, "1")
            dms.PleaseWait("Accepting Job and Producing Job Card")
            AcceptJob()
            ' AcceptJob has already shown the error and cleared the wait message, so the form just
            ' stays open.
            If dms.get_data("Result", 1, 0, 0) <> "1" Then Exit Sub

            ' Attribute 159 holds a second job reference. When set, that job is fetched and booked
            ' in as well, using fields from the first card.
            If Me.dms.get_data("JobCard", 159, 0, 0) <> "" Then
                dms.CreateRecordOnly("oldJobCard")
                dms.get_record("oldJobCard").StringVal = dms.get_record("JobCard").StringVal ' backup

                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Jobcard", 159, 0, 0))
                ' Replaces the in-memory card with the linked job. oldJobCard keeps the first card
                ' so its values can be copied across.
                dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp"))) ' get the new job card

                ' Carries attributes 18, 19, 78, 24, 25, 26 and 151 from the first card to the
                ' linked card before the second AcceptJob.
                dms.set_data("JobCard", 18, 0, 0, dms.get_data("oldJobCard", 18, 0, 0))
                dms.set_data("JobCard", 19, 0, 0, dms.get_data("oldJobCard", 19, 0, 0))
                dms.set_data("JobCard", 78, 0, 0, dms.get_data("oldJobCard", 78, 0, 0))
                dms.set_data("JobCard", 24, 0, 0, dms.get_data("oldJobCard", 24, 0, 0))
                dms.set_data("JobCard", 25, 0, 0, dms.get_data("oldJobCard", 25, 0, 0))
                dms.set_data("JobCard", 26, 0, 0, dms.get_data("oldJobCard", 26, 0, 0))
                dms.set_data("JobCard", 151, 0, 0, dms.get_data("oldJobCard", 151, 0, 0))

                AcceptJob()
                If dms.get_data("Result", 1, 0, 0) <> "1" Then Exit Sub
            End If

            ' The form only closes once every required booking has returned "1".
            Me.Close()

        Catch ex As Exception
            MyBase.WriteDiagnostics("btnAccept_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Books the current job card in and reloads it from the server. Value 1 of Result is "1" on
    ''' success, and value 2 carries the error text otherwise.
    ''' </summary>
    Private Sub AcceptJob()
        Try
            ' The current mileage (135.2) becomes the previous mileage (135.1) in the data sent to
            ' the booking program.
            dms.set_data("JobCard", 135, 1, 0, dms.get_data("JobCard", 135, 2, 0))

            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.None) ' result
            dms.set_record("Result", dms.CallProg("WIN.WORKS.BOOK.IN", dms.get_record("Jobcard")))

            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Accept Job")
                ' The wait message is cleared here because btnAccept_Click exits on failure
                ' without clearing it.
                dms.PleaseWaitClear()
                Exit Sub
            End If


            ' The card is re-read by job reference so that printing and the JobCard property see
            ' the data as the booking program left it.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
            dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp"))) ' WIN.WORKS.SCREEN.DATA to get the Jobcard

            Dim dmsfn As New DmsObjects.Functions

            If chkJobCardPrint.Checked = True Then
                Dim jobCardPrint As New PrilaTec.JobCard()
                jobCardPrint.PrintJobCard(dms.get_data("Jobcard", 47, 0, 0))
            End If

            ' The loan car form is printed only when a vehicle key is set in 14.1.
            If chkPrintLoanCarForm.Checked And dms.get_data("Jobcard", 14, 1, 0) <> "" Then
                Dim loanCarFn As New DmsObjects.Functions With {.Printer = DmsObjects.Functions.PrintType.LaserPrinter}
                loanCarFn.GetDocument("LOANCARFORM", dms.get_data("Jobcard", 47, 0, 0), False, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
            End If

            dms.PleaseWaitClear()

        Catch ex As Exception
            MyBase.WriteDiagnostics("AcceptJob - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the caller read the job card after the form closes, including any changes made by
    ''' booking in.
    ''' </summary>
    ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            Return dms.get_record("Jobcard")
        End Get
    End Property
    Private Sub btnMoveToContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnMoveToCollectionTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Closes without calling any server program, so nothing is booked.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpContact.Enter

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        Try
            RemoveLoanCar()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click

        Try
            AllocateLoanCar()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub RemoveLoanCar()

        Try

            ' Nothing is released unless 14.1 holds a vehicle, but the controls are still
            ' refreshed below.
            If dms.get_data("JobCard", 14, 1, 0) <> String.Empty Then
                If clsDmsData.DmsMsgbox("Are you sure you want to remove this loan car and lose the allocation slot?", MsgBoxStyle.YesNo, "Please Confirm") = MsgBoxResult.Yes Then

                    dms.CreateRecordOnly("tempArgs")

                    Dim Car As String = dms.get_data("Jobcard", 14, 1, 0)
                    Dim jobref As String = dms.get_data("Jobcard", 47, 0, 0)

                    dms.set_data("tempArgs", 1, 0, 0, Car)
                    dms.set_data("tempArgs", 2, 0, 0, jobref)


                    ' Sends the vehicle key and the job reference as attributes 1 and 2.
                    dms.set_record("LoanCar", dms.CallProg("WIN.LOANCARS.REMOVE", dms.get_record("tempArgs"))) ' removes the loan car unit

                    dms.set_data("LoanCar", 1, 0, 0, "") ' set the loan car record to blank
                    ' Blanks the whole attribute 14, which also clears the mileage and timing
                    ' values 14.20 and 14.27 to 14.30.
                    dms.set_data("JobCard", 14, 0, 0, "") ' then set jobcard to blank
                End If
            End If

            ' NoEvents is lowered only while RefreshControls runs and is left True afterwards.
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

        Catch ex As Exception
            MyBase.WriteDiagnostics("RemoveLoanCar - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Public Property IsAutoAccept As Boolean

    ''' <summary>
    ''' Opens the calendar for the job card values 16.1, 18, 17 and 19, then writes the chosen
    ''' vehicle and times into the job card. It schedules through WIN.LOANCARS.SCHEDULING.UPDATE and
    ''' then calls updateLoancar.
    ''' </summary>
    Private Sub AllocateLoanCar()

        Try

            Dim loanCarCalendar As New frmLoanCarCalendar(dms.get_data("Jobcard", 16, 1, 0),
                                                          dms.get_data("Jobcard", 18, 0, 0),
                                                          dms.get_data("Jobcard", 17, 0, 0),
                                                          dms.get_data("Jobcard", 19, 0, 0))
            loanCarCalendar.ApptTime = dms.get_dataTime("Jobcard", 17, 0, 0).ToString
            loanCarCalendar.ShowDialog()

            ' If the calendar is not confirmed, the calendar is disposed and no record is changed.
            If loanCarCalendar.DialogResult <> Windows.Forms.DialogResult.OK Then
                ' form closed - probably by do not book
                Try
                    loanCarCalendar.Dispose()
                    loanCarCalendar = Nothing
                Catch

                End Try

                Exit Sub
            End If

            _locanCar = loanCarCalendar.SelectedVehicle
            _loanCarDateTime = loanCarCalendar.SelectedDateTime
            loanCarCalendar.Dispose()
            dms.set_data("LoanCar", 1, 0, 0, _locanCar(1) & " - " & _locanCar(2))

            If Not dms.RecordExists("loanveh") Then
                dms.CreateRecordOnly("loanveh")
            End If

            If Not dms.RecordExists("loancarRes") Then
                dms.CreateRecordOnly("loancarRes")
            End If

            ' Array element k becomes attribute k+1, and the job reference is appended after the
            ' last one. For a seven-element row, attributes 1 to 7 hold the vehicle and attribute
            ' 8 holds the job reference.
            Dim loanrecordstr As String = String.Join(clsDmsData.AM, _locanCar) & clsDmsData.AM & dms.get_data("Jobcard", 47, 0, 0)
            dms.get_record("loanveh").StringVal = loanrecordstr

            ' A "TEMP" vehicle has no real key yet; it is taken from the scheduling result further
            ' down.
            If _locanCar(0) <> "TEMP" Then
                dms.set_data("JobCard", 14, 1, 0, _locanCar(0))
            End If

            ' A non-empty timing array must have at least four elements. Otherwise _locanCar(3) to
            ' (6) are used instead.
            If _loanCarDateTime IsNot Nothing AndAlso _loanCarDateTime.Length > 0 Then
                dms.set_data("JobCard", 14, 27, 0, _loanCarDateTime(0))
                dms.set_data("JobCard", 14, 28, 0, _loanCarDateTime(1))
                dms.set_data("JobCard", 14, 29, 0, _loanCarDateTime(2))
                dms.set_data("JobCard", 14, 30, 0, _loanCarDateTime(3))
            Else
                dms.set_data("JobCard", 14, 27, 0, _locanCar(3))
                dms.set_data("JobCard", 14, 28, 0, _locanCar(4))
                dms.set_data("JobCard", 14, 29, 0, _locanCar(5))
                dms.set_data("JobCard", 14, 30, 0, _locanCar(6))
            End If

            ' Overwrites loanveh attributes 4 to 7 with the final timings. In the fallback case
            ' they already match _locanCar(3) to (6).
            dms.set_data("loanveh", 4, 0, 0, dms.get_data("JobCard", 14, 27, 0))
            dms.set_data("loanveh", 5, 0, 0, dms.get_data("JobCard", 14, 28, 0))
            dms.set_data("loanveh", 6, 0, 0, dms.get_data("JobCard", 14, 29, 0))
            dms.set_data("loanveh", 7, 0, 0, dms.get_data("JobCard", 14, 30, 0))

            ' Val reads the leading number, so "2.5" sets the flag to "1", while "2" or an empty
            ' value sets "0".
            If Val(dms.get_data("JobCard", 51, 2, 0)) > 2.0 Then
                dms.set_data("loanveh", 11, 0, 0, "1")
            Else
                dms.set_data("loanveh", 11, 0, 0, "0")
            End If
            dms.set_record("loancarRes", dms.CallProg("WIN.LOANCARS.SCHEDULING.UPDATE", dms.get_record("loanveh")))

            ' A "0" result shows the message but does not stop processing; the refresh and the
            ' timing update still run.
            If dms.get_data("loancarRes", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error Scheduling Loan Car Update " & dms.get_data("loancarRes", 2, 0, 0))
            End If

            If _locanCar(0) = "TEMP" Then
                ' For a TEMP allocation, a successful scheduling call returns the assigned vehicle
                ' key in value 2.
                If dms.get_data("loancarRes", 1, 0, 0) <> "0" AndAlso dms.get_data("loancarRes", 2, 0, 0) <> "" Then
                    dms.set_data("JobCard", 14, 1, 0, dms.get_data("loancarRes", 2, 0, 0))
                End If
            End If

            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

            ' Timings are sent after the job card holds the final vehicle key, which matters for a
            ' TEMP vehicle.
            updateLoancar()

        Catch ex As Exception
            MyBase.WriteDiagnostics("AllocateLoanCar - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' If the new reading (135.2) is below the previous one (135.1), for example 4500 after 45000,
    ''' the user can decline, and the new reading is then blanked.
    ''' </summary>
    Private Sub DmsTextBox10_DmsUpdated() Handles DmsTextBox10.DmsUpdated

        Try
            If dms.get_datanumeric("JobCard", 135, 2, 0) < dms.get_datanumeric("JobCard", 135, 1, 0) Then
                If clsDmsData.DmsMsgbox("Mileage is lower than previous recorded. Continue?", MsgBoxStyle.YesNo, "Mileage") = MsgBoxResult.No Then
                    dms.set_data("JobCard", 135, 2, 0, "")
                End If
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsTextBox10_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Sends the vehicle key, job reference and four timings to WIN.LOANCARS.UPDATE.TIMINGS. A
    ''' result of 0 means overlapping bookings, which are listed from value 2.
    ''' </summary>
    Private Sub updateLoancar()
        If Not dms.RecordExists("loancarTiming") Then
            dms.CreateRecordOnly("loancarTiming")
        End If

        If Not dms.RecordExists("loancarTimingResult") Then
            dms.CreateRecordOnly("loancarTimingResult")
        End If

        dms.set_data("loancarTiming", 1, 0, 0, dms.get_data("JobCard", 14, 1, 0))
        dms.set_data("loancarTiming", 2, 0, 0, dms.get_data("JobCard", 47, 0, 0))
        dms.set_data("loancarTiming", 3, 0, 0, dms.get_data("JobCard", 14, 27, 0))
        dms.set_data("loancarTiming", 4, 0, 0, dms.get_data("JobCard", 14, 28, 0))
        dms.set_data("loancarTiming", 5, 0, 0, dms.get_data("JobCard", 14, 29, 0))
        dms.set_data("loancarTiming", 6, 0, 0, dms.get_data("JobCard", 14, 30, 0))

        dms.set_record("loancarTimingResult", dms.CallProg("WIN.LOANCARS.UPDATE.TIMINGS", dms.get_record("loancarTiming")))
        If dms.get_data("loancarTimingResult", 1, 0, 0) = 0 Then
            ' The count of values in attribute 2 drives the loop. Value 1 is taken first, so a
            ' count of 0 or 1 skips the loop, and three values give "a , b , c".
            Dim cnt As Integer = dms.get_Dcount("loancarTimingResult", 2, 0)
            Dim overlapping As String = dms.get_data("loancarTimingResult", 2, 1, 0).Trim
            For i As Integer = 2 To cnt
                overlapping &= " , " & dms.get_data("loancarTimingResult", 2, i, 0).Trim
            Next
            clsDmsData.DmsMsgbox("Overlapping job(s):" & vbCrLf & overlapping, MsgBoxStyle.Information, "Overlapping bookings")
        End If

    End Sub

End Class
