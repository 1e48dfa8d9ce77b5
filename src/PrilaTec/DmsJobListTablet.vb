' Draws a job card's customer requests and their job lines as a scrollable, owner-painted table,
' and lets the user select lines, change costing and open editing dialogs. OnPaint reads the job
' card record from the shared data object, draws each request header and its job lines, and
' records every drawn area in a hit-region record. OnClick and the double-click handler read that
' region record back to work out which request or line was hit. The costing drop-down and the
' public actions write their changes into the job card record, then invalidate the control so the
' next paint shows them. Painting has to run before clicks can hit anything, because the regions
' exist only after a paint.
Option Explicit On

Imports DorleVo
Imports Extensions
Imports DmsObjects
Imports Navigator.Core.Common
Imports DevExpress.Data
Imports DevExpress.XtraEditors

Public Class DmsJobListTablet
    Implements IDmsControl

    ''' <summary>
    ''' Shared data object that holds both the job card record and the hit-region record; because it
    ''' is declared WithEvents, its RefreshData event repaints this control.
    ''' </summary>
    Private WithEvents Dms As clsDmsData
    ''' <summary>
    ''' Record name used by most reads and writes; RecordName can change it.
    ''' </summary>
    Dim JobCard As String = ("Jobcard")

    ''' <summary>
    ''' Name of the scratch record that OnPaint rebuilds on every paint, one entry per drawn area:
    ''' value 1 x, 2 y, 3 width, 4 height, 5 kind (1 request header, 2 job line), 6 request number,
    ''' 7 job line number, 9 text.
    ''' </summary>
    Private ReadOnly tmpRecord As String = ("tmp" + Name)
    Private _TechnicianOnly As Boolean = False

    Private ReadOnly Painting As Boolean = False
    Private ReadOnly JobFont As Font = New Font("Segoe UI Light", 13)
    Private JobColor As Color
    Private ReadOnly RequestFont As Font = New Font("Segoe UI Light", 16)
    ''' <summary>
    ''' Pixel height of RequestFont, measured during painting; OnClick uses it to place the costing
    ''' drop-down just below a request header.
    ''' </summary>
    Private REQUESTFONTHEIGHT As Integer

    ''' <summary>
    ''' Scaled content height from the previous paint, used to turn the scroll bar position into a
    ''' pixel offset; 0 until the first paint has finished.
    ''' </summary>
    Private TotalPageHeight As Integer = 0

    ''' <summary>
    ''' Last pointer position seen by OnMouseMove; OnClick hit-tests with it because the click event
    ''' itself carries no coordinates.
    ''' </summary>
    Private MouseX As Integer
    Private MouseY As Integer
    ''' <summary>
    ''' Current selection as a 1-based request number and job line number within it; 0 means nothing
    ''' is selected, and the actions that need a selection check for that.
    ''' </summary>
    Private SelectedRequest As Integer
    Private SelectedJobLine As Integer

    Private NoEvents As Boolean = False
    ''' <summary>
    ''' Creates a private data object so the control works before a host assigns one through
    ''' DmsDataControl.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Dms = New clsDmsData

    End Sub

    ''' <summary>
    ''' Lays out the whole job card top to bottom, moving the running Top down after each row; every
    ''' y coordinate is shifted up by ScrollFactor, while the regions store the shifted positions
    ''' that the user actually sees.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim pageTop As Integer
        Dim LinePen As New Pen(Color.LightGray)
        Dim GrayPen As New Pen(Color.Gray)
        Dim SiennaBrush As New SolidBrush(Color.Sienna)
        Dim WhiteBrush As New SolidBrush(Color.White)
        Dim BlackBrush As New SolidBrush(Color.Black)
        Dim HeaderBrush As New SolidBrush(Color.LightSkyBlue)
        Dim JobBrush As New SolidBrush(Color.SteelBlue)
        Dim CellBrush As New SolidBrush(Color.White)
        Try
            Dim RequestColor As Color
            Dim RecCount As Integer
            Dim i As Integer
            Dim x As Integer
            Dim RequestLine As String
            Dim textleft As Integer
            Dim offset As Integer
            Dim ScrollFactor As Integer
            Dim AddonWidth As Integer = 0
            If DesignMode Or Painting Then
                Exit Sub
            End If
            ' Cached as an integer for OnClick, which runs outside any Graphics context.
            REQUESTFONTHEIGHT = CInt(RequestFont.GetHeight(e.Graphics))
            ' Writes to the hit-region record below go through the same data object, so its
            ' NoEvents flag is raised while painting and cleared at the end.
            Dms.NoEvents = True
            Dim rect As Rectangle = New Rectangle(0, 0, Width, Height)
            Dim left As Integer = rect.X
            Dim Top As Integer = rect.Y
            Dim rectHeight As Integer = rect.Height
            Dim rectWidth As Integer = rect.Width
            ' Hit regions are cleared on every paint so they always match the layout just drawn,
            ' including after a scroll or resize.
            If Dms.RecordExists(tmpRecord) Then
                Dms.resetrecord(tmpRecord)
            Else
                Dms.createrecord(tmpRecord, "PARAMETERS", "JUNK", clsDmsData.ReadAction.All)
            End If
            Dim workActivities As Integer = Dms.Dcount(JobCard, 5)
            pageTop = Top
            ' On the first paint there is no measured height yet, so the scroll bar is reset to
            ' the top; after that the offset scales with the thumb, e.g. a TotalPageHeight of
            ' 1250, Value 20 and Maximum 100 give a ScrollFactor of 250 pixels.
            If TotalPageHeight = 0 Then
                VScrollBar1.Value = 0
            Else
                ScrollFactor = CInt(Int(TotalPageHeight * VScrollBar1.Value / VScrollBar1.Maximum))
            End If

            Dim OptionCount As Integer = 0
            ' Request N's data sits at value N of each field. Option requests instead keep their
            ' costing at position OptionCount, which counts only option requests; OptionIndex
            ' repeats the same count when the costing is changed.
            For RecCount = 1 To workActivities  'this loop is for all the customer requests
                x = left
                ' A request counts as an option when the first subvalue of its field 7 is "O". For
                ' example, if requests 1, 2 and 3 are normal, option and option, request 3 reads
                ' costing position 2.
                Dim OptionJob = Dms.data(JobCard, 7, RecCount, 1) = "O"
                If OptionJob Then
                    OptionCount += 1
                End If
                ' The costing field can hold more than one code per request; a count above 1 is
                ' shown as "Combination..." and is not decoded.
                Dim theText = Dms.Dcount("JobCard", If(OptionJob, 104, 101), If(OptionJob, OptionCount, RecCount))
                Dim CostedType As String
                If theText > 1 Then
                    CostedType = "Combination..."
                Else
                    RequestLine = Dms.data(JobCard, If(OptionJob, 104, 101), If(OptionJob, OptionCount, RecCount))
                    ' These are the same numeric codes that the costing drop-down writes back as
                    ' SelectedIndex + 1, with 14 and 15 coming from its items 8 and 9.
                    Select Case RequestLine
                        Case "1"
                            CostedType = "Customer"
                        Case "2"
                            CostedType = "Warranty"
                        Case "3"
                            CostedType = "Internal"
                        Case ("4")
                            CostedType = "Sales Dept"
                        Case "5"
                            CostedType = "Insurance"
                        Case "6"
                            CostedType = "Lease Co."
                        Case "8"
                            CostedType = "Other Account"
                        Case "14"
                            CostedType = "Warranty (Cust Services)"
                        Case "15"
                            CostedType = "Warranty (Service Contract)"
                        Case Else
                            CostedType = "Unknown"
                    End Select
                End If

                ' AddonWidth is the width above the 785-pixel base layout. At a width of 985 it is
                ' 200, so the description columns widen by 200 and every column to their right
                ' moves right by 200; it can be negative on a narrower control.
                AddonWidth = Width - 785
                ' DrawText returns the wrapped height of the request text, which sets both this
                ' row's height and the vertical placement of the costing box.
                textleft = DrawText(e, Dms.data(JobCard, 5, RecCount), RequestFont, SiennaBrush, x + 15, Top - ScrollFactor, 400 + AddonWidth)
                ' Offset puts the costing box on the last text line of a wrapped request instead
                ' of its first.
                offset = CInt(textleft - RequestFont.GetHeight(e.Graphics))
                e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 225 + 35 + 36 + 150 + 100 + AddonWidth, Top - ScrollFactor + offset, CInt(+145 + RequestFont.GetHeight(e.Graphics)), CInt(RequestFont.GetHeight(e.Graphics) - 1)))
                e.Graphics.FillRectangle(WhiteBrush, New RectangleF(x + 226 + 35 + 36 + 150 + 100 + AddonWidth, Top - ScrollFactor + 1 + offset, 143 + RequestFont.GetHeight(e.Graphics), RequestFont.GetHeight(e.Graphics) - 3))
                e.Graphics.DrawString(CostedType, JobFont, BlackBrush, x + 230 + 35 + 36 + 150 + 100 + AddonWidth, Top - ScrollFactor + 1 + offset)

                ' The request header's region spans the full control width, so a click anywhere on
                ' that row selects it; OnClick then narrows the drop-down trigger by x position.
                i = Dms.Dcount(tmpRecord, 1) + 1
                Dms.data(tmpRecord, 1, i) = CStr(x)
                Dms.data(tmpRecord, 2, i) = CStr(Top - ScrollFactor + offset)
                Dms.data(tmpRecord, 3, i) = CStr(Width)
                Dms.data(tmpRecord, 4, i) = CStr(textleft)
                Dms.data(tmpRecord, 5, i) = CStr(1)
                Dms.data(tmpRecord, 6, i) = CStr(RecCount)
                Dms.data(tmpRecord, 9, i) = Dms.data(JobCard, 5, RecCount)
                ' Next row starts below the request text plus a 5-pixel gap.
                Top = Top + textleft + 5

                x = left

                ' The column header strip repeats for each request. Every column position adds
                ' AddonWidth, so resizing moves the right-hand columns together.
                e.Graphics.FillRectangle(HeaderBrush, New RectangleF(x + 3, Top - ScrollFactor + 1, 494 + AddonWidth, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 2, Top - ScrollFactor, 493 + AddonWidth, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Instruction Description", JobFont, BlackBrush, x + 18, Top - ScrollFactor + 1)

                e.Graphics.FillRectangle(HeaderBrush, New RectangleF(x + 240 + 125 + 100 + AddonWidth, Top - ScrollFactor + 1, 68, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 240 + 125 + 100 + AddonWidth, Top - ScrollFactor, 68, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Time", JobFont, BlackBrush, x + 250 + 125 + 100 + AddonWidth, Top - ScrollFactor + 1)

                e.Graphics.FillRectangle(HeaderBrush, New RectangleF(x + 305 + 125 + 3 + 100 + AddonWidth, Top - ScrollFactor + 1, 83, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 305 + 125 + 3 + 100 + AddonWidth, Top - ScrollFactor, 83, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Set Price", JobFont, BlackBrush, x + 308 + 125 + 3 + 100 + AddonWidth, Top - ScrollFactor + 1)

                e.Graphics.FillRectangle(HeaderBrush, New RectangleF(x + 380 + 125 + 11 + 100 + AddonWidth, Top - ScrollFactor + 1, 103, JobFont.GetHeight(e.Graphics) + 2))
                e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 380 + 125 + 11 + 100 + AddonWidth, Top - ScrollFactor, 103, CInt(JobFont.GetHeight(e.Graphics) + 3)))
                e.Graphics.DrawString("Menu Price", JobFont, BlackBrush, x + 383 + 125 + 11 + 100 + AddonWidth, Top - ScrollFactor + 1)

                ' Rows advance by header height plus 4, each job line by its text height plus 3,
                ' and each request by an extra 3; the final Top is the content height before
                ' scrolling.
                Top = CInt(Top + JobFont.GetHeight(e.Graphics) + 4)
                Dim counter As Integer = Dms.Dcount(JobCard, 7, RecCount)
                ' One row per subvalue of field 7 of this request.
                For RequestLineCount = 1 To counter 'this loop is for all the jobs on a given request
                    JobColor = Color.SteelBlue
                    ' The selected line is highlighted. Otherwise, when the request's field 55
                    ' reads as 0, the line is greyed out, and the gray check comes before the
                    ' default white.
                    If RecCount = SelectedRequest And RequestLineCount = SelectedJobLine Then
                        RequestColor = Color.LemonChiffon
                    ElseIf Dms.datanumeric("JobCard", 55, RecCount) = 0 Then
                        RequestColor = Color.LightGray
                        JobColor = Color.Gray
                    Else
                        RequestColor = Color.White
                    End If
                    JobBrush.Color = JobColor
                    CellBrush.Color = RequestColor
                    ' A "~" stored in the text becomes a line break when the text is shown.
                    Dim txt As String = Dms.data(JobCard, 8, RecCount, RequestLineCount).Replace("~", vbCrLf)  ' added 7.28 to fix vbcrlf displays
                    x = left
                    Dim rebookedMoved As String
                    If Not Dms.data(JobCard, 139, RecCount, RequestLineCount) = "" Then
                        rebookedMoved = vbCrLf & "Rebooked on Job No " & Dms.data(JobCard, 139, RecCount, RequestLineCount)
                    Else
                        rebookedMoved = ""
                    End If
                    ' When both fields 139 and 140 are filled, the "Moved from" note replaces the
                    ' "Rebooked" note instead of being added to it.
                    If Not Dms.data(JobCard, 140, RecCount, RequestLineCount) = "" Then
                        rebookedMoved = vbCrLf & "Moved from Job No " & Dms.data(JobCard, 140, RecCount, RequestLineCount)
                    End If
                    ' The first DrawText only measures the text; the background fill below then
                    ' paints over it, and the second call draws the text on top at the same
                    ' height.
                    textleft = DrawText(e, txt & rebookedMoved, JobFont, JobBrush, x + 15, Top - ScrollFactor, 462 + AddonWidth)

                    Dim SaveHeight As Integer = textleft

                    e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 2, Top - ScrollFactor - 1, 463 + AddonWidth, textleft + 3))
                    e.Graphics.FillRectangle(CellBrush, New RectangleF(x + 3, Top - ScrollFactor, 462 + AddonWidth, textleft + 1))
                    textleft = DrawText(e, txt & rebookedMoved, JobFont, JobBrush, x + 15, Top - ScrollFactor, 462 + AddonWidth)
                    ' Keeps the cell height from the first measurement so the border, fill and
                    ' stored region all agree.
                    If Not textleft = SaveHeight Then textleft = SaveHeight

                    x = left

                    x = x

                    e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 361 + 5 - 1 + 100 + AddonWidth, Top - ScrollFactor - 1, 68, textleft + 3))
                    e.Graphics.FillRectangle(CellBrush, New RectangleF(x + 361 + 5 + 100 + AddonWidth, Top - ScrollFactor, 67, textleft + 1))

                    Dim AmendPrice As String
                    ' Lines whose field 7 is "S" show "Sub" in the time column instead of a value.
                    If Dms.data(JobCard, 7, RecCount, RequestLineCount) = "S" Then
                        AmendPrice = "Sub"
                    Else
                        AmendPrice = Dms.datamr2(JobCard, 9, RecCount, RequestLineCount)
                    End If
                    ' Values are right-aligned by starting them at the cell's offset plus the
                    ' spare width, for example 54 minus the measured text width.
                    e.Graphics.DrawString(AmendPrice, JobFont, JobBrush, x + 361 + 5 + 100 + AddonWidth + (54 - e.Graphics.MeasureString(AmendPrice, JobFont).Width), Top - ScrollFactor)

                    e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 301 + 5 + 125 - 1 + 3 + 100 + AddonWidth, Top - ScrollFactor - 1, 83, textleft + 3))
                    e.Graphics.FillRectangle(CellBrush, New RectangleF(x + 301 + 5 + 125 + 3 + 100 + AddonWidth, Top - ScrollFactor, 82, textleft + 1))
                    ' Set price shows field 11, or field 12 when 11 is empty; when both are empty
                    ' the cell is left blank.
                    If Not Dms.data(JobCard, 11, RecCount, RequestLineCount) = "" Then
                        e.Graphics.DrawString(Dms.datamr2(JobCard, 11, RecCount, RequestLineCount), JobFont, JobBrush, x + 300 + 5 + 125 + 100 + AddonWidth + 3 + (62 - e.Graphics.MeasureString(Dms.datamr2(JobCard, 11, RecCount, RequestLineCount), JobFont).Width), Top - ScrollFactor)
                    ElseIf Not Dms.data(JobCard, 12, RecCount, RequestLineCount) = "" Then
                        e.Graphics.DrawString(Dms.datamr2(JobCard, 12, RecCount, RequestLineCount), JobFont, JobBrush, x + 305 + 5 + 125 + 100 + AddonWidth + 3 + (62 - e.Graphics.MeasureString(Dms.datamr2(JobCard, 12, RecCount, RequestLineCount), JobFont).Width), Top - ScrollFactor)
                    End If

                    e.Graphics.DrawRectangle(LinePen, New Rectangle(x + 376 + 5 - 1 + 125 + 11 + 100 + AddonWidth, Top - ScrollFactor - 1, 103, textleft + 3))
                    e.Graphics.FillRectangle(CellBrush, New RectangleF(x + 376 + 5 + 125 + 11 + 100 + AddonWidth, Top - ScrollFactor, 102, textleft + 1))
                    If Not Dms.data(JobCard, 10, RecCount, RequestLineCount) = "" Then
                        e.Graphics.DrawString(Dms.datamr2(JobCard, 10, RecCount, RequestLineCount), JobFont, JobBrush, x + 390 + 100 + AddonWidth + 5 + 11 + 125 + (63 - e.Graphics.MeasureString(Dms.datamr2(JobCard, 10, RecCount, RequestLineCount), JobFont).Width), Top - ScrollFactor)
                    End If
                    ' Status "3" in field 55 of the line is the value Supercede and Rebook write;
                    ' it draws a gray strike line through the vertical middle of the row.
                    If Dms.data(JobCard, 55, RecCount, RequestLineCount) = "3" Then ' strikethough for a superceded request line
                        e.Graphics.DrawLine(GrayPen, x + 1, CInt(Top - ScrollFactor + Int(textleft / 2 + 0.5)), x + 390 + 100 + AddonWidth + 5 + 125 + 11, CInt(Top - ScrollFactor + Int(textleft / 2 + 0.5)))
                    End If

                    ' Job line regions start at x + 15, with a fixed width of 675 and the row's
                    ' measured height, and carry the request and line numbers that OnClick
                    ' selects.
                    i = Dms.Dcount(tmpRecord, 1) + 1

                    Dms.data(tmpRecord, 1, i) = CStr(x + 15)
                    Dms.data(tmpRecord, 2, i) = CStr(Top - ScrollFactor)
                    Dms.data(tmpRecord, 3, i) = CStr(675)
                    Dms.data(tmpRecord, 4, i) = CStr(textleft)
                    Dms.data(tmpRecord, 5, i) = CStr(2)
                    Dms.data(tmpRecord, 6, i) = CStr(RecCount)
                    Dms.data(tmpRecord, 7, i) = CStr(RequestLineCount)
                    Dms.data(tmpRecord, 9, i) = Dms.data(JobCard, 8, RecCount, RequestLineCount)
                    Top = Top + textleft + 3
                Next RequestLineCount
                Top = Top + 3
            Next RecCount

            ' Top has not been shifted by scrolling here, so the comparison uses the full content
            ' height against the visible height.
            If Top > rect.Y + rect.Height Then
                VScrollBar1.Visible = True
            Else
                VScrollBar1.Visible = False
            End If
            ' Stored with a 25% margin and used as the scroll scale on the next paint, e.g.
            ' content ending at 1000 gives 1250.
            TotalPageHeight = CInt(Top * 1.25)
            Dms.NoEvents = False
        Catch
        Finally
            ' The pens and brushes are created on every paint and released here whether painting
            ' succeeded or not.
            LinePen.Dispose()
            GrayPen.Dispose()
            SiennaBrush.Dispose()
            WhiteBrush.Dispose()
            BlackBrush.Dispose()
            HeaderBrush.Dispose()
            JobBrush.Dispose()
            CellBrush.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Repaint is enough, because OnPaint reads the thumb position itself.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll
        Try
            Invalidate()
        Catch
        End Try
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        Try
            MouseX = e.X
            MouseY = e.Y
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Tests the last pointer position against every stored region with inclusive bounds, using
    ''' value 1 plus value 3 for x and value 2 plus value 4 for y.
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        Try
            If NoEvents Then Exit Sub
            Dim workActivities As Integer = Dms.Dcount(tmpRecord, 1)
            For RecCount = 1 To workActivities
                Dim X1 = CStr(Dms.datanumeric(tmpRecord, 1, RecCount))
                Dim Y1 = CStr(Dms.datanumeric(tmpRecord, 2, RecCount))
                Dim X2 = CStr(Dms.datanumeric(tmpRecord, 3, RecCount))
                Dim Y2 = CStr(Dms.datanumeric(tmpRecord, 4, RecCount))
                If MouseX >= Dms.datanumeric(tmpRecord, 1, RecCount) And MouseX <= Dms.datanumeric(tmpRecord, 1, RecCount) + Dms.datanumeric(tmpRecord, 3, RecCount) Then
                    If MouseY >= Dms.datanumeric(tmpRecord, 2, RecCount) And MouseY <= Dms.datanumeric(tmpRecord, 2, RecCount) + Dms.datanumeric(tmpRecord, 4, RecCount) Then
                        If Not _TechnicianOnly Then
                            ' Any hit closes an open costing drop-down first, then reopens it only
                            ' when the hit is on the trigger.
                            txtCostedType.Visible = False
                            ' The drop-down opens only on request header regions, and only when
                            ' the pointer x falls between 647 and 669 client pixels. This range is
                            ' fixed and is not moved by AddonWidth, so changes to the costing box
                            ' position in OnPaint need a matching change here.
                            If Dms.datanumeric(tmpRecord, 5, RecCount) = 1 And MouseX > 646 And MouseX < 670 Then
                                txtCostedType.Left = 531
                                txtCostedType.Width = 150
                                ' The stored y already includes the scroll offset, so the
                                ' drop-down appears under the header as it is currently drawn.
                                txtCostedType.Top = CInt(Dms.datanumeric(tmpRecord, 2, RecCount) + REQUESTFONTHEIGHT + 2)
                                txtCostedType.Font = JobFont
                                txtCostedType.Visible = True
                                SelectedRequest = CInt(Dms.datanumeric(tmpRecord, 6, RecCount))
                            End If
                        End If
                        ' A job line hit sets both parts of the selection. In technician-only mode
                        ' no repaint is started, so the highlight appears on the next paint.
                        If CDbl(Dms.data(tmpRecord, 5, RecCount)) = 2 Then
                            SelectedRequest = CInt(Dms.datanumeric(tmpRecord, 6, RecCount))
                            SelectedJobLine = CInt(Dms.datanumeric(tmpRecord, 7, RecCount))
                            If Not _TechnicianOnly Then Invalidate()
                        End If
                    End If
                End If
            Next RecCount
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the editor from the selected line. Option lines ("O" in field 7) open the non-labour
    ''' editor. When field 175 is filled and request 1 is selected, the bodyshop form opens, but not
    ''' in technician-only mode. Every other line opens the operation editor on the selected line.
    ''' </summary>
    Private Sub DmsJobList_DoubleClick(sender As Object, e As EventArgs) Handles MyBase.DoubleClick
        Try
            If NoEvents Then Exit Sub
            If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub
            If Dms.data("Jobcard", 7, SelectedRequest, SelectedJobLine) = "O" Then
                Dim frm As New frmUpdateNonLabourLineTablet(Dms.record("Jobcard"), SelectedRequest, SelectedJobLine)
                frm.ShowDialog()
                ' The non-labour editor's job card is written back whatever the dialog result is.
                Dms.record("Jobcard") = frm.JobCard
                Invalidate()
                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try
            Else
                If Not Dms.data("JobCard", 175, 0, 0) = "" And SelectedRequest = 1 Then
                    If Not _TechnicianOnly Then
                        Dim stringList() As String = Dms.record("JobCard").StringVal.Split(CChar(DorleVo.clsDmsData.AM))
                        Dim newform As New frmBodyshopTablet(Dms.record("JobCard"))
                        If newform.ShowDialog = DialogResult.OK Then
                            Dms.record("JobCard") = newform.Jobcard
                            Invalidate()
                        End If
                        Try
                            newform.Dispose()
                            newform = Nothing
                        Catch
                        End Try
                    End If
                Else
                    Dim frm As New frmAddOperationTablet(Dms.record(Me.JobCard), SelectedRequest, SelectedJobLine) With {.TechnicianOnly = _TechnicianOnly}

                    ' Anything other than Cancel writes the edited job card back; no repaint is
                    ' requested here.
                    If frm.ShowDialog <> DialogResult.Cancel Then Dms.record(Me.JobCard) = frm.Jobcard
                    Try
                        frm.Dispose()
                        frm = Nothing
                    Catch
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen costing for SelectedRequest. The code is SelectedIndex + 1, except items 8
    ''' and 9, which store 14 and 15. Option requests use field 103 for the account and field 104
    ''' for the type at their option position. Other requests use fields 102 and 101 at the request
    ''' number.
    ''' </summary>
    Private Sub txtCostedType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtCostedType.SelectedIndexChanged
        Try
            ' Without a selected request, or in technician-only mode, the change is ignored and
            ' the drop-down stays open.
            If SelectedRequest = 0 Or _TechnicianOnly Then Exit Sub
            txtCostedType.Visible = False
            If Dms.data(JobCard, 7, SelectedRequest) = "O" Then
                ' Option costing is stored by option count, not by request number, matching the
                ' position OnPaint reads from.
                Dim optionNo As Integer = OptionIndex(SelectedRequest)
                Select Case txtCostedType.SelectedIndex + 1
                    ' The Integer code is compared with string literals through Visual Basic's
                    ' implicit conversion, so "1" matches code 1.
                    Case Is = "1"
                        Dms.data(JobCard, 103, optionNo) = ""
                    Case Is = "2", "14", "15"
                        ' The warranty routine replaces the whole job card. If it has already set
                        ' the first costing value to 14 or 15, the method exits so the plain code
                        ' 2 does not overwrite it.
                        Dim man As New DmsManufacturerInterfaces.Interfaces
                        Dms.record(JobCard) = man.ServiceWarrantyCostJobLine(Dms.record(JobCard), SelectedRequest, 1)
                        If Dms.data(JobCard, 104, optionNo, 1) = "14" Then
                            Exit Sub
                        End If
                        If Dms.data(JobCard, 104, optionNo, 1) = "15" Then
                            Exit Sub
                        End If
                    Case Is = "3"
                        ' Internal costing needs an account; cancelling the chooser leaves the
                        ' costing unchanged.
                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)
                        If frm.ShowDialog = DialogResult.OK Then
                            Dms.data(JobCard, 103, optionNo) = frm.AccountNumber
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

                    Case Is = "6"
                        ' Lease costing uses the vehicle's lease account at field 99 value 3. When
                        ' that is empty the user may pick one, which is also saved to the vehicle
                        ' with value 4 set to 1. Declining leaves the costing unchanged, but a
                        ' cancelled chooser still stores code 6 with no account.
                        If Dms.data(JobCard, 99, 3) = "" Then
                            If clsDmsData.DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then
                                Dim leaseform As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If leaseform.ShowDialog = DialogResult.OK Then
                                    Dms.data(JobCard, 99, 3) = leaseform.AccountNumber
                                    Dms.data(JobCard, 99, 4) = CStr(1)
                                    Dms.data(JobCard, 103, optionNo) = leaseform.AccountNumber
                                End If
                                Try
                                    leaseform.Dispose()
                                    leaseform = Nothing
                                Catch
                                End Try
                            Else
                                Exit Sub
                            End If
                        Else
                            Dms.data(JobCard, 103, optionNo) = Dms.data(JobCard, 99, 3)
                        End If
                    Case Is = "5"
                        ' The insurance form opens only when field 175 is empty; in either case
                        ' the code falls through and stores 5.
                        If Dms.data("JobCard", 175, 0, 0) = "" Then
                            Dim insuranceform As New frmCostInsurance(Dms.record(JobCard))
                            If insuranceform.ShowDialog = DialogResult.OK Then
                                Dms.record(JobCard) = insuranceform.Jobcard
                            End If
                            Try
                                insuranceform.Dispose()
                                insuranceform = Nothing
                            Catch
                            End Try
                        End If
                    Case Is = "4"
                        ' Sales department costing is refused unless field 35 is "1".
                        If Dms.data(JobCard, 35) <> "1" Then
                            clsDmsData.DmsMsgbox("Not Sales Department Vehicle!", MsgBoxStyle.Exclamation, "Sales Department Costing")
                            Exit Sub
                        End If
                    Case Is = "7"
                        ' A combination is edited in its own form, which writes the codes itself,
                        ' so the method exits before the single code is stored.
                        Dim frm As New frmCostCombination(Dms.record(JobCard), SelectedRequest)
                        frm.ShowDialog()
                        Dms.record(JobCard) = frm.JobCard
                        Try
                            frm.Dispose()
                            frm = Nothing
                        Catch
                        End Try
                        Exit Sub
                    Case Is = "8"
                        ' Items 8 and 9 set only the first costing value to 14 or 15 and return
                        ' without storing 8 or 9.
                        Dms.data(JobCard, 104, optionNo, 1) = "14"
                        Exit Sub
                    Case Is = "9"
                        Dms.data(JobCard, 104, optionNo, 1) = "15"
                        Exit Sub
                End Select
                ' Code reached for items 1 to 6 when no branch returned early.
                Dms.data(JobCard, 104, optionNo) = CStr(txtCostedType.SelectedIndex + 1)
            Else
                Select Case txtCostedType.SelectedIndex + 1
                    Case Is = "1"
                        Dms.data(JobCard, 102, SelectedRequest) = ""
                    Case Is = "2"
                        Dim man As New DmsManufacturerInterfaces.Interfaces
                        Dms.record(JobCard) = man.ServiceWarrantyCostJobLine(Dms.record(JobCard), SelectedRequest, 1)
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "14" Then
                            Exit Sub
                        End If
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "15" Then
                            Exit Sub
                        End If
                    ' Codes 14 and 15 take the same warranty path as 2 on normal requests.
                    Case Is = "14"
                        Dim man As New DmsManufacturerInterfaces.Interfaces
                        Dms.record(JobCard) = man.ServiceWarrantyCostJobLine(Dms.record(JobCard), SelectedRequest, 1)
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "14" Then
                            Exit Sub
                        End If
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "15" Then
                            Exit Sub
                        End If
                    Case Is = "15"
                        Dim man As New DmsManufacturerInterfaces.Interfaces
                        Dms.record(JobCard) = man.ServiceWarrantyCostJobLine(Dms.record(JobCard), SelectedRequest, 1)
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "14" Then
                            Exit Sub
                        End If
                        If Dms.data("JobCard", 101, SelectedRequest, 1) = "15" Then
                            Exit Sub
                        End If
                    Case Is = "3"
                        Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlInternal)
                        If frm.ShowDialog = DialogResult.OK Then
                            Dms.data(JobCard, 102, SelectedRequest) = frm.AccountNumber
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
                    Case Is = "6"
                        If Dms.data(JobCard, 99, 3) = "" Then
                            If clsDmsData.DmsMsgbox("No lease company attached to vehicle. Select?", MsgBoxStyle.YesNo, "Lease Company") = MsgBoxResult.Yes Then

                                Dim frm As New frmChooseAccountNo(frmChooseAccountNo.Acctype.SlLease)
                                If frm.ShowDialog = DialogResult.OK Then
                                    Dms.data(JobCard, 99, 3) = frm.AccountNumber
                                    Dms.data(JobCard, 99, 4) = CStr(1)
                                    Dms.data(JobCard, 102, SelectedRequest) = frm.AccountNumber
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
                            Dms.data(JobCard, 102, SelectedRequest) = Dms.data(JobCard, 99, 3)
                        End If
                    Case Is = "5"
                        If Dms.data("JobCard", 175, 0, 0) = "" Then
                            Dim frm As New frmCostInsurance(Dms.record(JobCard))
                            If frm.ShowDialog = DialogResult.OK Then Dms.record(JobCard) = frm.Jobcard
                            Try
                                frm.Dispose()
                                frm = Nothing
                            Catch
                            End Try
                        End If
                    Case Is = "4"
                        If Dms.data(JobCard, 35, 0, 0) <> "1" Then
                            clsDmsData.DmsMsgbox("Not Sales Department Vehicle!", MsgBoxStyle.Exclamation, "Sales Department Costing")
                            Exit Sub
                        End If

                    Case Is = "7"
                        Dim frm As New frmCostCombination(Dms.record(JobCard), SelectedRequest)
                        frm.ShowDialog()
                        Dms.record(JobCard) = frm.JobCard
                        Try
                            frm.Dispose()
                            frm = Nothing
                        Catch

                        End Try
                        Exit Sub
                    Case Is = "8"
                        Dms.data("JobCard", 101, SelectedRequest, 1) = "14"
                        Exit Sub
                    Case Is = "9"
                        Dms.data("JobCard", 101, SelectedRequest, 1) = "15"
                        Exit Sub
                End Select
                ' Same final write as the option branch, at the request's own position.
                Dms.data(JobCard, 101, SelectedRequest) = CStr(txtCostedType.SelectedIndex + 1)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Measures the text wrapped to the given width with a height cap of 400, then draws it clipped
    ''' to the measured height. It returns that height rounded to an integer, or 0 if drawing fails,
    ''' so the row takes no space.
    ''' </summary>
    Private Function DrawText(ByVal e As PaintEventArgs, text As String, textfont As Font, ByVal PaintBrush As SolidBrush, left As Integer, top As Integer, width As Integer) As Integer
        Try
            Dim drawHeight As SizeF
            drawHeight = New SizeF
            'measure the text
            drawHeight = e.Graphics.MeasureString(text, textfont, New SizeF(width, 400))
            e.Graphics.DrawString(text, textfont, PaintBrush, New RectangleF(left, top, width, drawHeight.Height))

            Return CInt(drawHeight.Height)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Running count of option requests up to and including the given request, as used by the list.
    ''' </summary>
    Private Function OptionIndex(request As Integer) As Integer
        Dim count As Integer = 0
        ' Counts option requests from 1 up to and including the given request, matching
        ' OptionCount in OnPaint; a request that is not an option gets the index of the previous
        ' option.
        For r As Integer = 1 To request
            If Dms.data(JobCard, 7, r, 1) = "O" Then count += 1
        Next r
        Return count
    End Function

    ''' <summary>
    ''' Writes a status code to field 87 of the selected job line: list items 0 to 3 become "1" to
    ''' "4", and item 4 clears it. Any other index also clears it, because status starts empty.
    ''' </summary>
    Private Sub listStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listStatus.SelectedIndexChanged
        Try
            If SelectedJobLine = 0 Then Exit Sub
            Dim status = ""

            Select Case listStatus.SelectedIndex
                Case Is = "0"
                    status = "1"
                Case Is = "1"
                    status = CStr(2)

                Case Is = "2"
                    status = CStr(3)
                Case Is = "3"
                    status = CStr(4)
                Case Is = "4"
                    status = ""
            End Select
            listStatus.Visible = False
            Dms.data(JobCard, 87, SelectedRequest, SelectedJobLine) = status

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Column widths depend on the control width through AddonWidth, so every resize needs a full
    ''' repaint.
    ''' </summary>
    Private Sub DmsJobListTablet_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Try
            Invalidate()
        Catch
        End Try
    End Sub

#Region "Interface"

    ''' <summary>
    ''' A Nothing value is ignored, so Dms always refers to a data object. Assigning a new one moves
    ''' the RefreshData handling to it because the field is WithEvents.
    ''' </summary>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return Dms
        End Get

        Set(ByVal value As clsDmsData)
            If Not IsNothing(value) Then
                Dms = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Changes the record name held in JobCard. Calls that pass a literal name such as "JobCard" do
    ''' not use this value.
    ''' </summary>
    Public Property RecordName() As String
        Get
            Return JobCard
        End Get
        Set(ByVal value As String)
            JobCard = value
        End Set
    End Property

    ''' <summary>
    ''' Replaces the contents of the record under the current RecordName; it does not repaint.
    ''' </summary>
    Public WriteOnly Property RecordInit() As PrideRel.DynamicArray
        Set(ByVal value As PrideRel.DynamicArray)
            Dms.record(Me.JobCard) = value
        End Set
    End Property

    ''' <summary>
    ''' In technician-only mode the costing drop-down and bodyshop form are blocked, job line clicks
    ''' do not repaint, and the flag is passed on to the operation editor.
    ''' </summary>
    Public Property TechniciansOnly() As Boolean
        Get
            Return Me._TechnicianOnly
        End Get
        Set(ByVal value As Boolean)
            Me._TechnicianOnly = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The request form's job card is written back whatever the dialog result is.
    ''' </summary>
    Public Sub AddRequest()                             '4.0.9.4 sub used to allow form functions
        Try
            If NoEvents Then Exit Sub
            Dim frm As New frmCustomerRequestTablet(Dms.record("JobCard"))
            frm.ShowDialog()
            Dms.record(Me.JobCard) = frm.JobCard
            Invalidate()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new operation to the selected request and writes it back only when the form returns
    ''' OK.
    ''' </summary>
    Public Sub AddJob()                                 '4.0.9.4 sub used to allow form functions
        Try
            If NoEvents Then Exit Sub
            If SelectedRequest = 0 Then Exit Sub
            Dim frm As New frmAddOperationTablet(Dms.record("JobCard"), SelectedRequest)
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                Dms.record(Me.JobCard) = frm.Jobcard
                Invalidate()
            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds a replacement operation to the selected request, then marks the selected line with
    ''' status "3", which OnPaint draws struck through. Cancel leaves both unchanged.
    ''' </summary>
    Public Sub Supercede()                              '4.0.9.4 sub used to allow form functions
        Try
            If NoEvents Then Exit Sub
            If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub
            Dim frm As New frmAddOperationTablet(Dms.record(Me.JobCard), SelectedRequest)
            If frm.ShowDialog <> DialogResult.Cancel Then
                Dms.record(Me.JobCard) = frm.Jobcard
                Dms.data(Me.JobCard, 55, SelectedRequest, SelectedJobLine) = "3"
                Invalidate()
            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

    Public Sub NonLabour()
        Try
            If NoEvents Then Exit Sub
            Dim frm As New frmAddNonLabourOperation(Dms.record(JobCard))
            If frm.ShowDialog = DialogResult.OK Then
                Dms.record(JobCard) = frm.JobCard
                Invalidate()
            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other actions this has no error handler, so exceptions reach the caller. When
    ''' field 141 is "1" the existing rebook form is used; otherwise an appointment is created and
    ''' field 141 is set to "1". On OK either path marks the line "3" and stores the new job number
    ''' in field 139, which OnPaint shows as a rebooked note.
    ''' </summary>
    Public Sub Rebook()
        If SelectedRequest = 0 Or SelectedJobLine = 0 Then Exit Sub
        If Dms.data(JobCard, 141) = "1" Then
            Dim frm As New frmRebookJobLines(Dms.record(JobCard), SelectedRequest, SelectedJobLine)
            If frm.ShowDialog = DialogResult.OK Then
                Dim us As New DmsObjects.User(False)
                Dms.data(JobCard, 55, SelectedRequest, SelectedJobLine) = CStr(3)
                Dms.data(JobCard, 139, SelectedRequest, SelectedJobLine) = frm.JobNo

            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        Else
            Dim frm As New frmCreateAppointment(Dms.record(JobCard), SelectedRequest, SelectedJobLine)
            If frm.ShowDialog = DialogResult.OK Then
                Dim us As New DmsObjects.User(False)
                Dms.data(JobCard, 55, SelectedRequest, SelectedJobLine) = CStr(3)
                Dms.data(JobCard, 139, SelectedRequest, SelectedJobLine) = frm.JobNo
                Dms.data(JobCard, 141) = "1"

            End If
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        End If
        ' Runs whether or not the dialogs above were confirmed, so a line that already holds a job
        ' number in field 139 opens the parts-order move again when field 143 is filled.
        If Not Dms.data(JobCard, 139, SelectedRequest, SelectedJobLine) = "" AndAlso Not Dms.data(JobCard, 143) = "" Then
            Dim frm As New frmMovePartsOrders(Dms.data(JobCard, 47), Dms.data(JobCard, 139, SelectedRequest, SelectedJobLine))
            frm.ShowDialog()
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        End If
    End Sub

    Public Sub FranchiseSpecific()
        Try
            ' Opens the symptom form only when the uppercased field 46 contains the manufacturer
            ' name tested for and the matching licence is present; the form's job card is always
            ' written back.
            If Dms.data("JobCard", 46).ToUpper().IndexOf("RENAULT", StringComparison.Ordinal) <> -1 AndAlso Dms.hasLicence("Renault") Then
                Dim frm As New DmsManufacturerInterfaces.frmRenaultJobSymptomInformation(Dms.record("JobCard"), SelectedRequest)
                frm.ShowDialog()
                Dms.record("JobCard") = frm.JobCard
                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Refresh repaints at once instead of waiting like Invalidate, so hit regions are rebuilt as
    ''' soon as the data object signals a change.
    ''' </summary>
    Private Sub Dms_RefreshData() Handles Dms.RefreshData
        Try
            Refresh()
        Catch
        End Try
    End Sub
End Class
