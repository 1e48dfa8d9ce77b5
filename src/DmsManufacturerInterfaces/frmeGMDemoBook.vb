' Lets the user pick a demo vehicle from a web-service list, see its hourly booking diary for a
' date, and book an hour against the enquiry passed to the constructor. Load reads the branch's
' login parameters, sets the Date field and fills the vehicle table. Selecting a vehicle stores
' its id in _VehicleId, which the diary fetch and the booking call both send. Selecting a diary
' row books that hour and reloads the diary. Errors are written to diagnostics rather than raised.
Imports DorleVo
Imports TalvoTia
Imports frmDmsBase = TalvoTia.frmDmsBase

Partial Public Class frmeGMDemoBook
    Inherits frmDmsBase

    ''' <summary>
    ''' Keeps the enquiry in the "Enquiry" record; its field 1 becomes the last argument of
    ''' adddemobooking.
    ''' </summary>
    Public Sub New(ByVal Enquiry As PrideRel.DynamicArray)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Enquiry")
        dms.record("Enquiry") = Enquiry

    End Sub

    ''' <summary>
    ''' Empty until a vehicle row is selected; the diary refresh from DmsTextBox1 is skipped while
    ''' it is empty.
    ''' </summary>
    Private _VehicleId As String

    Private Sub frmeGMDemoBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fields 1 and 2 of this record are the first two arguments of every web-service call
            ' here, and the key includes the user's branch number.
            dms.createrecord("GarsatroLogin", "PARAMETERS", "GARSATRO.LOGIN." & frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.ReadRecord)

            dms.dataDate("Date", 1, 0, 0) = clsDmsData.Date
            LoadVehicles()
        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoBook_frmeGMDemoBook_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub populateDiary()
        Try
            Dim ws As New com.bribetor.demowebservice.egmdemologv2Service
            dms.CreateRecordOnly("XmlString")
            Dim D As String = dms.dataDate("Date", 1, 0, 0)
            ' The date text is split on "/" as day/month/year, so "05/03/24" gives year 24, month
            ' 3, day 5; non-numeric parts or fewer than three parts throw and are caught below.
            Dim dtDate As New Date(CInt(D.Split("/")(2)), CInt(D.Split("/")(1)), CInt(D.Split("/")(0)))

            ' "20" is prefixed to the year and the month is not padded, so year 24, month 3, day 5
            ' gives "2024-3-05 00:00:00".
            Dim StartDate As String = "20" & dtDate.Year & "-" & dtDate.Month & "-" & Format(dtDate.Day, "00") & " 00:00:00"
            Dim EndDate As String = "20" & dtDate.Year & "-" & dtDate.Month & "-" & Format(dtDate.Day, "00") & " 23:59:00"

            dms.record("XmlString").StringVal = ws.getdemobookings(dms.data("GarsatroLogin", 1, 0, 0), dms.data("GarsatroLogin", 2, 0, 0), StartDate, EndDate, _VehicleId)

            dms.CreateRecordOnly("Bookings")

            ' The returned array is read below with fields 8 to 17 standing for the hours of the
            ' day.
            dms.record("Bookings") = dms.CallProg("WIN.GARSATRO.DISPLAY.BOOKINGS", dms.record("XmlString"))

            With DmsTable2
                .ClearTable()
                .Cols = 2
                .colHeaderDesc(1) = "Time"
                .colWidth(1) = 100
                .colHeaderDesc(2) = "Booked?"
                .colWidth(2) = 100
                .resizeTable()

                ' Ten rows, 8:00 to 17:00; a field value of "1" marks that hour as "Out".
                For I As Integer = 8 To 17
                    If dms.data("Bookings", I, 0, 0) = "1" Then
                        .AddRow(New String() {I & ":00", "Out"}, False, False)
                    Else
                        .AddRow(New String() {I & ":00", ""}, False, False)
                    End If
                Next
            End With
        Catch Ex As Exception
            ' Clearing keeps an earlier diary from staying on screen after a failed fetch.
            DmsTable2.ClearTable()
            WriteDiagnostics("frmeGMDemoBook_populateDiary - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub LoadVehicles()
        Try
            dms.pleasewait("Loading Vehicle List")
            Dim ws As New com.bribetor.demowebservice.egmdemologv2Service
            dms.CreateRecordOnly("XmlString")
            dms.record("XmlString").StringVal = ws.getdemovehicles(dms.data("GarsatroLogin", 1, 0, 0), dms.data("GarsatroLogin", 2, 0, 0))
            DmsTable1.PopulateCall("WIN.GARSATRO.DISPLAY.DEMOS", dms.record("XmlString"))
        Catch Ex As Exception
            WriteDiagnostics("frmeGMDemoBook_LoadVehicles - Error: " & Ex.Message)
        Finally
            ' Runs on success and failure, so the wait message never stays up.
            dms.pleasewaitclear()
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' Column 1 of the vehicle table holds the id sent to the booking service.
            _VehicleId = DmsTable1.data(RowNo, 1, 1)
            Call populateDiary()
            TabControl1.SelectedTabPage = TabPage2
        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoBook_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable2_RowSelected(ByVal RowNo As Integer) Handles DmsTable2.RowSelected
        Try
            dms.pleasewait("Creating Demo Booking")

            Dim ws As New com.bribetor.demowebservice.egmdemologv2Service
            Dim D As String = dms.dataDate("Date", 1, 0, 0)
            Dim dtDate As New Date(CInt(D.Split("/")(2)), CInt(D.Split("/")(1)), CInt(D.Split("/")(0)))

            ' A time cell of "9:00" gives a start of "2024-3-05 9:00:00"; the next line takes the
            ' hour 9, adds 1 and gives an end of "2024-3-05 10:00:00".
            Dim StartDate As String = "20" & dtDate.Year & "-" & dtDate.Month & "-" & Format(dtDate.Day, "00") & " " & DmsTable2.data(RowNo, 1, 1) & ":00"
            Dim EndDate As String = "20" & dtDate.Year & "-" & dtDate.Month & "-" & Format(dtDate.Day, "00") & " " & CInt(DmsTable2.data(RowNo, 1, 1).Split(":")(0)) + 1 & ":00:00"

            dms.CreateRecordOnly("XmlString")
            dms.record("XmlString").StringVal = ws.adddemobooking(dms.data("GarsatroLogin", 1, 0, 0), dms.data("GarsatroLogin", 2, 0, 0), _VehicleId, StartDate, EndDate, dms.data("Enquiry", 1, 0, 0))

            ' Reloading the diary shows the newly booked hour as "Out".
            Call populateDiary()
        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoBook_DmsTable2_RowSelected - Error: " & ex.Message)
            ' The only handler that also tells the user about the failure.
            clsDmsData.DmsMsgbox("Unable to create demo booking: " & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            dms.pleasewaitclear()
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        'Re-Populate Diary
        Try
            If _VehicleId <> "" Then
                Call populateDiary()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmeGMDemoBook_DmsTextBox1_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub
End Class
