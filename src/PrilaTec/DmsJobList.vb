' Draws a scrollable job-card view from a shared clsDmsData record: each request appears as a
' wrapped title with a costing box, then a header strip and one row per job line showing status,
' description, time, prices and note flags. OnPaint also rebuilds a scratch record of hit boxes
' (position, size, kind, request and line). OnMouseMove and OnClick search that record to show
' tooltips, select a line or open the costing and status pickers, so they only know what the last
' paint drew. Buttons and double-click open editing forms on the job-card record and write the
' returned record back before repainting. SelectedRequest and SelectedJobLine, set by clicks,
' decide which request or line the forms, buttons and highlight act on.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects.DmsEvents
Imports System.ComponentModel.DataAnnotations
Imports DmsManufacturerInterfaces
Imports PrideRel
Imports TalvoTia


''' <summary>
''' Implements IDmsControl so a host can hand it the shared data object through DmsDataControl; the
''' painting, hit-testing and editing paths all read through Dms, so it has to be set before the
''' control paints or is clicked.
''' </summary>
Public Class DmsJobList
    Implements IDmsControl

    ''' <summary>
    ''' Declared WithEvents so Dms_RefreshData runs whenever the data object raises RefreshData.
    ''' </summary>
    Private WithEvents Dms As clsDmsData
    ''' <summary>
    ''' Name of the job-card record read through Me.JobCard; RecordName changes it.
    ''' </summary>
    Private JobCard As String = "Jobcard"
    ''' <summary>
    ''' Scratch record holding one hit box per drawn item: field 1 left, 2 top, 3 width, 4 height, 5
    ''' kind (1 for a request title, 2 for a job line), 6 request number, 7 line number, 9 the
    ''' item's text.
    ''' </summary>
    Private ReadOnly tmpRecord As String = "tmp" & Name

    Private _TechnicianOnly As Boolean = False
    Private _JobNo As String
    Private _IsQuotation As Boolean
    Private _DmsUser1 As DmsObjects.User
    Private ReadOnly Painting As Boolean = False
    ''' <summary>
    ''' Both fonts are sized in pixels, so the fixed pixel offsets used for columns in OnPaint and
    ''' for mouse zones in OnClick and OnMouseMove stay aligned.
    ''' </summary>
    Private ReadOnly JobFont As Font = New Font(Font.FontFamily, 12, FontStyle.Regular, GraphicsUnit.Pixel)
    Private JobColor As System.Drawing.Color
    Private ReadOnly RequestFont As Font = New Font(Font.FontFamily, 14, FontStyle.Bold, GraphicsUnit.Pixel)
    ''' <summary>
    ''' Filled in on each paint and used by OnClick to place txtCostedType just below a request
    ''' title.
    ''' </summary>
    Private REQUESTFONTHEIGHT As Integer
    ''' <summary>
    ''' Content height from the previous paint, scaled by 1.25; OnPaint uses it to turn the
    ''' scrollbar value into a pixel offset, and it is 0 before the first paint.
    ''' </summary>
    Private TotalPageHeight As Integer = 0
    ''' <summary>
    ''' Set by Dms_RefreshData; while True the add, supercede and rename buttons return at once and
    ''' double-click opens the invoiced-operation form instead.
    ''' </summary>
    Private NoEvents As Boolean = False
    ''' <summary>
    ''' Kept from the last mouse move because the EventArgs passed to OnClick carries no position.
    ''' </summary>
    Private MouseX As Integer
    Private MouseY As Integer
    ''' <summary>
    ''' Request and line numbers are 1-based; 0 means nothing selected, and the button handlers exit
    ''' on 0.
    ''' </summary>
    Private SelectedRequest As Integer
    Private SelectedJobLine As Integer

    Public Event RequestAdded()
    Public Event RequestUpdated()


    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' All drawing goes through OnPaint into a back buffer, so the repaint triggered on every
        ' mouse move over a job line does not flicker.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserMouse, True)
        ' The layout depends on Width and Height, so a resize has to repaint the whole control.
        SetStyle(ControlStyles.ResizeRedraw, True)

        Try
            ' If the user object cannot be built the error is dropped and DmsUser1 stays Nothing;
            ' the licence checks in OnClick and btnFranchiseSpecific_Click then throw into their
            ' own Catch blocks.
            DmsUser1 = New DmsObjects.User(False)
        Catch ex As Exception

        End Try

        UpdateStyles()
    End Sub

    <System.ComponentModel.Browsable(False)> _
    Public Property IsQuotation() As Boolean
        Get
            Return _IsQuotation
        End Get
        Set(ByVal value As Boolean)
            _IsQuotation = value
        End Set
    End Property


    ''' <summary>
    ''' Assigning Nothing is ignored, so the control keeps whatever data object it already had.
    ''' </summary>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return Dms
        End Get
        Set(ByVal value As clsDmsData)
            If IsNothing(value) = False Then
                Dms = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Only calls written with Me.JobCard follow this name; calls that pass "Jobcard" or "JobCard"
    ''' as a literal read that record whatever RecordName holds.
    ''' </summary>
    Public Property RecordName() As String
        Get
            Return JobCard
        End Get
        Set(ByVal Value As String)
            JobCard = Value
        End Set
    End Property

    Public Property JobNo As String
        Get
            Return _JobNo
        End Get
        Set(ByVal value As String)
            _JobNo = value
        End Set
    End Property


    ''' <summary>
    ''' Dms_RefreshData later re-applies the rename and reorder visibility from this flag, but
    ''' leaves the other buttons as set here.
    ''' </summary>
    Public Property TechniciansOnly() As Boolean
        Get
            Return _TechnicianOnly
        End Get
        Set(ByVal Value As Boolean)
            _TechnicianOnly = Value
            If Value = True Then
                'Dealing with a technicians Workview only - all operations that are DMM derived have to be hidden - UNLESS it is the
                'current logged on technician that they can amend
                btnAddJob.Visible = False
                btnAddNonLabour.Visible = False
                btnAddRequest.Visible = False
                btnSupercede.Visible = False
                btnRebook.Visible = False
                btnRenameRequest.Visible = False
                BtnReorderJoblines.Visible = False
            Else
                btnAddJob.Visible = True
                btnAddNonLabour.Visible = True
                btnAddRequest.Visible = True
                btnSupercede.Visible = True
                btnRebook.Visible = True
                btnRenameRequest.Visible = True
                BtnReorderJoblines.Visible = True
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property DmsUser1 As DmsObjects.User
        Get
            Return _DmsUser1
        End Get
        Set(ByVal value As DmsObjects.User)
            _DmsUser1 = value
        End Set
    End Property

    ''' <summary>
    ''' Uses brushes and pens created per paint and freed in Finally, and reads every value straight
    ''' from Dms while drawing, so each paint reflects the current record.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim s As Integer = 0
        Dim DarkGrayPen As New Pen(Color.DarkGray)
        Dim GrayPen As New Pen(Color.Gray)
        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim DarkBlueBrush As New SolidBrush(Color.DarkBlue)
        Dim LightGrayBrush As New SolidBrush(Color.LightGray)
        Dim WhiteBrush As New SolidBrush(Color.White)
        Dim JobBrush As New SolidBrush(Color.Blue)
        Dim LineBrush As New SolidBrush(Color.White)

        Try
            If DesignMode = True Or Painting = True Then Exit Sub

            ' Cached so OnClick, which has no Graphics, can offset the costing dropdown by the
            ' title height.
            REQUESTFONTHEIGHT = CInt(RequestFont.GetHeight(e.Graphics))

            Dim R1, R2, REQ, BOXID As Integer
            Dim LineColor As Color
            Dim GR As Rectangle


            ' Dms events are held off while the hit-box record is rewritten during paint. The flag
            ' is reset on the normal path and in the Catch below.
            Dms.NoEvents = True

            GR = New Rectangle(0, 0, Width, Height)

            Dim l As Integer = GR.X
            Dim t As Integer = GR.Y
            Dim h As Integer = GR.Height
            Dim w As Integer = GR.Width

            ' Clearing the scratch record means hit boxes from the previous paint do not linger
            ' and BOXID numbering starts again at 1.
            If Dms.RecordExists(tmpRecord) Then
                Dms.resetrecord(tmpRecord)
            Else
                Dms.createrecord(tmpRecord, "PARAMETERS", "JUNK", clsDmsData.ReadAction.NoRead)
            End If

            ' The number of requests is the number of values in field 5, the request title field
            ' read below.
            Dim jobnos As Integer = Dms.get_Dcount(JobCard, 5, 0)

            Dim r As Integer = t
            ' Before the first paint there is no height to scale against, so the scrollbar is
            ' pinned to the top.
            If TotalPageHeight = 0 Then
                VScrollBar1.Value = 0
            Else
                ' Example: TotalPageHeight 1000, scrollbar value 50 of maximum 100 gives s = 500,
                ' so everything is drawn 500 pixels higher.
                s = CInt(Int((TotalPageHeight * VScrollBar1.Value) / VScrollBar1.Maximum))
            End If

            'When displaying the Request lines - for priced jobs, show the total amount at the end so it can be easily seen when
            'costing

            Dim RequestTotals As Dictionary(Of Integer, Decimal)
            RequestTotals = New Dictionary(Of Integer, Decimal)
            Try

                For RequestCounter As Integer = 1 To Dms.get_Dcount("Jobcard", 65, 0)
                    Dim Price As Decimal
                    Dim RequestNumber As Integer = Dms.get_data("Jobcard", 67, RequestCounter, 0).ToInt

                    If RequestNumber > 0 Then
                        Price = Dms.get_datanumeric("Jobcard", 72, RequestCounter, 0)
                        ' Only add to the dictionary if the request number is set 
                        ' This is expected as we have instruction lines with a zero request number
                        If RequestTotals.ContainsKey(RequestNumber) Then
                            ' Add the cost to the total already in the dictionary
                            RequestTotals(RequestNumber) += Price
                        Else
                            ' Add a new dictionary entry
                            RequestTotals.Add(RequestNumber, Price)
                        End If
                    End If
                Next
            Catch ex As Exception
            End Try


            ' Counts only requests whose first line is "O" in field 7, giving their position among
            ' such requests; txtCostedType_SelectedIndexChanged computes the same ordinal as
            ' ReqNo.
            Dim ThisRequestNo As Integer = 0
            For REQ = 1 To jobnos

                R1 = l


                ' A request counts as priced when its first line has "O" in field 7.
                Dim msPriced = (Dms.get_data(Me.JobCard, 7, REQ, 1) = "O")

                If msPriced Then ThisRequestNo += 1

                ' Priced requests keep their cost code in field 104 at their priced ordinal; other
                ' requests use field 101 at REQ, which are the fields the costing handler writes.
                Dim valueColumn = If(msPriced, 104, 101)
                Dim valueRow = If(msPriced, ThisRequestNo, REQ)

                Dim SO As String
                ' More than one code stored for the request is shown as a combination rather than
                ' any single one.
                If Dms.get_Dcount("JobCard", valueColumn, valueRow) > 1 Then
                    SO = "Combination..."
                Else

                    ' These codes are the values txtCostedType_SelectedIndexChanged writes
                    ' (dropdown index plus 1); any code not listed shows as Unknown.
                    Select Case Dms.get_data(Me.JobCard, valueColumn, valueRow, 0)
                        Case "1"
                            SO = "Customer"
                        Case "2"
                            SO = "Warranty"
                        Case "3"
                            SO = "Internal"
                        Case "4"
                            SO = "Sales Dept"
                        Case "5"
                            SO = "Insurance"
                        Case "6"
                            SO = "Lease Co."
                        Case "8"
                            SO = "Other Account"
                        Case "14"
                            SO = "Warranty (Cust Services)"
                        Case "15"
                            SO = "Warranty (Service Contract)"
                        Case Else
                            SO = "Unknown"
                    End Select
                End If

                'Obtain the total amount for the current line - Note we get the menu total which should include everything previously
                'carried over
                Dim MenuTotal As Decimal = 0

                ' Set the menutotal to the total for the current request number
                If RequestTotals.ContainsKey(REQ) Then MenuTotal = RequestTotals(REQ) / 100

                ' MenuTotal is the summed total divided by 100, e.g. 4500 becomes 45.00; it drives
                ' the "Time/Taken" header and the total appended to the first line's time.
                Dim PriceGreaterThanZero As Boolean = MenuTotal > 0
                ' DrawText wraps the title to 580 pixels and returns its drawn height, which sets
                ' how far r advances.
                R2 = DrawText(e, Dms.get_data(Me.JobCard, 5, REQ, 0), RequestFont, DarkBlueBrush, R1, r - s, 580)

                ' R4 is the offset of the title's last line: with a 16-pixel font a title wrapped
                ' to two lines gives R2 = 32 and R4 = 16, so the costing box sits level with the
                ' second line.
                Dim R4 As Integer = CInt(R2 - RequestFont.GetHeight(e.Graphics))

                ' With l = 0 the cost-type box starts at x = 506 and the "*" square at x = 671,
                ' which is the area OnClick watches (664 to 688) to open the cost-type dropdown.
                If IsQuotation = False Then
                    e.Graphics.DrawRectangle(GrayPen, New Rectangle(R1 + 295 + 36 + 175, r - s + R4, CInt(165 + RequestFont.GetHeight(e.Graphics)), CInt(RequestFont.GetHeight(e.Graphics) + 2)))
                    e.Graphics.FillRectangle(WhiteBrush, New RectangleF(CSng(R1 + 296 + 36 + 175), CSng((r - s) + 1 + R4), 164 + RequestFont.GetHeight(e.Graphics), RequestFont.GetHeight(e.Graphics) + 1))
                    e.Graphics.DrawString(SO, JobFont, BlackBrush, CSng(R1 + 297 + 36 + 175), CSng((r - s) + 1 + R4))

                    e.Graphics.FillRectangle(LightGrayBrush, New Rectangle(R1 + 460 + 36 + 175, r - s + 1 + R4, CInt(RequestFont.GetHeight(e.Graphics)), CInt(RequestFont.GetHeight(e.Graphics) + 1)))
                    e.Graphics.DrawString("*", RequestFont, WhiteBrush, CSng(R1 + 461 + 36 + 175), CSng((r - s) + 2 + R4))
                End If

                ' The next free box index is the current count plus 1; a title box is kind 1 and
                ' spans the full control width.
                BOXID = (Dms.get_Dcount(tmpRecord, 1, 0)) + 1
                Dms.set_data(tmpRecord, 1, BOXID, 0, CStr(R1))
                Dms.set_data(tmpRecord, 2, BOXID, 0, CStr(r - s + R4))
                Dms.set_data(tmpRecord, 3, BOXID, 0, CStr(Width))
                Dms.set_data(tmpRecord, 4, BOXID, 0, CStr(R2))
                Dms.set_data(tmpRecord, 5, BOXID, 0, CStr(1))
                Dms.set_data(tmpRecord, 6, BOXID, 0, CStr(REQ))
                Dms.set_data(tmpRecord, 9, BOXID, 0, Dms.get_data(Me.JobCard, 5, REQ, 0))

                ' Moves below the title plus a 5-pixel gap before the column header strip.
                r = r + R2 + 5

                ' With l = 0 the header columns start at x 29 (description), 455 (time), 525 (set
                ' price), 585 (menu price) and 652 (notes), matching the job-line cells drawn
                ' below.
                R1 = l + 15

                'DISPLAY THE DESCRIPTION LIST REQUIREMENTS
                e.Graphics.FillRectangle(LightGrayBrush, New RectangleF(CSng(R1 + 14), CSng(r - s + 1), 426, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 14, r - s, 426, CInt(JobFont.GetHeight(e.Graphics) + 4)))
                e.Graphics.DrawString("Instruction Description", JobFont, BlackBrush, CSng(R1 + 15), CSng((r - s) + 1))

                e.Graphics.FillRectangle(LightGrayBrush, New RectangleF(CSng(R1 + 315 + 125), CSng(r - s + 1), 70, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 315 + 125, r - s, 70, CInt(JobFont.GetHeight(e.Graphics) + 4)))
                Dim TimeHeader As String = "Time"
                If PriceGreaterThanZero Then
                    TimeHeader = "Time/Taken"
                End If
                e.Graphics.DrawString(TimeHeader, JobFont, BlackBrush, CSng(R1 + 316 + 125), CSng((r - s) + 1))

                e.Graphics.FillRectangle(LightGrayBrush, New RectangleF(CSng(R1 + 350 + 125 + 3 + 32), CSng(r - s + 1), 60, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 350 + 125 + 3 + 32, r - s, 60, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Set Price", JobFont, BlackBrush, CSng(R1 + 351 + 125 + 3 + 32), CSng((r - s) + 1))

                e.Graphics.FillRectangle(LightGrayBrush, New RectangleF(CSng(R1 + 402 + 125 + 11 + 32), CSng(r - s + 1), 67, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 402 + 125 + 11 + 32, r - s, 67, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Menu Price", JobFont, BlackBrush, CSng(R1 + 403 + 125 + 11 + 32), CSng((r - s) + 1))

                e.Graphics.FillRectangle(LightGrayBrush, New RectangleF(CSng(R1 + 461 + 125 + 19 + 32), CSng(r - s + 1), 44, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 461 + 125 + 19 + 32, r - s, 44, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Notes", JobFont, BlackBrush, CSng(R1 + 462 + 125 + 19 + 32), CSng((r - s) + 1))

                r = CInt(r + JobFont.GetHeight(e.Graphics) + 4)

                ' One row per value in field 7 for this request.
                For LINE = 1 To Dms.get_Dcount(Me.JobCard, 7, REQ)


                    ' The selected line is drawn with a light blue background; OnClick and
                    ' OnMouseMove trigger the repaint that shows it.
                    If REQ = SelectedRequest And LINE = SelectedJobLine Then
                        LineColor = Color.LightSkyBlue
                    Else
                        LineColor = Color.White
                    End If
                    LineBrush.Color = LineColor

                    ' Lines whose field 55 is "1" or "2" are drawn in blue, anything else in gray.
                    If Dms.get_data(Me.JobCard, 55, REQ, LINE) <> "1" And Dms.get_data(Me.JobCard, 55, REQ, LINE) <> "2" Then
                        JobColor = Color.Gray
                    Else
                        JobColor = Color.Blue
                    End If
                    JobBrush.Color = JobColor

                    ' "~" in the stored description marks a line break.
                    Dim JOBDESC = Dms.get_data(Me.JobCard, 8, REQ, LINE).Replace("~", vbCrLf)

                    R1 = l + 30

                    ' Field 139 adds a "Rebooked on" note; a value in field 140 replaces it with
                    ' "Moved from", so only one of the two is ever shown.
                    Dim rebooked As String = CStr(IIf(Dms.get_data(Me.JobCard, 139, REQ, LINE) <> "", vbCrLf & "Rebooked on Job No " & Dms.get_data(Me.JobCard, 139, REQ, LINE), ""))
                    If Dms.get_data(Me.JobCard, 140, REQ, LINE) <> "" Then
                        rebooked = vbCrLf & "Moved from Job No " & Dms.get_data(Me.JobCard, 140, REQ, LINE)
                    End If

                    ' The first draw only serves to measure the height R4 needed for the cell
                    ' border; the fill that follows paints over that text, so it is drawn again on
                    ' top.
                    R4 = DrawText(e, JOBDESC & rebooked, JobFont, JobBrush, R1, r - s, 425)

                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 - 1, r - s - 1, 426, R4 + 3))
                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1), CSng(r - s), 425, CSng(R4 + 1)))
                    R4 = DrawText(e, JOBDESC & rebooked, JobFont, JobBrush, R1, r - s, 425)

                    R1 = l + 15

                    ' With l = 0 the status cell sits at x 15, inside the under-30 strip where
                    ' clicks open listStatus and hovering shows the status tooltip.
                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 - 1), CSng(r - s - 1), 12, JobFont.GetHeight(e.Graphics) + 2))
                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 - 1, r - s - 1, 12, CInt(JobFont.GetHeight(e.Graphics) + 2)))
                    Dim JOBSTATUS As String
                    ' Codes 1 to 4 are shown as letters and empty or "0" as blank; any other
                    ' stored value is shown as it is.
                    Select Case Dms.get_data(Me.JobCard, 87, REQ, LINE)
                        Case ""
                            JOBSTATUS = ""
                        Case "0"
                            JOBSTATUS = ""
                        Case "1"
                            JOBSTATUS = "C"
                        Case "2"
                            JOBSTATUS = "P" 'was A now P
                        Case "3"
                            JOBSTATUS = "I"
                        Case "4"
                            JOBSTATUS = "PI"
                        Case Else
                            JOBSTATUS = Dms.get_data(Me.JobCard, 87, REQ, LINE)
                    End Select

                    ' A blank status shows "C" when the value in field 51 row 2 is above 6;
                    ' OnMouseMove applies the same rule to its tooltip.
                    If JOBSTATUS = "" And Dms.get_datanumeric("JobCard", 51, 2, 0) > 6 Then
                        JOBSTATUS = "C"
                    End If
                    e.Graphics.DrawString(JOBSTATUS, JobFont, JobBrush, CSng(R1), CSng(r - s))

                    R1 = R1 + 15

                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 426 - 1, r - s - 1, 70, R4 + 3))
                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 + 426), CSng(r - s), 70, CSng(R4 + 1)))

                    Dim _so As String
                    ' Lines marked "S" in field 7 show "Sub" in the time column; others show field
                    ' 9 through get_datamr2.
                    If Dms.get_data(Me.JobCard, 7, REQ, LINE) = "S" Then
                        _so = "Sub"
                    Else
                        _so = Dms.get_datamr2(Me.JobCard, 9, REQ, LINE)
                    End If

                    Dim _soText = _so
                    ' Only the first line of a request with a positive total shows it, e.g.
                    ' "1.50/45.00", so the request's total appears once.
                    If PriceGreaterThanZero And LINE = 1 Then
                        If _so <> "Sub" Then
                            _soText = String.Format("{0}/{1:0.00}", _so, MenuTotal)
                        End If
                    End If

                    ' Right-aligns the text by starting it at the cell's right edge minus its
                    ' measured width.
                    e.Graphics.DrawString(_soText, JobFont, JobBrush, R1 + 426 + (68 - e.Graphics.MeasureString(_soText, JobFont).Width), CSng(r - s))

                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 335 + 125 - 1 + 3 + 33, r - s - 1, 60, R4 + 3))
                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 + 336 + 125 + 3 + 33), CSng(r - s), 60, CSng(R4 + 1)))
                    ' The set price column shows field 11, or field 12 when 11 is empty.
                    If Dms.get_data(Me.JobCard, 11, REQ, LINE) <> "" Then
                        e.Graphics.DrawString(Dms.get_datamr2(Me.JobCard, 11, REQ, LINE), JobFont, JobBrush, R1 + 336 + 125 + 3 + 29 +
                                                (62 - e.Graphics.MeasureString(Dms.get_datamr2(Me.JobCard, 11, REQ, LINE), JobFont).Width), CSng(r - s))
                    ElseIf Dms.get_data(Me.JobCard, 12, REQ, LINE) <> "" Then
                        e.Graphics.DrawString(Dms.get_datamr2(Me.JobCard, 12, REQ, LINE), JobFont, JobBrush, R1 + 336 + 125 + 3 + 29 +
                                                (62 - e.Graphics.MeasureString(Dms.get_datamr2(Me.JobCard, 12, REQ, LINE), JobFont).Width), CSng(r - s))
                    End If

                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 + 386 + 125 + 11 + 33, r - s - 1, 67, R4 + 3))
                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 + 387 + 125 + 11 + 33), CSng(r - s), 65, CSng(R4 + 1)))
                    If Dms.get_data(Me.JobCard, 10, REQ, LINE) <> "" Then
                        e.Graphics.DrawString(Dms.get_datamr2(Me.JobCard, 10, REQ, LINE), JobFont, JobBrush, R1 + 412 + 11 + 135 +
                                                (63 - e.Graphics.MeasureString(Dms.get_datamr2(Me.JobCard, 10, REQ, LINE), JobFont).Width), CSng(r - s))
                    End If

                    If Dms.get_data(Me.JobCard, 55, REQ, LINE) = "3" Then
                        e.Graphics.DrawLine(GrayPen, R1 + 1, CInt(r - s + Int((R4 / 2) + 0.5)), R1 + 444 + 125 + 11, CInt(r - s + Int((R4 / 2) + 0.5)))
                    End If

                    ' With l = 0 the C, W and J boxes start at x 653, 667 and 682, the zones
                    ' OnMouseMove uses for the customer, warranty diagnosis and job note tooltips;
                    ' each is blue when its note field (90, 88, 89) holds text.
                    R1 = l + 475 + 125 + 11 + 9 + 33

                    If Dms.get_data(Me.JobCard, 90, REQ, LINE) = "" Then
                        JobColor = Color.Gray
                    Else
                        JobColor = Color.Blue
                    End If
                    JobBrush.Color = JobColor

                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 - 1), CSng(r - s - 1), 14, R4 + 2))
                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 - 1, r - s - 1, 14, R4 + 2))
                    e.Graphics.DrawString("C", JobFont, JobBrush, CSng(R1), CSng(r - s))

                    R1 = l + 487 + 125 + 13 + 9 + 33

                    If Dms.get_data(Me.JobCard, 88, REQ, LINE) = "" Then
                        JobColor = Color.Gray
                    Else
                        JobColor = Color.Blue
                    End If
                    JobBrush.Color = JobColor

                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 - 1), CSng(r - s - 1), 15, R4 + 2))
                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 - 1, r - s - 1, 15, R4 + 2))
                    e.Graphics.DrawString("W", JobFont, JobBrush, CSng(R1), CSng(r - s))

                    R1 = l + 499 + 125 + 15 + 10 + 33

                    If Dms.get_data(Me.JobCard, 89, REQ, LINE) = "" Then
                        JobColor = Color.Gray
                    Else
                        JobColor = Color.Blue
                    End If
                    JobBrush.Color = JobColor

                    e.Graphics.FillRectangle(LineBrush, New RectangleF(CSng(R1 - 1), CSng(r - s - 1), 14, R4 + 2))
                    e.Graphics.DrawRectangle(DarkGrayPen, New Rectangle(R1 - 1, r - s - 1, 14, R4 + 2))
                    e.Graphics.DrawString("J", JobFont, JobBrush, CSng(R1), CSng(r - s))

                    ' Job-line hit boxes are kind 2, start at l + 15 and are 675 wide, covering
                    ' the status cell through the note flags.
                    BOXID = (Dms.get_Dcount(tmpRecord, 1, 0)) + 1

                    Dms.set_data(tmpRecord, 1, BOXID, 0, CStr(l + 15))
                    Dms.set_data(tmpRecord, 2, BOXID, 0, CStr(r - s))
                    Dms.set_data(tmpRecord, 3, BOXID, 0, CStr(675))
                    Dms.set_data(tmpRecord, 4, BOXID, 0, CStr(R4))
                    Dms.set_data(tmpRecord, 5, BOXID, 0, CStr(2))
                    Dms.set_data(tmpRecord, 6, BOXID, 0, CStr(REQ))
                    Dms.set_data(tmpRecord, 7, BOXID, 0, CStr(LINE))
                    Dms.set_data(tmpRecord, 9, BOXID, 0, Dms.get_data(Me.JobCard, 8, REQ, LINE))

                    ' Moves below this line's cell plus 3 pixels for the borders.
                    r = r + R4 + 3

                Next LINE

                r = r + 3

            Next REQ

            ' The scrollbar shows only when the content runs past the bottom of the control.
            If r > GR.Y + GR.Height Then
                VScrollBar1.Visible = True
            Else
                VScrollBar1.Visible = False
            End If

            ' Stored for the next paint's scroll offset, so after the content grows the first
            ' paint still scales by the old height.
            TotalPageHeight = CInt(r * 1.25)
            Dms.NoEvents = False

        Catch ex As Exception
            ' Releases the hold on Dms events on failure too; Finally frees the pens and brushes
            ' on every path, including the early DesignMode exit.
            If Dms IsNot Nothing Then Dms.NoEvents = False
            WriteDiagnostics("OnPaint - Error: " & ex.Message)
        Finally
            DarkGrayPen.Dispose()
            GrayPen.Dispose()
            BlackBrush.Dispose()
            DarkBlueBrush.Dispose()
            LightGrayBrush.Dispose()
            WhiteBrush.Dispose()
            JobBrush.Dispose()
            LineBrush.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs on each RefreshData from the data object, setting button states from the current record
    ''' before forcing a repaint.
    ''' </summary>
    Private Sub Dms_RefreshData() Handles Dms.RefreshData
        Try
            ' When field 51 row 2 is above 8 the editing buttons are switched off and NoEvents
            ' set, so double-click opens the invoiced-operation form.
            If (Dms.get_datanumeric(Me.JobCard, 51, 2, 0)) > 8 Then
                btnAddJob.Enabled = False
                btnAddRequest.Enabled = False
                btnSupercede.Enabled = False
                btnAddNonLabour.Enabled = False
                btnRebook.Enabled = False
                btnRenameRequest.Visible = False
                BtnReorderJoblines.Visible = False
                NoEvents = True
            Else
                btnAddJob.Enabled = True
                btnAddRequest.Enabled = True
                btnSupercede.Enabled = True
                btnAddNonLabour.Enabled = True
                btnRebook.Enabled = True
                btnRenameRequest.Visible = Not _TechnicianOnly
                BtnReorderJoblines.Visible = Not _TechnicianOnly
                NoEvents = False
            End If
            ' A selected line already marked "3" in field 55 cannot be superseded or rebooked
            ' again.
            If SelectedRequest > 0 And SelectedJobLine > 0 Then
                If Dms.get_data(Me.JobCard, 55, SelectedRequest, SelectedJobLine) = "3" Then
                    btnSupercede.Enabled = False
                    btnRebook.Enabled = False
                Else
                    btnSupercede.Enabled = True
                    btnRebook.Enabled = True
                End If
            End If
            ' Refresh repaints at once, so the hit boxes are rebuilt from the refreshed data
            ' before the next click.
            Refresh()

        Catch ex As Exception
            WriteDiagnostics("Dms_RefreshData - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hit-tests MouseX and MouseY, saved by OnMouseMove, against every box from the last paint;
    ''' edges count as inside, and boxes are tested in paint order.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        Try

            For BoxCount As Integer = 1 To Dms.get_Dcount(tmpRecord, 1, 0)
                If MouseX >= Dms.get_datanumeric(tmpRecord, 1, BoxCount, 0) And MouseX <= Dms.get_datanumeric(tmpRecord, 1, BoxCount, 0) + Dms.get_datanumeric(tmpRecord, 3, BoxCount, 0) AndAlso
                    MouseY >= Dms.get_datanumeric(tmpRecord, 2, BoxCount, 0) And MouseY <= Dms.get_datanumeric(tmpRecord, 2, BoxCount, 0) + Dms.get_datanumeric(tmpRecord, 4, BoxCount, 0) Then

                    ' Any box hit first hides the cost-type dropdown; it is shown again only for a
                    ' click on the "*" square of a request title.
                    If _TechnicianOnly = False And IsQuotation = False Then
                        txtCostedType.Visible = False
                        ' Example: with a 16-pixel title font and a title box at y 40, the
                        ' dropdown opens at x 538 and y 58, just below the title row.
                        If Dms.get_datanumeric(tmpRecord, 5, BoxCount, 0) = 1 And MouseX > 664 And MouseX < 688 Then
                            txtCostedType.Left = 538
                            txtCostedType.Width = 150
                            txtCostedType.Top = CInt(Dms.get_datanumeric(tmpRecord, 2, BoxCount, 0) + REQUESTFONTHEIGHT + 2)
                            txtCostedType.Font = JobFont
                            txtCostedType.Visible = True
                            SelectedRequest = CInt(Dms.get_datanumeric(tmpRecord, 6, BoxCount, 0))
                        End If
                    End If
                    ' A job-line hit selects that request and line, then updates the buttons that
                    ' depend on the selection.
                    If Dms.get_data(tmpRecord, 5, BoxCount, 0) = 2 Then
                        SelectedRequest = CInt(Dms.get_datanumeric(tmpRecord, 6, BoxCount, 0))
                        SelectedJobLine = CInt(Dms.get_datanumeric(tmpRecord, 7, BoxCount, 0))


                        If SelectedRequest > 0 And SelectedJobLine > 0 Then
                            If Dms.get_data(Me.JobCard, 55, SelectedRequest, SelectedJobLine) = "3" Then
                                btnSupercede.Enabled = False
                                btnRebook.Enabled = False
                            Else
                                btnSupercede.Enabled = True
                                btnRebook.Enabled = True
                            End If
                        End If

                        ' The Renault check runs before the Ford check, so when field 46 contains
                        ' both names and both licences are held the button ends up labelled for
                        ' Ford.
                        If Dms.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("RENAULT") <> -1 Then
                            If DmsUser1.HasLicence("Renault") = True Then
                                btnFranchiseSpecific.Text = "Renault MCS"
                                btnFranchiseSpecific.Visible = True
                                btnFranchiseSpecific.Enabled = True
                            End If
                        End If

                        If Dms.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("FORD") <> -1 Then
                            If DmsUser1.HasLicence("Ford") = True Then
                                btnFranchiseSpecific.Text = "Ford OWS"
                                btnFranchiseSpecific.Visible = True
                                btnFranchiseSpecific.Enabled = True
                            End If
                        End If

                        ' Invalidate repaints so the newly selected line is highlighted.
                        If _TechnicianOnly = False Then
                            btnAddJob.Enabled = True

                            If Dms.get_data(Me.JobCard, 55, SelectedRequest, SelectedJobLine) = "3" Then
                                btnSupercede.Enabled = False
                            Else
                                btnSupercede.Enabled = True
                            End If
                            Invalidate()
                        End If

                    End If
                End If
            Next BoxCount

            ' Runs after the loop whether or not a box was hit: a click in the left 30-pixel strip
            ' opens the status picker at the mouse height.
            If MouseX < 30 Then
                listStatus.Top = MouseY
                listStatus.Left = 20
                listStatus.Visible = True
            Else
                listStatus.Visible = False
            End If

        Catch ex As Exception
            WriteDiagnostics("OnClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the mouse position for OnClick and builds the tooltip for the job line under the
    ''' pointer from its status or note fields.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try

            MouseX = e.X
            MouseY = e.Y

            Dim req As Integer
            Dim ln As Integer

            For BoxCount As Integer = 1 To Dms.get_Dcount(tmpRecord, 1, 0)
                If MouseX >= Dms.get_datanumeric(tmpRecord, 1, BoxCount, 0) And MouseX <= Dms.get_datanumeric(tmpRecord, 1, BoxCount, 0) + Dms.get_datanumeric(tmpRecord, 3, BoxCount, 0) AndAlso
                   MouseY >= Dms.get_datanumeric(tmpRecord, 2, BoxCount, 0) And MouseY <= Dms.get_datanumeric(tmpRecord, 2, BoxCount, 0) + Dms.get_datanumeric(tmpRecord, 4, BoxCount, 0) Then

                    If Dms.get_data(tmpRecord, 5, BoxCount, 0) = 2 Then

                        req = CInt(Dms.get_datanumeric(tmpRecord, 6, BoxCount, 0))
                        ln = CInt(Dms.get_datanumeric(tmpRecord, 7, BoxCount, 0))

                        Dim cn As String = String.Empty
                        ' In the status strip the tooltip spells out the status code; other
                        ' columns leave it empty unless a later rule fills it.
                        If MouseX < 30 Then
                            Select Case Dms.get_data(Me.JobCard, 87, req, ln)
                                Case ""
                                    cn = "Not Complete"
                                Case "0"
                                    cn = "Not Complete"
                                Case "1"
                                    cn = "Complete"
                                Case "2"
                                    cn = "Awaiting Parts"
                                Case "3"
                                    cn = "Awaiting Instructions"
                                Case "4"
                                    cn = "Awaiting Parts & Instructions"
                                Case Else
                                    cn = "Not Complete"
                            End Select
                        End If

                        ' Applies whatever the x position, so a blank status on a job above the
                        ' field 51 threshold reads "Complete" unless a note zone below overrides
                        ' it.
                        If Dms.get_data(Me.JobCard, 87, req, ln) = "" And Dms.get_datanumeric("JobCard", 51, 2, 0) > 6 Then
                            cn = "Complete"
                        End If

                        ' These ranges line up with the C, W and J boxes drawn at x 653, 667 and
                        ' 682 in OnPaint.
                        If MouseX >= 652 And MouseX < 666 Then
                            cn = "Customer Notes : " & vbCr & Dms.get_data(Me.JobCard, 90, req, ln)
                        End If
                        If MouseX >= 666 And MouseX < 681 Then
                            cn = "Warranty Diagnosis Notes : " & vbCr & Dms.get_data(Me.JobCard, 88, req, ln)
                        End If
                        If MouseX >= 681 And MouseX < 695 Then
                            cn = "Job Notes : " & vbCr & Dms.get_data(Me.JobCard, 89, req, ln)
                        End If

                        Try
                            ' "~" in stored notes marks line breaks, as in the job descriptions.
                            If cn.IndexOf("~") <> 0 Then
                                cn = cn.Replace("~", vbCr)
                            End If
                        Catch ex As Exception
                            cn = ""
                        End Try

                        If cn = "" Then
                            ToolTip1.Active = False
                        End If

                        ' The tooltip is reset only when its text changes, so moving within the
                        ' same zone leaves the shown tip alone.
                        If ToolTip1.GetToolTip(Me) <> cn Then
                            ToolTip1.Active = False
                            ToolTip1.SetToolTip(Me, cn)
                            ToolTip1.Active = True
                        End If
                        ' Repaints on every move over a job line, which is why the control is
                        ' double-buffered.
                        Invalidate()
                    End If
                End If
            Next BoxCount

        Catch ex As Exception
            WriteDiagnostics("OnMouseMove - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAddRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRequest.Click
        Try
            ' Does nothing while Dms_RefreshData has locked the job.
            If NoEvents Then Exit Sub

            ' The form's job card is written back whatever the dialog result; Using disposes the
            ' form, and RefreshControls updates other bound controls before RequestAdded is
            ' raised.
            Using frm As New frmCustomerRequest(Dms.get_record(JobCard))
                frm.FromComponenet = True
                frm.ShowDialog()
                Dms.set_record(JobCard, frm.JobCard)
            End Using
            Dms.RefreshControls()
            Invalidate()

            RaiseEvent RequestAdded()

        Catch ex As Exception
            WriteDiagnostics("btnAddRequest_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click
        Try
            If NoEvents Then Exit Sub

            ' An operation is added to the selected request, so a request must have been chosen
            ' first.
            If Me.SelectedRequest = 0 Then Exit Sub

            Dim Frm As New frmAddOperation(Dms.get_record(JobCard), SelectedRequest)

            ' The record is replaced only when the form returns OK.
            If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dms.set_record(JobCard, Frm.Jobcard)
                Invalidate()
            End If

            Try
                Frm.Dispose()
                Frm = Nothing
            Catch
            End Try

        Catch ex As Exception
            WriteDiagnostics("btnAddJob_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddNonLabour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNonLabour.Click
        Try
            If NoEvents Then Exit Sub

            Dim Frm As New frmAddNonLabourOperation(Dms.get_record(JobCard))
            If Frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dms.set_record(JobCard, Frm.JobCard)
                Invalidate()
            End If

            Try
                Frm.Dispose()
                Frm = Nothing
            Catch
            End Try

        Catch ex As Exception
            WriteDiagnostics("btnAddNonLabour_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSupercede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupercede.Click
        Try
            If NoEvents Then Exit Sub

            If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub
            Dim frm As New frmAddOperation(Dms.get_record(JobCard), SelectedRequest)
            ' The whole record is replaced first and the "3" marker written after it, since
            ' set_record would otherwise overwrite the marker on the superseded line.
            If frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                Dms.set_record(JobCard, frm.Jobcard)
                Dms.set_data(JobCard, 55, SelectedRequest, SelectedJobLine, "3")
                btnSupercede.Enabled = False
                Invalidate()
            End If

            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try

        Catch ex As Exception
            WriteDiagnostics("btnSupercede_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses one editor by case, in order: locked job, "O" line, bodyshop request 1, then any
    ''' other line; each writes the form's job card back and reloads from the server unless the view
    ''' is a quotation.
    ''' </summary>
    Private Async Sub DmsJobList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Try
            If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub

            ' NoEvents is set only by Dms_RefreshData for a locked job, which gets the
            ' invoiced-operation form here.
            If NoEvents = True Then
                Dim Frm As New frmAddOperationInvoiced(Dms.get_record(JobCard), SelectedRequest, SelectedJobLine)
                Frm.TechnicianOnly = _TechnicianOnly
                If Frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                    Dms.set_record(JobCard, Frm.Jobcard)
                    If IsQuotation = False Then
                        Await reloadData()
                    End If
                End If

                Try
                    Frm.Dispose()
                    Frm = Nothing
                Catch
                End Try

                Exit Sub

            End If

            ' Lines marked "O" in field 7 use the non-labour update form, which is written back
            ' whatever its result.
            If Dms.get_data("Jobcard", 7, SelectedRequest, SelectedJobLine) = "O" Then

                Dim frm As New frmUpdateNonLabourLine(Dms.get_record("Jobcard"), SelectedRequest, SelectedJobLine)
                frm.ShowDialog()
                Dms.set_record("Jobcard", frm.JobCard)
                If IsQuotation = False Then
                    Await reloadData()
                End If
                Invalidate()

                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try

                Exit Sub

            End If


            ' When field 175 holds a value the first request opens the bodyshop form, and
            ' technician-only views do nothing for it.
            If Dms.get_data("JobCard", 175, 0, 0) <> "" And SelectedRequest = 1 Then

                'Are we switching to the DMM, Repair instruction?

                If _TechnicianOnly = False Then

                    Dim l = Dms.get_record("JobCard").StringVal.Split(DorleVo.clsDmsData.AM)


                    Dim frm As New frmBodyshop(Dms.get_record("JobCard"))

                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dms.set_record("JobCard", frm.Jobcard)
                        Await reloadData()
                        Invalidate()
                    End If

                    Try
                        frm.Dispose()
                        frm = Nothing
                    Catch
                    End Try
                End If

            Else

                ' Any other line opens the standard operation form preloaded with the selected
                ' line.
                Dim Frm As New frmAddOperation(Dms.get_record(Me.JobCard), SelectedRequest, SelectedJobLine)

                Frm.TechnicianOnly = _TechnicianOnly
                If Frm.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                    Dms.set_record(Me.JobCard, Frm.Jobcard)
                    If IsQuotation = False Then
                        Await reloadData()
                        Invalidate()
                    End If

                End If

                Try
                    Frm.Dispose()
                    Frm = Nothing
                Catch
                End Try
            End If

            ' Only the bodyshop and standard paths reach here; the earlier branches exit first.
            RaiseEvent RequestAdded()

        Catch ex As Exception
            WriteDiagnostics("DmsJobList_DoubleClick - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Maps list positions 0 to 3 to status codes "1" to "4" and position 4 to blank, the codes
    ''' OnPaint and OnMouseMove display.
    ''' </summary>
    Private Sub listStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listStatus.SelectedIndexChanged
        Try

            If SelectedJobLine = 0 Then Exit Sub
            Dim State As String = ""
            Select Case listStatus.SelectedIndex
                Case "0"
                    State = "1"
                Case "1"
                    State = "2"
                Case "2"
                    State = "3"
                Case "3"
                    State = "4"
                Case "4"
                    State = ""
            End Select
            listStatus.Visible = False
            Dms.set_data(Me.JobCard, 87, SelectedRequest, SelectedJobLine, State)

        Catch ex As Exception
            WriteDiagnostics("listStatus_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the chosen cost type for the selected request; the dropdown index plus 1 is the same
    ''' code OnPaint shows, and most cases also store an account or open a costing form first.
    ''' </summary>
    Private Sub txtCostedType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCostedType.SelectedIndexChanged
        Try
            If SelectedRequest = 0 Or _TechnicianOnly = True Then Exit Sub

            txtCostedType.Visible = False

            ' Priced requests keep cost data in fields 103 and 104 at their priced ordinal; the
            ' Else branch uses fields 101 and 102 at the request number.
            If Dms.get_data(Me.JobCard, 7, SelectedRequest, 1) = "O" Then

                Dim ReqNo As Integer = 0
                ' Example: if requests 1 and 3 are priced and request 3 is selected, ReqNo is 2,
                ' the same ordinal OnPaint uses for that request.
                For count = 1 To SelectedRequest
                    If Dms.get_data(Me.JobCard, 7, count, 1) = "O" Then
                        ReqNo += 1
                    End If
                Next

                Select Case txtCostedType.SelectedIndex + 1
                    Case "1" 'Customer
                        Dms.set_data(Me.JobCard, 103, ReqNo, 0, "")
                    ' Warranty costing goes through ServiceWarrantyCostJobLine; if the request
                    ' already carries code 14 or 15 the handler stops, so the final write does not
                    ' replace it with this code.
                    Case "2", "14", "15" 'warranty
                        Dim ci As New Interfaces

                        Dms.set_record(Me.JobCard, ci.ServiceWarrantyCostJobLine(Dms.get_record(Me.JobCard), SelectedRequest, 1))

                        If Dms.get_data(Me.JobCard, 104, ReqNo, 1) = "14" Then Exit Sub
                        If Dms.get_data(Me.JobCard, 104, ReqNo, 1) = "15" Then Exit Sub

                    Case "3" 'Internal

                        ' Cancelling the account picker exits before the cost code is written.
                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)

                        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dms.set_data(Me.JobCard, 103, ReqNo, 0, frm.AccountNumber)
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try
                        Else
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try

                            Exit Sub
                        End If

                    Case "6" 'Lease Company

                        ' Uses the lease account in field 99 value 3 when present; otherwise
                        ' offers to pick one, storing it on the vehicle (values 3 and 4) and on
                        ' the request.
                        If Dms.get_data(Me.JobCard, 99, 3, 0) = "" Then
                            If DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                                Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                    Dms.set_data(Me.JobCard, 99, 3, 0, frm.AccountNumber)
                                    Dms.set_data(Me.JobCard, 99, 4, 0, 1)
                                    Dms.set_data(Me.JobCard, 103, ReqNo, 0, frm.AccountNumber)
                                End If
                                Try
                                    frm.Dispose()
                                    frm = Nothing
                                Catch
                                End Try
                            Else
                                Exit Sub
                            End If
                        Else
                            Dms.set_data(Me.JobCard, 103, ReqNo, 0, Dms.get_data(Me.JobCard, 99, 3, 0))
                        End If

                    Case "5" 'Insurance
                        ' The insurance form is skipped when field 175 already holds a value, but
                        ' the code is still written below.
                        If Dms.get_data("JobCard", 175, 0, 0) = "" Then
                            Dim frm As New frmCostInsurance(Dms.get_record(Me.JobCard))
                            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Dms.set_record(Me.JobCard, frm.Jobcard)
                            End If
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try
                        End If

                    Case "4" 'Sales Dept

                        ' Refused unless field 35 is "1".
                        If Dms.get_data(Me.JobCard, 35, 0, 0) <> "1" Then
                            DmsMsgbox("Not Sales Department Vehicle!", MsgBoxStyle.Exclamation, "Sales Department Costing")
                            Exit Sub
                        End If

                    Case "7" 'Combination
                        ' The combination form sets the codes itself, so the handler exits without
                        ' the final write.
                        Using frm As New frmCostCombination(Dms.get_record(Me.JobCard), SelectedRequest)
                            frm.ShowDialog()
                            Dms.set_record(Me.JobCard, frm.JobCard)
                        End Using

                        Exit Sub

                    Case "8" 'Warranty (Customer Service) - Ford
                        ' Cases 8 and 9 store codes 14 and 15 directly and exit, so the
                        ' index-based code is never written for them.
                        Dms.set_data(Me.JobCard, 104, ReqNo, 1, "14")

                        Exit Sub

                    Case "9" 'Warranty (Service Contract) - Ford
                        Dms.set_data(Me.JobCard, 104, ReqNo, 1, "15")

                        Exit Sub

                    ' Stores code 8 first, then the picked sales ledger account only when
                    ' CheckSLClosed returns True; otherwise the message is shown and no account is
                    ' stored.
                    Case "10"
                        Dms.set_data(Me.JobCard, 104, ReqNo, 1, "8")
                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SalesLedger)
                        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dim accountClosed As Object = CheckSLClosed(frm.AccountNumber)
                            If accountClosed <> True Then
                                MsgBox("SL Account: " & frm.AccountNumber & " is closed. Please choose another account.")
                                frm.Dispose()
                                Exit Sub
                            Else
                                Dms.set_data(Me.JobCard, 103, ReqNo, 1, frm.AccountNumber)
                            End If
                        End If
                        frm.Dispose()
                        frm = Nothing
                        Exit Sub
                End Select

                ' Cases that did not exit store the dropdown index plus 1 as the request's cost
                ' code.
                Dms.set_data(Me.JobCard, 104, ReqNo, 0, CStr(txtCostedType.SelectedIndex + 1))


            Else 'it's a sub operation

                ' Same cases as the priced branch, but each reads and writes fields 101 and 102 at
                ' the request number instead of the priced ordinal.
                Select Case txtCostedType.SelectedIndex + 1
                    Case "1" 'Customer
                        Dms.set_data(Me.JobCard, 102, SelectedRequest, 0, "")
                    Case "2" 'warranty

                        Dim ci As New Interfaces

                        Dms.set_record(Me.JobCard, ci.ServiceWarrantyCostJobLine(Dms.get_record(Me.JobCard), SelectedRequest, 1))

                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "14" Then Exit Sub
                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "15" Then Exit Sub

                    Case "14" 'warranty

                        Dim ci As New Interfaces

                        Dms.set_record(Me.JobCard, ci.ServiceWarrantyCostJobLine(Dms.get_record(Me.JobCard), SelectedRequest, 1))

                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "14" Then Exit Sub
                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "15" Then Exit Sub

                    Case "15" 'warranty

                        Dim ci As New Interfaces

                        Dms.set_record(Me.JobCard, ci.ServiceWarrantyCostJobLine(Dms.get_record(Me.JobCard), SelectedRequest, 1))

                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "14" Then Exit Sub
                        If Dms.get_data("JobCard", 101, SelectedRequest, 1) = "15" Then Exit Sub

                    Case "3" 'Internal

                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)

                        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dms.set_data(Me.JobCard, 102, SelectedRequest, 0, frm.AccountNumber)
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try
                        Else
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try

                            Exit Sub
                        End If

                    Case "6" 'Lease Company

                        If Dms.get_data(Me.JobCard, 99, 3, 0) = "" Then
                            If DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                                Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                    Dms.set_data(Me.JobCard, 99, 3, 0, frm.AccountNumber)
                                    Dms.set_data(Me.JobCard, 99, 4, 0, 1)
                                    Dms.set_data(Me.JobCard, 102, SelectedRequest, 0, frm.AccountNumber)
                                End If
                                Try
                                    frm.Dispose()
                                    frm = Nothing
                                Catch
                                End Try
                            Else
                                Exit Sub
                            End If
                        Else
                            Dms.set_data(Me.JobCard, 102, SelectedRequest, 0, Dms.get_data(Me.JobCard, 99, 3, 0))
                        End If

                    Case "5" 'Insurance

                        If Dms.get_data("JobCard", 175, 0, 0) = "" Then
                            Dim frm As New frmCostInsurance(Dms.get_record(Me.JobCard))
                            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Dms.set_record(Me.JobCard, frm.Jobcard)
                            End If
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try
                        End If

                    Case "4" 'Sales Dept

                        If Dms.get_data(Me.JobCard, 35, 0, 0) <> "1" Then
                            DmsMsgbox("Not Sales Department Vehicle!", MsgBoxStyle.Exclamation, "Sales Department Costing")
                            Exit Sub
                        End If

                    Case "7" 'Combination
                        Using frm As New frmCostCombination(Dms.get_record(Me.JobCard), SelectedRequest)
                            frm.ShowDialog()
                            Dms.set_record(Me.JobCard, frm.JobCard)
                        End Using

                        Exit Sub

                    Case "8" 'Warranty (Customer Service) - Ford
                        Dms.set_data("JobCard", 101, SelectedRequest, 1, "14")

                        Exit Sub

                    Case "9" 'Warranty (Service Contract) - Ford
                        Dms.set_data("JobCard", 101, SelectedRequest, 1, "15")

                        Exit Sub

                    Case "10" 'Ford other account 
                        Dms.set_data("JobCard", 101, SelectedRequest, 1, "8")
                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SalesLedger)
                        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dim accountClosed As Object = CheckSLClosed(frm.AccountNumber)
                            If accountClosed <> True Then
                                MsgBox("SL Account: " & frm.AccountNumber & " is closed. Please choose another account.")
                                Exit Sub
                            Else
                                Dms.set_data("JobCard", 102, SelectedRequest, 1, frm.AccountNumber)
                            End If
                        End If
                        frm.Dispose()
                        frm = Nothing
                        Exit Sub
                End Select


                ' Cases that did not exit store the dropdown index plus 1 as the request's cost
                ' code.
                Dms.set_data(Me.JobCard, 101, SelectedRequest, 0, CStr(txtCostedType.SelectedIndex + 1))

            End If

        Catch ex As Exception
            WriteDiagnostics("txtCostedType_SelectedIndexChanged - Error: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' OnPaint reads the scrollbar value directly, so a repaint is all scrolling needs.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        Try
            Invalidate()
        Catch ex As Exception
            WriteDiagnostics("VScrollBar1_Scroll - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Errors are traced only in DEBUG builds; in other builds the handlers' errors pass silently.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal msg As String)
#If DEBUG Then
        System.Diagnostics.Trace.WriteLine(msg)
#End If
    End Sub

    ''' <summary>
    ''' Draws text wrapped to the given width and returns the height it used, which callers add to
    ''' their running y position.
    ''' </summary>
    Private Function DrawText(ByVal e As PaintEventArgs, ByVal text As String, ByVal textfont As Font, ByVal PaintBrush As SolidBrush,
                              ByVal left As Integer, ByVal top As Integer, ByVal width As Integer) As Integer
        Try

            Dim size As SizeF = New SizeF()
            ' Measurement is capped at 400 pixels tall, so longer text is clipped and the returned
            ' height never exceeds 400.
            size = e.Graphics.MeasureString(text, textfont, New SizeF(width, 400))
            e.Graphics.DrawString(text, textfont, PaintBrush, New RectangleF(left, top, width, size.Height))

            Return CInt(size.Height)
        Catch ex As Exception
            WriteDiagnostics("DrawText - Error: " & ex.Message)
            ' A failed draw reports zero height, so the next row starts where this one would have.
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Has no NoEvents check; it relies on Dms_RefreshData having disabled the button on a locked
    ''' job.
    ''' </summary>
    Private Sub btnRebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRebook.Click

        If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub

        ' Once field 141 is "1" rebooking goes to the line-rebook form; the first rebook creates
        ' an appointment and sets that flag.
        If Dms.get_data(Me.JobCard, 141, 0, 0) = "1" Then
            Dim Frm As New frmRebookJobLines(Dms.get_record(Me.JobCard), SelectedRequest, SelectedJobLine)

            If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim U As New DmsObjects.User(False)
                ' Both paths mark the line "3" in field 55 and store the target job number in
                ' field 139, which OnPaint shows as "Rebooked on Job No".
                Dms.set_data(Me.JobCard, 55, SelectedRequest, SelectedJobLine, 3)
                Dms.set_data(Me.JobCard, 139, SelectedRequest, SelectedJobLine, Frm.JobNo)
            End If

            Try
                Frm.Dispose()
                Frm = Nothing
            Catch
            End Try

        Else

            Dim Frm As New frmCreateAppointment(Dms.get_record(Me.JobCard), SelectedRequest, SelectedJobLine)

            If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim U As New DmsObjects.User(False)
                Dms.set_data(Me.JobCard, 55, SelectedRequest, SelectedJobLine, 3)
                Dms.set_data(Me.JobCard, 139, SelectedRequest, SelectedJobLine, Frm.JobNo)
                Dms.set_data(Me.JobCard, 141, 0, 0, "1")
            End If

            Try
                Frm.Dispose()
                Frm = Nothing
            Catch
            End Try

        End If

        ' After a rebook, and when field 143 holds a value, parts orders can be moved from this
        ' job (field 47) to the target job.
        If Dms.get_data(Me.JobCard, 139, SelectedRequest, SelectedJobLine) <> "" Then
            If Dms.get_data(Me.JobCard, 143, 0, 0) <> "" Then
                Dim F As New frmMovePartsOrders(Dms.get_data(Me.JobCard, 47, 0, 0), Dms.get_data(Me.JobCard, 139, SelectedRequest, SelectedJobLine))
                F.ShowDialog()
                Try
                    F.Dispose()
                    F = Nothing
                Catch
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the franchise form for the make in field 46 and licence held, writing its job card
    ''' back; when both makes match, both forms open in turn.
    ''' </summary>
    Private Sub btnFranchiseSpecific_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFranchiseSpecific.Click
        Try
            ' this button was made for before we merged Renault MCS, but before we the UpdateNonLabour.vb (the POPUP window on double click)
            ' instead of paring down the double click/popup to just what is franchise specific, we just use this button
            If Dms.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("RENAULT", StringComparison.Ordinal) <> -1 Then
                If DmsUser1.HasLicence("Renault") = True Then
                    ' just show the renault popup
                    Dim frm As New DmsManufacturerInterfaces.frmRenaultJobSymptomInformation(Dms.get_record("JobCard"), SelectedRequest)
                    frm.ShowDialog()
                    Dms.set_record("JobCard", frm.JobCard)
                    Try
                        frm.Dispose()
                        frm = Nothing
                    Catch
                        ' ignore it its not serious
                    End Try
                End If
            End If

            If Dms.get_data("JobCard", 46, 0, 0).ToUpper.IndexOf("FORD", StringComparison.Ordinal) <> -1 Then
                If DmsUser1.HasLicence("Ford") = True Then
                    ' just show the ford popup
                    Dim frm As New DmsManufacturerInterfaces.frmFordWarrantyInfo(Dms.get_record("JobCard"), SelectedRequest)
                    frm.ShowDialog()
                    Dms.set_record("JobCard", frm.JobCard)
                    Try
                        frm.Dispose()
                        frm = Nothing
                    Catch
                        ' ignore it its not serious
                    End Try
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("btnFranchiseSpecific_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRenameRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRenameRequest.Click
        Try
            If NoEvents Then Exit Sub

            If SelectedRequest = 0 Then Exit Sub

            ' Field 5 at the request row is the title OnPaint draws for that request.
            Dim frm As New frmRenameRequestLine(Dms.get_data(Me.JobCard, 5, Me.SelectedRequest, 0))

            If frm.ShowDialog() = DialogResult.OK Then
                Dms.set_data(Me.JobCard, 5, Me.SelectedRequest, 0, frm.NewTitle)
                Invalidate()
            End If

            Try
                frm.Dispose()
                frm = Nothing
                ' The reload is started without waiting, so the repaint above may still show the
                ' record before the server update.
                Me.reloadData()
            Catch

            End Try

        Catch ex As Exception
            WriteDiagnostics("btnRenameRequest_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the sales ledger record for the company number joined to the account into "SLTMP" and
    ''' returns True when its field 9 reads as 0, False otherwise or on any error; callers store the
    ''' account only on True.
    ''' </summary>
    Private Function CheckSLClosed(ByVal accountNo) As Object
        Try
            Dms.createrecord("SLTMP", "SALES.LEDGER", DmsUser1.CompanyNo & accountNo, clsDmsData.ReadAction.Read)
            If Dms.get_data("SLTMP", 9, 1, 0).ToInt = 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            WriteDiagnostics("CheckSLCosed - Error: " & ex.Message)

            Return False
        End Try
    End Function


    ''' <summary>
    ''' Sends the current job card to the server update first, then reloads it by the job number in
    ''' field 47, so the screen shows the data after the update.
    ''' </summary>
    Private Async Function reloadData() As Task
        Await Dms.CallProgAsync("WIN.WORKS.UPDATE.JOB.DATA", Dms.get_record("Jobcard"))

        Dms.set_data("Temp", 1, 0, 0, Dms.get_data("Jobcard", 47, 0, 0))
        Dms.set_record("Jobcard", Await Dms.CallProgAsync("WIN.WORKS.SCREEN.DATA", Dms.get_record("Temp")))
    End Function

    ''' <summary>
    ''' Reloads first so the reorder form starts from current server data; on OK the job card is
    ''' reloaded by _JobNo and the bound controls refreshed.
    ''' </summary>
    Private Async Sub BtnReorderJoblines_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReorderJoblines.Click
        Try
            Await reloadData()

            Dim frm As New frmReorderJoblines(_JobNo, Dms)
            If frm.ShowDialog = DialogResult.OK Then
                Dms.CreateRecordOnly("Temp")
                Dms.set_data("Temp", 1, 0, 0, _JobNo)
                Dms.set_record("Jobcard", Dms.CallProg("WIN.WORKS.SCREEN.DATA", Dms.get_record("temp")))
                Dms.RefreshControls()
            End If
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("BtnReorderJoblines_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
