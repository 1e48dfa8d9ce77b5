' Shows one week of the logged-in staff member's diary as seven grids, one per day, each under a
' heading label, laid out in two columns. SelectedDate holds the first shown day and
' highlighteddate the day that a new entry is created for. Loading the form, the week buttons and
' Today set these two values and then call populatediary, which passes the staff number and dates
' to the grids and refills the headings. Clicking a grid or double-clicking a heading moves
' highlighteddate within the week and colours that heading red, and the entry actions open
' frmDiaryEntry modally for highlighteddate, then redraw the week. Every handler catches its own
' exceptions and logs them through WriteDiagnostics instead of letting them reach the caller.
Partial Friend Class frmDiary

    ''' <summary>
    ''' Day number of the first of the seven shown days; grid n shows SelectedDate + n - 1.
    ''' </summary>
    Dim SelectedDate As Integer
    ''' <summary>
    ''' Day number a new entry is created for. Paging moves it by the same 7 as SelectedDate, so it
    ''' keeps its slot in the week.
    ''' </summary>
    Dim highlighteddate As Integer

    Private Sub frmDiary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Diary for " & dmsuser.StaffName
            Me.WindowState = FormWindowState.Maximized
            ' Backs up from today by the Oconv "DW" value minus one. If today is 20000 and that
            ' value is 3, SelectedDate is 19998, so today appears in the third grid.
            SelectedDate = CInt(dms.Date - dms.Oconv(dms.Date, "DW") + 1)
            ' Today starts as the highlighted day, though no heading is coloured until a grid or
            ' heading is clicked.
            highlighteddate = dms.Date
            populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.frmDiary_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populatediary()
        Try
            ' Reads the first matching "DiaryList" record through dms before any grid is
            ' refreshed.
            dms.createrecord("DiaryList", "", "", DorleVo.clsDmsData.ReadAction.FirstMatchingRecord)

            ' Every grid shows the logged-in staff number. It is set before Start so the refresh
            ' uses it.
            grddiary1.Salesman = dmsuser.StaffNo
            grddiary2.Salesman = dmsuser.StaffNo
            grddiary3.Salesman = dmsuser.StaffNo
            grdDiary4.Salesman = dmsuser.StaffNo
            grdDiary5.Salesman = dmsuser.StaffNo
            grddiary6.Salesman = dmsuser.StaffNo
            grddiary7.Salesman = dmsuser.StaffNo

            ' Consecutive day numbers give the seven days of the week, with grid1 first.
            grddiary1.DiaryDate = SelectedDate
            grddiary2.DiaryDate = SelectedDate + 1
            grddiary3.DiaryDate = SelectedDate + 2
            grdDiary4.DiaryDate = SelectedDate + 3
            grdDiary5.DiaryDate = SelectedDate + 4
            grddiary6.DiaryDate = SelectedDate + 5
            grddiary7.DiaryDate = SelectedDate + 6

            ' Start runs only after Salesman and DiaryDate are set on all grids, so each grid
            ' loads the new week.
            grddiary1.Start()
            grddiary2.Start()
            grddiary3.Start()
            grdDiary4.Start()
            grdDiary5.Start()
            grddiary6.Start()
            grddiary7.Start()

            ' Each heading joins the Oconv "DWA" and "D2" renderings of its day number. It uses
            ' the same offsets as the DiaryDate lines above, so heading n always labels grid n.
            txtHeading1.Text = dms.Oconv(SelectedDate, "DWA") & " " & dms.Oconv(SelectedDate, "D2")
            txtHeading2.Text = dms.Oconv(SelectedDate + 1, "DWA") & " " & dms.Oconv(SelectedDate + 1, "D2")
            txtHeading3.Text = dms.Oconv(SelectedDate + 2, "DWA") & " " & dms.Oconv(SelectedDate + 2, "D2")
            txtHeading4.Text = dms.Oconv(SelectedDate + 3, "DWA") & " " & dms.Oconv(SelectedDate + 3, "D2")
            txtHeading5.Text = dms.Oconv(SelectedDate + 4, "DWA") & " " & dms.Oconv(SelectedDate + 4, "D2")
            txtHeading6.Text = dms.Oconv(SelectedDate + 5, "DWA") & " " & dms.Oconv(SelectedDate + 5, "D2")
            txtHeading7.Text = dms.Oconv(SelectedDate + 6, "DWA") & " " & dms.Oconv(SelectedDate + 6, "D2")
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.populatediary - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        Try
            ' The entry form gets highlighteddate as the day number in text form.
            Dim dl5_1 = New frmDiaryEntry
            dl5_1.DiaryDate = CStr(highlighteddate)
            dl5_1.ShowDialog()
            ' ShowDialog blocks until the entry form closes, so the redraw picks up whatever was
            ' saved there.
            Call populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.Button1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub txtLastWeek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLastWeek.Click
        Try
            ' Both dates move by a week. If the fifth day was highlighted, the fifth day of the
            ' previous week is highlighted now.
            SelectedDate = SelectedDate - 7
            highlighteddate = highlighteddate - 7
            populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.txtLastWeek_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub txtNextWeek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNextWeek.Click
        Try
            SelectedDate = SelectedDate + 7
            highlighteddate = highlighteddate + 7
            populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.txtNextWeek_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The handler has no parameters, so it finds the grid through ActiveControl rather than
    ''' sender. This relies on the clicked grid having taken focus.
    ''' </summary>
    Private Sub grddiary_Click() Handles grddiary1.Click, grddiary2.Click, grddiary3.Click, grdDiary4.Click, grdDiary5.Click, grddiary6.Click, grddiary7.Click
        Try
            ' All headings go back to black first, so only the newly picked heading ends up red.
            txtHeading1.ForeColor = Color.Black
            txtHeading2.ForeColor = Color.Black
            txtHeading3.ForeColor = Color.Black
            txtHeading4.ForeColor = Color.Black
            txtHeading5.ForeColor = Color.Black
            txtHeading6.ForeColor = Color.Black
            txtHeading7.ForeColor = Color.Black

            ' Character 8 of a grid name is its digit. For example, "grdDiary5" gives "5",
            ' converted implicitly to 5, so highlighteddate becomes SelectedDate + 4. A shorter
            ' name or a non-digit there throws, and the exception is only logged.
            Dim day As Integer = Me.ActiveControl.Name.Substring(8, 1)
            highlighteddate = SelectedDate + day - 1
            ' Values outside 1 to 7 match no case and leave all headings black.
            Select Case day
                Case 1
                    txtHeading1.ForeColor = Color.Red
                Case 2
                    txtHeading2.ForeColor = Color.Red
                Case 3
                    txtHeading3.ForeColor = Color.Red
                Case 4
                    txtHeading4.ForeColor = Color.Red
                Case 5
                    txtHeading5.ForeColor = Color.Red
                Case 6
                    txtHeading6.ForeColor = Color.Red
                Case 7
                    txtHeading7.ForeColor = Color.Red
            End Select

        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.grddiary_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnToday_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnToday.Click
        Try
            ' Uses the same start-of-week calculation as on load, which discards any paging.
            SelectedDate = CInt(dms.Date - dms.Oconv(dms.Date, "DW") + 1)
            highlighteddate = dms.Date
            populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.btnToday_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the day from the focused grid the same way as the click handler, but without resetting
    ''' the other headings to black. It then opens the entry form for that day and redraws.
    ''' </summary>
    Private Sub grddiary_DoubleClick()
        Try
            Dim day As Integer = Me.ActiveControl.Name.Substring(8, 1)
            highlighteddate = SelectedDate + day - 1
            Select Case day
                Case 1
                    txtHeading1.ForeColor = Color.Red
                Case 2
                    txtHeading2.ForeColor = Color.Red
                Case 3
                    txtHeading3.ForeColor = Color.Red
                Case 4
                    txtHeading4.ForeColor = Color.Red
                Case 5
                    txtHeading5.ForeColor = Color.Red
                Case 6
                    txtHeading6.ForeColor = Color.Red
                Case 7
                    txtHeading7.ForeColor = Color.Red
            End Select
            Dim dl5_1 = New frmDiaryEntry
            dl5_1.DiaryDate = CStr(highlighteddate)
            dl5_1.ShowDialog()
            Call populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.grddiary_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Serves double-clicks on all seven headings. Unlike the grid handler, it reads the day from
    ''' sender.
    ''' </summary>
    Private Sub txtHeading1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtHeading1.DoubleClick, txtHeading2.DoubleClick, txtHeading3.DoubleClick, txtHeading4.DoubleClick, txtHeading5.DoubleClick, txtHeading6.DoubleClick, txtHeading7.DoubleClick
        Try
            Dim day As Integer
            ' If the clicked heading's name has no digit at that position, the conversion throws
            ' and the first panel's day is used.
            Try
                ' Character 10 of "txtHeading3" is "3", giving day 3 and a highlighteddate of
                ' SelectedDate + 2.
                day = CType(sender, Control).Name.Substring(10, 1)
            Catch
                day = 1
            End Try
            highlighteddate = SelectedDate + day - 1
            Select Case day
                Case 1
                    txtHeading1.ForeColor = Color.Red
                Case 2
                    txtHeading2.ForeColor = Color.Red
                Case 3
                    txtHeading3.ForeColor = Color.Red
                Case 4
                    txtHeading4.ForeColor = Color.Red
                Case 5
                    txtHeading5.ForeColor = Color.Red
                Case 6
                    txtHeading6.ForeColor = Color.Red
                Case 7
                    txtHeading7.ForeColor = Color.Red
            End Select
            ' Same modal entry and redraw sequence as the new-entry button.
            Dim dl5_1 = New frmDiaryEntry
            dl5_1.DiaryDate = CStr(highlighteddate)
            dl5_1.ShowDialog()
            Call populatediary()
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.txtHeading1_DoubleClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub frmDiary_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Try
            Dim dayWidth As Integer
            Dim areaHeight As Integer
            ' Each of the two columns is just under half the form width. Int floors the result: a
            ' width of 1011 gives 500.5 and so 500.
            dayWidth = Int(Me.Width / 2 - 5)
            ' Rows are placed at thirds of this reduced height.
            areaHeight = Me.Height - 100

            ' Days 1 and 2 share the top row, 3 and 4 start a third of the way down, and 5 and 6
            ' start two thirds down. Day 7 sits below day 6 in the right column, a sixth further
            ' down. With a height of 700, areaHeight is 600 and the rows start at 0, 200, 400 and
            ' 500.
            txtHeading1.Top = 0
            txtHeading2.Top = 0
            txtHeading3.Top = Int(areaHeight / 3)
            txtHeading4.Top = txtHeading3.Top
            txtHeading5.Top = Int(areaHeight * 2 / 3)
            txtHeading6.Top = txtHeading5.Top
            txtHeading7.Top = txtHeading5.Top + Int(areaHeight / 6)

            ' Each grid starts directly under its heading.
            grddiary1.Top = txtHeading1.Height + 1
            grddiary2.Top = grddiary1.Top
            grddiary3.Top = txtHeading3.Top + txtHeading3.Height
            grdDiary4.Top = txtHeading4.Top + txtHeading4.Height
            grdDiary5.Top = txtHeading5.Top + txtHeading5.Height
            grddiary6.Top = txtHeading6.Top + txtHeading6.Height
            grddiary7.Top = txtHeading7.Top + txtHeading7.Height

            ' Each grid fills down to the next heading in its column, while grids 5 and 7 stop at
            ' areaHeight. For example, grid5 ends at 600 when the form height is 700.
            grddiary1.Height = txtHeading3.Top - grddiary1.Top
            grddiary2.Height = grddiary1.Height
            grddiary3.Height = txtHeading5.Top - grddiary3.Top
            grdDiary4.Height = grddiary3.Height
            grdDiary5.Height = areaHeight - grdDiary5.Top
            grddiary6.Height = txtHeading7.Top - grddiary6.Top
            grddiary7.Height = areaHeight - grddiary7.Top

            ' Days 1, 3 and 5 go in the left column; days 2, 4, 6 and 7 start at dayWidth.
            txtHeading1.Left = 0
            txtHeading3.Left = 0
            txtHeading5.Left = 0

            txtHeading2.Left = dayWidth
            txtHeading4.Left = dayWidth
            txtHeading6.Left = dayWidth
            txtHeading7.Left = dayWidth

            grddiary1.Left = 0
            grddiary3.Left = 0
            grdDiary5.Left = 0

            grddiary2.Left = dayWidth
            grdDiary4.Left = dayWidth
            grddiary6.Left = dayWidth
            grddiary7.Left = dayWidth

            txtHeading1.Width = dayWidth
            txtHeading2.Width = dayWidth
            txtHeading3.Width = dayWidth
            txtHeading4.Width = dayWidth
            txtHeading5.Width = dayWidth
            txtHeading6.Width = dayWidth
            txtHeading7.Width = dayWidth

            grddiary1.Width = dayWidth
            grddiary2.Width = dayWidth
            grddiary3.Width = dayWidth
            grdDiary4.Width = dayWidth
            grdDiary5.Width = dayWidth
            grddiary6.Width = dayWidth
            grddiary7.Width = dayWidth
        Catch ex As Exception
            MyBase.WriteDiagnostics("DmsDiary.frmDiary.frmDiary_Resize - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' A single click on the sixth heading does nothing; headings select a day only on
    ''' double-click.
    ''' </summary>
    Private Sub txtHeading6_Click(sender As Object, e As EventArgs) Handles txtHeading6.Click

    End Sub

    ''' <summary>
    ''' The first grid's own Load event does nothing; the grids are filled when populatediary calls
    ''' Start.
    ''' </summary>
    Private Sub grddiary1_Load(sender As Object, e As EventArgs) Handles grddiary1.Load

    End Sub
End Class
