' Shows a technician's clock card as a table and lets them add, edit and delete clock lines
' through back-end program calls. populate fetches the card into the shared "ClockCardDetails"
' record and rebuilds the table from it, and each action that changes data calls populate again
' afterwards. Each line row keeps the day index and line index of its source values in two hidden
' columns, which the edit and delete handlers read back to pick raw values out of
' "ClockCardDetails". RowClick must run before btnDeleteLine can be used, since it supplies the
' row and enables the button that populate disables.
Imports DorleVo

Public Class frmTechniciansManualClock

    ''' <summary>
    ''' Set to the clicked table row by RowClick. btnDeleteLine reads it as a table row.
    ''' </summary>
    Private _CurrentClockLine As Integer

#Region "Form Events"

    ''' <summary>
    ''' Load only fills the table; every later refresh goes through the same populate.
    ''' </summary>
    Private Sub frmTechniciansManualClock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call populate()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole table from a fresh WIN.WORKS.CLOCK.CARD call, so it can be rerun after
    ''' any change. Field 10 of the result holds one value per day and sub-values per clock line;
    ''' each line becomes a table row, each day with lines gets a Total row and a blank spacer, and
    ''' two final rows give the month sums. Failures are only logged, leaving the table as far as it
    ''' got.
    ''' </summary>
    Private Sub populate()
        Dim clockRow As Integer
        Dim clockElement As Integer
        Dim elementCount As Integer
        Dim decTotal As Decimal
        Dim decTotalPay As Decimal
        Try
            ' Disabled on each reload because _CurrentClockLine would otherwise point at a row of
            ' the old table; RowClick enables it again.
            btnDeleteLine.Enabled = False

            Call dms.CreateRecordOnly("ClockCardDetails")
            Call dms.CreateRecordOnly("tmp")

            ' The request carries the staff number in field 1, clsDmsData.Date in field 2 and 1 in
            ' field 5. The reply replaces "ClockCardDetails", which the other handlers read later.
            dms.data("tmp", 1, 0, 0) = dmsuser.StaffNo
            dms.data("tmp", 2, 0, 0) = clsDmsData.Date()
            dms.data("tmp", 5, 0, 0) = 1

            dms.record("ClockCardDetails") = dms.CallProg("WIN.WORKS.CLOCK.CARD", dms.record("tmp"))

            With tblClock
                ' Headings and widths 
                Call .ClearTable()
                .Cols = 9
                .ColHeaderDesc(1) = "Job/Np Code" : .ColWidth(1) = 180
                .ColHeaderDesc(2) = "Date" : .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Time On" : .ColWidth(3) = 80
                .ColHeaderDesc(4) = "Time Off" : .ColWidth(4) = 80
                .ColHeaderDesc(5) = "Total Time" : .ColWidth(5) = 80
                .ColHeaderDesc(6) = "Time added to Wip" : .ColWidth(6) = 80 : .ColJustification(6) = HorizontalAlignment.Right
                .ColHeaderDesc(7) = "Pay" : .ColWidth(7) = 80 : .ColJustification(7) = HorizontalAlignment.Right
                ' Columns 8 and 9 have zero width: they carry the day index and line index of each
                ' line row for MenuClick and btnDeleteLine and are never shown.
                .ColHeaderDesc(8) = "#" : .ColWidth(8) = 0
                .ColHeaderDesc(9) = "##" : .ColWidth(9) = 0
                ' Menu item order sets MenuNo in tblClock_MenuClick: 0 is Update Clocking, 1 is
                ' Delete Clocking.
                Call .CreateMenu({"Update Clocking", "Delete Clocking"})
                Call .resizeTable()
            End With

            ' The day count is field 10 at value level; the count of the same field within each
            ' day gives that day's lines. For example, day 2 with 3 lines adds rows whose hidden
            ' columns hold (2,1), (2,2) and (2,3).
            For clockRow = 1 To dms.Dcount("ClockCardDetails", 10, 0)
                With tblClock
                    elementCount = dms.Dcount("ClockCardDetails", 10, clockRow)
                    For clockElement = 1 To elementCount
                        ' The date is read per day (element 0), so all lines of a day show the
                        ' same date; times go through dataTime, and total, WIP and pay through
                        ' datamr2.
                        .AddRow({dms.data("ClockCardDetails", 10, clockRow, clockElement),
                        dms.dataDate("ClockCardDetails", 3, clockRow, 0),
                        dms.dataTime("ClockCardDetails", 11, clockRow, clockElement),
                        dms.dataTime("ClockCardDetails", 12, clockRow, clockElement),
                        dms.datamr2("ClockCardDetails", 13, clockRow, clockElement),
                        dms.datamr2("ClockCardDetails", 15, clockRow, clockElement),
                        dms.datamr2("ClockCardDetails", 37, clockRow, clockElement),
                        clockRow,
                        clockElement}, False, False)
                    Next

                    ' Days with no lines get neither a Total nor a spacer row. Total and spacer
                    ' rows pass only seven values, so their hidden columns stay empty.
                    If elementCount > 0 Then
                        'add total row
                        .AddRow({"",
                        "Total",
                        "",
                        "",
                        (dms.sumdata("ClockCardDetails", 13, clockRow, 0) / 100),
                        "",
                        (dms.sumdata("ClockCardDetails", 37, clockRow, 0) / 100)}, False, False)
                        .AddRow({" ",
                        " ",
                        "",
                        "",
                        "",
                        "",
                        ""}, False, False)
                    End If

                    ' Sums are raw stored amounts in hundredths, hence the division by 100: a
                    ' field 13 sum of 450 adds 4.5. The month totals take every day, whether or
                    ' not it had lines.
                    decTotal += (dms.sumdata("ClockCardDetails", 13, clockRow, 0) / 100)
                    decTotalPay += (dms.sumdata("ClockCardDetails", 37, clockRow, 0) / 100)
                End With
            Next
            'add a final total row
            tblClock.AddRow({" ",
                       " ",
                       "",
                       "",
                       "",
                       "",
                       ""}, False, False)
            tblClock.AddRow({"",
                       "Month Total",
                       "",
                       "",
                       decTotal,
                       "",
                       decTotalPay}, False, False)

        Catch ex As Exception
            ' Errors go to diagnostics only; the user sees no message.
            WriteDiagnostics("frmTechniciansManualClock.vb_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Opens the clocking dialog blank with the non-productive flag False, then reloads so any line
    ''' it saved appears.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim Modal As frmClockCardUpdateClocking
        Try
            Modal = New frmClockCardUpdateClocking(dmsuser.StaffNo, "", "", "", "", "", False, False)
            Modal.ShowDialog()

            ' Dispose failures are swallowed so the reload below still runs.
            Try
                Modal.Dispose()
                Modal = Nothing
            Catch : End Try

            Call populate()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnAdd_Click but with the flag True, opening the dialog for a non-productive code.
    ''' </summary>
    Private Sub btnNonProductive_Click(sender As Object, e As EventArgs) Handles btnNonProductive.Click
        Dim Modal As frmClockCardUpdateClocking
        Try
            Modal = New frmClockCardUpdateClocking(dmsuser.StaffNo, "", "", "", "", "", True, False)
            Modal.ShowDialog()

            Try
                Modal.Dispose()
                Modal = Nothing
            Catch : End Try

            Call populate()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_btnNonProductive_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The pay summary changes nothing shown here, so no reload follows.
    ''' </summary>
    Private Sub btnViewPay_Click(sender As Object, e As EventArgs) Handles btnViewPay.Click
        Dim Modal As frmTechniciansPaySummary
        Try
            Modal = New frmTechniciansPaySummary(dmsuser.StaffNo)
            Modal.ShowDialog()

            Try
                Modal.Dispose()
                Modal = Nothing
            Catch : End Try

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_btnViewPay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the row last clicked. Column 8 gives the day index and column 9 the line index, so
    ''' clockRow holds the line; Code holds field 11 and TimeOn field 12, which gives the same
    ''' request layout as Delete Clocking in tblClock_MenuClick.
    ''' </summary>
    Private Sub btnDeleteLine_Click(sender As Object, e As EventArgs) Handles btnDeleteLine.Click
        Dim dayNo As Integer
        Dim clockRow As Integer
        Dim JobNpCode, Date1, Code, TimeOn, TimeOnOff As String
        Try
            ' Get the values from the table for the selected line
            dayNo = tblClock.data(_CurrentClockLine, 8, 1)
            clockRow = tblClock.data(_CurrentClockLine, 9, 1)
            JobNpCode = tblClock.data(_CurrentClockLine, 1, 1)
            Date1 = dms.data("ClockCardDetails", 3, dayNo, 0)
            Code = dms.data("ClockCardDetails", 11, dayNo, clockRow)
            TimeOn = dms.data("ClockCardDetails", 12, dayNo, clockRow)
            TimeOnOff = dms.data("ClockCardDetails", 37, dayNo, clockRow)

            ' A code whose first character is not a digit is treated as non-productive and
            ' replaced by what dms.locate returns for it in field 1 of NON.PRODUCTIVE.CODES. An
            ' empty code makes Substring throw, which ends in the Catch below.
            If IsNumeric(JobNpCode.Substring(0, 1)) = False Then
                Call dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", clsDmsData.ReadAction.Read)
                JobNpCode = dms.locate("Np", JobNpCode, 1, 0)
            End If

            ' Request layout: code, date, the line's field 11 value in field 3, its field 12 value
            ' in fields 4 to 6, the card's field 1 in field 7, the line's field 37 value in field
            ' 9 and 1 in field 10.
            Call dms.CreateRecordOnly("ClockUpdate")
            dms.data("ClockUpdate", 1, 0, 0) = JobNpCode
            dms.data("ClockUpdate", 2, 0, 0) = Date1
            dms.data("ClockUpdate", 3, 0, 0) = Code
            dms.data("ClockUpdate", 4, 0, 0) = TimeOn
            dms.data("ClockUpdate", 5, 0, 0) = TimeOn
            dms.data("ClockUpdate", 6, 0, 0) = TimeOn
            dms.data("ClockUpdate", 7, 0, 0) = dms.data("ClockCardDetails", 1, 0, 0)
            dms.data("ClockUpdate", 9, 0, 0) = TimeOnOff
            dms.data("ClockUpdate", 10, 0, 0) = 1

            Call dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.WORKS.UPDATE.CLOCK.LINE", dms.record("ClockUpdate"))

            ' A Result field 1 of "0" means the change was refused and field 2 carries the message
            ' shown; any other value reloads the table.
            If dms.data("Result", 1, 0, 0) = "0" Then
                Call clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Add/Update Clocking")
            Else
                Call populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_btnDeleteLine_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Table Events"

    ''' <summary>
    ''' Both menu items first read the hidden day and line indexes of the clicked row, then take
    ''' times and pay from "ClockCardDetails" rather than from the formatted table cells.
    ''' </summary>
    Private Sub tblClock_MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer) Handles tblClock.MenuClick
        Dim Modal As frmClockCardUpdateClocking
        Dim JobNpCode, Date1, TimeOn, TimeOff, TimeOnOff As String
        Dim IsNonProdCode As Boolean
        Dim firstDigit As Double
        Dim dayNo As Integer
        Dim clockLine As Integer
        Try
            clockLine = tblClock.data(RowNo, 9, 1)
            dayNo = tblClock.data(RowNo, 8, 1)
            Select Case MenuNo
                Case 0 ' Update Clocking

                    JobNpCode = tblClock.data(RowNo, 1, 1)
                    ' The displayed date is converted back with Iconv "D" into its stored form
                    ' before being passed on.
                    Date1 = dms.Iconv(tblClock.data(RowNo, 2, 1), "D")
                    TimeOn = dms.data("ClockCardDetails", 11, dayNo, clockLine)
                    TimeOff = dms.data("ClockCardDetails", 12, dayNo, clockLine)
                    TimeOnOff = dms.data("ClockCardDetails", 37, dayNo, clockLine)

                    ' Total rows have an empty first column, so Update ends here for them.
                    If JobNpCode = "" Then Exit Sub

                    ' A leading digit marks a job code; anything else opens the dialog as a
                    ' non-productive clocking.
                    If Double.TryParse(JobNpCode.Substring(0, 1), Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.CurrentCulture, firstDigit) Then
                        IsNonProdCode = False
                    Else
                        IsNonProdCode = True
                    End If

                    ' The staff number comes from field 1 of the card rather than dmsuser.StaffNo,
                    ' and the time-on, time-off and pay values are the raw stored ones.
                    Modal = New frmClockCardUpdateClocking(dms.data("ClockCardDetails", 1, 0, 0), JobNpCode, Date1, TimeOn, TimeOff, TimeOnOff, IsNonProdCode, False)

                    Modal.ShowDialog()

                    Try
                        Modal.Dispose()
                        Modal = Nothing
                    Catch : End Try

                    ' Reloads after the dialog closes so any edit it saved appears.
                    Call populate()

                Case 1 ' Delete Clocking
                    ' The JobNpCode pick on line sand datalength is different so take from parent row item 1 
                    JobNpCode = tblClock.data(RowNo, 1, 1)

                    Date1 = dms.Iconv(tblClock.data(RowNo, 2, 1), "D")
                    TimeOn = dms.data("ClockCardDetails", 11, dayNo, clockLine)
                    TimeOff = dms.data("ClockCardDetails", 12, dayNo, clockLine)
                    TimeOnOff = dms.data("ClockCardDetails", 37, dayNo, clockLine)

                    ' Same non-productive lookup and request layout as btnDeleteLine_Click: TimeOn
                    ' from field 11 in field 3 and TimeOff from field 12 in fields 4 to 6.
                    If IsNumeric(JobNpCode.Substring(0, 1)) = False Then
                        Call dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", clsDmsData.ReadAction.Read)
                        JobNpCode = dms.locate("Np", JobNpCode, 1, 0)
                    End If

                    Call dms.CreateRecordOnly("ClockUpdate")
                    dms.data("ClockUpdate", 1, 0, 0) = JobNpCode
                    dms.data("ClockUpdate", 2, 0, 0) = Date1
                    dms.data("ClockUpdate", 3, 0, 0) = TimeOn
                    dms.data("ClockUpdate", 4, 0, 0) = TimeOff
                    dms.data("ClockUpdate", 5, 0, 0) = TimeOff
                    dms.data("ClockUpdate", 6, 0, 0) = TimeOff
                    dms.data("ClockUpdate", 7, 0, 0) = dms.data("ClockCardDetails", 1, 0, 0)
                    dms.data("ClockUpdate", 9, 0, 0) = TimeOnOff
                    dms.data("ClockUpdate", 10, 0, 0) = 1

                    Call dms.CreateRecordOnly("Result")
                    dms.record("Result") = dms.CallProg("WIN.WORKS.UPDATE.CLOCK.LINE", dms.record("ClockUpdate"))

                    ' Same result handling as btnDeleteLine_Click.
                    If dms.data("Result", 1, 0, 0) = "0" Then
                        Call clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Add/Update Clocking")
                    Else
                        Call populate()
                    End If

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_tblClock_MenuClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblClock_RowSelected(ByVal RowNo As Integer) Handles tblClock.RowSelected

    End Sub

    ''' <summary>
    ''' Records the row for btnDeleteLine_Click and enables the button; a click on any row, Total
    ''' and spacer rows included, enables it.
    ''' </summary>
    Private Sub tblClock_RowClick(RowNo As Integer) Handles tblClock.RowClick
        Try
            _CurrentClockLine = RowNo
            btnDeleteLine.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansManualClock.vb_tblClock_RowClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

End Class
