' Keeps numbered markers on a picture box image. Each click passed to DrawCircle paints a red
' numbered circle onto the displayed image, records it as a Marker in a 1-based Collection, and
' then asks for a note through either an inline text box or a modal options dialog, depending on
' whether SetOptions supplied any options. The text box, list box and dialog handlers write the
' note onto the marker at _currIndex and report it through the Annotated or NotAnnotated events.
' Redraw reloads the image file and repaints every marker numbered by its position, so anything
' that removes marks relies on it to renumber the picture. ItemsStringArray and DrawFromMemory
' turn the markers into three delimited strings and back.
Imports System.IO

Public Class QualaVelGraphics
    Public Event Annotated(ByVal Text As String)
    Public Event Reannotated(ByVal Text As String, ByVal ItemNumber As Integer)
    Public Event NotAnnotated()
    Public Event SelectionEscaped()

    ''' <summary>
    ''' One placed mark: the square that bounds its circle, a 0-based ordinal, the note chosen for
    ''' it and a second free text set through SetAdditionalText or AddCustomText.
    ''' </summary>
    Protected Class Marker
        Private _r As Rectangle
        Private _i As Integer
        Private _s As String
        Private _at As String

        Private Sub WriteDiagnostics(ByVal ex As String)
        End Sub

        Public Sub New(ByVal Rect As Rectangle, ByVal Oridnal As Integer)
            Try
                _r = Rect
                _i = Oridnal
            Catch ex As Exception
                WriteDiagnostics("JalriTo.QualaVelGraphics.New - Error: " & ex.Message)
            End Try
        End Sub

        Public ReadOnly Property Rect() As Rectangle
            Get
                Return _r
            End Get
        End Property

        ''' <summary>
        ''' 0-based, so the number a user sees for a mark is Ordinal + 1; AddCustomText matches on
        ''' that shown number.
        ''' </summary>
        Public ReadOnly Property Ordinal() As Integer
            Get
                Return _i
            End Get
        End Property

        Public Property AdditionalText() As String
            Get
                Return _at
            End Get
            Set(ByVal Value As String)
                _at = Value
            End Set
        End Property

        Public Property Annotation() As String
            Get
                Return _s
            End Get
            Set(ByVal Value As String)
                _s = Value
            End Set
        End Property

        ''' <summary>
        ''' RemoveAt uses this to close the gap left by a removed mark.
        ''' </summary>
        Public Sub SetOrdinal(ByVal NewNumber As Integer)
            Try
                _i = NewNumber
            Catch ex As Exception
                WriteDiagnostics("JalriTo.QualaVelGraphics.SetOrdinal - Error: " & ex.Message)
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' DrawCircle maps these to circle diameters of 50, 30 and 20 pixels.
    ''' </summary>
    Public Enum PenSizes
        Large
        Medium
        Small
    End Enum

    ''' <summary>
    ''' Markers in click order. Collection indexes start at 1, so a mark's position here is also the
    ''' number Redraw paints on it.
    ''' </summary>
    Private _register As New Collection
    Private _originalImage As Image
    Private _pic As PictureBox
    Private WithEvents _tb As New TextBox
    Private WithEvents _cb As New ListBox
    Private _thisTB As TextBox
    Private _thisCB As ListBox
    ''' <summary>
    ''' Register position of the mark whose note is being entered; every edit handler writes to
    ''' _register(_currIndex).
    ''' </summary>
    Private _currIndex As Integer
    Private _options() As String
    ''' <summary>
    ''' True only when SetOptions loaded at least one option; DrawCircle then opens the options
    ''' dialog instead of the text box.
    ''' </summary>
    Private _useOptions As Boolean = False
    Private _currXY As Point = New Point
    Private _imgFile As String = String.Empty
    Private _imgName As String = "VehicleBlueprint.png"
    Private _imageClean As Image  ' This is the image without reference markers on it
    Private _appPath As String = String.Empty
    Private WithEvents _optsForm As New frmCustomerVehicleGraphicsOptions
    Private _parentForm As Form
    ''' <summary>
    ''' Set by the dialog's Escaped handler so a TextSelected raised later in the same dialog
    ''' session reports no Annotated event; PopUpOptions clears it.
    ''' </summary>
    Private _escaped As Boolean

    ''' <summary>
    ''' Setting the name only reloads the clean image; the picture box keeps showing its current
    ''' image until Redraw or Reset reloads from the new _imgFile.
    ''' </summary>
    Public Property ImageFileName As String
        Get
            Return _imgName
        End Get
        Set(value As String)
            _imgName = value
            _imgFile = Path.GetDirectoryName(Application.ExecutablePath) & "\" & value
            ' reload the image
            _imageClean = Image.FromFile(Path.GetDirectoryName(Application.ExecutablePath) & "\" & value)
        End Set
    End Property


    Private Sub WriteDiagnostics(ByVal MsgBox As String)
    End Sub

    ''' <summary>
    ''' Any failure, including the missing-file check below, is reported and rethrown, so a caller
    ''' never gets a half-built instance. ImageName defaults to the class's own image name when left
    ''' empty.
    ''' </summary>
    Public Sub New(ByRef PicBox As PictureBox, ByVal ParentForm As Form, Optional ImageName As String = "")
        Try
            _appPath = Path.GetDirectoryName(Application.ExecutablePath)         ' The app's folder
            If ImageName = "" Then
                ImageName = _imgName
            End If
            ' The image is always looked up in the executable's folder, not the current directory.
            _imgFile = _appPath & "\" & ImageName
            ' The exception is caught below, reported, and passed on to the caller.
            If Not File.Exists(_imgFile) Then
                Throw New System.IO.FileNotFoundException($"The image file {_imgName} cannot be found on this machine!")
            End If

            _imgName = ImageName
            _pic = PicBox
            _parentForm = ParentForm
            _originalImage = PicBox.Image

            _tb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            _tb.Width = 150
            _tb.Visible = False
            _cb.Width = 100
            _cb.Visible = False
            _cb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            _cb.Cursor = Cursors.Default
            ' Produce a clean image with no marker numbers - to be used when mark count is 0 - cheaper than just redrawing
            _imageClean = Image.FromFile(_imgFile)
            _pic.Image = _imageClean
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.New - Error: " & ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Options go both to the dialog and to the hidden list box. An empty array leaves _useOptions
    ''' False, so later marks fall back to the text box.
    ''' </summary>
    Public Sub SetOptions(ByVal Options() As String)
        Try
            _optsForm.Opts = Options

            _cb.Items.Clear()
            For Each Opt In Options
                _cb.Items.Add(Opt)
            Next
            _useOptions = (_cb.Items.Count > 0)
            ' About 16 pixels per entry, e.g. five options give an 80-pixel list.
            _cb.Height = _cb.Items.Count * 16
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.SetOptions - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' X and Y are the circle's top-left corner. The number painted is the count before this mark
    ''' plus one, which matches the position RegisterClick gives the new mark.
    ''' </summary>
    Public Sub DrawCircle(ByVal X As Integer, ByVal Y As Integer, ByVal Size As PenSizes)
        Try
            ' While a text box or list box edit is still open, further clicks are ignored, so
            ' _currIndex cannot be moved under an unfinished note.
            If _tb.Visible Or _cb.Visible Then Return
            Dim W As Integer
            Dim H As Integer
            Dim ff As FontFamily = New FontFamily("Microsoft Sans Serif")
            Dim fnt As Font = New Font(ff, 14, FontStyle.Bold)
            Dim br As SolidBrush = New SolidBrush(Color.Blue)
            Dim pn As Pen = New Pen(Color.Blue)
            Dim idx As Integer
            br.Color = Color.Red
            ' Any unlisted value falls back to the small 20-pixel circle.
            Select Case Size
                Case PenSizes.Large
                    W = 50
                    H = 50
                Case PenSizes.Medium
                    W = 30
                    H = 30
                Case PenSizes.Small
                    W = 20
                    H = 20
                Case Else
                    W = 20
                    H = 20
            End Select
            ' Paints straight onto the displayed image; Redraw later discards these strokes by
            ' reloading the file.
            Dim gf As Graphics = Graphics.FromImage(_pic.Image)
            ' With two marks already present, idx is 3, and after RegisterClick the new mark sits
            ' at _register(3), so the same value serves as shown number and edit index.
            idx = _register.Count + 1
            gf.FillEllipse(br, X, Y, H, W)
            gf.DrawEllipse(pn, New Rectangle(X, Y, H, W))
            ' The number is placed to the left of the circle: for a 30-pixel circle at X = 100 the
            ' text starts at X = 74.
            gf.DrawString(idx.ToString, fnt, br, X + 4 - H, Y + 2)
            _pic.Refresh()
            gf.Dispose()
            fnt.Dispose()
            ff.Dispose()
            br.Dispose()
            pn.Dispose()

            ' The mark must be registered before the prompt opens, because the prompt's handlers
            ' write to _register(idx).
            RegisterClick(X, Y, W, H)

            If _useOptions Then
                ' The dialog is modal, so its TextSelected or Escaped handler runs before this
                ' call returns.
                PopUpOptions(X, Y, idx)
            Else
                PopUpText(X, Y, idx)
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.DrawCircle - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ord must be the register position of the mark being annotated. The box is placed 15 pixels
    ''' right of and below the click and stays until Enter or loss of focus.
    ''' </summary>
    Public Sub PopUpText(ByVal x As Integer, ByVal y As Integer, ByVal Ord As Integer)
        Try
            _tb.Left = x + 15
            _tb.Top = y + 15
            _tb.Text = String.Empty
            _pic.Controls.Add(_tb)
            _thisTB = DirectCast(_pic.Controls(0), TextBox)
            _tb.Visible = True
            ' Focus is needed so the LostFocus handler fires when the user clicks away.
            _tb.Focus()
            _currIndex = Ord
            _currXY.X = x
            _currXY.Y = y
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.PopUpText - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the picture from the image file and the register alone, so it reflects removals and
    ''' renumbers marks by position; each mark is reported again through Reannotated with its new
    ''' number.
    ''' </summary>
    Public Sub Redraw()
        Try
            Dim idx As Integer
            Dim ff As FontFamily = New FontFamily("Microsoft Sans Serif")
            Dim fnt As Font = New Font(ff, 14, FontStyle.Bold)
            Dim fnt_brush As Brush = Brushes.Blue
            Dim fnt_brush2 As SolidBrush = New SolidBrush(Color.Blue)
            Dim pn As Pen = New Pen(Color.Blue)
            fnt_brush2.Color = Color.Red
            _pic.SuspendLayout()
            ' The old image is disposed only after the new one is in place, so the picture box
            ' never holds a disposed image.
            Dim oldImg As Image = _pic.Image
            _pic.Image = Image.FromFile(_imgFile)
            If oldImg IsNot Nothing Then oldImg.Dispose()
            _pic.ResumeLayout()

            Dim m As Marker
            Dim gf As Graphics = Graphics.FromImage(_pic.Image)
            ' The number drawn is the loop position X, not the stored Ordinal, so after a removal
            ' the numbers close up to 1, 2, 3 and so on.
            For X As Integer = 1 To _register.Count
                Dim p As PictureBox = _pic
                m = CType(_register(X), Marker)
                gf.FillEllipse(fnt_brush2, m.Rect.X, m.Rect.Y, m.Rect.Width, m.Rect.Height)
                gf.DrawEllipse(pn, m.Rect)
                gf.DrawString(X.ToString, fnt, fnt_brush2, m.Rect.X + 4 - m.Rect.Width, m.Rect.Y + 2)
                RaiseEvent Reannotated(m.Annotation, X)
            Next
            gf.Dispose()
            fnt.Dispose()
            ff.Dispose()
            fnt_brush2.Dispose()
            pn.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.Redraw - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ItemNumber is a 1-based register position. With three marks, RemoveAt(2) keeps the first and
    ''' third with ordinals 0 and 1. A number outside the range removes nothing.
    ''' </summary>
    Public Sub RemoveAt(ByVal ItemNumber As Integer)
        Try
            Dim r As New Collection
            For Item = 1 To _register.Count
                If Item <> ItemNumber Then
                    Dim m As Marker = CType(_register(Item), Marker)
                    ' Ordinals become each kept mark's new 0-based position, as RegisterClick
                    ' assigns them.
                    m.SetOrdinal(r.Count)
                    r.Add(m)
                End If
            Next
            ' The picture is not repainted here; callers call Redraw to remove the circle and
            ' renumber the rest.
            _register = r
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.RemoveAt - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Records the edit target before showing the dialog, since the dialog's handlers run during
    ''' ShowDialog and read _currIndex.
    ''' </summary>
    Public Sub PopUpOptions(ByVal x As Integer, ByVal y As Integer, ByVal Ord As Integer)
        Try
            _escaped = False          ' Not escaped
            _currIndex = Ord
            _currXY.X = x
            _currXY.Y = y
            ' Converts the click point to screen coordinates by adding the form's and picture
            ' box's offsets, then shifts the dialog 32 pixels down and right of the mark.
            _optsForm.Top = y + _parentForm.Top + _pic.Top + 32
            _optsForm.Left = x + _parentForm.Left + _pic.Left + 32
            _optsForm.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.PopUpOptions - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' IndexNo is 1-based. An index above the count or an empty register gives an empty string;
    ''' zero or a negative index makes the Collection throw, and the catch returns Nothing.
    ''' </summary>
    Public Function GetAnnotation(ByVal IndexNo As Integer)
        Try
            Dim retVal As String = String.Empty
            If _register.Count > 0 AndAlso IndexNo <= _register.Count Then
                retVal = CType(_register(IndexNo), Marker).Annotation
            End If
            Return retVal
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.GetAnnotation - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses the same 1-based bounds as GetAnnotation; an out-of-range index above the count is
    ''' ignored.
    ''' </summary>
    Public Sub SetAdditionalText(ByVal IndexNo As Integer, ByVal Text As String)
        Try
            If _register.Count > 0 AndAlso IndexNo <= _register.Count Then
                CType(_register(IndexNo), Marker).AdditionalText = Text
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.SetAdditionalText - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same index rules and return values as GetAnnotation, for the second text.
    ''' </summary>
    Public Function GetAdditionalText(ByVal IndexNo As Integer)
        Try
            Dim retVal As String = String.Empty
            If _register.Count > 0 AndAlso IndexNo <= _register.Count Then
                retVal = CType(_register(IndexNo), Marker).AdditionalText
            End If
            Return retVal
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.GetAdditionalText - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Sub AddCustomText(ByVal Text As String, ByVal ItemNo As String)
        Try
            For X As Integer = 1 To _register.Count
                ' Matches on the stored Ordinal plus one, which is the number shown, and updates
                ' only the first match.
                If (CType(_register(X), Marker).Ordinal + 1).ToString = ItemNo Then
                    CType(_register(X), Marker).AdditionalText = Text
                    Exit For
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.AddCustomText - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns three parallel strings, one per kind of data, each joining its marks with Chr(253).
    ''' With no marks all three are empty. The result is meant to be fed back to DrawFromMemory.
    ''' </summary>
    Public Function ItemsStringArray() As String()
        Try
            Dim BoxXY As New System.Text.StringBuilder
            Dim BoxTxt As New System.Text.StringBuilder
            Dim BoxCustomText As New System.Text.StringBuilder
            Dim DataToReturn(0 To 2) As String

            For Item = 1 To _register.Count
                Dim lt As Marker = CType(_register(Item), Marker)
                ' Fields are joined with Chr(252) in the order X, Y, width, width again, ordinal;
                ' a 30-pixel mark at (40, 60) with ordinal 0 gives 40, 60, 30, 30 and 0.
                ' DrawFromMemory reads the fourth field as the height.
                Dim xy As String = lt.Rect.X & Chr(252) & lt.Rect.Y & Chr(252) & lt.Rect.Width & Chr(252) & lt.Rect.Width & Chr(252) & lt.Ordinal.ToString          ' Save the rectangle based on the xy coordinates of the first corner (top left) and its width
                Dim ant As String = lt.Annotation
                ' Separators go before every mark except the first, keeping the three lists
                ' aligned even when a note is empty.
                If BoxXY.Length > 0 Then
                    BoxXY.Append(Chr(253))
                    BoxTxt.Append(Chr(253))
                    BoxCustomText.Append(Chr(253))
                End If
                BoxXY.Append(xy)
                BoxTxt.Append(ant)
                BoxCustomText.Append(lt.AdditionalText)
            Next

            DataToReturn(0) = BoxXY.ToString
            DataToReturn(1) = BoxTxt.ToString
            DataToReturn(2) = BoxCustomText.ToString
            Return DataToReturn
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.ItemsStringArray - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaces all current marks with those held in a string array from ItemsStringArray, then
    ''' repaints. DataIn must have at least three elements.
    ''' </summary>
    Public Sub DrawFromMemory(ByVal DataIn() As String)
        Try
            Dim a() As String = DataIn(0).Split(Chr(253))
            Dim t() As String = DataIn(1).Split(Chr(253))
            Dim ct() As String = DataIn(2).Split(Chr(253))
            Dim upper As Integer = a.Length - 1

            ' The register is replaced before parsing, so marks that were on screen are dropped
            ' even if every entry fails.
            _register = New Collection
            For X As Integer = 0 To upper
                ' A malformed entry, or one with no matching note or text, is skipped silently. An
                ' empty first string splits into one empty entry, fails CInt and leaves the
                ' register empty.
                Try ' Not always there
                    Dim b() As String = a(X).Split(Chr(252))
                    Dim rectangle As Rectangle = New Rectangle(CInt(b(0)), CInt(b(1)), CInt(b(2)), CInt(b(3)))
                    Dim m As New Marker(rectangle, CInt(b(4)))
                    m.Annotation = t(X).ToString
                    m.AdditionalText = ct(X).ToString
                    _register.Add(m)
                Catch : End Try
            Next
            ' Redraw repaints from the file, so the restored marks are numbered by their restored
            ' position, not by the saved ordinal.
            Redraw()        ' Redraws from "memory"
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.DrawFromMemory - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the most recent mark by position and repaints; with no marks it does nothing.
    ''' </summary>
    Public Sub UndoLast()
        Try
            If _register.Count > 0 Then
                ' Collection.Remove with the count removes the last item, because positions start
                ' at 1.
                _register.Remove(_register.Count)
                Redraw()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.UndoLast - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the Marker for a newly drawn circle and appends it.
    ''' </summary>
    Private Sub RegisterClick(ByVal x As Integer, ByVal y As Integer, ByVal H As Integer, ByVal W As Integer)
        Try
            Dim rect As Rectangle = New Rectangle(x, y, W, H)
            ' The count before adding becomes the 0-based ordinal: the first mark gets 0, the
            ' third gets 2.
            Dim itm As Integer = _register.Count
            Dim marker As New Marker(rect, itm)
            _register.Add(marker)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.RegisterClick - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property MarkCount() As Integer
        Get
            Return _register.Count
        End Get
    End Property

    ''' <summary>
    ''' Clears every mark and shows the image loaded from _imgFile, the file set at construction or
    ''' by ImageFileName.
    ''' </summary>
    Public Sub Reset(Optional ImageName As String = "VehicleBlueprint.png")
        Try
            _pic.SuspendLayout()
            _register = New Collection
            _pic.Image = Image.FromFile(_imgFile)
            _pic.ResumeLayout()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics.Reset - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Losing focus stores the text on the marker and reports it, as pressing Enter does.
    ''' </summary>
    Private Sub _tb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _tb.LostFocus
        ' Runs both when the user clicks away and when the Enter handler hides the box. An empty
        ' box raises NotAnnotated and leaves the mark's note as it was.
        Try
            _tb.Visible = False
            If _tb.Text.Length <> 0 Then
                CType(_register(_currIndex), Marker).Annotation = _tb.Text.Trim
                RaiseEvent Annotated(_tb.Text)
            Else
                RaiseEvent NotAnnotated()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics._tb_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter commits the trimmed text even when it is empty, so a blank entry clears the mark's
    ''' note.
    ''' </summary>
    Private Sub _tb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _tb.KeyDown
        Try
            If e.KeyCode = Windows.Forms.Keys.Enter Then
                Dim txt As String = _tb.Text.Trim
                CType(_register(_currIndex), Marker).Annotation = txt
                ' Emptied first, so the LostFocus that hiding the box raises does not report the
                ' note a second time.
                _tb.Text = String.Empty
                _tb.Visible = False
                If txt.Length <> 0 Then
                    RaiseEvent Annotated(txt)
                Else
                    RaiseEvent NotAnnotated()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics._tb_KeyDown - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking away from the list stores the selected text if any marks exist, but reports only an
    ''' empty choice; a non-empty one raises no Annotated event.
    ''' </summary>
    Private Sub _cb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cb.LostFocus
        Try
            Dim txt As String = _cb.Text.Trim
            If _register.Count > 0 Then
                CType(_register(_currIndex), Marker).Annotation = txt
            End If
            _cb.Visible = False
            If txt.Length = 0 Then
                RaiseEvent NotAnnotated()
            End If
        Catch ex As Exception
            ' Both boxes are hidden on failure so DrawCircle's visibility guard does not block
            ' further clicks.
            _tb.Visible = False
            _cb.Visible = False
            WriteDiagnostics("JalriTo.QualaVelGraphics._cb_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same commit rules as the list's double-click, triggered by Enter.
    ''' </summary>
    Private Sub _cb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _cb.KeyDown
        Try
            If e.KeyCode = Windows.Forms.Keys.Enter Then
                Dim txt As String = _cb.Text.Trim
                If _register.Count > 0 Then
                    CType(_register(_currIndex), Marker).Annotation = txt
                End If
                _cb.Visible = False
                If txt.Length <> 0 Then
                    RaiseEvent Annotated(txt)
                Else
                    RaiseEvent NotAnnotated()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics._cb_KeyDown - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A double-click picks the item under the pointer and reports it as Annotated, or as
    ''' NotAnnotated when the text is blank.
    ''' </summary>
    Private Sub _cb_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cb.DoubleClick
        Try
            Dim txt As String = _cb.Text.Trim
            CType(_register(_currIndex), Marker).Annotation = txt
            _cb.Visible = False
            If txt.Length <> 0 Then
                RaiseEvent Annotated(txt)
            Else
                RaiseEvent NotAnnotated()
            End If
        Catch ex As Exception
            ' Hidden here too so an error cannot leave the picture refusing new clicks.
            _tb.Visible = False
            _cb.Visible = False
            WriteDiagnostics("JalriTo.QualaVelGraphics._cb_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs while the modal dialog is open. The note is stored even after an escape, but Annotated
    ''' is only raised when the dialog was not escaped.
    ''' </summary>
    Private Sub _optsForm_TextSelected(ByVal Text As String) Handles _optsForm.TextSelected
        Try
            CType(_register(_currIndex), Marker).Annotation = Text
            If Text.Length <> 0 Then
                If Not _escaped Then
                    RaiseEvent Annotated(Text)
                End If
            Else
                RaiseEvent NotAnnotated()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics._optsForm_TextSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escape cancels the mark DrawCircle just added: it is removed, listeners are told, and Redraw
    ''' erases its circle from the image.
    ''' </summary>
    Private Sub _optsForm_Escaped() Handles _optsForm.Escaped
        Try
            _register.Remove(_register.Count)          ' We need to delete the event mark, which is the last item
            RaiseEvent SelectionEscaped()
            Redraw()
            ' Set last, after Redraw, so any later TextSelected in this dialog session is not
            ' reported as Annotated.
            _escaped = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.QualaVelGraphics._optsForm_Escaped - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub _optsForm_ClosingDown() Handles _optsForm.ClosingDown
    End Sub
End Class
