Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Partial Public Class DmsReport
    Inherits XtraUserControl

    Shared ReadOnly _typeDecimal As System.Type
    Shared ReadOnly _typeDateTime As System.Type
    Shared ReadOnly _typeBoolean As System.Type
    Shared ReadOnly _typeInteger As System.Type

    Public Class ConditionalFormatting
        Public Property colName As String
        Public Property Expression As String
        Public Property BColour As Color
        Public Property FColour As Color
        Public Property ApplyToRow As Boolean

    End Class
    Public Class RowColChangeEventArgs
        Public LastCol As Integer
        Public LastRow As Integer
        Public Sub New(LastCol As Integer, LastRow As Integer)
            Try
                Me.LastCol = LastCol
                Me.LastRow = LastRow
            Catch ex As Exception

            End Try
        End Sub
    End Class
    Public Class Split
        Private _view As GridView
        Private ReadOnly _cols As List(Of GridColumn)

        Public Sub New(ByRef GridView As GridView)
            Try
                _view = GridView
                _cols = New List(Of GridColumn)
                ' The columns are captured once here; columns added to the view later are not seen
                ' by DisplayColumns.
                For Each col As GridColumn In _view.Columns
                    _cols.Add(col)
                Next
            Catch ex As Exception

            End Try
        End Sub
        Public ReadOnly Property DisplayColumns(Index As Integer) As Column
            Get
                Try
                    ' An index at or past the end yields Nothing; a negative index throws inside
                    ' the Try and also yields Nothing.
                    If Index < _cols.Count Then
                        Return New Column(_cols(Index), _view)
                    End If
                Catch ex As Exception
                End Try
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Rows() As List(Of Object)
            Get
                Try
                    Dim rowList As New List(Of Object)

                    For i As Integer = 0 To _view.RowCount - 1
                        Dim visIdx = _view.GetVisibleRowHandle(i)
                        rowList.Add(_view.GetRow(visIdx))
                    Next

                    Return rowList
                Catch ex As Exception
                    Return Nothing
                End Try
            End Get
        End Property

    End Class

    Partial Public Class Column
        Private _aggregate As AggregateEnum
        Private ReadOnly _col As GridColumn
        Private ReadOnly _gridView As GridView
        Private ReadOnly _currRowHandle As Integer = -1
        Public Sub New(ByVal Col As GridColumn, ByRef Grid As GridView, Optional CurrentRowHandle As Integer = -1)
            Try
                _col = Col
                _gridView = Grid
                If (CurrentRowHandle >= 0) Then
                    _currRowHandle = CurrentRowHandle
                End If
            Catch ex As Exception

            End Try
        End Sub
        Public Property Aggregate(Optional ByVal DisplayFormat As String = "") As AggregateEnum
            Get
                Try
                    Return _aggregate
                Catch ex As Exception
                    Return AggregateEnum.Count
                End Try
            End Get
            Set(ByVal value As AggregateEnum)
                Try
                    _aggregate = value
                    AssignSummary(value, DisplayFormat)
                Catch ex As Exception

                End Try
            End Set
        End Property
        Private Sub AssignSummary(SummaryType As AggregateEnum, Optional DisplayFormat As String = "")
            Try
                Dim summaryItem As GridColumnSummaryItem = New GridColumnSummaryItem()
                summaryItem.DisplayFormat = DisplayFormat
                summaryItem.FieldName = _col.FieldName
                ' An AggregateEnum value not listed here leaves SummaryType as the new item's
                ' default.
                Select Case SummaryType
                    Case AggregateEnum.Sum
                        summaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    Case AggregateEnum.Ave
                        summaryItem.SummaryType = DevExpress.Data.SummaryItemType.Average
                    Case AggregateEnum.Count
                        summaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                    Case AggregateEnum.Min
                        summaryItem.SummaryType = DevExpress.Data.SummaryItemType.Min
                    Case AggregateEnum.Max
                        summaryItem.SummaryType = DevExpress.Data.SummaryItemType.Max
                End Select
                ' Assign copies the new settings into the column's existing summary item instead
                ' of replacing the object.
                _gridView.Columns(_col.FieldName).SummaryItem.Assign(summaryItem)
            Catch ex As Exception

            End Try
        End Sub

        Public Property Text As String
            Get
                Try
                    Dim cellText As String = String.Empty
                    ' A handle of -1 means no current row: the getter returns an empty string and
                    ' the setter does nothing.
                    If (_currRowHandle >= 0) Then
                        cellText = _gridView.GetListSourceRowCellValue(_currRowHandle, _col)
                    End If
                    Return cellText
                Catch ex As Exception
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    If (_currRowHandle >= 0) Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch ex As Exception

                End Try
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Sets dxCol.IsTotal and dxCol.TotalType from the leading characters of a type code.
    ''' </summary>
    Private Shared Sub ApplyTotalSettings(dxCol As ReportColumn, colT As String)
        If Not ContainsFlag(colT, "T") Then Return
        dxCol.IsTotal = True
        Dim prefix = If(colT.Length >= 2, colT.Substring(0, 2), colT)
        ' Any T code other than TR, TA, TX or TM, including a bare "T", falls back to Count.
        Select Case prefix
            Case "TR" : dxCol.TotalType = ReportColumn.Total.Sum
            Case "TA" : dxCol.TotalType = ReportColumn.Total.Average
            Case "TX" : dxCol.TotalType = ReportColumn.Total.Max
            Case "TM" : dxCol.TotalType = ReportColumn.Total.Min
            Case Else : dxCol.TotalType = ReportColumn.Total.Count
        End Select
    End Sub

    ''' <summary>
    ''' Reads the display flags from the colT string and sets dxCol.DisplayTy.
    ''' Resets to StringValue first so that no stale state is left behind.
    ''' </summary>
    Private Shared Sub ApplyDisplayType(dxCol As ReportColumn, colT As String)
        dxCol.DisplayTy = ReportColumn.DisplayType.StringValue

        ' The ElseIf order sets priority: a code holding both D and R becomes ShortDate, never
        ' Currency.
        If ContainsFlag(colT, "D") Then
            dxCol.DisplayTy = ReportColumn.DisplayType.ShortDate
        ElseIf ContainsFlag(colT, "d") Then
            dxCol.DisplayTy = ReportColumn.DisplayType.DateTime
        ElseIf ContainsFlag(colT, "R") Then
            dxCol.DisplayTy = ReportColumn.DisplayType.Currency
        ElseIf ContainsFlag(colT, "B") Then
            dxCol.DisplayTy = ReportColumn.DisplayType.Bool
        ElseIf ContainsFlag(colT, "P") Then
            dxCol.DisplayTy = ReportColumn.DisplayType.Pill
        End If
    End Sub

    ''' <summary>
    ''' Maps a DMS type code to the appropriate .NET column data type.
    ''' Strips digits and T/S/s prefixes before inspecting the leading type character.
    ''' </summary>
    Private Shared Function ResolveColumnType(colTypeCode As String) As Type
        If String.IsNullOrEmpty(colTypeCode) Then Return Nothing

        ' Digits are removed anywhere in the code, so "TR12" becomes "TR" and resolves to decimal,
        ' and "S10D" becomes "SD" and resolves to DateTime.
        Dim stripped = Regex.Replace(colTypeCode, "\d+", "")
        If String.IsNullOrEmpty(stripped) Then Return Nothing

        ' TA / TM / TX (average / min / max) are always decimal
        If stripped.Length >= 2 Then
            Select Case stripped.Substring(0, 2)
                Case "TA", "TM", "TX"
                    Return _typeDecimal
            End Select
        End If

        Dim core = stripped.Substring(0, 1)
        If core = "T" OrElse core = "S" OrElse core = "s" Then
            ' A lone "T", "S" or "s" has no second character, stays as core and so yields Nothing.
            If stripped.Length > 1 Then core = stripped.Substring(1, 1)
        End If

        Select Case core
            Case "R" : Return _typeDecimal
            Case "N", "I" : Return _typeInteger
            Case "D", "d" : Return _typeDateTime
            Case "B" : Return _typeBoolean
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Converts a raw cell string to the value expected by a typed column.
    ''' Returns DBNull.Value for unconvertible values so the grid
    ''' shows an empty cell rather than a validation error.
    ''' </summary>
    Private Shared Function ConvertCellValue(cellValue As String, colType As Type) As Object
        ' Types are compared by reference with the shared fields; a Nothing type or any other type
        ' returns the string unchanged.
        If colType Is _typeDateTime Then
            If IsDate(cellValue) Then Return CDate(cellValue)
            Return DBNull.Value
        ElseIf colType Is _typeDecimal Then
            If IsNumeric(cellValue) Then Return CDec(cellValue)
            Return DBNull.Value
        ElseIf colType Is _typeBoolean Then
            ' Only the exact string "1" is True; anything else, including "true", "Y" or Nothing,
            ' becomes False and never DBNull.
            Return (cellValue = "1")
        ElseIf colType Is _typeInteger Then
            ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4.
            If IsNumeric(cellValue) Then Return CInt(cellValue)
            Return DBNull.Value
        End If
        Return cellValue
    End Function


    ''' <summary>
    ''' Builds a small tick / cross ImageList.
    ''' Caller owns the returned ImageList.
    ''' </summary>
    Private Shared Function BoolIconImageList() As ImageList
        Const sz = 16
        Dim il As New ImageList With {.ImageSize = New Size(sz, sz), .ColorDepth = ColorDepth.Depth32Bit}

        ' Green checkmark
        Dim imgYes = New Bitmap(sz, sz, PixelFormat.Format32bppArgb)
        Using g = Graphics.FromImage(imgYes)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(Color.Transparent)
            Using pen As New Pen(Color.FromArgb(34, 160, 79), 2.5!)
                pen.LineJoin = LineJoin.Round : pen.StartCap = LineCap.Round : pen.EndCap = LineCap.Round
                g.DrawLines(pen, New Point() {New Point(3, 8), New Point(7, 12), New Point(13, 4)})
            End Using
        End Using
        ' The tick is added first and the cross second; callers pick the icon by index 0 or 1, so
        ' this order must not change.
        il.Images.Add(imgYes)

        ' Red cross
        Dim imgNo = New Bitmap(sz, sz, PixelFormat.Format32bppArgb)
        Using g = Graphics.FromImage(imgNo)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(Color.Transparent)
            Using pen As New Pen(Color.FromArgb(210, 50, 50), 2.5!)
                pen.StartCap = LineCap.Round : pen.EndCap = LineCap.Round
                g.DrawLine(pen, 4, 4, 12, 12)
                g.DrawLine(pen, 12, 4, 4, 12)
            End Using
        End Using
        il.Images.Add(imgNo)

        Return il
    End Function

    ''' <summary>
    ''' Returns a stable background <see cref="Color"/> for a given cell value string.
    ''' Common status words receive fixed colours;
    ''' everything else gets a colour derived from an HSL hash so the same value
    ''' always maps to the same hue.
    ''' </summary>
    Private Shared Function GetPillColour(value As String) As Color
        ' Matching trims and ignores case, so " paid " and "Paid" both get the fixed blue.
        Select Case value.Trim().ToUpperInvariant()
            ' Green — positive / active / enabled
            Case "ACTIVE", "ENABLED", "OPEN", "LIVE"
                Return Color.FromArgb(209, 250, 229)
            ' Grey — disabled / inactive / closed
            Case "INACTIVE", "DISABLED", "CLOSED"
                Return Color.FromArgb(229, 231, 235)
            ' Amber — in-progress / waiting
            Case "PENDING", "IN PROGRESS", "PROCESSING"
                Return Color.FromArgb(254, 243, 199)
            ' Red — negative / cancelled / failed
            Case "CANCELLED", "CANCELED", "FAILED", "ERROR"
                Return Color.FromArgb(254, 226, 226)
            ' Blue — complete / done / paid
            Case "COMPLETE", "COMPLETED", "DONE", "PAID"
                Return Color.FromArgb(219, 234, 254)
            ' Purple — draft / draft-like
            Case "DRAFT"
                Return Color.FromArgb(243, 232, 255)
            ' Yes / true boolean values
            Case "YES", "TRUE", "1", "Y"
                Return Color.FromArgb(209, 250, 229)
            ' No / false boolean values
            Case "NO", "FALSE", "0", "N"
                Return Color.FromArgb(254, 226, 226)
            ' Warranty
            Case "WARRANTY"
                Return Color.FromArgb(219, 234, 254)
            ' Recall
            Case "RECALL"
                Return Color.FromArgb(254, 215, 215)
            Case Else
                Return HashToPillColour(value)
        End Select
    End Function

    ''' <summary>
    ''' Derives a stable pill colour from an arbitrary string by hashing its
    ''' characters to a hue value and converting HSL → RGB.
    ''' </summary>
    Private Shared Function HashToPillColour(value As String) As Color
        Dim hash As Long = 0
        ' The hash runs over the untrimmed, case-sensitive value, so "Foo" and "foo " can get
        ' different colours even though the fixed status words ignore case and padding.
        For Each ch In value
            ' Masking to 31 bits after every step keeps the hash non-negative and small enough
            ' that hash * 31 never overflows a Long and CInt(hash) always fits. For "AB": 65 * 31
            ' + 66 = 2081, and 2081 Mod 360 = 281, so the hue is about 0.78.
            hash = (hash * 31 + AscW(ch)) And &H7FFFFFFF
        Next
        ' Constrain hue to 0-359; use fixed saturation / lightness for a uniform pill weight
        Dim hue As Single = (CInt(hash) Mod 360) / 360.0F
        Dim sat As Single = 0.55F     ' ~55 % saturation — pill colours should read as light chips
        Dim lgh As Single = 0.88F     ' high lightness for a light pastel background
        Return HslToRgb(hue, sat, lgh)
    End Function

    ''' <summary>Converts HSL (each component 0-1) to a .NET <see cref="Color"/>.</summary>
    Private Shared Function HslToRgb(h As Single, s As Single, l As Single) As Color
        Dim r As Single, g As Single, b As Single

        If s = 0.0F Then
            r = l : g = l : b = l
        Else
            ' With the fixed s = 0.55 and l = 0.88, q = 0.946 and p = 0.814, so every channel
            ' lands between roughly 207 and 241. Hashed pills therefore always stay pastel.
            Dim q As Single = If(l < 0.5F, l * (1.0F + s), l + s - l * s)
            Dim p As Single = 2.0F * l - q
            r = HueToRgbChannel(p, q, h + 1.0F / 3.0F)
            g = HueToRgbChannel(p, q, h)
            b = HueToRgbChannel(p, q, h - 1.0F / 3.0F)
        End If

        Return Color.FromArgb(CInt(r * 255), CInt(g * 255), CInt(b * 255))
    End Function

    ''' <summary>Helper for <see cref="HslToRgb"/> — single HSL channel value.</summary>
    Private Shared Function HueToRgbChannel(p As Single, q As Single, t As Single) As Single
        ' h is in 0-1, so h ± 1/3 lies between -1/3 and 4/3, and a single wrap brings t back into
        ' 0-1.
        If t < 0.0F Then t += 1.0F
        If t > 1.0F Then t -= 1.0F
        If t < 1.0F / 6.0F Then Return p + (q - p) * 6.0F * t
        If t < 1.0F / 2.0F Then Return q
        If t < 2.0F / 3.0F Then Return p + (q - p) * (2.0F / 3.0F - t) * 6.0F
        Return p
    End Function

    ''' <summary>
    ''' Returns the best readable foreground colour for a given background.
    ''' Light backgrounds get dark text; dark backgrounds get white text.
    ''' Uses the WCAG relative-luminance formula.
    ''' </summary>
    Private Shared Function GetPillTextColour(background As Color) As Color
        Dim r = background.R / 255.0
        Dim g = background.G / 255.0
        Dim b = background.B / 255.0

        r = If(r <= 0.03928, r / 12.92, ((r + 0.055) / 1.055) ^ 2.4)
        g = If(g <= 0.03928, g / 12.92, ((g + 0.055) / 1.055) ^ 2.4)
        b = If(b <= 0.03928, b / 12.92, ((b + 0.055) / 1.055) ^ 2.4)

        Dim luminance = 0.2126 * r + 0.7152 * g + 0.0722 * b
        ' Pastel pills such as (209, 250, 229) have a luminance near 0.88 and get dark text; white
        ' is used only when luminance is 0.35 or lower.
        Return If(luminance > 0.35, Color.FromArgb(30, 30, 30), Color.White)
    End Function

    ''' <summary>
    ''' Draws a filled rounded-rectangle (pill) path into <paramref name="rect"/>.
    ''' </summary>
    Private Shared Sub DrawRoundedRectangle(g As Graphics, brush As Brush, rect As Rectangle, radius As Integer)
        If radius < 1 Then radius = 1
        ' The arc diameter is capped at the shorter side so opposite corner arcs cannot overlap.
        ' For a 60x18 rect with radius 12, d = min(24, 18) = 18 and the ends are fully round.
        Dim d = Math.Min(radius * 2, Math.Min(rect.Width, rect.Height))
        Using path As New GraphicsPath()
            path.AddArc(rect.X, rect.Y, d, d, 180, 90)
            path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90)
            path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
            path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            g.FillPath(brush, path)
        End Using
    End Sub

    Public Event RowSelected2 As RowSelected2EventHandler
    Private Sub GridControl1_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim gv = TryCast(CType(sender, GridControl).MainView, GridView)
        If gv IsNot Nothing Then
            Dim hi As GridHitInfo = gv.CalcHitInfo(e.Location)
            ' Only hits inside a row raise the event; double-clicks on headers, footers or empty
            ' space are ignored.
            If hi.InRow Then
                ' The handle is turned into a data source index so subscribers can look up the
                ' record whatever sorting or filtering the view applies.
                Dim gvRowIndex As Integer = gv.GetDataSourceRowIndex(hi.RowHandle)
                RaiseEvent RowSelected2(gvRowIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' helper method to refresh the grid view, used when a record has been updated
    ''' </summary>
    Public Sub RefreshView()
        ' RefreshData can move the scroll position, so the first visible row is saved and restored
        ' around it.
        Dim ti = GridView1.TopRowIndex
        GridView1.RefreshData()
        GridView1.TopRowIndex = ti
    End Sub

    Private ReadOnly Property IsIdle As Boolean
        Get
            ' The wait picture being visible marks the control as busy.
            Return Not pleasewait.Visible
        End Get
    End Property

End Class
