' Paints every tab header itself, so the work is split across several event handlers. OnPaint
' clears the header-bounds cache and then runs the base paint, which raises CustomDrawTabHeader
' once for each header. That handler records each header's rectangle and draws the fill, hover
' pill, text and indicator. Mouse handlers hit-test the recorded rectangles, update
' _hoveredTabIndex and invalidate only when the hovered tab changes, so hover drawing always
' trails one paint behind. ApplyStyle sets a flat look and a large font only to size the headers,
' and OnPaintBackground paints a fixed white strip behind them.
Imports DevExpress.XtraTab

''' <summary>
''' Custom DevExpress tab control that renders an indicator bar under the
''' active tab header and a subtle hover highlight on inactive headers.
'''
''' Hover fill: COL_HOVER_FILL = Color.FromArgb(14, 59, 94, 166) takes the
'''   Indicator navy (#3B5EA6) at 14/255 ≈ 5.5% alpha. Over the White strip
'''   this composites to an extremely light lavender-blue.
''' </summary>
Public Class NavTabControl
    Inherits DevExpress.XtraTab.XtraTabControl

    Private Const TAB_FONT_FACE      As String = "Segoe UI"
    Private Const TAB_FONT_SIZE      As Single = 9.25F
    ' Header font size that drives the height of the tab headers.
    Private Const TAB_HEIGHT_DRIVER_PT As Single = 15.0F
    Private Const INDICATOR_HEIGHT   As Integer = 3
    Private Const INDICATOR_RADIUS   As Integer = 2
    Private Const TAB_PADDING_H      As Integer = 20

    Private Shared ReadOnly COL_STRIP_BG       As Color = Color.White
    Private Shared ReadOnly COL_STRIP_BORDER   As Color = Color.FromArgb(220, 224, 230)
    Private Shared ReadOnly COL_INDICATOR      As Color = Color.FromArgb(59, 94, 166)
    Private Shared ReadOnly COL_ACTIVE_TEXT    As Color = Color.FromArgb(30, 30, 30)
    Private Shared ReadOnly COL_INACTIVE_TEXT  As Color = Color.FromArgb(120, 120, 120)
    Private Shared ReadOnly COL_HOVER_TEXT     As Color = Color.FromArgb(60, 60, 60)
    Private Shared ReadOnly COL_HOVER_FILL     As Color = Color.FromArgb(14, 59, 94, 166)

    ''' <summary>
    ''' Set by ApplyStyle so that OnPaint can apply the style if it was not already applied when the
    ''' handle was created.
    ''' </summary>
    Private _lastStyleState As Boolean = False
    Private _normalFont As Font
    Private _boldFont As Font
    ''' <summary>
    ''' A value of -1 means no header is hovered, which matches the miss value returned by
    ''' HitTestTabAtPoint.
    ''' </summary>
    Private _hoveredTabIndex As Integer = -1
    ''' <summary>
    ''' Filled only while headers are drawn and keyed by page index. Until the first paint,
    ''' hit-testing finds nothing. The cache is cleared at the start of each paint, so it holds
    ''' only the headers drawn last.
    ''' </summary>
    Private _tabBoundsCache As New Dictionary(Of Integer, Rectangle)
    ''' <summary>
    ''' Created lazily in ApplyStyle and used only to size the headers, because header text is drawn
    ''' with the 9.25pt fonts instead.
    ''' </summary>
    Private _heightDriverFont As Font

    Public Sub New()
        MyBase.New()
        ' Both drawing fonts belong to this control and are disposed in Dispose.
        _normalFont = New Font(TAB_FONT_FACE, TAB_FONT_SIZE, FontStyle.Regular, GraphicsUnit.Point)
        _boldFont = New Font(TAB_FONT_FACE, TAB_FONT_SIZE, FontStyle.Bold, GraphicsUnit.Point)
        AddHandler MyBase.SelectedPageChanged, AddressOf OnTabSelectionChanged
        AddHandler MyBase.CustomDrawTabHeader, AddressOf OnCustomDrawTabHeader
        AddHandler Me.MouseMove, AddressOf OnMouseMove
        AddHandler Me.MouseLeave, AddressOf OnMouseLeave
    End Sub

    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        MyBase.OnHandleCreated(e)
        ApplyStyle()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Not _lastStyleState Then ApplyStyle()
        ' Clearing before the base paint lets the headers drawn in this pass refill the cache, so
        ' a header that is not drawn drops out of hit-testing.
        _tabBoundsCache.Clear()
        MyBase.OnPaint(e)
    End Sub

    Public Sub ApplyStyle()
        _lastStyleState = True
        LookAndFeel.UseDefaultLookAndFeel = False
        LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        LookAndFeel.UseWindowsXPTheme = False

        Me.TabPageWidth = 0

        If _heightDriverFont Is Nothing Then _heightDriverFont = New Font(TAB_FONT_FACE, TAB_HEIGHT_DRIVER_PT, FontStyle.Regular)
        ' The 15pt font makes each header taller than its 9.25pt text, which leaves vertical room
        ' for the indicator.
        Me.AppearancePage.Header.Font = _heightDriverFont

        Me.AppearancePage.HeaderActive.Font = _heightDriverFont

        ' Only pages that already exist are covered here; pages added later get the same colour in
        ' OnTabPageAdded.
        For Each tp As XtraTabPage In Me.TabPages
            tp.Appearance.PageClient.BackColor = Color.White
        Next
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnTabPageAdded(ByVal page As XtraTabPage)
        MyBase.OnTabPageAdded(page)
        page.Appearance.PageClient.BackColor = Color.White
    End Sub

    Private Sub OnCustomDrawTabHeader(ByVal sender As Object,
                                      ByVal e As DevExpress.XtraTab.TabHeaderCustomDrawEventArgs)
        Dim g As Graphics = e.Cache.Graphics
        Dim bounds As Rectangle = e.Bounds
        Dim pageIndex As Integer = Me.TabPages.IndexOf(e.TabHeaderInfo.Page)
        Dim isActive As Boolean = (e.TabHeaderInfo.Page Is Me.SelectedTabPage)
        Dim isHovered As Boolean = (pageIndex = _hoveredTabIndex)

        ' Recorded before drawing so that the next mouse move can hit-test this header.
        _tabBoundsCache(pageIndex) = bounds

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        ' Every header is repainted from scratch, since setting e.Handled at the end suppresses
        ' the default header drawing.
        Using br As New SolidBrush(COL_STRIP_BG)
            g.FillRectangle(br, bounds)
        End Using

        If isHovered AndAlso Not isActive Then
            ' The pill is inset 2px at the sides and 4px at top and bottom, so a 100x40 header at
            ' (0,0) gets (2,4,96,32) with radius 5.
            Dim pillRect As New Rectangle(bounds.X + 2, bounds.Y + 4, bounds.Width - 4, bounds.Height - 8)
            Using gp As New Drawing2D.GraphicsPath()
                AppendRoundedRect(gp, pillRect, 5)
                Using br As New SolidBrush(COL_HOVER_FILL)
                    g.FillPath(br, gp)
                End Using
            End Using
        End If

        ' The active state wins over hover, so the hover colour appears only on inactive headers.
        Dim textColor As Color = If(isActive, COL_ACTIVE_TEXT, If(isHovered, COL_HOVER_TEXT, COL_INACTIVE_TEXT))
        Dim textFont As Font = If(isActive, _boldFont, _normalFont)

        Dim sf As New StringFormat() With {
            .Alignment = StringAlignment.Center,
            .LineAlignment = StringAlignment.Center,
            .Trimming = StringTrimming.EllipsisCharacter,
            .FormatFlags = StringFormatFlags.NoWrap}

        ' For the active tab, the text area is shortened by 3+3 = 6px so that the centred text
        ' sits above the indicator.
        Dim textRect As New RectangleF(bounds.X, bounds.Y, bounds.Width,
                                       bounds.Height - (If(isActive, INDICATOR_HEIGHT + 3, 0)))

        Using br As New SolidBrush(textColor)
            g.DrawString(e.TabHeaderInfo.Page.Text, textFont, br, textRect, sf)
        End Using
        sf.Dispose()


        If isActive Then
            ' Inset indicator from tab side edges to preserve the tab silhouette.
            Dim indicatorInset As Integer = TAB_PADDING_H \ 3
            Dim ix As Integer = bounds.X + indicatorInset
            Dim iw As Integer = bounds.Width - (indicatorInset * 2)
            Dim iy As Integer = bounds.Bottom - INDICATOR_HEIGHT
            Using igp As New Drawing2D.GraphicsPath()
                ' Math.Min(2, 3 \ 2) gives a radius of 1, so the indicator's corner arcs are 2px
                ' across.
                AppendRoundedRect(igp, New Rectangle(ix, iy, iw, INDICATOR_HEIGHT), Math.Min(INDICATOR_RADIUS, INDICATOR_HEIGHT \ 2))
                Using br As New SolidBrush(COL_INDICATOR)
                    g.FillPath(br, igp)
                End Using
            End Using
        End If
        e.Handled = True
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        ' The strip height is fixed at 40px and does not depend on the measured header height.
        Dim stripH As Integer = 40
        Using br As New SolidBrush(COL_STRIP_BG)
            e.Graphics.FillRectangle(br, 0, 0, Me.Width, stripH)
        End Using
        Using pen As New Pen(COL_STRIP_BORDER, 1.0F)
            ' The border is drawn on row 39, the last row of the strip.
            e.Graphics.DrawLine(pen, 0, stripH - 1, Me.Width, stripH - 1)
        End Using
    End Sub

    Private Sub OnTabSelectionChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs)
        Me.Invalidate()
        ' Update repaints at once, so the new active header and its indicator appear without
        ' waiting for the message queue.
        Me.Update()
    End Sub

    Private Sub OnMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim newIndex As Integer = HitTestTabAtPoint(e.Location)
        ' Invalidating only when the index changes avoids a full repaint on every mouse move
        ' inside the same header.
        If newIndex <> _hoveredTabIndex Then
            _hoveredTabIndex = newIndex
            Me.Invalidate()
        End If
    End Sub

    Private Sub OnMouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        If _hoveredTabIndex <> -1 Then
            _hoveredTabIndex = -1
            Me.Invalidate()
        End If
    End Sub

    Private Function HitTestTabAtPoint(ByVal pt As Point) As Integer
        For Each kvp As KeyValuePair(Of Integer, Rectangle) In _tabBoundsCache
            ' Returns the first cached rectangle that contains the point, using header bounds from
            ' the last paint only.
            If kvp.Value.Contains(pt) Then Return kvp.Key
        Next
        Return -1
    End Function

    Private Shared Sub AppendRoundedRect(ByVal gp As Drawing2D.GraphicsPath,
                                         ByVal r As Rectangle,
                                         ByVal radius As Integer)
        ' The arcs run clockwise from the top-left corner, and CloseFigure joins the last arc back
        ' to the first.
        Dim d As Integer = radius * 2
        gp.AddArc(r.X, r.Y, d, d, 180, 90)
        gp.AddArc(r.Right - d, r.Y, d, d, 270, 90)
        gp.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
        gp.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
        gp.CloseFigure()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Handlers are detached before the fonts are disposed, so a late event cannot draw
            ' with a disposed font.
            RemoveHandler MyBase.SelectedPageChanged, AddressOf OnTabSelectionChanged
            RemoveHandler MyBase.CustomDrawTabHeader, AddressOf OnCustomDrawTabHeader
            RemoveHandler Me.MouseMove, AddressOf OnMouseMove
            RemoveHandler Me.MouseLeave, AddressOf OnMouseLeave
            If _normalFont IsNot Nothing Then _normalFont.Dispose()
            If _boldFont IsNot Nothing Then _boldFont.Dispose()
            If _heightDriverFont IsNot Nothing Then _heightDriverFont.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
