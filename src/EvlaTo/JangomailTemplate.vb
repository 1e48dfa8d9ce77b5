' Holds a three-section email newsletter template and renders it as one HTML table. Each of the
' header, body and footer has text, font, size, colour and a bold flag, and there is also an
' optional horizontal rule and logo. Templates arrive as server records split on the attribute
' mark, with value marks inside text fields standing for line breaks; the constructors unpack them
' and call CompileHtml, which also asks the server for the logo path prefix. WriteBackRec packs
' the current state back into an attribute-marked string, and GenerateHtml recompiles and writes
' the markup to a temp file. rawHTML exposes the last compiled markup, while plainText joins the
' three text sections.
Imports Navigator.Core.Common.Helpers

Public Class JangomailTemplate
    'Jangomail templates are only allowed 4 colours. See jangomail for predefined colours
    Dim _headerText As String = String.Empty
    Dim _bodyText As String = String.Empty
    Dim _footerText As String = String.Empty

    ''' <summary>
    ''' The fourth pre-defined colour
    ''' </summary>
    Dim _headerColour As String = String.Empty
    ''' <summary>
    ''' The first pre-defined colour
    ''' </summary>
    Dim _bodyColour As String = String.Empty
    ''' <summary>
    ''' The third pre-defined colour
    ''' </summary>
    Dim _footerColour As String = String.Empty
    Dim _headerFont As String = String.Empty
    Dim _bodyFont As String = String.Empty
    Dim _footerFont As String = String.Empty
    Dim _headerFontSize As String = String.Empty
    Dim _bodyFontSize As String = String.Empty
    Dim _footerFontSize As String = String.Empty
    Private _hr As Boolean = False
    Private _hdrBold As Boolean = False
    Private _bodyBold As Boolean = False
    Private _footBold As Boolean = False
    Dim _jmUserName As String = String.Empty
    Dim _jmIdNo As String = String.Empty
    Dim _logo As String = String.Empty
    Dim _logoUrl As String = "http://img.jangomail.com/Clients/"
    ''' <summary>
    ''' Stored as a word and placed directly into the HTML align attributes; the logoAlign property
    ''' exposes it as 0, 1 or 2.
    ''' </summary>
    Dim _logoAlign As String = "left"
    Dim _subject As String = String.Empty
    ''' <summary>
    ''' Filled only by CompileHtml once every rendering step succeeds, and kept unchanged otherwise.
    ''' </summary>
    Dim _rawHtml As String = String.Empty
    ''' <summary>
    ''' CompileHtml fetches the logo path prefix from the server while this is empty.
    ''' </summary>
    Dim _imgref As String = String.Empty

    Public ReadOnly Property rawHTML As String
        Get
            Return _rawHtml
        End Get
    End Property

    Public Property jangoIdNumber As String
        Get
            Return _jmIdNo
        End Get
        Set(value As String)
            _jmIdNo = value
        End Set
    End Property

    ''' <summary>
    ''' Produces header, a blank line, body, a blank line, then footer; for header "Hi", body "News"
    ''' and footer "Bye" the result is "Hi", CRLF, CRLF, "News", CRLF, CRLF, "Bye".
    ''' </summary>
    Public ReadOnly Property plainText As String
        Get
            Dim bt As String = _headerText & vbCrLf & vbCrLf 'header text
            Try
                'end line

                bt = bt & _bodyText & vbCrLf & vbCrLf
                'end line

                bt = bt & Me.footerText

            Catch ex As Exception
                frmDmsBase.LogError("DmsHtmlEmailTemplates_plainText - Error: " & ex.Message)
            End Try
            Return bt
        End Get
    End Property

    Public Property logoAlign As Integer
        Get
            Try
                ' The comparison ignores case, so "Left" gives 0 and "Middle" gives 1; "right" and
                ' any other word give 2.
                Select Case _logoAlign.ToLower
                    Case "left"
                        Return 0

                    Case "middle"
                        Return 1

                    Case Else
                        Return 2
                End Select
            Catch ex As Exception
                frmDmsBase.LogError("DmsHtmlEmailTemplates_logoAlign - Error: " & ex.Message)
                ' Falls back to 1 when the stored word cannot be read, for example when it is
                ' Nothing and ToLower throws.
                Return 1
            End Try
        End Get
        Set(value As Integer)
            Try
                ' 0 maps to "left" and 1 to "middle"; every other integer, such as -1 or 5,
                ' becomes "right".
                Select Case value

                    Case 0
                        _logoAlign = "left"

                    Case 1
                        _logoAlign = "middle"

                    Case Else
                        _logoAlign = "right"
                End Select
            Catch ex As Exception
                frmDmsBase.LogError("DmsHtmlEmailTemplates_logoAlign - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property headerText As String
        Get
            Return _headerText
        End Get
        Set(value As String)
            _headerText = value
        End Set
    End Property

    Public Property headerBold As Boolean
        Get
            Return _hdrBold
        End Get
        Set(value As Boolean)
            _hdrBold = value
        End Set
    End Property

    Public Property headerColour As String
        Get
            Return _headerColour
        End Get
        Set(value As String)
            _headerColour = value
        End Set
    End Property

    Public Property headerFont As String
        Get
            Return _headerFont
        End Get
        Set(value As String)
            _headerFont = value
        End Set
    End Property

    Public Property headerFontSize As String
        Get
            Return _headerFontSize
        End Get
        Set(value As String)
            _headerFontSize = value
        End Set
    End Property

    Public Property useHorizontalRule As Boolean
        Get
            Return _hr
        End Get
        Set(value As Boolean)
            _hr = value
        End Set
    End Property

    Public Property bodyText As String
        Get
            Return _bodyText
        End Get
        Set(value As String)
            _bodyText = value
        End Set
    End Property

    Public Property bodyFont As String
        Get
            Return _bodyFont
        End Get
        Set(value As String)
            _bodyFont = value
        End Set
    End Property

    Public Property bodyFontSize As String
        Get
            Return _bodyFontSize
        End Get
        Set(value As String)
            _bodyFontSize = value
        End Set
    End Property

    Public Property bodyColour As String
        Get
            Return _bodyColour
        End Get
        Set(value As String)
            _bodyColour = value
        End Set
    End Property

    Public Property bodyBold As Boolean
        Get
            Return _bodyBold
        End Get
        Set(value As Boolean)
            _bodyBold = value
        End Set
    End Property

    Public Property footerText As String
        Get
            Return _footerText
        End Get
        Set(value As String)
            _footerText = value
        End Set
    End Property

    Public Property footerFont As String
        Get
            Return _footerFont
        End Get
        Set(value As String)
            _footerFont = value
        End Set
    End Property

    Public Property footerFontSize As String
        Get
            Return _footerFontSize
        End Get
        Set(value As String)
            _footerFontSize = value
        End Set
    End Property

    Public Property footerColour As String
        Get
            Return _footerColour
        End Get
        Set(value As String)
            _footerColour = value
        End Set
    End Property

    Public Property footerBold As Boolean
        Get
            Return _footBold
        End Get
        Set(value As Boolean)
            _footBold = value
        End Set
    End Property

    ''' <summary>
    ''' Uses positions 1, 7 and 12, the same text positions the constructors read, so HtmlData must
    ''' hold at least 13 entries. With fewer entries the fields assigned before the failing index
    ''' keep their new values and no HTML is generated.
    ''' </summary>
    Public Sub AcceptInserts(HtmlData() As String)
        'Accepts redord data for and html email
        ' Index for headertext 1  bodytext 7 footertext 12
        Try
            _headerText = HtmlData(1).Replace(DorleVo.clsDmsData.VM, vbCrLf)
            _bodyText = HtmlData(7).Replace(DorleVo.clsDmsData.VM, vbCrLf)
            _footerText = HtmlData(12).Replace(DorleVo.clsDmsData.VM, vbCrLf)
            ' Recompiles and rewrites the temp HTML file; the file name GenerateHtml returns is
            ' not used here.
            Me.GenerateHtml()
        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_AcceptInserts - Error: " & ex.Message)
        End Try
    End Sub

    Public Property subject As String
        Get
            Return _subject
        End Get
        Set(value As String)
            _subject = value
        End Set
    End Property

    Public Property logoFilename As String
        Get
            Return _logo
        End Get
        Set(value As String)
            _logo = value
        End Set
    End Property

    Public Property jmID As String
        Get
            Return _jmUserName
        End Get
        Set(value As String)
            _jmUserName = value
        End Set
    End Property

    Public Function WriteBackRec() As String
        ' AM separates fields and VM separates values within a field, matching how the
        ' constructors split server data.
        Dim Am As String = DorleVo.clsDmsData.AM
        Dim Vm As String = DorleVo.clsDmsData.VM
        Dim Result As String
        ' Nine slots, indices 0 to 8; index 8 is never assigned, and String.Join treats Nothing as
        ' empty, so the result ends with a trailing attribute mark.
        Dim Components(8) As String
        Try

            'Return fields with attribute marks between values and line ends as value marks

            Components(0) = _subject
            Components(1) = headerText.Replace(vbCrLf, Vm)
            ' Style groups use value marks in the order font, size, colour, bold flag; the header
            ' group also appends the rule flag, and flags become "1" or "0".
            Components(2) = _headerFont & Vm & _headerFontSize & Vm & _headerColour & Vm & IIf(_hdrBold, "1", "0")
            Components(2) &= Vm & IIf(_hr, "1", "0")
            Components(3) = _bodyText.Replace(vbCrLf, Vm)
            Components(4) = bodyFont & Vm & _bodyFontSize & Vm & _bodyColour & Vm & IIf(_bodyBold, "1", "0")
            Components(5) = _footerText.Replace(vbCrLf, Vm)
            Components(6) = _footerFont & Vm & _footerFontSize & Vm & _footerColour & Vm & IIf(_footBold, "1", "0")
            ' The logo keeps its alignment word, such as "left", rather than the integer exposed
            ' by logoAlign.
            Components(7) = _logo & Vm & _logoAlign
            Result = String.Join(Am, Components)

        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_WriteBackRec - Error: " & ex.Message)
            ' Nothing, rather than a partial record, tells the caller the record could not be
            ' built.
            Result = Nothing

        End Try
        Return Result

    End Function

    Public Sub New(ServerData As String)
        'Send newsletter using server data, look in outstack concerns for server data format
        Dim rba() As String = ServerData.Split(CChar(DorleVo.clsDmsData.AM))
        Try  'subject plus all stuff the newsletter has
            ' The field positions are 0 subject, 1 header text, 2 to 6 header font, size, colour,
            ' bold and rule, 7 body text, 8 to 11 body style, 12 footer text, 13 to 16 footer
            ' style, 17 logo file and 18 alignment. A record needs at least 19 fields; with fewer,
            ' the remaining fields keep their defaults and no HTML is compiled.
            _subject = rba(0)
            _headerText = rba(1).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _bodyText = rba(7).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _footerText = rba(12).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _headerFont = rba(2)
            _headerFontSize = rba(3)
            _headerColour = rba(4)
            ' A flag is True only for exactly "1"; empty or any other value gives False.
            _hdrBold = rba(5) = "1"
            _hr = rba(6) = "1"
            _bodyFont = rba(8)
            _bodyFontSize = rba(9)
            _bodyColour = rba(10)
            _bodyBold = rba(11) = "1"
            _footerFont = rba(13)
            _footerFontSize = rba(14)
            _footerColour = rba(15)
            _footBold = rba(16) = "1"
            _jmUserName = ""
            _logo = rba(17)
            _logoAlign = rba(18)
            'Next is the logo which needs an authenticaion id
            Me.CompileHtml()
        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_New - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the same record layout as the single-argument constructor, but first stores JMID in
    ''' _jmIdNo and keeps the split inside the Try, so a bad ServerData is logged instead of thrown.
    ''' </summary>
    Public Sub New(ServerData As String, JMID As String)
        'Send newsletter using server data, look in outstack concerns for server data format
        'Also uses jangomail logo ref number
        Try
            _jmIdNo = JMID
            Dim rba() As String = ServerData.Split(CChar(DorleVo.clsDmsData.AM))
            _subject = rba(0)
            _headerText = rba(1).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _bodyText = rba(7).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _footerText = rba(12).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)
            _headerFont = rba(2)
            _headerFontSize = rba(3)
            _headerColour = rba(4)
            _hdrBold = rba(5) = "1"
            _hr = rba(6) = "1"
            _bodyFont = rba(8)
            _bodyFontSize = rba(9)
            _bodyColour = rba(10)
            _bodyBold = rba(11) = "1"
            _footerFont = rba(13)
            _footerFontSize = rba(14)
            _footerColour = rba(15)
            _footBold = rba(16) = "1"
            _jmUserName = ""
            _logo = rba(17)
            _logoAlign = rba(18)
            'Next is the logo which needs an authenticaion id
            Me.CompileHtml()
        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the single fixed file jmail.html in the temp documents folder on each call. The
    ''' writer is opened outside the Try, so failure to create the file reaches the caller, while a
    ''' failed write is only logged and the path is still returned.
    ''' </summary>
    Public Function GenerateHtml() As String
        'Writes raw html to temp folder and also returns file name written
        'Creates the html and saves updated template data as a side effect of this function
        CompileHtml()
        Dim hFile As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "jmail.html")
        Dim hFileWriter As New IO.StreamWriter(hFile)
        Try
            hFileWriter.Write(_rawHtml)
            hFileWriter.Close()
        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_GenerateHtml - Error: " & ex.Message)
        End Try
        Return hFile
    End Function

    Private Sub CompileHtml()
        'Unwrap server data attributes delimited data into text fields
        Dim logorefpath As String = String.Empty
        Try
            ' Reply handling: the first attribute of the server result is the path prefix, and the
            ' logo file name is appended to it, so prefix "img/" with logo "a.png" gives
            ' "img/a.png". If this block fails, logorefpath stays empty and rendering continues
            ' with an empty image source.
            If _imgref.Equals(String.Empty) Then 'Not retrieved yet
                'get logo ref number from the server
                Dim dtaserv As New DorleVo.clsDmsData
                dtaserv.CreateRecordOnly("tmp")
                dtaserv.CreateRecordOnly("res")
                ' The request record carries "ALL" in its first field, and its reply is stored in
                ' the res record before being split.
                dtaserv.set_data("tmp", 1, 0, 0, "ALL")
                dtaserv.set_record("res", dtaserv.CallProg("WIN.MIMETO.GET.JANGOMAIL.IMGREF", dtaserv.get_record("tmp")))
                Dim tmp() As String = dtaserv.get_record("res").StringVal.Split(CChar(DorleVo.clsDmsData.AM))
                logorefpath = tmp(0) & _logo
                dtaserv = Nothing
            End If

        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_CompileHtml - Error: " & ex.Message)
        End Try
        ' Spacer row that separates the sections; it draws no line, and a visible rule is added
        ' only when _hr is set.
        Dim hRule As String = "<tr><td colspan=""2"">&nbsp;</td></tr>"
        Dim htmlStart As String = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Strict//EN""""http://www.w3.org/TR/xhtml1/DTD/xhtml1-strict.dtd""><html xmlns=""http://www.w3.org/1999/xhtml""><body>"
        ' Font and colour are inserted as given, and the size is used as an em multiplier, so size
        ' "2.2" becomes "font-size: 2.2em;".
        Dim headerStyle As String = "style=""font-family: " & _headerFont & "; color:" & _headerColour & "; font-weight: " & IIf(_hdrBold, "bold", "normal") & "; " & "font-size: " & _headerFontSize & "em;""" 'style="font-family: Tahoma; color: #00FF00; font-weight: bold; font-size: 2.2em;"
        Dim bodyStyle As String = "style=""font-family: " & _bodyFont & "; color:" & _bodyColour & "; font-weight: " & IIf(_bodyBold, "bold", "normal") & "; " & "font-size: " & _bodyFontSize & "em;"""
        Dim footerStyle As String = "style=""font-family: " & _footerFont & "; color:" & _footerColour & "; font-weight: " & IIf(_footBold, "bold", "normal") & "; " & "font-size: " & _footerFontSize & "em;"""
        Dim htmlDoc As String = "<table width=""100%"">"

        'Start document....
        'logo
        htmlDoc &= "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>"
        Try
            'check if Jango logo image is referenced and if so draw an image field
            If _logo.Length Then
                htmlDoc &= "<tr><td colspan=""2"" align=""" & _logoAlign & """><img align=""" & _logoAlign & """ src=""" & logorefpath & """ alt="""" /></td></tr>"
            Else
                htmlDoc &= "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>" 'just white space if no logo
            End If
        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_CompileHtml - Error: " & ex.Message)
        End Try
        'header text and style
        htmlDoc &= "<tr><td colspan=""2"" " & headerStyle & ">" & _headerText.Replace(vbCrLf, "<br />") & "</td></tr>"
        Try
            'if using a rule draw it
            If _hr Then
                htmlDoc &= "<tr><td colspan=""2""><hr></td></tr>"
            End If
            htmlDoc &= hRule
            'body text and style
            htmlDoc &= "<tr><td colspan=""2"" " & bodyStyle & ">" & _bodyText.Replace(vbCrLf, "<br />") & "</td></tr>"
            htmlDoc &= hRule
            'footer and style 
            htmlDoc &= "<tr><td colspan=""2"" " & footerStyle & ">" & _footerText.Replace(vbCrLf, "<br />") & "</td></tr>"
            htmlDoc &= "</table>"
            ' The document is assembled only once every section has been appended, so a failure in
            ' this block leaves the previous rawHTML in place.
            htmlStart &= htmlDoc & "</body></html>"
            _rawHtml = htmlStart

        Catch ex As Exception
            frmDmsBase.LogError("DmsHtmlEmailTemplates_CompileHtml - Error: " & ex.Message)
        End Try
    End Sub
End Class
