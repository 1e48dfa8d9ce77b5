' Paints custom form title bars. MyFormPainter fills the caption with a colour read from
' titleColour.txt in the app data directory, falling back to Navy. It then draws the title in navy
' or white, whichever contrasts with that colour. Both of its drawing overrides call titleColour,
' so the file is read again on every paint. WebDialogFormPainter fills the caption with the owner
' form's back colour and draws no title text.
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins.XtraForm
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions
Imports Navigator.Core.Common.Helpers

Public Class MyFormPainter
    Inherits DevExpress.Skins.XtraForm.FormPainter

    Private _titleColour As String

    ' Fake this here to override the current application skin colour. 
    ' Current App skin is Iconic, but Titles in Dark Grey
    ' this replaces it with Navy
    Public Sub New(ByVal owner As Control, ByVal provider As DevExpress.Skins.ISkinProvider)
        MyBase.New(owner, provider)

    End Sub

    Private ReadOnly Property titleColour As String
        Get
            ' The path is built by plain concatenation, so AppDataDirectory is expected to have no
            ' trailing backslash.
            Dim colourFile As String = FolderHelper.AppDataDirectory & "\titleColour.txt"
            If System.IO.File.Exists(colourFile) Then
                _titleColour = System.IO.File.ReadAllText(colourFile)
            Else
                _titleColour = ""
            End If
            ' A missing file and an empty file both end up here and give Navy.
            If _titleColour = "" Then
                _titleColour = "Navy"
            End If

            Return _titleColour
        End Get
    End Property

    Protected Overrides Sub DrawBackground(ByVal cache As DevExpress.Utils.Drawing.GraphicsCache)
        ' Only the caption rectangle is filled, with the parsed colour; the skin's own caption
        ' background is not drawn.
        cache.FillRectangle(returnColour(titleColour), CaptionBounds)


    End Sub


    Protected Overrides Sub DrawText(ByVal cache As DevExpress.Utils.Drawing.GraphicsCache)

        ' Nothing is drawn when there is no title or the text area has no size.
        If Text Is Nothing OrElse Text.Length = 0 OrElse TextBounds.IsEmpty Then
            Return
        End If

        ' The trimming, alignment and colour changes are made on a new AppearanceObject built from
        ' the default appearance.
        Dim appearance = New AppearanceObject(GetDefaultAppearance())
        appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near

        ' The text colour is derived from the same colour string as the background, so the two
        ' always match up.
        appearance.ForeColor = GetContrastingTextColor(returnColour(titleColour))
        ' The HTML path hands the appearance to DrawHtmlText and skips the centring and shadow
        ' below.
        If AllowHtmlDraw Then
            DrawHtmlText(cache, appearance)
            Return
        End If

        ' Gives a rectangle with the full text width and the measured text height, centred inside
        ' TextBounds, so a single line sits vertically centred.
        Dim drawRect = DevExpress.Skins.RectangleHelper.GetCenterBounds(TextBounds, New Size(TextBounds.Width, CalcTextHeight(cache, appearance)))
        ' The shadow is drawn first so that the string is painted over it.
        DrawTextShadow(cache, appearance, drawRect)
        cache.DrawString(Text, appearance.Font, appearance.GetForeBrush(cache), drawRect, appearance.GetStringFormat())

    End Sub

    Public Function returnColour(col As String) As Color
        ' Strings starting with "Col" are taken as Color.ToString output for unnamed colours. For
        ' example, "Color [A=255, R=0, G=0, B=128]" yields A=255, R=0, G=0, B=128.
        If col.StartsWith("Col") Then

            Try


                Dim pattern As String = "A=(\d+), R=(\d+), G=(\d+), B=(\d+)"
                Dim match As Match = Regex.Match(col, pattern)
                If match.Success Then
                    ' Digit runs too long for Int32 throw OverflowException. Values above 255 make
                    ' FromArgb throw. Both are caught and give Navy.
                    Dim A As Integer = Convert.ToInt32(match.Groups(1).Value)
                    Dim R As Integer = Convert.ToInt32(match.Groups(2).Value)
                    Dim G As Integer = Convert.ToInt32(match.Groups(3).Value)
                    Dim B As Integer = Convert.ToInt32(match.Groups(4).Value)

                    Return Color.FromArgb(A, R, G, B)
                Else
                    ' The prefix matched but the ARGB pattern did not, so the default colour is
                    ' used.
                    Return Color.Navy
                End If
            Catch ex As Exception
                Return Color.Navy
            End Try
        Else
            ' Any other text is treated as a colour name such as "Navy" or "DarkRed".
            Return Color.FromName(col)


        End If
    End Function

    ''' <summary>
    ''' Uses weighted luma. Navy (0,0,128) gives 0.114*128/255 ≈ 0.057, so the text is white. White
    ''' (255,255,255) gives 1.0, so the text is navy. A value of exactly 0.5 counts as dark.
    ''' </summary>
    Public Function GetContrastingTextColor(backgroundColor As Color) As Color
        ' Calculate the brightness of the background
        Dim brightness As Double = (0.299 * backgroundColor.R + 0.587 * backgroundColor.G + 0.114 * backgroundColor.B) / 255

        ' Return navy for light backgrounds
        If brightness > 0.5 Then Return Color.Navy

        ' Return white for dark backgrounds
        Return Color.White
    End Function

End Class

Public Class WebDialogFormPainter
    Inherits FormPainter

    ''' <summary>
    ''' Kept so DrawBackground can read the owner form's BackColor.
    ''' </summary>
    Private ReadOnly _owner As Control
    Public Sub New(ByVal owner As Control, ByVal provider As DevExpress.Skins.ISkinProvider)
        MyBase.New(owner, provider)
        _owner = owner
    End Sub

    Protected Overrides Sub DrawBackground(ByVal cache As DevExpress.Utils.Drawing.GraphicsCache)
        ' This drawing is needed as the WebDialogPainter control disables the titlebar
        Dim backColor = If(TypeOf _owner Is Form, CType(_owner, Form).BackColor, SystemColors.Control)
        ' Filling the caption with the client back colour makes the title bar blend into the form
        ' body.
        cache.FillRectangle(backColor, CaptionBounds)
    End Sub

    ''' <summary>
    ''' Left empty on purpose so that no caption text is painted.
    ''' </summary>
    Protected Overrides Sub DrawText(ByVal cache As DevExpress.Utils.Drawing.GraphicsCache)

    End Sub

End Class
