''' <summary>
''' Draws a simple vertical bar chart from an array of Long values directly in the control's Paint
''' handler, with axis titles, a value above each bar and a category label below it. Setting Data or
''' XLabelType rebuilds the label array through setXLabels, and every property change calls
''' Invalidate. Paint therefore recomputes the whole layout from the current size on each redraw.
''' Bars are scaled against the largest value plus 10%, and drawing errors are caught and discarded.
''' </summary>
Public Class DmsBarChart
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private _XAxisName As String
    Public Property XAxisName() As String
        Get
            Return _XAxisName
        End Get
        Set(ByVal Value As String)
            _XAxisName = Value
            ' Invalidate makes Paint redraw with the new title.
            Invalidate()
        End Set
    End Property

    Private _YAxisName As String
    Public Property YAxisName() As String
        Get
            Return _YAxisName
        End Get
        Set(ByVal Value As String)
            _YAxisName = Value
            Invalidate()
        End Set
    End Property

    Private _Data() As Long
    Public Property Data() As Long()
        Get
            Return _Data
        End Get
        Set(ByVal Value As Long())
            _Data = Value
            ' Rebuilding the labels on every data change keeps the Manual and NumericSingleStep
            ' label arrays the same length as the data.
            setXLabels()
            Invalidate()
        End Set
    End Property

    Private _XLabels() As String
    ''' <summary>
    ''' Label and Monthly are aliases that share the values of Manual and Months.
    ''' </summary>
    Enum XLabelSequence
        Manual = 0
        Months = 1
        NumericSingleStep = 2
        MonthsStarting12MonthsAgo = 3
        ' Other names the designer files use for these values (aliases).
        Label = Manual
        Monthly = Months
    End Enum

    Private _XLabelType As XLabelSequence
    Public Property XLabelType() As XLabelSequence
        Get
            Return _XLabelType
        End Get
        Set(ByVal Value As XLabelSequence)
            ' NumericSingleStep reads _Data, so its labels are built once Data is set.
            _XLabelType = Value
            ' The month sequences are filled here at once, because they do not depend on the data.
            setXLabels()
        End Set
    End Property

    Private Sub setXLabels()

        Select Case _XLabelType
            Case XLabelSequence.Manual
                If Not IsNothing(_Data) Then ' Reserve the size of the x labels based on the number of data points. Don't initialize yet, user will initialize.


                    ' ReDim Preserve keeps any labels already set for the first points; for
                    ' example, growing from 5 to 8 points keeps five labels and adds three empty
                    ' ones.
                    ReDim Preserve _XLabels(_Data.GetLength(0) - 1)
                End If
            Case XLabelSequence.Months
                ' Paint reads one label per bar, so the two month sequences suit at most 12 data
                ' points.
                ReDim _XLabels(11) ' 12 months
                _XLabels(0) = "Jan"
                _XLabels(1) = "Feb"
                _XLabels(2) = "Mar"
                _XLabels(3) = "Apr"
                _XLabels(4) = "May"
                _XLabels(5) = "Jun"
                _XLabels(6) = "Jul"
                _XLabels(7) = "Aug"
                _XLabels(8) = "Sep"
                _XLabels(9) = "Oct"
                _XLabels(10) = "Nov"
                _XLabels(11) = "Dec"
            Case XLabelSequence.NumericSingleStep
                If Not IsNothing(_Data) Then
                    ReDim _XLabels(_Data.GetLength(0) - 1)
                    Dim I As Integer
                    For I = 1 To _Data.GetLength(0)
                        ' Labels count from 1, so four points give 1, 2, 3 and 4.
                        _XLabels(I - 1) = I
                    Next
                End If
            Case XLabelSequence.MonthsStarting12MonthsAgo
                ReDim _XLabels(11)

                ' Start in next month (12 months ago).
                Dim CurrentMonth As Integer = Date.Now.Month + 1
                ' In December, 12 + 1 wraps to 1, so the labels run from Jan to Dec.
                If CurrentMonth = 13 Then CurrentMonth = 1

                Dim Month As String = String.Empty

                Dim I As Integer
                For I = 1 To 12
                    Select Case CurrentMonth
                        Case 1
                            Month = "Jan"
                        Case 2
                            Month = "Feb"
                        Case 3
                            Month = "Mar"
                        Case 4
                            Month = "Apr"
                        Case 5
                            Month = "May"
                        Case 6
                            Month = "Jun"
                        Case 7
                            Month = "Jul"
                        Case 8
                            Month = "Aug"
                        Case 9
                            Month = "Sep"
                        Case 10
                            Month = "Oct"
                        Case 11
                            Month = "Nov"
                        Case 12
                            Month = "Dec"
                    End Select

                    ' For example, in March the labels run from Apr through Mar, ending on the
                    ' current month.
                    _XLabels(I - 1) = Month

                    CurrentMonth = CurrentMonth + 1
                    If CurrentMonth > 12 Then CurrentMonth = 1
                Next
        End Select

        Invalidate()

    End Sub

    Private Sub DmsBarChart_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Dim AxePen As Pen = Nothing
        Dim TextBrush As SolidBrush = Nothing
        Dim AxisStringFormat As StringFormat = Nothing
        Dim LabelStringFormat As StringFormat = Nothing
        Dim BarBrush As SolidBrush = Nothing
        Dim BarPen As Pen = Nothing

        Try

            '-----------------------------------------------------------------------------------------------------
            'Only Continue if the UserControl is in a running state that is outside of the Design environment
            '   ------------------------------------------------------------------------------------------------
            If Me.DesignMode Then Exit Sub
            '----------------------------------------------------------------------------------
            'Make Background Transparent
            '----------------------------------------------------------------------------------
            Me.BackColor = Color.Transparent
            Dim AreaPadding As Integer = 50
            ' W sets the width of the box for the x axis title.
            Dim W As Integer = Me.Width - AreaPadding
            Dim H As Integer = Me.Height - AreaPadding
            Dim GrpW As Integer

            '--------------------------------------------------------------------------------------
            'Draw Axes
            '--------------------------------------------------------------------------------------
            AxePen = New Pen(Color.Black)
            TextBrush = New SolidBrush(Color.Black)
            AxisStringFormat = New StringFormat
            AxisStringFormat.LineAlignment = StringAlignment.Center
            LabelStringFormat = New StringFormat
            LabelStringFormat.Alignment = StringAlignment.Center

            '----------------------------------------------------------------
            ' Find X Label Height.
            '----------------------------------------------------------------
            Dim YLabelHeight As Integer
            Dim YAxisLineY As Integer
            Dim YAxisLength As Integer

            ' Height of one text line, used to reserve room below the axis for the category labels
            ' and the axis title.
            YLabelHeight = CInt(e.Graphics.MeasureString("test", Me.Font).Height)

            ' Example: a height of 300 and a line height of 15 put the baseline at 260, and the
            ' next line gives an axis length of 210, so the y axis runs from y 50 to y 260.
            YAxisLineY = Me.Height - (YLabelHeight * 2) - 10
            YAxisLength = Me.Height - (Me.Height - YAxisLineY) - AreaPadding

            ' Draw Y Axis.
            e.Graphics.DrawLine(AxePen, AreaPadding, YAxisLineY - YAxisLength, AreaPadding, YAxisLineY)
            ' The y title is drawn in a column one X wide, centred vertically along the axis, so a
            ' longer title wraps down that column.
            e.Graphics.DrawString(_YAxisName, Me.Font, TextBrush, New RectangleF(0, YAxisLineY - YAxisLength, e.Graphics.MeasureString("X", Me.Font).Width, YAxisLength), AxisStringFormat)

            ' Draw X Axis.
            e.Graphics.DrawLine(AxePen, AreaPadding, YAxisLineY, Me.Width - AreaPadding \ 2, YAxisLineY)
            ' The x axis line runs from x 50 to Width - 25, because \ binds before the
            ' subtraction; its title is centred across the bottom text line.
            e.Graphics.DrawString(_XAxisName, Me.Font, TextBrush, New RectangleF(AreaPadding \ 2, Me.Height - YLabelHeight, W, YLabelHeight), LabelStringFormat)

            ' _Data must be set before the control paints. A Nothing array throws here, the Catch
            ' hands the error to an empty LogError, and only the axes appear.
            Dim NoOfBars As Integer = _Data.GetLength(0)
            If NoOfBars = 0 Then Exit Sub

            Dim BarVal As Integer
            Dim Total As Long
            For BarVal = 1 To NoOfBars
                ' Total starts at 0, so negative values never raise the maximum.
                If _Data(BarVal - 1) > Total Then ' Find Maximum Total.
                    Total = _Data(BarVal - 1)
                End If
            Next
            ' The 10% headroom means a maximum of 200 scales against 220, so the tallest bar
            ' reaches about 91% of the axis.
            Total = CLng(Total * 1.1) ' Pad out the Total.

            ' Force minimum.
            If Total = 0 Then Total = 5

            ' Chop integer.
            Total = Int(Total)

            Dim Interval As Long = CLng(YAxisLength / Total)

            ' Each bar takes 90% of its slot; with a Width of 550 and 10 bars, the slot is 50
            ' pixels and the bar is 45.
            GrpW = CInt(Int((Me.Width - AreaPadding) / NoOfBars * 0.9))

            ' Draw Bars.
            BarBrush = New SolidBrush(Color.DarkBlue)
            BarPen = New Pen(Color.DarkBlue)
            Dim CurY As Integer

            For BarVal = 1 To NoOfBars

                ' Bar height in pixels: a value of 200 with Total 220 and an axis of 210 gives
                ' Int(190.9) = 190.
                CurY = Int(Data(BarVal - 1) / Total * YAxisLength)

                ' Each bar starts at x 50 plus the slot width times its index and grows upward
                ' from the baseline.
                e.Graphics.FillRectangle(BarBrush, New RectangleF(Int(((Me.Width - AreaPadding) / NoOfBars * (BarVal - 1)) + AreaPadding), YAxisLineY - CurY, GrpW, CurY))
                ' The value is drawn centred, 5 pixels above the top of the bar, in a box 90% of
                ' Width divided by the bar count.
                e.Graphics.DrawString(Data(BarVal - 1), Me.Font, BarBrush, New RectangleF(Int(((Me.Width - AreaPadding) / NoOfBars * (BarVal - 1)) + AreaPadding), YAxisLineY - CurY - YLabelHeight - 5, Int((Me.Width / NoOfBars) * 0.9), YLabelHeight), LabelStringFormat)
                ' Category labels sit 5 pixels below the baseline; _XLabels needs at least as many
                ' entries as there are bars.
                e.Graphics.DrawString(_XLabels(BarVal - 1), Me.Font, TextBrush, New RectangleF(Int(((Me.Width - AreaPadding) / NoOfBars * (BarVal - 1)) + AreaPadding), YAxisLineY + 5, Int((Me.Width / NoOfBars) * 0.9), YLabelHeight), LabelStringFormat)
            Next

        Catch ex As Exception
            LogError("DmsBarChart_DmsBarChart_Paint - Error: " & ex.Message)
        Finally
            ' Pens, brushes and string formats hold GDI+ resources, so they are disposed here even
            ' when painting exits early or fails.
            If Not IsNothing(AxePen) Then AxePen.Dispose()
            If Not IsNothing(TextBrush) Then TextBrush.Dispose()
            If Not IsNothing(AxisStringFormat) Then AxisStringFormat.Dispose()
            If Not IsNothing(LabelStringFormat) Then LabelStringFormat.Dispose()
            If Not IsNothing(BarBrush) Then BarBrush.Dispose()
            If Not IsNothing(BarPen) Then BarPen.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Empty body: paint errors are discarded.
    ''' </summary>
    Private Sub LogError(ByVal Msg As String)

    End Sub

    Private Sub DmsBarChart_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Paint derives the layout from the current size, so any resize needs a full redraw.
        Invalidate()

    End Sub

End Class
