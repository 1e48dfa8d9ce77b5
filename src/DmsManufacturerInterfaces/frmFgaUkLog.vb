' Fills a log viewer form from backend programs called through dms. On load it awaits three
' summary reports in turn, sets the headers of the six-column log table, and then runs LogReport.
' LogReport turns each returned entry into a LogItem. It adds each item to _logs and adds a
' matching row to tblLog in the same order, so a row click can find its entry by row number and
' show that entry's message text. Buttons rerun single reports, and each call builds its own dms
' records ("tmp", "args", "res") just before using them.
Option Strict On
Imports DorleVo
Imports TalvoTia
Imports EvlaTo
Imports Extensions

Public Class frmFgaUkLog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Private Class " 'Private Class
    ''' <summary>
    ''' Read-only holder for one log entry, filled once by its constructor; XmlString holds the full
    ''' message shown when a row is clicked.
    ''' </summary>
    Private Class LogItem

        Private _enqNo As String
        Private _leadId As String
        Private _date As String
        Private _time As String
        Private _branch As String
        Private _type As String
        Private _message As String


        Public ReadOnly Property EnquiryNumber() As String
            Get
                Return _enqNo
            End Get
        End Property
        Public ReadOnly Property LeadId() As String
            Get
                Return _leadId
            End Get
        End Property
        Public ReadOnly Property LogDate() As String
            Get
                Return _date
            End Get
        End Property
        Public ReadOnly Property LogTime() As String
            Get
                Return _time
            End Get
        End Property
        Public ReadOnly Property DispostionType() As String
            Get
                Return _type
            End Get
        End Property
        Public ReadOnly Property Branch() As String
            Get
                Return _branch
            End Get
        End Property
        Public ReadOnly Property XmlString() As String
            Get
                Return _message
            End Get
        End Property
        Public Sub New(ByVal LeadId As String, _
                        ByVal EnqNum As String, _
                        ByVal DateOf As String, _
                        ByVal TimeOf As String, _
                        ByVal Type As String, _
                        ByVal Msg As String, _
                        ByVal Bra As String)

            _enqNo = EnqNum
            _leadId = LeadId
            _date = DateOf
            _time = TimeOf
            _type = Type
            _branch = Bra
            _message = Msg
        End Sub
    End Class
#End Region

    'Declaration of the variables this form will use
    Private _logs As Collection


#Region " dms Events "

    Private Sub DmsButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        LogReport()
    End Sub
#End Region

#Region " Reporting Routines "

    Private Sub LogReport()

        Try

            ' Cleared in the Finally block, so the wait message goes away on failure too.
            dms.PleaseWait("Loading Navigator Out Report...")

            Dim ln As Integer = 0
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("res")

            dms.data("args", 1) = "DUMMY"

            dms.record("res") = dms.CallProg("WIN.FGAUK.LOG.REPORT", dms.record("args"))
            ' A new collection on every load keeps _logs in step with the rows added below after
            ' ClearTable; if CallProg throws first, both the old collection and the old table rows
            ' stay.
            _logs = New Collection

            ' Value 1 of the result is the entry count; if it is not an integer, the exception is
            ' swallowed and ln stays 0, so the loop below never runs and the table is left empty.
            Try
                ln = Integer.Parse(dms.data("res", 1))
            Catch ex As Exception
            End Try

            With tblLog
                .ClearTable()
                Dim dataitem As LogItem
                ' Entries follow the count, so for a count of 3 the loop reads values 2, 3 and 4.
                For i As Integer = 2 To (ln + 1)
                    Dim msg As String = dms.data("res", i)

                    ' The constructor's parameter order differs from the result layout: subvalue 1
                    ' is the lead id, 2 the enquiry number, 3 the date, 4 the time, 6 the type, 7
                    ' the message and 5 the branch.
                    dataitem = New LogItem(dms.data("res", i, 1), _
                                           dms.data("res", i, 2), _
                                           dms.data("res", i, 3), _
                                           dms.data("res", i, 4), _
                                           dms.data("res", i, 6), _
                                           dms.data("res", i, 7), _
                                           dms.data("res", i, 5) _
                                           )

                    _logs.Add(dataitem)
                    ' Order must match the column headers set in frmFgaUkLog_Load: Date, Time,
                    ' Branch, Type, Lead ID, Enquiry Number.
                    Dim data() As String = {dataitem.LogDate, dataitem.LogTime, dataitem.Branch, dataitem.DispostionType, dataitem.LeadId, dataitem.EnquiryNumber}

                    .AddRow(data, False)

                Next i

            End With
        Catch ex As System.Exception
            WriteDiagnostics("Error loading Log Report:" & ex.Message)
        Finally

            dms.PleaseWaitClear()

        End Try
    End Sub

#End Region

#Region " tblLog Events "
    Private Sub tblLog_RowClick(ByVal RowNo As Integer) Handles tblLog.RowClick
        Try
            ' RowNo is passed straight to Collection.Item, which is 1-based, so this relies on the
            ' rows and _logs having been filled in the same order; an index out of range throws
            ' and is written to diagnostics.
            Dim listitem As LogItem = CType(_logs.Item(RowNo), LogItem)
            txtMsg.Text = listitem.XmlString
        Catch ex As Exception
            Me.WriteDiagnostics("frmFgaUkLog_tblLog_RowClick - Error: " & ex.Message)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Reruns only the leads-in report, with a fresh one-value "tmp" record, the same call the form
    ''' makes on load.
    ''' </summary>
    Private Async Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsrepLeadsIn.PopulateCallAsync("WIN.FGA.LEADSIN.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmFgaUkLog_DmsButton3_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reruns only the disposition report in the same way.
    ''' </summary>
    Private Async Sub DmsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsRepDisp.PopulateCallAsync("WIN.FGA.DISPOSITION.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmFgaUkLog_DmsButton4_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reruns only the telephone-update report in the same way.
    ''' </summary>
    Private Async Sub DmsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton5.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsrepUpdates.PopulateCallAsync("WIN.FGA.TELUPD.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmFgaUkLog_DmsButton5_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the existing "lead" record to WIN.FGA.LEADTRACK and splits the string result on
    ''' clsDmsData.AM.
    ''' </summary>
    Private Sub DmsButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton6.Click

        Try
            dms.CreateRecordOnly("trackinfo")
            dms.record("trackinfo") = dms.CallProg("WIN.FGA.LEADTRACK", dms.record("lead"))

            Dim arr() As String = dms.record("trackinfo").StringVal.Split(CChar(clsDmsData.AM))

        Catch ex As Exception
            Me.WriteDiagnostics("frmFgaUkLog_DmsButton6_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The three reports are awaited one after another, and "tmp" is recreated before each call so
    ''' no values carry over between calls.
    ''' </summary>
    Private Async Sub frmFgaUkLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            dms.PleaseWait("Loading Main Reports...")

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsrepLeadsIn.PopulateCallAsync("WIN.FGA.LEADSIN.REPORT", dms.record("tmp"), False)


            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsRepDisp.PopulateCallAsync("WIN.FGA.DISPOSITION.REPORT", dms.record("tmp"), False)


            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = "dummy"
            Await dmsrepUpdates.PopulateCallAsync("WIN.FGA.TELUPD.REPORT", dms.record("tmp"), False)

            With dms
                ' Value 1 of "clearlog" is clsDmsData.FirstOfMonthInternal minus 90, stored as a
                ' string; values 2 and 3 are both "ALL".
                .data("clearlog", 1) = CStr(clsDmsData.FirstOfMonthInternal - 90)
                .data("clearlog", 2) = "ALL"
                .data("clearlog", 3) = "ALL"
            End With

            With tblLog
                .ColHeaderDesc(1) = "Date"
                .ColHeaderDesc(2) = "Time"
                .ColHeaderDesc(3) = "Branch"
                .ColHeaderDesc(4) = "Type"
                .ColHeaderDesc(5) = "Lead ID"
                .ColHeaderDesc(6) = "Enquiry Number"

                ' Column 4 (Type) keeps the table's default justification.
                .ColJustification(1) = HorizontalAlignment.Center
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(3) = HorizontalAlignment.Right
                .ColJustification(5) = HorizontalAlignment.Right
                .ColJustification(6) = HorizontalAlignment.Right
            End With

            ' Reached only when every step above succeeds; after an error the wait message stays
            ' until LogReport, which shows its own message and clears it in its Finally block.
            dms.PleaseWaitClear()

        Catch ex As System.Exception
            WriteDiagnostics("Error loading main reports: " & ex.Message)
        End Try

        ' Sits outside the Try, so the log table is loaded even when a summary report fails.
        LogReport()
    End Sub

End Class
