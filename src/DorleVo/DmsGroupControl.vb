''' <summary>
''' Group box that paints itself entirely: OnPaint skips the base painting and calls PaintNewStyle,
''' which fills and outlines a rounded rectangle and, when Text is non-empty, adds a rounded-top
''' title band, a divider, an accent dot and the caption, all in colours from DmsStyleConfig.
''' GetRoundedRectangle builds every outline. The constructor and the BackColorChanged handler keep
''' Appearance.BackColor at the configured background so child controls pick up the same colour.
''' PaintLegacyStyle draws an older scheme with the same helper.
''' </summary>
Public Class DmsGroupControl
    Inherits DevExpress.XtraEditors.GroupControl

    Public Sub New()
        MyBase.New()
        ' Child nhận nền crème qua Appearance.BackColor
        Me.Appearance.Options.UseBackColor = True
        Me.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AppearanceCaption.ForeColor = DmsStyleConfig.DMSGROUPCONTROL_NEW_TITLETEXTCOLOR
        Me.AppearanceCaption.Options.UseFont = True
        Me.AppearanceCaption.Options.UseForeColor = True
        Me.Padding = New Padding(2) ' thêm padding để bo tròn và bóng đổ đẹp
        ' The rounded shape comes only from painting; the control's window stays rectangular.
        Me.Region = Nothing ' Xóa vùng region mặc định

    End Sub

    ''' <summary>
    ''' Any BackColor change puts Appearance.BackColor back to the configured colour; the comparison
    ''' skips the assignment when it already matches.
    ''' </summary>
    Private Sub DmsGroupControl_BackColorChanged(sender As Object, e As EventArgs) Handles MyBase.BackColorChanged
        Dim newBg As Color = DmsStyleConfig.DMSGROUPCONTROL_NEW_BACKCOLOR
        If Me.Appearance.BackColor <> newBg Then
            Me.Appearance.BackColor = newBg
        End If
    End Sub
    ''' <summary>
    ''' The base painting is not called, so the standard caption and border are not drawn;
    ''' everything visible comes from PaintNewStyle.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        PaintNewStyle(e)
    End Sub
    Private Sub PaintLegacyStyle(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Inflating by -1 shrinks each side by one pixel, e.g. a 200 x 100 client area becomes
        ' (1,1,198,98), keeping the stroke inside the control.
        Dim area As Rectangle = Rectangle.Inflate(MyBase.ClientRectangle, -1, -1)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim path = GetRoundedRectangle(area, DmsStyleConfig.DMSGROUPCONTROL_CORNERRADIUS)

        Using bgBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_LEGACY_BACKCOLOR)
            g.FillPath(bgBrush, path)
        End Using

        Using borderPen As New Pen(DmsStyleConfig.DMSGROUPCONTROL_LEGACY_BORDERCOLOR, 2)
            g.DrawPath(borderPen, path)
        End Using

        If MyBase.Text <> "" Then
            Dim titleRect As New Rectangle(area.X, area.Y, area.Width, DmsStyleConfig.DMSGROUPCONTROL_LEGACY_TITLEHEIGHT)
            Using titleBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_LEGACY_TITLECOLOR)
                g.FillPath(titleBrush, GetRoundedRectangle(titleRect, DmsStyleConfig.DMSGROUPCONTROL_CORNERRADIUS, True))
            End Using

            Using textBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_LEGACY_TITLETEXTCOLOR)
                Using font As New Font("Tahoma", 8.25!, FontStyle.Bold)
                    Dim size As SizeF = g.MeasureString(MyBase.Text, font)
                    ' The caption is centred vertically in the title band: with a 20-pixel band
                    ' and 14-pixel text it starts 3 pixels below the top.
                    g.DrawString(MyBase.Text, font, textBrush, New PointF(area.X + 10, area.Y + (DmsStyleConfig.DMSGROUPCONTROL_LEGACY_TITLEHEIGHT - size.Height) / 2))
                End Using
            End Using
        End If
    End Sub
    Private Sub PaintNewStyle(ByVal e As PaintEventArgs)
        Dim area As Rectangle = Rectangle.Inflate(MyBase.ClientRectangle, -1, -1)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim path = GetRoundedRectangle(area, DmsStyleConfig.DMSGROUPCONTROL_NEW_CORNERRADIUS)

        Using bgBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_NEW_BACKCOLOR)
            g.FillPath(bgBrush, path)
        End Using

        Using borderPen As New Pen(DmsStyleConfig.DMSGROUPCONTROL_NEW_BORDERCOLOR, 1)
            g.DrawPath(borderPen, path)
        End Using
        ' The outline path is released as soon as fill and border are drawn; the title path below
        ' is released by its Using block.
        path.Dispose()

        If Me.Text <> "" Then
            ' Draw title background
            Dim titleHeight As Integer = DmsStyleConfig.DMSGROUPCONTROL_NEW_TITLEHEIGHT
            Dim titleRect As New Rectangle(area.X, area.Y, area.Width, titleHeight)
            Using titleBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_NEW_TITLEBACKCOLOR)
                Using titlePath = GetRoundedRectangle(titleRect, DmsStyleConfig.DMSGROUPCONTROL_NEW_CORNERRADIUS, True)
                    g.FillPath(titleBrush, titlePath)
                End Using
            End Using

            ' Divider line under title
            Using dividerPen As New Pen(DmsStyleConfig.DMSGROUPCONTROL_NEW_DIVIDERCOLOR, 1)
                ' The divider sits on the bottom edge of the title band and is inset one pixel at
                ' each end so it stays within the border.
                g.DrawLine(dividerPen, area.Left + 1, area.Top + titleHeight, area.Right - 1, area.Top + titleHeight)
            End Using

            ' Draw accent dot
            Dim dotSize As Integer = 8
            Dim dotX As Integer = area.X + 12
            ' Integer division centres the dot: with a 25-pixel band, (25 - 8) \ 2 = 8 pixels from
            ' the top.
            Dim dotY As Integer = area.Y + (titleHeight - dotSize) \ 2
            Using dotBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_NEW_ACCENTCOLOR)
                g.FillEllipse(dotBrush, dotX, dotY, dotSize, dotSize)
            End Using

            ' Draw title text
            Using textBrush As New SolidBrush(DmsStyleConfig.DMSGROUPCONTROL_NEW_TITLETEXTCOLOR)
                Using font As New Font("Tahoma", 9.0!, FontStyle.Bold)
                    Dim size As SizeF = g.MeasureString(Me.Text, font)
                    ' The caption starts 6 pixels right of the dot, i.e. area.X + 12 + 8 + 6 =
                    ' area.X + 26.
                    g.DrawString(Me.Text, font, textBrush, New PointF(dotX + dotSize + 6, area.Y + (titleHeight - size.Height) / 2))
                End Using
            End Using
        End If
    End Sub
    ''' <summary>
    ''' AddArc takes the bounding square of a full circle, hence diameter = 2 x radius. Angles run
    ''' clockwise from 180 degrees, so the arcs go top-left, top-right, then bottom-right and
    ''' bottom-left, and CloseFigure joins the last arc back to the first.
    ''' </summary>
    Private Function GetRoundedRectangle(bounds As Rectangle, radius As Integer, Optional topOnly As Boolean = False) As System.Drawing.Drawing2D.GraphicsPath
        Dim path As New Drawing2D.GraphicsPath
        Dim diameter As Integer = radius * 2

        ' Only the top corners are rounded: after the right edge runs down, GraphicsPath joins
        ' (Right, Bottom) to (X, Bottom) on its own, giving a square bottom edge.
        If topOnly Then
            path.AddArc(bounds.X, bounds.Y, diameter, diameter, 180, 90)
            path.AddArc(bounds.Right - diameter, bounds.Y, diameter, diameter, 270, 90)
            path.AddLine(bounds.Right, bounds.Y + radius, bounds.Right, bounds.Bottom)
            path.AddLine(bounds.X, bounds.Bottom, bounds.X, bounds.Y + radius)
        Else
            path.AddArc(bounds.X, bounds.Y, diameter, diameter, 180, 90)
            path.AddArc(bounds.Right - diameter, bounds.Y, diameter, diameter, 270, 90)
            path.AddArc(bounds.Right - diameter, bounds.Bottom - diameter, diameter, diameter, 0, 90)
            path.AddArc(bounds.X, bounds.Bottom - diameter, diameter, diameter, 90, 90)
        End If

        path.CloseFigure()
        Return path
    End Function

End Class
