' Shows a technician's clock card for one week and lets the user edit clockings and job bonuses.
' populate asks the host program for the week's details and stores them in the shared
' ClockCardDetails record. It fills the seven day tables with on/off times and builds per-day and
' whole-week totals in ClockCardTots. PopulateClockings then fills the clockings and invoiced-jobs
' tables for one day and stores that day in _CurrentDay; the menu and add-line handlers read the
' date and row data through _CurrentDay, so a day must be shown before they run. After any edit
' the handlers call populate again, and most also call PopulateClockings, so the screen shows the
' host's updated data.
Imports System.Math
Imports DorleVo.clsDmsData


Partial Public Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Loads the card described by the ClockCard record and shows day 1, then enables btnUpdate and
    ''' makes it the form's Enter-key button. populate catches its own errors, so PopulateClockings
    ''' still runs against whatever ClockCardDetails holds after a failed load.
    ''' </summary>
    Private Sub btnDisplay_Click(sender As System.Object, e As System.EventArgs) Handles btnDisplay.Click
        Try
            populate()
            PopulateClockings(1)

            btnUpdate.Enabled = True
            Me.AcceptButton = btnUpdate

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnDisplay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ClockCardDetails, Bonus and ClockCardTots from the host and redraws the day tables.
    ''' Day N is multi-value N of each ClockCardDetails attribute, and each clocking on that day is
    ''' a sub-value. The whole-week totals are written to value 8 of the ClockCardTots attributes.
    ''' </summary>
    Private Sub populate()
        Try
            Dim LoopCount1 As Integer
            Dim LoopCount2 As Integer
            Dim ClockCardTotalRegularPay As Integer
            Dim ClockCardTotalRegularTime As Integer
            Dim tabClockCardDayTables(6) As DorleVo.DmsTable

            ' ClockCardDetails is recreated on each call, so every later read in this form sees
            ' the host's latest answer for the current ClockCard record.
            dms.CreateRecordOnly("ClockCardDetails")
            dms.record("ClockCardDetails") = dms.callprog("WIN.WORKS.CLOCK.CARD", dms.record("ClockCard"))
            Dim tmp As String() = dms.record("ClockCardDetails").StringVal.Split(AM)

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Bonus")
            ' The request record for the bonus summary holds the card key from ClockCardDetails
            ' attribute 1, a literal "1" in attribute 3 and ClockCard attribute 2 in attribute 4.
            ' The host's reply is kept in the Bonus record.
            dms.data("tmp", 1, 0, 0) = dms.data("ClockCardDetails", 1, 0, 0)
            dms.data("tmp", 3, 0, 0) = "1"
            dms.data("tmp", 4, 0, 0) = dms.data("ClockCard", 2, 0, 0)
            dms.record("Bonus") = dms.callprog("WIN.CLOCK.CARD.BONUS.SUMMARY", dms.record("tmp"))

            ' Modifying column widths
            tabClockCardDayTables(0) = tblDay1
            ' Putting the seven day tables in an array lets the loop below reach day N through
            ' index N - 1.
            tabClockCardDayTables(1) = tblDay2
            tabClockCardDayTables(2) = tblDay3
            tabClockCardDayTables(3) = tblDay4
            tabClockCardDayTables(4) = tblDay5
            tabClockCardDayTables(5) = tblDay6
            tabClockCardDayTables(6) = tblDay7

            dms.CreateRecordOnly("ClockCardTots")
            ' Attribute 2 is zeroed because the loop adds each day's attribute 7 to it.
            dms.datanumeric("ClockCardTots", 2, 0, 0) = 0
            For LoopCount1 = 1 To 7
                Dim tbl As DorleVo.DmsTable

                tbl = tabClockCardDayTables(LoopCount1 - 1)

                ' NoRefresh is set while the columns and rows change, and it is cleared again
                ' below once the day is filled.
                tbl.NoRefresh = True
                tbl.Cols = 2
                tbl.ColHeaderDesc(1) = "On"
                tbl.ColWidth(1) = 60
                tbl.ColHeaderDesc(2) = "Off"
                tbl.ColWidth(2) = 60

                ' Dcount on attribute 4 for this day gives the number of clockings. Each row pairs
                ' the on time (attribute 4) with the off time (attribute 5) at the same sub-value
                ' position.
                For LoopCount2 = 1 To dms.Dcount("ClockCardDetails", 4, LoopCount1)
                    tbl.AddRow({dms.dataTime("ClockCardDetails", 4, LoopCount1, LoopCount2), dms.dataTime("ClockCardDetails", 5, LoopCount1, LoopCount2)}, False, False)
                Next LoopCount2
                Try
                    ' Stores attribute 7 divided by attribute 6 for the day, scaled by 10000; for
                    ' example 450 / 900 * 10000 stores 5000. If the calculation throws, for
                    ' example because of a zero or empty divisor, the day gets 0.
                    dms.datanumeric("ClockCardTots", 4, LoopCount1, 0) = dms.datanumeric("ClockCardDetails", 7, LoopCount1, 0) / dms.datanumeric("ClockCardDetails", 6, LoopCount1, 0) * 10000
                Catch
                    dms.datanumeric("ClockCardTots", 4, LoopCount1, 0) = "0"
                End Try
                dms.datanumeric("ClockCardTots", 2, 0, 0) += CLng(dms.datanumeric("ClockCardDetails", 7, LoopCount1, 0))

                ' Attribute 5 for the day is the sum of attribute 15 over the day's rows minus the
                ' sum of attribute 24. These are the clockings "Time added to Wip" column and the
                ' invoice "Subtracted from WIP" column.
                dms.datanumeric("ClockCardTots", 5, LoopCount1, 0) = dms.sumdata("ClockCardDetails", 15, LoopCount1, 0) - dms.sumdata("ClockCardDetails", 24, LoopCount1, 0)
                dms.datanumeric("ClockCardTots", 6, LoopCount1, 0) = dms.sumdata("ClockCardDetails", 18, LoopCount1, 0)
                tbl.NoRefresh = False
                tbl = Nothing
                Try
                    ' Same 10000 scaling as above, applied to attribute 18 over attribute 17. If
                    ' this calculation throws there is no fallback, so value N keeps whatever it
                    ' held before.
                    dms.datanumeric("ClockCardTots", 7, LoopCount1, 0) = dms.sumdata("ClockCardDetails", 18, LoopCount1, 0) / dms.sumdata("ClockCardDetails", 17, LoopCount1, 0) * 10000
                Catch ex As Exception
                End Try
                ' These running totals are Integer locals, so each day's sum is converted to
                ' Integer as it is added. The week ratio below is calculated from them.
                ClockCardTotalRegularPay += dms.sumdata("ClockCardDetails", 18, LoopCount1, 0)
                ClockCardTotalRegularTime += dms.sumdata("ClockCardDetails", 17, LoopCount1, 0)

                ' calculate the overall costs and profit
                Try
                    ' Per-day cost total: the sum of attribute 37 (the clockings Pay column) plus
                    ' the sum of attribute 39 (the invoice Bonus column).
                    dms.datanumeric("ClockCardTots", 8, LoopCount1, 0) = dms.sumdata("ClockCardDetails", 37, LoopCount1, 0) + dms.sumdata("ClockCardDetails", 39, LoopCount1, 0)
                Catch ex As Exception

                End Try
            Next LoopCount1


            ' With value 0, sumdata covers the whole attribute across all days, so these are week
            ' totals of attributes 6 and 14.
            dms.datanumeric("ClockCardTots", 1, 0, 0) = dms.sumdata("ClockCardDetails", 6, 0, 0)
            dms.datanumeric("ClockCardTots", 3, 0, 0) = dms.sumdata("ClockCardDetails", 14, 0, 0)
            Try
                ' The week ratio in value 8 uses attribute 2 as the loop accumulated it. This must
                ' run before the next step replaces attribute 2 with a fresh sum of attribute 7;
                ' for example 3000 / 6000 * 10000 stores 5000.
                dms.datanumeric("ClockCardTots", 4, 8, 0) = dms.datanumeric("ClockCardTots", 2, 0, 0) / dms.datanumeric("ClockCardTots", 1, 0, 0) * 10000
            Catch
                dms.datanumeric("ClockCardTots", 4, 8, 0) = "0"
            End Try

            dms.datanumeric("ClockCardTots", 2, 0, 0) = dms.sumdata("ClockCardDetails", 7, 0, 0)
            ' Zeroing value 8 first stops any total already held there from being counted when
            ' every value of attribute 5 is summed into it. Attributes 6 and 8 below follow the
            ' same pattern.
            dms.datanumeric("ClockCardTots", 5, 8, 0) = 0
            dms.datanumeric("ClockCardTots", 5, 8, 0) = dms.sumdata("ClockCardTots", 5, 0, 0)
            dms.datanumeric("ClockCardTots", 6, 8, 0) = 0
            dms.datanumeric("ClockCardTots", 6, 8, 0) = dms.sumdata("ClockCardTots", 6, 0, 0)

            ' Check divide by zero
            Try
                ' Week regular ratio with the same 10000 scaling, built from the Integer running
                ' totals. If the calculation throws, the week value is 0.
                dms.datanumeric("ClockCardTots", 7, 8, 0) = ClockCardTotalRegularPay / ClockCardTotalRegularTime * 10000
            Catch ex As Exception
                dms.datanumeric("ClockCardTots", 7, 8, 0) = 0
            End Try

            dms.datanumeric("ClockCardTots", 8, 8, 0) = 0
            dms.datanumeric("ClockCardTots", 8, 8, 0) = dms.sumdata("ClockCardTots", 8, 0, 0)

            ' The week navigation buttons are enabled only when populate reaches this point
            ' without an exception.
            btnPreWeek.Enabled = True
            btnNextWeek.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the two lower tables for day DayNo (1 to 7) from the ClockCardDetails record already
    ''' loaded by populate. It must not run before populate has loaded a card.
    ''' </summary>
    Private Sub PopulateClockings(ByVal DayNo As Integer)
        Try
            Dim LoopCount As Integer
            ' The menu handlers, the add-line buttons and the bonus update all read the day from
            ' _CurrentDay, so it is set first.
            _CurrentDay = DayNo

            grpClockings.Text = "Clockings / Invoiced Jobs for " & dms.dataDate("ClockCardDetails", 3, DayNo, 0)

            ' Populate the clockings table
            With tableClockings
                ' Both tables are cleared and rebuilt on every call. The last row of each table is
                ' a "Totals" row and not a data row.
                .ClearTable()
                .Cols = 6
                .ColHeaderDesc(1) = "Job/Np Code"
                .ColWidth(1) = 180
                .ColHeaderDesc(2) = "Time On"
                .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Time Off"
                .ColWidth(3) = 80
                .ColHeaderDesc(4) = "Total Time"
                .ColWidth(4) = 80
                .ColHeaderDesc(5) = "Time added to Wip"
                .ColWidth(5) = 80
                .ColJustification(5) = HorizontalAlignment.Right
                .ColHeaderDesc(6) = "Pay"
                .ColWidth(6) = 80
                .ColJustification(6) = HorizontalAlignment.Right
                ' Attribute 10 holds the job or non-productive code for each clocking and sets the
                ' row count. The other columns are read from attributes 11, 12, 13, 15 and 37 at
                ' the same sub-value position.
                For LoopCount = 1 To dms.Dcount("ClockCardDetails", 10, DayNo)
                    .AddRow({dms.data("ClockCardDetails", 10, DayNo, LoopCount), dms.dataTime("ClockCardDetails", 11, DayNo, LoopCount), dms.dataTime("ClockCardDetails", 12, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 13, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 15, DayNo, LoopCount),
                        dms.datamr2("ClockCardDetails", 37, DayNo, LoopCount)}, False, False)
                Next LoopCount
                ' Stored amounts are in hundredths, so the totals are divided by 100 and formatted
                ' to two places; for example a day sum of 1250 shows as "12.50".
                .AddRow({"Totals", "", "", Format(dms.sumdata("ClockCardDetails", 13, DayNo, 0) / 100, "0.00"),
                    Format(dms.sumdata("ClockCardDetails", 15, DayNo, 0) / 100, "0.00"), Format(dms.sumdata("ClockCardDetails", 37, DayNo, 0) / 100, "0.00")}, False, False)
                .CreateMenu({"Update Clocking"})
            End With

            ' Populate the Invoice Table
            With tableInvoice
                .ClearTable()
                .Cols = 10
                .ColHeaderDesc(1) = "Job No"
                .ColWidth(1) = 80
                .ColHeaderDesc(2) = "Time Taken"
                .ColWidth(2) = 80
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Time Charged"
                .ColWidth(3) = 80
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Labour"
                .ColWidth(4) = 100
                .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Labour Cost"
                .ColWidth(5) = 100
                .ColJustification(5) = HorizontalAlignment.Right
                .ColHeaderDesc(6) = "Labour Profit"
                .ColWidth(6) = 100
                .ColJustification(6) = HorizontalAlignment.Right
                .ColHeaderDesc(7) = "Parts"
                .ColWidth(7) = 100
                .ColJustification(7) = HorizontalAlignment.Right
                .ColHeaderDesc(8) = "Menu Discount"
                .ColWidth(8) = 100
                .ColJustification(8) = HorizontalAlignment.Right
                .ColHeaderDesc(9) = "Subtracted from WIP"
                .ColWidth(9) = 100
                .ColJustification(9) = HorizontalAlignment.Right
                .ColHeaderDesc(10) = "Bonus"
                .ColWidth(10) = 100
                .ColJustification(10) = HorizontalAlignment.Right
                ' The invoice rows come from attribute 16, which holds the job number, and
                ' attributes 17 to 24 and 39 at the same positions.
                For LoopCount = 1 To dms.Dcount("ClockCardDetails", 16, DayNo)
                    .AddRow({dms.data("ClockCardDetails", 16, DayNo, LoopCount),
                                        dms.datamr2("ClockCardDetails", 17, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 18, DayNo, LoopCount),
                                        dms.datamr2("ClockCardDetails", 19, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 20, DayNo, LoopCount),
                                        dms.datamr2("ClockCardDetails", 21, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 22, DayNo, LoopCount),
                                        dms.datamr2("ClockCardDetails", 23, DayNo, LoopCount), dms.datamr2("ClockCardDetails", 24, DayNo, LoopCount),
                                         dms.datamr2("ClockCardDetails", 39, DayNo, LoopCount)}, False, False)
                Next LoopCount
                .CreateMenu({"Update Bonus"})

            End With
            ' This totals row sums the displayed columns 2 to 10 with SumColumn, so it reflects
            ' the rows just added.
            tableInvoice.AddRow({"Totals", tableInvoice.SumColumn(2), tableInvoice.SumColumn(3), tableInvoice.SumColumn(4), tableInvoice.SumColumn(5),
                                tableInvoice.SumColumn(6), tableInvoice.SumColumn(7), tableInvoice.SumColumn(8),
                                 tableInvoice.SumColumn(9), tableInvoice.SumColumn(10), dms.sumdata("ClockCardDetails", 39, DayNo, 0) / 100}, False, False)


            ' The signed-off label depends only on attribute 30 of the shown day being exactly
            ' "1".
            If dms.data("ClockCardDetails", 30, DayNo, 0) = "1" Then
                lblSignedOff.Text = "Signed Off"
            Else
                lblSignedOff.Text = ""
            End If


        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_PopulateClockings - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Clicking day table N shows that day's clockings and invoices. The six handlers below do the
    ''' same for days 2 to 7.
    ''' </summary>
    Private Sub tblDay1_Click() Handles tblDay1.Click
        PopulateClockings(1)
    End Sub
    Private Sub tblDay2_Click() Handles tblDay2.Click
        PopulateClockings(2)
    End Sub
    Private Sub tblDay3_Click() Handles tblDay3.Click
        PopulateClockings(3)
    End Sub
    Private Sub tblDay4_Click() Handles tblDay4.Click
        PopulateClockings(4)
    End Sub
    Private Sub tblDay5_Click() Handles tblDay5.Click
        PopulateClockings(5)
    End Sub
    Private Sub tblDay6_Click() Handles tblDay6.Click
        PopulateClockings(6)
    End Sub
    Private Sub tblDay7_Click() Handles tblDay7.Click
        PopulateClockings(7)
    End Sub

    Private Sub frmClockCard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets the technician lookup's AMC to the logged-in user's branch number.
            txtTechNo.LookupAmc = dmsuser.BranchNo
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_frmClockCard_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Sends the whole ClockCardDetails record to the update program only when attribute 6
            ' differs from attribute 25 as a string.
            If dms.data("ClockCardDetails", 6, 0, 0) <> dms.data("ClockCardDetails", 25, 0, 0) Then
                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.callprog("WIN.WORKS.CLOCK.CARD.UPDATE", dms.record("ClockCardDetails"))
            End If

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableClockings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles tableClockings.Load

    End Sub

    ''' <summary>
    ''' Opens the job for the row's first column. On a Totals row or a non-productive code, ViewJob
    ''' does nothing because the first character is not a digit.
    ''' </summary>
    Private Sub tableClockings_RowSelected(ByVal RowNo As Integer) Handles tableClockings.RowSelected
        Try

            ViewJob(tableClockings.data(RowNo, 1, 1))

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_tableClockings_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableInvoice_RowSelected(ByVal RowNo As Integer) Handles tableInvoice.RowSelected
        Try

            ViewJob(tableInvoice.data(RowNo, 1, 1))

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_tableInvoice_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ViewJob(ByVal JobNo As String)
        Try
            ' A job number must start with a digit, so "Totals" is ignored. An empty string makes
            ' Substring throw, and the error is logged below.
            If IsNumeric(JobNo.Substring(0, 1)) Then
                JobCard.DisplayJobProgress(JobNo)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_ViewJob - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdateTech_Click(sender As Object, e As System.EventArgs) Handles btnUpdateTech.Click
        Try
            ' The technician dialog gets the key in ClockCard attribute 1 and False. The card is
            ' not reloaded afterwards.
            Dim FormTechUpdate As New PrilaTec.frmUpdateTechnician(dms.data("ClockCard", 1, 0, 0), False)
            FormTechUpdate.ShowDialog()
            FormTechUpdate.Dispose()
            FormTechUpdate = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnUpdateTech_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As System.EventArgs) Handles btnPrint.Click
        Try
            dms.CreateRecordOnly("Report")
            ' The print program's reply record is shown directly in a DmsForm viewer.
            dms.record("Report") = dms.callprog("WIN.WORKS.CLOCK.CARD.PRINT", dms.record("ClockCard"))
            Dim form As New EvlaTo.DmsForm
            form.ViewForm(dms.record("Report"))

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnPrint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub

    ''' <summary>
    ''' Edits the clocking on row RowNo of the current day. Times and attribute 37 are read by that
    ''' row number from ClockCardDetails, so table rows must stay in the record's sub-value order.
    ''' </summary>
    Private Sub tableClockings_MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer) Handles tableClockings.MenuClick
        Try
            Dim JobNo As String
            Dim Day As String
            Dim TimeOn As String
            Dim TimeOff As String
            Dim WageClass As String
            Dim NonProductiveDesc As Boolean
            Dim FormUpdateClocking As frmClockCardUpdateClocking

            JobNo = tableClockings.data(RowNo, 1, 1)
            Day = dms.data("ClockCardDetails", 3, _CurrentDay, 0)
            TimeOn = dms.data("ClockCardDetails", 11, _CurrentDay, RowNo)
            TimeOff = dms.data("ClockCardDetails", 12, _CurrentDay, RowNo)
            WageClass = dms.data("ClockCardDetails", 37, _CurrentDay, RowNo)
            NonProductiveDesc = False

            ' If JobNo is numeric then it is a job
            If Not IsNumeric(JobNo.Substring(0, 1)) Then
                ' A code that does not start with a digit is treated as non-productive. JobNo is
                ' replaced by what dms.locate returns for that code in the NON.PRODUCTIVE.CODES
                ' table, and the dialog is told it is non-productive.
                dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", DorleVo.clsDmsData.ReadAction.OpenFile)
                JobNo = dms.locate("Np", JobNo, 1, 0)
                NonProductiveDesc = True
            End If

            ' The last argument is True here, while both add buttons pass False. The card key is
            ' ClockCardDetails attribute 1.
            FormUpdateClocking = New frmClockCardUpdateClocking(dms.data("ClockCardDetails", 1, 0, 0), JobNo, Day, TimeOn, TimeOff, WageClass, NonProductiveDesc, True)
            FormUpdateClocking.ShowDialog()
            ' Dispose errors are ignored so that the reload below still runs.
            Try
                FormUpdateClocking.Dispose()
                FormUpdateClocking = Nothing
            Catch
            End Try
            ' Reloads the week and then redraws the same day, so any edit saved by the dialog
            ' appears.
            populate() : PopulateClockings(_CurrentDay)
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_tableClockings_MenuClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a row in day table N opens the on/off edit for that day and row. The six handlers
    ''' below do the same for days 2 to 7.
    ''' </summary>
    Private Sub tblDay1_RowSelected(ByVal RowNo As Integer) Handles tblDay1.RowSelected
        updateClocking(1, RowNo)
    End Sub

    Private Sub tblDay2_RowSelected(ByVal RowNo As Integer) Handles tblDay2.RowSelected
        updateClocking(2, RowNo)
    End Sub

    Private Sub tblDay3_RowSelected(ByVal RowNo As Integer) Handles tblDay3.RowSelected
        updateClocking(3, RowNo)
    End Sub

    Private Sub tblDay4_RowSelected(ByVal RowNo As Integer) Handles tblDay4.RowSelected
        updateClocking(4, RowNo)
    End Sub

    Private Sub tblDay5_RowSelected(ByVal RowNo As Integer) Handles tblDay5.RowSelected
        updateClocking(5, RowNo)
    End Sub

    Private Sub tblDay6_RowSelected(ByVal RowNo As Integer) Handles tblDay6.RowSelected
        updateClocking(6, RowNo)
    End Sub

    Private Sub tblDay7_RowSelected(ByVal RowNo As Integer) Handles tblDay7.RowSelected
        updateClocking(7, RowNo)
    End Sub

    ''' <summary>
    ''' Opens the second clocking editor with the card key, the day's date and the selected row's on
    ''' and off times. Afterwards only populate is run, so the clockings and invoice tables keep
    ''' their earlier contents until a day is chosen again.
    ''' </summary>
    Private Sub updateClocking(ByVal Day As Integer, ByVal Rowno As Integer)
        Try
            Dim UpdateClocking2 As frmClockCardUpdateClockings2
            UpdateClocking2 = New frmClockCardUpdateClockings2(dms.data("ClockCardDetails", 1, 0, 0), dms.data("ClockCardDetails", 3, Day, 0), dms.data("ClockCardDetails", 4, Day, Rowno), dms.data("ClockCardDetails", 5, Day, Rowno))
            UpdateClocking2.ShowDialog()
            UpdateClocking2.Dispose()
            UpdateClocking2 = Nothing
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddClockLine_Click(sender As Object, e As EventArgs) Handles btnAddClockLine.Click
        Try
            Dim FormUpdateClocking As frmClockCardUpdateClocking
            ' Adds a new clocking on the current day's date with an empty job, empty times and an
            ' empty attribute 37 value. The non-productive flag is False.
            FormUpdateClocking = New frmClockCardUpdateClocking(dms.data("ClockCardDetails", 1, 0, 0), "", dms.data("ClockCardDetails", 3, _CurrentDay, 0), "", "", "", False, False)
            FormUpdateClocking.ShowDialog()
            FormUpdateClocking.Dispose()
            FormUpdateClocking = Nothing
            populate() : PopulateClockings(_CurrentDay)
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnAddClockLine_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddNonProductive_Click(sender As Object, e As EventArgs) Handles btnAddNonProductive.Click
        Try
            Dim FormUpdateClocking As frmClockCardUpdateClocking
            ' Same as adding a clock line, except the non-productive flag is True.
            FormUpdateClocking = New frmClockCardUpdateClocking(dms.data("ClockCardDetails", 1, 0, 0), "", dms.data("ClockCardDetails", 3, _CurrentDay, 0), "", "", "", True, False)
            FormUpdateClocking.ShowDialog()
            FormUpdateClocking.Dispose()
            FormUpdateClocking = Nothing
            populate() : PopulateClockings(_CurrentDay)
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnAddNonProductive_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPreWeek_Click(sender As Object, e As EventArgs) Handles btnPreWeek.Click
        Try

            ' Steps the numeric value in ClockCard attribute 2 down by 7. populate passes this
            ' record to the host program, and then day 1 is shown; for example 9000 becomes 8993.
            dms.datanumeric("ClockCard", 2, 0, 0) -= 7
            populate()
            PopulateClockings(1)

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnPreWeek_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnNextWeek_Click(sender As Object, e As EventArgs) Handles btnNextWeek.Click
        Try

            ' Steps ClockCard attribute 2 up by 7, reloads and shows day 1.
            dms.datanumeric("ClockCard", 2, 0, 0) += 7
            populate()
            PopulateClockings(1)

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_btnNextWeek_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox66_DmsUpdated() Handles DmsTextBox66.DmsUpdated

    End Sub

    ''' <summary>
    ''' Asks for a new bonus for the selected invoice row, starting from its current column 10
    ''' value. Non-numeric input, including an empty reply, is rejected before anything is sent.
    ''' </summary>
    Private Sub tableInvoice_MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer) Handles tableInvoice.MenuClick
        Try
            Dim Bonus As String

            Bonus = dms.InputBox("Bonus", "Bonus for Job", tableInvoice.data(RowNo, 10, 1))
            If Not IsNumeric(Bonus) Then
                DmsMsgbox("Must be numeric!", MsgBoxStyle.Exclamation, "Bonus Update")
                Exit Sub
            End If

            ' The request record holds the card key (1), the job number (2), the current day's
            ' date (3), the old bonus (4) and the new bonus (5). It replaces the tmp record that
            ' populate used.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("ClockCard", 1, 0, 0)
            dms.data("tmp", 2, 0, 0) = tableInvoice.data(RowNo, 1, 1)
            dms.data("tmp", 3, 0, 0) = dms.data("ClockCardDetails", 3, _CurrentDay, 0)
            dms.datamr2("tmp", 4, 0, 0) = tableInvoice.data(RowNo, 10, 1)
            dms.datamr2("tmp", 5, 0, 0) = Bonus

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.Callprog("WIN.TECHNICIANS.UPDATE.JOB.BONUS", dms.record("tmp"))

            ' A reply with 0 in attribute 1 means the update was refused, and attribute 2 holds
            ' the message shown to the user. An empty or non-numeric attribute 1 makes CDbl throw,
            ' which is logged.
            If CDbl(dms.data("Result", 1, 0, 0)) = 0 Then
                DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Unable to update Bonus")
            End If

            ' The reload runs whether or not the bonus was accepted.
            populate() : PopulateClockings(_CurrentDay)

        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_tableInvoice_MenuClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Records the clicked clockings row in _CurrentClockLine and enables the delete-line button.
    ''' Nothing else in this class reads that value.
    ''' </summary>
    Private Sub tableClockings_RowClick(ByVal RowNo As Integer) Handles tableClockings.RowClick
        Try
            _CurrentClockLine = RowNo
            btnDeleteLine.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_tableClockings_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
