' Fills the sales-360 form's week calendar, task tiles, enquiry kanban board and reminders panel
' from server programs reached through the dms record store. Each loader writes its parameters
' (staff number, date, pipeline number) into a named record, awaits a server call and binds the
' returned record to a DevExpress control. The fields _staffno and _date are shared. PopulateTasks
' sets _date from the toolbar date editor, PopulateWeekCalendar sets it to today when it is empty,
' and PopulateReminders then sends it. Every loader logs failures through WriteDiagnostics rather
' than throwing, so awaiting callers carry on.
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils.Menu

Imports DevExpress.XtraGrid.Views.Tile
Imports JalriTo
Imports DorleVo

Partial Public Class frmSales360New
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Loads one full week of appointments starting at the calendar's visible start date. In the
    ''' result, value i of field 1 counts day i's entries, and fields 2 to 10 hold each entry's data
    ''' by day and entry position.
    ''' </summary>
    Private Async Function PopulateWeekCalendar() As Task

        Try

            todayCalendar.ActiveViewType = SchedulerViewType.FullWeek

            ' When no date has been chosen yet, today is written through the date record so that
            ' _date holds its stored form before populateDate runs.
            If _date = "" Then
                dms.CreateRecordOnly("date")
                dms.dataDate("date", 1, 0, 0) = Now()
                _date = dms.data("date", 1, 0, 0)
                populateDate()
            End If

            Dim d As Date = todayCalendar.Start

            ' The week start makes a round trip through the date record, so the server program
            ' receives it in the same stored form as _date.
            dms.CreateRecordOnly("date")
            dms.dataDate("date", 1, 0, 0) = d.ToString("dd/MM/yyyy")
            Dim currentDate = dms.data("date", 1, 0, 0)

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("calendar")
            dms.data("tmp", 1, 0, 0) = _staffno
            dms.data("tmp", 2, 0, 0) = currentDate

            dms.record("calendar") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CALENDAR.WEEK",
                                           dms.record("tmp")
                                           )

            ' Clearing happens before the count check, so a week with no entries shows no stale
            ' appointments.
            todayCalendarStorage.Appointments.Clear()
            todayCalendarStorage.Resources.Clear()

            If dms.Dcount("calendar", 0, 0) > 0 Then

                todayCalendarStorage.Appointments.Clear()
                todayCalendarStorage.Resources.Clear()

                ' Days are value positions 1 to 7, and day i is the week start plus i - 1 days.
                For i As Integer = 1 To 7

                    Dim _num As Integer = dms.Dcount("calendar", 1, i)

                    Dim d1 As Date = d.Date
                    d1 = d1.AddDays(i - 1)

                    ' Iconv with "D" turns the week start into a day number, so adding i - 1 steps
                    ' to day i without month arithmetic, and DateOConv below converts it back.
                    Dim currentDate1 = (CDbl(dms.Iconv(todayCalendar.Start.ToString("dd/MM/yyyy"), "D")) + i - 1).ToString

                    For j As Integer = 1 To _num
                        Dim e As Appointment = todayCalendarStorage.CreateAppointment(AppointmentType.Normal)

                        ' Times arrive as seconds since midnight. For 34200, 34200 / 3600 = 9.5
                        ' truncates to 9 hours, and (34200 Mod 3600) / 60 gives 30 minutes.
                        Dim StartTimeHours As String = Int(dms.datanumeric("calendar", 2, i, j) / 3600)
                        Dim StartTimeMin As String = Int((dms.datanumeric("calendar", 2, i, j) Mod 3600) / 60)
                        ' A zero minute is padded so that 9 o'clock reads 9:00 rather than 9:0.
                        If StartTimeMin = "0" Then
                            StartTimeMin = "00"
                        End If

                        Dim EndTimeHours As String = Int(dms.datanumeric("calendar", 3, i, j) / 3600)
                        Dim EndTimeMin As String = Int((dms.datanumeric("calendar", 3, i, j) Mod 3600) / 60)
                        If EndTimeMin = "0" Then
                            EndTimeMin = "00"
                        End If

                        Dim _time As String = StartTimeHours & ":" & StartTimeMin & " - " & EndTimeHours & ":" & EndTimeMin
                        Dim line1 As String = dms.data("calendar", 4, i, j)
                        Dim line2 As String = dms.data("calendar", 5, i, j)
                        Dim line3 As String = dms.data("calendar", 6, i, j)
                        Dim _type As String = dms.data("calendar", 8, i, j)
                        ' Type 3 entries show field 5 as subject and field 6 as description, with
                        ' no location. Other types show field 4 as subject, fields 5 and 6 on two
                        ' lines and field 7 as location.
                        If _type <> "3" Then
                            e.Subject = line1
                            e.Description = line2 & vbCrLf & line3
                            e.Location = dms.data("calendar", 7, i, j)
                        Else
                            e.Subject = line2
                            e.Description = line3
                        End If

                        ' The type code becomes the label key, and fields 1 and 10 joined by a
                        ' hyphen form the status key, so 123 and 2 give "123-2".
                        e.LabelKey = _type
                        e.StatusKey = dms.data("calendar", 1, i, j) & "-" & dms.data("calendar", 10, i, j)

                        ' DateOConv output is split as day/month/two-digit year and "20" is
                        ' prefixed, so "05/03/24" becomes 5 March 2024.
                        Dim datestr() As String = dms.DateOConv(currentDate1).Split("/"c)
                        e.Start = New Date(CInt("20" & datestr(2)), CInt(datestr(1)), CInt(datestr(0)), CInt(Int(StartTimeHours)), CInt(Int(StartTimeMin)), CInt("0"))
                        e.End = New Date(CInt("20" & datestr(2)), CInt(datestr(1)), CInt(datestr(0)), CInt(Int(EndTimeHours)), CInt(Int(EndTimeMin)), CInt("0"))

                        todayCalendarStorage.Appointments.Add(e)


                    Next


                Next

            End If

        Catch ex As Exception
            ' The error is logged and not rethrown, so appointments added before the failure stay
            ' in the calendar.
            WriteDiagnostics("frmSales360New.vb_PopulateWeekCalendar() - Error: " & ex.Message, Nothing)
        End Try

        Exit Function

    End Function


    ''' <summary>
    ''' Loads task tiles for the toolbar date, which also becomes the shared _date used later by
    ''' PopulateReminders.
    ''' </summary>
    Private Async Function PopulateTasks() As Task

        Try
            dms.dataDate("Date", 1, 0, 0) = barEditDate.EditValue
            _date = dms.data("Date", 1, 0, 0)

            dms.CreateRecordOnly("enq")
            dms.data("enq", 1, 0, 0) = _staffno
            dms.data("enq", 2, 0, 0) = _date
            ' The pipeline number comes from the Pipeline record, and an empty value means
            ' pipeline 1, the same default the enquiry board uses.
            dms.data("enq", 3, 0, 0) = dms.data("Pipeline", 1, 0, 0)
            If dms.data("enq", 3, 0, 0) = "" Then
                dms.data("enq", 3, 0, 0) = "1"
            End If

            dms.CreateRecordOnly("Tiles")
            dms.record("Tiles") = Await dms.CallProgAsync("WIN.SALES.CURRENT.TASKS.NEW",
                                               dms.record("enq"))


            Dim dv As DataView
            dv = dms.BuildDataSet("Tiles").Tables(0).DefaultView
            Me.TileView.DataSource = dv

        Catch ex As Exception
            WriteDiagnostics("frmSales360New.vb_PopulateTasks() - Error: " & ex.Message, Nothing)
        End Try


    End Function

    Private Async Function PopulateOutstandingEnquiries() As Task
        Dim dv As DataView

        Try
            ' Marks the loaded list as the filtered outstanding one, while PopulateAllEnquiry sets
            ' the flag to True.
            _allEnqLoaded = False
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _staffno

            ' The flag sends 1 to request only due enquiries and 0 to request all.
            If btnEnquiriesFilterDueOnly.Checked Then
                dms.data("tmp", 2, 0, 0) = 1
            Else
                dms.data("tmp", 2, 0, 0) = 0
            End If

            dms.data("tmp", 3, 0, 0) = dms.data("Pipeline", 1, 0, 0)
            If dms.data("tmp", 3, 0, 0) = "" Then
                dms.data("tmp", 3, 0, 0) = "1"
            End If

            ' The stage table key ends in the pipeline number, so pipeline 2 reads
            ' DMS.SALES360.PIPELINE.2.
            dms.createrecord("stages",
                            "PROFILE.TABLES",
                            "DMS.SALES360.PIPELINE." & dms.data("tmp", 3, 0, 0),
                            clsDmsData.ReadAction.UNLOCKED_READ)
            ' Errors while building columns are swallowed, so the enquiries still load even if
            ' some stage columns are missing.
            Try
                Dim stages As Integer
                stages = dms.Dcount("stages", 1, 0)

                ' Column "1" is always New Enquiry, and stage i gets group value i + 1, so three
                ' stages give groups "1" to "4".
                TileView1.OptionsKanban.Groups.Clear()
                TileView1.OptionsKanban.Groups.Add(New KanbanGroup() With {
                    .GroupValue = "1",
                    .Caption = "New Enquiry"
                     })

                For i As Integer = 1 To stages
                    TileView1.OptionsKanban.Groups.Add(New KanbanGroup() With {
                    .GroupValue = (i + 1).ToString,
                    .Caption = dms.data("stages", 1, i, 0)
                     })
                Next
            Catch ex As Exception

            End Try


            dms.record("gridEnquiries") = Await dms.CallProgAsync("WIN.SALES.ENQUIRY.OUTSTANDING.NEW",
                                                                    dms.record("tmp")
                                                                    )

            dv = dms.BuildDataSet("gridEnquiries").Tables(0).DefaultView
            gridEnquiries.DataSource = dv
        Catch ex As Exception
            WriteDiagnostics("frmSales360New.vb_PopulateOutstandingEnquiries() - Error: " & ex.Message, Nothing)
        End Try


    End Function

    ''' <summary>
    ''' Sets the flag marking the full enquiry list as loaded and writes the staff number into field
    ''' 2 of the tmp record.
    ''' </summary>
    Private Async Function PopulateAllEnquiry() As Task

        Try
            _allEnqLoaded = True
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 2, 0, 0) = _staffno

        Catch ex As Exception
            WriteDiagnostics("frmSales360New.vb_PopulateAllEnquiry() - Error: " & ex.Message, Nothing)
        End Try


    End Function

    ''' <summary>
    ''' Sends the staff number and the shared _date, so it needs _date to be set first by
    ''' PopulateTasks or PopulateWeekCalendar.
    ''' </summary>
    Private Async Function PopulateReminders() As Task
        Try
            dms.CreateRecordOnly("tmp1")
            dms.data("tmp1", 1, 0, 0) = _staffno
            dms.data("tmp1", 2, 0, 0) = _date

            Await rtpReminders.PopulateCallAsync("WIN.GET.SALES.REMINDERS", dms.record("tmp1"), False)

        Catch Excep As Exception
            WriteDiagnostics("frmSales360New.vb_PopulateReminders() - Error: " & Excep.Message, Nothing)
        End Try

    End Function

    ''' <summary>
    ''' The handler is attached before creation starts, so closing the new enquiry refreshes the
    ''' screen.
    ''' </summary>
    Private Async Function CreateEnquiry() As Task

        Dim enquiry As New Enquiry

        AddHandler enquiry.EnquiryClosed, AddressOf RefreshScreen
        Await enquiry.CreateEnquiryAsync("")

    End Function

End Class
