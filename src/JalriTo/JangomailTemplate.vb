''' <summary>
''' Holds a three-part email template of header, body and footer, each with its own font, size,
''' colour and bold settings, plus a subject, an optional logo and a horizontal rule. It converts
''' the template between a server record, HTML and plain text. The constructor reads the nine-field
''' record and builds the HTML at once. Setters change fields without rebuilding it, so rawHTML can
''' be stale until GenerateHtml recompiles it and writes the page to disk. WriteBackRec turns the
''' fields back into the same record layout, and because the only constructor takes that record,
''' every subclass has to pass one.
''' </summary>
Public MustInherit Class JangomailTemplate
    Private _headerText As String = String.Empty
    Private _bodyText As String = String.Empty
    Private _footerText As String = String.Empty

    Private _headerColour As String = String.Empty
    Private _bodyColour As String = String.Empty
    Private _footerColour As String = String.Empty

    Private _headerFont As String = String.Empty
    Private _bodyFont As String = String.Empty
    Private _footerFont As String = String.Empty

    Private _headerFontSize As String = String.Empty
    Private _bodyFontSize As String = String.Empty
    Private _footerFontSize As String = String.Empty

    Private _hr As Boolean = False
    Private _hdrBold As Boolean = False
    Private _bodyBold As Boolean = False
    Private _footBold As Boolean = False

    Private _jmUserName As String = String.Empty
    Private _logo As String = String.Empty
    ''' <summary>
    ''' Base address of hosted client images; CompileHtml appends a slash, jmID, /Images/ and the
    ''' logo filename to it.
    ''' </summary>
    Private _logoUrl As String = "http://img.jangomail.com/Clients/"
    ''' <summary>
    ''' Stored as the HTML align word; the logoAlign property exposes it as 0, 1 or 2.
    ''' </summary>
    Private _logoAlign As String = "left"
    Private _subject As String = String.Empty

    ''' <summary>
    ''' Last HTML produced by CompileHtml; stays empty until the constructor completes or
    ''' GenerateHtml runs.
    ''' </summary>
    Private _rawHtml As String = String.Empty

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    'READ-ONLY Properties
    Public ReadOnly Property rawHTML() As String
        Get
            Return _rawHtml
        End Get
    End Property

    Public ReadOnly Property plainText() As String
        Get
            ' Sections are separated by one blank line each; header Hi, body Text and an empty
            ' footer give Hi, two line breaks, Text, two line breaks.
            Return _headerText & vbCrLf & vbCrLf & _bodyText & vbCrLf & vbCrLf & footerText
        End Get
    End Property

    ''' <summary>
    ''' Maps the stored word to a number: left is 0, middle is 1, and any other word, including a
    ''' blank or unexpected value read from the server, reads as 2; setting any number other than 0
    ''' or 1 stores right.
    ''' </summary>
    Public Property logoAlign() As Integer
        Get
            Select Case _logoAlign.ToLower
                Case "left"
                    Return 0
                Case "middle"
                    Return 1
                Case Else
                    Return 2
            End Select
        End Get
        Set(ByVal value As Integer)
            Select Case value
                Case 0
                    _logoAlign = "left"
                Case 1
                    _logoAlign = "middle"
                Case Else
                    _logoAlign = "right"
            End Select
        End Set
    End Property

    Public Property headerText() As String
        Get
            Return _headerText
        End Get
        Set(ByVal Value As String)
            _headerText = Value
        End Set
    End Property

    Public Property headerBold() As Boolean
        Get
            Return _hdrBold
        End Get
        Set(ByVal Value As Boolean)
            _hdrBold = Value
        End Set
    End Property

    Public Property headerColour() As String
        Get
            Return _headerColour
        End Get
        Set(ByVal Value As String)
            _headerColour = Value
        End Set
    End Property

    Public Property headerFont() As String
        Get
            Return _headerFont
        End Get
        Set(ByVal Value As String)
            _headerFont = Value
        End Set
    End Property

    Public Property headerFontSize() As String
        Get
            Return _headerFontSize
        End Get
        Set(ByVal Value As String)
            _headerFontSize = Value
        End Set
    End Property

    Public Property useHorizontalRule() As Boolean
        Get
            Return _hr
        End Get
        Set(ByVal Value As Boolean)
            _hr = Value
        End Set
    End Property

    Public Property bodyText() As String
        Get
            Return _bodyText
        End Get
        Set(ByVal Value As String)
            _bodyText = Value
        End Set
    End Property

    Public Property bodyFont() As String
        Get
            Return _bodyFont
        End Get
        Set(ByVal Value As String)
            _bodyFont = Value
        End Set
    End Property

    Public Property bodyFontSize() As String
        Get
            Return _bodyFontSize
        End Get
        Set(ByVal Value As String)
            _bodyFontSize = Value
        End Set
    End Property

    Public Property bodyColour() As String
        Get
            Return _bodyColour
        End Get
        Set(ByVal Value As String)
            _bodyColour = Value
        End Set
    End Property

    Public Property bodyBold() As Boolean
        Get
            Return _bodyBold
        End Get
        Set(ByVal Value As Boolean)
            _bodyBold = Value
        End Set
    End Property

    Public Property footerText() As String
        Get
            Return _footerText
        End Get
        Set(ByVal Value As String)
            _footerText = Value
        End Set
    End Property

    Public Property footerFont() As String
        Get
            Return _footerFont
        End Get
        Set(ByVal Value As String)
            _footerFont = Value
        End Set
    End Property

    Public Property footerFontSize() As String
        Get
            Return _footerFontSize
        End Get
        Set(ByVal Value As String)
            _footerFontSize = Value
        End Set
    End Property

    Public Property footerColour() As String
        Get
            Return _footerColour
        End Get
        Set(ByVal Value As String)
            _footerColour = Value
        End Set
    End Property

    Public Property footerBold() As Boolean
        Get
            Return _footBold
        End Get
        Set(ByVal Value As Boolean)
            _footBold = Value
        End Set

    End Property

    Public Property subject() As String
        Get
            Return _subject
        End Get
        Set(ByVal Value As String)
            _subject = Value
        End Set
    End Property

    Public Property logoFilename() As String
        Get
            Return _logo
        End Get
        Set(ByVal Value As String)
            _logo = Value
        End Set
    End Property

    Public Property jmID() As String
        Get
            Return _jmUserName
        End Get
        Set(ByVal Value As String)
            _jmUserName = Value
        End Set
    End Property

    ''' <summary>
    ''' Fields are joined by Chr(254) and values within a field by Chr(253). Line breaks in text
    ''' become Chr(253) so each text line is its own value, and booleans are written as 1 or 0. A
    ''' header styled Arial, 1.2, red, bold, with no rule, gives field 3 as Arial, 1.2, red, 1, 0.
    ''' </summary>
    Public Function WriteBackRec() As String
        ' writes the contents of this class to a dms record

        Try
            Dim AM As String = Chr(254) ' separate multiple values
            Dim VM As String = Chr(253) ' separate multiple sub values

            ' The order matters to the constructor: 1 subject, 2 header text, 3 header style with
            ' rule flag, 4 body text, 5 body style, 6 footer text, 7 footer style, 8 jm user name,
            ' 9 logo filename and align word.
            Dim rec As String = String.Join(AM, New String() {_subject, headerText.Replace(vbCrLf, VM),
                _headerFont & VM & _headerFontSize & VM & _headerColour & VM & IIf(_hdrBold, "1", "0") & VM & IIf(_hr, "1", "0"),
                _bodyText.Replace(vbCrLf, VM), bodyFont & VM & _bodyFontSize & VM & _bodyColour & VM & IIf(_bodyBold, "1", "0"),
                _footerText.Replace(vbCrLf, VM), _footerFont & VM & _footerFontSize & VM & _footerColour & VM & IIf(_footBold, "1", "0"),
                _jmUserName, _logo & VM & _logoAlign})

            Return rec

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.WriteBackRec - Error: " & ex.Message)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Reads the positions WriteBackRec writes, and the second number picks the value inside a
    ''' field. If a read throws, the exception goes to WriteDiagnostics, later fields keep their
    ''' defaults and CompileHtml is skipped, leaving rawHTML empty.
    ''' </summary>
    Sub New(ByVal ServerData As PrideRel.DynamicArray)
        ' class constructor

        Dim tmp As Integer

        Try
            ' rulebook
            Integer.TryParse(ServerData.Extract(3, 3), tmp)
            Integer.TryParse(ServerData.Extract(5, 3), tmp)
            Integer.TryParse(ServerData.Extract(7, 3), tmp)

            ' set private local vars
            _subject = ServerData.Extract(1)

            ' Value marks inside a text field separate lines. Turning them into
            ' Environment.NewLine, which is vbCrLf on Windows, lets CompileHtml and WriteBackRec
            ' find the breaks again, because both look for vbCrLf.
            _headerText = ServerData.Extract(2).Replace(Chr(253), Environment.NewLine)
            _bodyText = ServerData.Extract(4).Replace(Chr(253), Environment.NewLine)
            _footerText = ServerData.Extract(6).Replace(Chr(253), Environment.NewLine)

            ' header
            _headerFont = ServerData.Extract(3, 1)
            _headerFontSize = ServerData.Extract(3, 2)
            _headerColour = ServerData.Extract(3, 3)
            ' Only the exact string 1 counts as true; 0, blank or anything else reads as false.
            _hdrBold = ServerData.Extract(3, 4) = "1"
            _hr = ServerData.Extract(3, 5) = "1"

            ' body
            _bodyFont = ServerData.Extract(5, 1)
            _bodyFontSize = ServerData.Extract(5, 2)
            _bodyColour = ServerData.Extract(5, 3)
            _bodyBold = ServerData.Extract(5, 4) = "1"

            ' footer
            _footerFont = ServerData.Extract(7, 1)
            _footerFontSize = ServerData.Extract(7, 2)
            _footerColour = ServerData.Extract(7, 3)
            _footBold = ServerData.Extract(7, 4) = "1"

            ' jm username
            _jmUserName = ServerData.Extract(8)

            ' logo
            _logo = ServerData.Extract(9, 1)
            ' Stored as read, so an unexpected word reaches the HTML align attribute unchanged
            ' while logoAlign reports it as 2.
            _logoAlign = ServerData.Extract(9, 2)

            ' create html
            CompileHtml()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
        End Try

    End Sub

    Public Function GenerateHtml() As String
        ' create an html file and return the file name / url

        Try
            ' Recompiles first so that changes made through setters since construction appear in
            ' the file.
            CompileHtml()

            ' The page always goes to jmail.html in the executable's folder, replacing any earlier
            ' copy because StreamWriter overwrites by default; the full path is returned, or
            ' Nothing if writing throws.
            Dim filepath As String = System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath) & "\jmail.html"
            Dim w As New System.IO.StreamWriter(filepath)
            w.Write(_rawHtml)
            w.Close()

            Return filepath

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.GenerateHtml - Error: " & ex.Message)
            Return Nothing
        End Try


    End Function


    ''' <summary>
    ''' Builds the page as one table, row by row: a top spacer, the logo or a spacer, the header, an
    ''' optional rule, a spacer, the body, a spacer and the footer. In each text section vbCrLf
    ''' becomes a br tag.
    ''' </summary>
    Private Sub CompileHtml()
        ' create the html rendition

        Try
            ' An empty full-width row used as vertical spacing between sections.
            Dim vrule As String = "<tr><td colspan=""2"">&nbsp;</td></tr>"

            Dim sl As String = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Strict//EN""" & """http://www.w3.org/TR/xhtml1/DTD/xhtml1-strict.dtd"">" & _
            "<html xmlns=""http://www.w3.org/1999/xhtml"">" & _
            "<body>"

            ' One inline style per section, with the font size taken as a multiple in em; Arial,
            ' 1.2, navy and bold give font-family: Arial; color:navy; font-weight: bold;
            ' font-size: 1.2em;.
            Dim hs As String = "style=""font-family: " & _headerFont & "; color:" & _headerColour & "; font-weight: " & IIf(_hdrBold, "bold", "normal") & "; " & "font-size: " & _headerFontSize & "em;" & """"
            Dim bs As String = "style=""font-family: " & _bodyFont & "; color:" & _bodyColour & "; font-weight: " & IIf(_bodyBold, "bold", "normal") & "; " & "font-size: " & _bodyFontSize & "em;" & """"
            Dim fs As String = "style=""font-family: " & _footerFont & "; color:" & _footerColour & "; font-weight: " & IIf(_footBold, "bold", "normal") & "; " & "font-size: " & _footerFontSize & "em;" & """"

            Dim output As String = "<table width=""100%"">"
            output = output & "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>" ' extra space at top

            ' A non-empty filename converts to True; an empty one gets a spacer row instead, so
            ' both cases add exactly one row.
            If _logo.Length Then
                output = output & "<tr><td colspan=""2"" align=""" & _logoAlign & """><img align=""" & _logoAlign & """ src=""" & _logoUrl & "/" & _jmUserName & "/Images/" & _logo & """ alt="""" /></td></tr>"
            Else
                output = output & "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>"
            End If

            output = output & "<tr><td colspan=""2"" " & hs & ">" & _headerText.Replace(vbCrLf, "<br />") & "</td></tr>" ' header text

            ' The rule flag comes from value 5 of field 3, next to the header style.
            If _hr Then output = output & "<tr><td colspan=""2""><hr></td></tr>" ' is there a HR?
            output = output & vrule
            output = output & "<tr><td colspan=""2"" " & bs & ">" & _bodyText.Replace(vbCrLf, "<br />") & "</td></tr>" ' body text
            output = output & vrule
            output = output & "<tr><td colspan=""2"" " & fs & ">" & _footerText.Replace(vbCrLf, "<br />") & "</td></tr>"

            output = output & "</table>"
            sl = sl & output & "</body></html>"

            ' Assigned only after the whole page is built, so a failure keeps the previous HTML.
            _rawHtml = sl

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.CompileHtml - Error: " & ex.Message)
        End Try
    End Sub

End Class
