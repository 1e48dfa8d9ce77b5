' Drives a workshop job form that works on a job record named "Jobcard", held in memory by dms and
' read through field, value and subvalue numbers. Most commands follow one sequence: check the
' number in field 51 value 2 against the range the command allows, call UpdateJob so unsaved edits
' are written, open a modal dialog on the record, copy the record back where the dialog exposes
' it, then ReloadData and Populate to refresh the screen. Tab changes fill each page when it is
' selected. Server-side work is done by named programs run through CallProg or a table's
' PopulateCallAsync.
Imports DorleVo.clsDmsData

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase


#Region "Init"
    ''' <summary>
    ''' Fills two grids for the history tab: job events from fields 52 (date), 53 (time) and 54
    ''' (user), and technician clockings from fields 66 to 72 and 189. It does nothing unless the
    ''' history tab is the selected page. Any exception is logged and leaves the grids partly
    ''' filled.
    ''' </summary>
    Private Sub PopulateJobHistory()

        If TabControl1.SelectedTabPage Is tabHistory Then

            Try

                With tblJobHistory

                    ' Set Column Description
                    .Cols = 4
                    .ColHeaderDesc(1) = "Event"
                    .ColWidth(1) = 80

                    .ColHeaderDesc(2) = "Date"
                    .ColWidth(2) = 50

                    .ColHeaderDesc(3) = "Time"
                    .ColWidth(3) = 50

                    .ColHeaderDesc(4) = "By"
                    .ColWidth(4) = 100

                    .resizeTable()

                    ' Each event has its own value number, shared by fields 52, 53 and 54. A row
                    ' is added only when that event's date in field 52 is non-empty, so events
                    ' that have not happened are left out.
                    If dms.data("Jobcard", 52, 1, 0) <> "" Then
                        .addRow(
                            {
                            "Appointment Made",
                            dms.dataDate("Jobcard", 52, 1, 0),
                            dms.dataTime("Jobcard", 53, 1, 0),
                            dms.data("Jobcard", 54, 1, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 2, 0) <> "" Then
                        .addRow(
                            {
                            "Appointment For",
                            dms.dataDate("Jobcard", 52, 2, 0),
                            dms.dataTime("Jobcard", 53, 2, 0),
                            dms.data("Jobcard", 54, 2, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 3, 0) <> "" Then
                        .addRow(
                            {
                            "Accepted In",
                            dms.dataDate("Jobcard", 52, 3, 0),
                            dms.dataTime("Jobcard", 53, 3, 0),
                            dms.data("Jobcard", 54, 3, 0)
                        }, False, False
                        )
                    End If

                    ' Rows appear in the order of these calls, not in value-number order, which is
                    ' why value 12 is listed between values 3 and 4.
                    If dms.data("Jobcard", 52, 12, 0) <> "" Then
                        .addRow(
                            {
                            "Required For",
                            dms.dataDate("Jobcard", 52, 12, 0),
                            dms.dataTime("Jobcard", 53, 12, 0),
                            dms.data("Jobcard", 54, 12, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 4, 0) <> "" Then
                        .addRow(
                            {
                            "Started",
                            dms.dataDate("Jobcard", 52, 4, 0),
                            dms.dataTime("Jobcard", 53, 4, 0),
                            dms.data("Jobcard", 54, 4, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 5, 0) <> "" Then
                        .addRow(
                            {
                            "Completed",
                            dms.dataDate("Jobcard", 52, 5, 0),
                            dms.dataTime("Jobcard", 53, 5, 0),
                            dms.data("Jobcard", 54, 5, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 6, 0) <> "" Then
                        .addRow(
                            {
                            "Tested",
                            dms.dataDate("Jobcard", 52, 6, 0),
                            dms.dataTime("Jobcard", 53, 6, 0),
                            dms.data("Jobcard", 54, 6, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 7, 0) <> "" Then
                        .addRow(
                            {
                            "Costed",
                            dms.dataDate("Jobcard", 52, 7, 0),
                            dms.dataTime("Jobcard", 53, 7, 0),
                            dms.data("Jobcard", 54, 7, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 8, 0) <> "" Then
                        .addRow(
                            {
                            "Invoiced",
                            dms.dataDate("Jobcard", 52, 8, 0),
                            dms.dataTime("Jobcard", 53, 8, 0),
                            dms.data("Jobcard", 54, 8, 0)
                        }, False, False
                        )
                    End If

                    ' Value 9 can produce either a "Released" row or a "Cancelled" row. Field 51
                    ' value 1 decides which, so exactly one of this row and the next is added when
                    ' value 9 has a date.
                    If dms.data("Jobcard", 52, 9, 0) <> "" And dms.data("jobcard", 51, 1, 0) <> "Cancelled" Then
                        .addRow(
                            {
                            "Released",
                            dms.dataDate("Jobcard", 52, 9, 0),
                            dms.dataTime("Jobcard", 53, 9, 0),
                            dms.data("Jobcard", 54, 9, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 9, 0) <> "" And dms.data("jobcard", 51, 1, 0) = "Cancelled" Then
                        .addRow(
                            {
                            "Cancelled",
                            dms.dataDate("Jobcard", 52, 9, 0),
                            dms.dataTime("Jobcard", 53, 9, 0),
                            dms.data("Jobcard", 54, 9, 0)
                        }, False, False
                        )
                    End If

                    If dms.data("Jobcard", 52, 20, 0) <> "" Then
                        .addRow(
                            {
                            "Reopened",
                            dms.dataDate("Jobcard", 52, 20, 0),
                            dms.dataTime("Jobcard", 53, 20, 0),
                            dms.data("Jobcard", 54, 20, 0)
                        }, False, False
                        )
                    End If


                    ' Prechecks
                    If dms.data("Jobcard", 52, 32, 0) <> "" Then
                        ' Prechecks are repeatable, so value 32 holds several subvalues. The count
                        ' from field 52 gives one grid row per subvalue, read from 1 upward, with
                        ' the same subvalue used in fields 53 and 54.
                        Dim s = dms.dcount("Jobcard", 52, 32)
                        For q = 1 To s

                            .addRow(
                                {
                                "Prechecked",
                                dms.dataDate("Jobcard", 52, 32, q),
                                dms.dataTime("Jobcard", 53, 32, q),
                                dms.data("Jobcard", 54, 32, q)
                            }, False, False
                            )
                        Next
                    End If

                End With

                ' Populate Cost Line
                With tblClockings

                    ' Get the number of Tech Clockings
                    Dim i As Integer
                    ' The number of values in field 65 sets how many clocking rows are read. Row r
                    ' takes value r from each of fields 66 to 72 and 189.
                    i = dms.dcount("Jobcard", 65, 0)

                    ' Set Column Description
                    .Cols = 8

                    .ColHeaderDesc(1) = "Technician"
                    .ColWidth(1) = 100

                    .ColHeaderDesc(2) = "Request #"
                    .ColWidth(2) = 50

                    .ColHeaderDesc(3) = "Date On"
                    .ColWidth(3) = 50

                    .ColHeaderDesc(4) = "Time On"
                    .ColWidth(4) = 50

                    .ColHeaderDesc(5) = "Date Off"
                    .ColWidth(5) = 50

                    .ColHeaderDesc(6) = "Time Off"
                    .ColWidth(6) = 50

                    .ColHeaderDesc(7) = "Taken"
                    .ColWidth(7) = 50

                    .ColHeaderDesc(8) = "Allocated"
                    .ColWidth(8) = 50

                    .ColJustification(8) = HorizontalAlignment.Right

                    ' Adds a context menu to the clockings grid with a single CSV export entry.
                    .CreateMenu({"Export as CSV"})

                    .resizeTable()

                    Dim r As Integer
                    Dim negHours As Double = 0
                    For r = 1 To i

                        ' The branch is chosen by the sign of field 72 for the row. For example, a
                        ' value of -50 goes to the Else branch and adds -50 to negHours.
                        If Val(dms.datamr2("Jobcard", 72, r, 0)) >= "0" Then                                  ' Needed to add a reversed hours if zero.
                            tblClockings.addRow(
                                {
                                dms.data("Jobcard", 66, r, 0),
                                dms.data("Jobcard", 67, r, 0),
                                dms.dataDate("Jobcard", 68, r, 0),
                                dms.dataTime("Jobcard", 69, r, 0),
                                dms.dataDate("Jobcard", 70, r, 0),
                                dms.dataTime("Jobcard", 71, r, 0),
                                dms.datamr2("Jobcard", 72, r, 0),
                                dms.datamr2("Jobcard", 189, r, 0)
                            }, False, False
                            )
                        Else
                            ' Negative hours are collected here, and the Taken cell is left blank.
                            ' The Total row below subtracts them from the sum of field 72, so the
                            ' negative hours are left out of it.
                            negHours += Val(dms.data("Jobcard", 72, r, 0))
                            tblClockings.addRow(
                                {
                                dms.data("Jobcard", 66, r, 0),
                                dms.data("Jobcard", 67, r, 0),
                                dms.dataDate("Jobcard", 68, r, 0),
                                dms.dataTime("Jobcard", 69, r, 0),
                                dms.dataDate("Jobcard", 70, r, 0),
                                dms.dataTime("Jobcard", 71, r, 0), "",
                                dms.datamr2("Jobcard", 189, r, 0)
                            }, False, False
                            )
                        End If

                    Next

                    ' The Taken and Allocated totals are stored amounts divided by 100 and shown
                    ' to two places. For example, if the clockings in field 72 are 400 and -50,
                    ' negHours is -50. If sumdata totals both values to 350, the Taken total is
                    ' (350 + 50) / 100 = "4.00".
                    tblClockings.addRow({"Total", "", "", "", "", "", Format((dms.sumdata("Jobcard", 72, 0, 0) - negHours) / 100, "0.00"), Format(dms.sumdata("Jobcard", 189, 0, 0) / 100, "0.00")}, False, False)

                End With


            Catch ex As Exception
                WriteDiagnostics($"frmWorkshopJobProcessing.vb_PopulateJobHistory - Error: {ex.Message}", Nothing)
            End Try

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Saves pending job edits before the customer is shown. It then reloads and repopulates the
    ''' form, so any customer changes made in that display appear on the job. The customer id comes
    ''' from field 1 of the job record.
    ''' </summary>
    Private Sub viewCustomer()

        Try
            UpdateJob()


            Dim customerObject As New JalriTo.Customer()

            customerObject.CustomerId = dms.data("Jobcard", 1, 1, 0)
            customerObject.DisplayCustomer(True)

            ReloadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_viewCustomer - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#Region "Tab Handlers"

    ''' <summary>
    ''' Loads a page's content each time that page is selected. Some pages are matched by object
    ''' reference and others by their Name string. One exception is logged and stops the checks for
    ''' the rest of the pages.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged

        Try

            If TabControl1.SelectedTabPage Is tabScheduling Then

                populateLoading()

            End If


            If TabControl1.SelectedTabPage Is TbpVhc Then

                ReadVhcRecord()

            End If

            If TabControl1.SelectedTabPage Is tabNotes Then

                populateNotes()

            End If

            If TabControl1.SelectedTabPage Is tabHistory Then

                PopulateJobHistory()

            End If

            If TabControl1.SelectedTabPage.Name = "tabServHist" Then

                PopulateServiceHistory()

            End If

            If TabControl1.SelectedTabPage.Name = "tabParts" Then

                PopulateParts()

            End If

            If TabControl1.SelectedTabPage Is tabDocuments Then

                populateDocuments()

            End If

            ' Selecting the communication tab also loads automatic items and switches the ribbon
            ' to RibbonPage3.
            If TabControl1.SelectedTabPage.Name = "tabCommunication" Then

                popualteHistory()
                loadAuto()
                RibbonControl1.SelectedPage = RibbonPage3

            End If

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Fills the parts grids only the first time the parts tab is selected while the flag below is
    ''' unset.
    ''' </summary>
    Private Sub PopulateParts()

        If TabControl1.SelectedTabPage Is tabParts Then

            Try

                If _populatedParts Then Exit Sub

                ' The flag is set before the calls run, so a failure in either call is logged and
                ' later selections will not retry.
                _populatedParts = True

                TablePartsOnJob.PopulateCallAsync("WIN.PARTS.ON.JOB.GET", dms.record("JobCard"), False)

                ' Builds a short-lived CusOr record as the parameter for the order list: the
                ' user's branch goes in field 1 and this job's number in field 4.
                dms.CreateRecordOnly("CusOr")

                dms.data("CusOr", 1, 0, 0) = dmsuser.BranchNo
                dms.data("CusOr", 4, 0, 0) = _jobNo

                ' Both grid loads are started asynchronously, and this method does not wait for
                ' either of them to finish.
                tablePartsOnOrder.PopulateCallAsync("WIN.PARTS.CUSTOMER.ORDER.LIST", dms.record("CusOr"), False)


            Catch ex As Exception
                WriteDiagnostics("frmWorkshopJobProcessing.vb_PopulateParts - Error: " & ex.Message, Nothing)
            End Try

        End If

    End Sub



#Region "Writing Jobcard"


    ''' <summary>
    ''' Sends the whole Jobcard record to the update program. Result is reset first, and the
    ''' program's return value is not used here.
    ''' </summary>
    Private Sub WriteJob()

        Try

            ' Moving focus to this textbox makes the control being edited run its leave and
            ' validation handling, so its value reaches the record before it is sent.
            DmsTextBox1.Focus()
            dms.CreateRecordOnly("Result")
            dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.record("Jobcard"))

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_WriteJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub


#End Region

#Region "Operational Commands"

    ''' <summary>
    ''' Opens the accept dialog only while field 51 value 2 is 2 or lower. The current user's staff
    ''' number is stamped into field 37 before the dialog sees the record.
    ''' </summary>
    Private Sub AcceptJob()

        Try

            If dms.data("Jobcard", 51, 2, 0) > 2 Then
                Exit Sub
            End If

            UpdateJob()
            dms.data("Jobcard", 37, 0, 0) = dmsuser.StaffNo

            With New frmAcceptJob(dms.record("Jobcard"))
                .ShowDialog()
                .Dispose()
            End With

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_AcceptJob - Error: " & ex.Message, Nothing)
            DmsMsgbox("The job could not be accepted: " & ex.Message, MsgBoxStyle.Exclamation, "Accept Job")
        End Try
        ' These refresh calls run after the dialog closes or after an exception is caught. They do
        ' not run after the early Exit Sub above, because Exit Sub leaves the method directly.
        ReloadData()
        Populate()

    End Sub

    ''' <summary>
    ''' Cancels the job through the server program, with checks based on field 51 value 2. A value
    ''' above 3 is refused with a message. A value of exactly 3 asks the user to confirm. A lower
    ''' value is cancelled straight away.
    ''' </summary>
    Private Sub CancelAppointment()

        Try

            If dms.data("Jobcard", 51, 2, 0) > 3 Then
                DmsMsgbox("This job has progressed and can't be cancelled. " &
                          "Reverse or reschedule it.", MsgBoxStyle.Exclamation, "Cancel Appointment")
                Exit Sub
            End If

            If dms.data("Jobcard", 51, 2, 0) = 3 Then
                If MsgBox("Do you want to Cancel this Job, even after its been accepted?", MsgBoxStyle.YesNo, "Cancel Appointment") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            UpdateJob()

            ' Result and TmpCancel are created empty rather than read. TmpCancel carries the job
            ' number in field 1 and the staff number in field 2 to the cancel program.
            dms.CreateRecord("Result", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.CreateRecordOnly)
            dms.CreateRecord("TmpCancel", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.CreateRecordOnly)

            dms.data("TmpCancel", 1, 0, 0) = _jobNo
            dms.data("TmpCancel", 2, 0, 0) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.WORKS.CANCEL.APPOINTMENT", dms.record("TmpCancel"))


            ' The program reports success as "1" in field 1 of its result and puts error text in
            ' field 2. Only on success is the form closed.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0),
                          MsgBoxStyle.Exclamation, "Cancel Appointment")
            Else
                DmsMsgbox("Appointment Cancelled!",
                          MsgBoxStyle.Information, "Cancel Appointment")
                Me.Close()
            End If


        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_CancelAppointment - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Technicians can be clocked only while field 51 value 2 is between 3 and 8 inclusive.
    ''' </summary>
    Private Sub ClockTechnician()

        Try

            If dms.data("Jobcard", 51, 2, 0) < 3 Or dms.data("Jobcard", 51, 2, 0) > 8 Then
                Exit Sub
            End If

            UpdateJob()

            ' A non-empty field 97 opens the clock-off dialog; an empty one opens the clock-on
            ' dialog. Either way, the dialog's Jobcard replaces the form's record before
            ' reloading.
            If dms.data("Jobcard", 97, 0, 0) <> "" Then

                With New frmClockTechOff(dms.record("Jobcard"))
                    .ShowDialog()
                    dms.record("Jobcard") = .Jobcard
                    ' Errors thrown while disposing the dialog are ignored, so the reload and
                    ' repopulate below still run.
                    Try
                        .Dispose()
                    Catch ex As Exception

                    End Try
                    ReloadData()
                    Populate()
                End With

            Else

                With New frmJobClockTech(dms.record("Jobcard"))
                    .ShowDialog()
                    dms.record("Jobcard") = .Jobcard
                    Try
                        .Dispose()

                    Catch ex As Exception

                    End Try
                    ReloadData()
                    Populate()

                End With

            End If


        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ClockTechnician - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    ''' <summary>
    ''' Hides the base class's ReloadData overloads and always reloads with False.
    ''' </summary>
    Private Overloads Sub ReloadData()

        realReloadData(False)

    End Sub


    ''' <summary>
    ''' Writes the job only when its serialized form differs from the "Jobcardbak" copy. If nothing
    ''' has changed, no server call is made. After a write, the form is repopulated from the record.
    ''' </summary>
    Private Sub UpdateJob()

        Try


            DmsTextBox1.Focus()

            If dms.record("Jobcardbak").StringVal = dms.record("Jobcard").StringVal Then
                Exit Sub
            End If


            Dim dataStringBack() As String = dms.record("Jobcard").StringVal.Split(AM)
            ' WriteJob moves focus again before sending, so edits made in the focused control are
            ' included.
            WriteJob()

            Dim dataStringCurrent() As String = dms.record("Jobcard").StringVal.Split(AM)

            Populate()

            Dim newDataString() As String = dms.record("Jobcard").StringVal.Split(AM)

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_UpdateJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

#Region "Operational Commands"

    ''' <summary>
    ''' Allowed only while field 51 value 2 is 8 or lower. The dialog's JobCard is copied back, then
    ''' the screen is repopulated without a reload from the server.
    ''' </summary>
    Private Sub AllocateParts()

        Try

            If dms.data("Jobcard", 51, 2, 0) > 8 Then
                Exit Sub
            End If

            UpdateJob()

            With New frmAllocateParts(dms.record("Jobcard"))
                .ShowDialog()
                dms.record("Jobcard") = .JobCard
                Try
                    .Dispose()
                Catch ex As Exception

                End Try

                Populate()
            End With

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_AllocateParts - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same stage limit and copy-back pattern as AllocateParts, but with the job
    ''' allocation dialog.
    ''' </summary>
    Private Sub AllocateJobs()

        Try

            If dms.data("Jobcard", 51, 2, 0) > 8 Then
                Exit Sub
            End If

            UpdateJob()

            With New frmAllocateJobs(dms.record("Jobcard"))
                .ShowDialog()
                dms.record("Jobcard") = .JobCard
                Try
                    .Dispose()
                Catch ex As Exception

                End Try

                Populate()
            End With

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_AllocateJobs - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Function checkUnallocatedParts() As Boolean

        If dms.data("Jobcard", 51, 2, 0) >= 10 Then
            Return True
        Else
            Dim i As Integer
            Dim x As Integer
            i = dms.DCount("Jobcard", 56, 0)
            For x = 1 To i
                If dms.datanumeric("Jobcard", 110, x, 0) = 0 Then
                    DmsMsgbox("Unallocated parts on job, allocate before invoicing!!",
                              MsgBoxStyle.Exclamation, "Create Invoice")
                    Return False
                End If
            Next
        End If

        Return True

    End Function

    ''' <summary>
    ''' A job whose field 51 value 2 is below 6 gets a proforma instead. Otherwise invoicing passes
    ''' through these checks in order: unallocated parts, technician clockings, and parts orders in
    ''' field 143.
    ''' </summary>
    Private Sub CreateInvoice()

        Try

            If dms.data("Jobcard", 51, 2, 0) < 6 Then
                CreateWorkshopProforma()
                Exit Sub
            End If

            If Not checkUnallocatedParts() Then
                Exit Sub
            End If

            ' An empty field 66 on the first clocking means no technician has clocked the job. The
            ' check then applies only if the AUTHORITY.NUMBERS parameters hold a keyword in field
            ' 27. If so, the user must type an exact match. Cancelling or a mismatch ends the
            ' method silently.
            If dms.data("Jobcard", 66, 0, 0) = "" Then
                dms.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS", DorleVo.clsDmsData.ReadAction.ReadRecord)
                If dms.data("Keywords", 27, 0, 0) <> "" Then
                    If DmsMsgbox("No technicians clocking on the job. Please provide keyword to continue invoicing.", MsgBoxStyle.OkCancel, "") = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If

                    Dim autorityNo As String
                    autorityNo = dms.InputBox("Authority No.", "No tech clock invoice", True, "", False)
                    If dms.data("Keywords", 27, 0, 0) <> autorityNo Then
                        Exit Sub
                    End If

                End If
            End If

            If dms.data("Jobcard", 143, 0, 0) <> "" Then
                DmsMsgbox("Must move Parts Orders to new Job before invoicing!",
                          MsgBoxStyle.Exclamation, "Release Job")
                Exit Sub
            End If

            If dms.data("Jobcard", 51, 2, 0) < 6 Then
                Exit Sub
            End If


            ' Changes are saved and reloaded before the dialog, so it receives the server's
            ' current record. The Using block disposes the dialog when it closes.
            UpdateJob()
            ReloadData()
            Using tmp As New frmCreateInvoice(dms.record("Jobcard"))
                tmp.ShowDialog()
            End Using
            ReloadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_CreateInvoice - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Releasing needs field 51 value 2 to be at least 10, and no parts orders in field 143.
    ''' </summary>
    Private Sub ReleaseJob()

        Try

            If dms.data("Jobcard", 51, 2, 0) < 10 Then
                Exit Sub
            End If

            If dms.data("Jobcard", 143, 0, 0) <> "" Then
                DmsMsgbox("Must move Parts Orders to new Job before releasing!",
                          MsgBoxStyle.Exclamation, "Release Job")
                Exit Sub
            End If

            UpdateJob()

            With New frmReleaseJob(dms.record("Jobcard"))
                If .ShowDialog <> DialogResult.Cancel Then
                    ReloadData()
                    Populate()
                    ' After a dialog that was not cancelled, the reloaded record is checked again.
                    ' The form closes only if the job still has a value of 10 or more.
                    If dms.data("Jobcard", 51, 2, 0) >= 10 Then
                        Me.Close()
                    End If
                End If
                .Dispose()
            End With

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_ReleaseJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Runs only when field 51 value 2 is exactly the text "1.5". This is a string comparison, so a
    ''' different spelling of the same number does not match.
    ''' </summary>
    Private Sub BookSalesJob()

        Try

            Dim acct As Boolean = False
            If dms.data("JobCard", 51, 2, 0) <> "1.5" Then
                Exit Sub
            End If

            UpdateJob()

            Using frm As New frmBookSalesJob(dms.record("Jobcard"))
                frm.ShowDialog()
                ' AutoAccept is read before the Using block disposes the form. The data is
                ' reloaded first so AutoAcceptJob works on the record the dialog saved.
                acct = frm.AutoAccept
            End Using

            ReloadData()
            If acct Then
                AutoAcceptJob()
            End If
            ReloadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_BookSalesJob - Error: " & ex.Message, Nothing)
        End Try

    End Sub




#End Region

End Class
