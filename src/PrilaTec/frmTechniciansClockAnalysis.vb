' Shows one staff member's clock card for a date as a table grouped by job or non-productive code.
' The one-argument constructor uses the current date from clsDmsData.Date(). Loading the form
' calls populate, which builds a request record and passes it to the WIN.WORKS.CLOCK.CARD program.
' It then lists each clocking under its job. Each job with clockings is followed by a total row
' and a blank spacer row. A final row gives the totals across all jobs.
Option Explicit On 

Public Class frmTechniciansClockAnalysis
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _StaffNo As String
    Private ReadOnly _Date As String
    Public Sub New(ByVal StaffNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _StaffNo = StaffNo
        _Date = DorleVo.clsDmsData.Date()
    End Sub

    Public Sub New(ByVal StaffNo As String, ByVal [Date] As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _StaffNo = StaffNo
        _Date = [Date]
    End Sub

    Private Sub frmTechniciansClockAnalysis_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub populate()
        Dim TagCount As Integer = 0
        Dim DurationCount As Integer = 0
        Dim SubTotal As Decimal
        Dim PaySubTotal As Decimal


        Try
            dms.CreateRecordOnly("ClockCardDetails")
            dms.CreateRecordOnly("tmp")
            ' The request record carries the staff number in field 1 and the date in field 2.
            dms.data("tmp", 1) = _StaffNo
            dms.data("tmp", 2) = _Date
            dms.data("tmp", 5) = 1
            dms.record("ClockCardDetails") = dms.CallProg("WIN.WORKS.CLOCK.CARD", dms.record("tmp"))
            With tblClock
                .ClearTable()
                .Cols = 7
                .ColHeaderDesc(1) = "Job/Np Code"
                .ColWidth(1) = 180

                .ColHeaderDesc(2) = "Date"
                .ColWidth(2) = 80

                .ColHeaderDesc(3) = "Time On"
                .ColWidth(3) = 80

                .ColHeaderDesc(4) = "Time Off"
                .ColWidth(4) = 80

                .ColHeaderDesc(5) = "Total Time"
                .ColWidth(5) = 80

                .ColHeaderDesc(6) = "Time added to Wip"
                .ColWidth(6) = 80
                .ColJustification(6) = HorizontalAlignment.Right

                .ColHeaderDesc(7) = "Pay"
                .ColWidth(7) = 80
                .ColJustification(7) = HorizontalAlignment.Right

                .CreateMenu({"Update Clocking"})
                .resizeTable()
            End With

            ' The outer loop runs over the values of attribute 10, one per job. The inner loop
            ' runs over that job's subvalues, one per clocking.
            For JobNoCount As Integer = 1 To dms.Dcount("ClockCardDetails", 10)
                DurationCount = dms.Dcount("ClockCardDetails", 10, JobNoCount)
                For TagCount = 1 To DurationCount
                    ' The date comes from attribute 3 at value level, so every clocking under one
                    ' job shows the same date.
                    tblClock.AddRow({dms.data("ClockCardDetails", 10, JobNoCount, TagCount), dms.dataDate("ClockCardDetails", 3, JobNoCount), dms.dataTime("ClockCardDetails", 11, JobNoCount, TagCount), dms.dataTime("ClockCardDetails", 12, JobNoCount, TagCount), dms.datamr2("ClockCardDetails", 13, JobNoCount, TagCount), dms.datamr2("ClockCardDetails", 15, JobNoCount, TagCount), dms.datamr2("ClockCardDetails", 37, JobNoCount, TagCount)}, False)
                Next
                ' Jobs without clockings get no total or spacer rows, but they are still added to
                ' the running totals below.
                If DurationCount > 0 Then
                    ' Sums are divided by 100 for display. For example, a summed 1575 is shown as
                    ' 15.75.
                    tblClock.AddRow({"", "Total", "", "", CStr(dms.sumdata("ClockCardDetails", 13, JobNoCount) / 100), "", CStr(dms.sumdata("ClockCardDetails", 37, JobNoCount) / 100)}, False)
                    tblClock.AddRow({" ", " ", "", "", "", "", ""}, False)
                End If
                ' Running Decimal totals across every job feed the Month Total row after the loop.
                SubTotal += dms.sumdata("ClockCardDetails", 13, JobNoCount) / 100
                PaySubTotal += dms.sumdata("ClockCardDetails", 37, JobNoCount) / 100
            Next
            tblClock.AddRow({" ", " ", "", "", "", "", ""}, False)
            ' The grand total row uses the same columns as each job's total row: time in column 5
            ' and pay in column 7.
            tblClock.AddRow({"", "Month Total", "", "", CStr(SubTotal), "", CStr(PaySubTotal)}, False)

        Catch ex As System.Exception
            WriteDiagnostics("frmTechniciansClockAnalysis.vb_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
