' Hosts a Windows Forms editor for a branch and job type's HTML email template, with a live
' preview. On load it asks the backend program WIN.NEWACM.GET.HTML.PARAMS for the template record
' and sets the bold checkboxes from it. It then builds HTML from the header, body, footer and logo
' fields, swaps each &&token&& for sample values, writes the result to a temp file and shows it in
' WebBrowser1. The header, body and footer insert buttons choose a target field in
' _currentTextAmc, and the context menu items append tokens to that field. Save sends branch
' number, job type and the template record to WIN.NEWACM.SET.HTML.PARAMS.
Imports Navigator.Core.Common.Helpers
Imports DorleVo

Public Class frmNewMimetoEmailEdit
    Inherits TalvoTia.frmDmsBase
#Region "destructor/constructors"

    ''' <summary>
    ''' The designer constructor runs InitializeComponent; the parameterised constructor chains to
    ''' it so controls exist before any field is stored.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private _branchNumber As String
    Private _branchName As String
    Private _jobType As String
    Private _groupID As String
    Private _imageRef As String
    ''' <summary>
    ''' Template field that the next context-menu click appends a token to: 2 for header, 4 for
    ''' body, 6 for footer, 0 for none.
    ''' </summary>
    Private _currentTextAmc As Integer = 0
    Private _currentTextPos As Integer = -1
    ''' <summary>
    ''' Optional branch settings that supply the online booking URL, its default link text and the
    ''' branch telephone number for the preview; while Nothing, those tokens preview as empty.
    ''' </summary>
    Private _mainSettings As ActionList

    Public ReadOnly Property GroupID As String
        Get
            Return _groupID
        End Get
    End Property

#End Region

    Public Property MainSettings As ActionList
        Get
            Return _mainSettings
        End Get
        Set(value As ActionList)
            _mainSettings = value
        End Set
    End Property

#Region "frmNewMimetoEmailEdit functions"

    ''' <summary>
    ''' Only stores the arguments; they are not used until the Load handler, which builds the window
    ''' title and the backend call arguments from them.
    ''' </summary>
    Public Sub New(ByVal BranchNumber As String, ByVal BranchName As String, ByVal JobType As String, ByVal GroupID As String, ByVal ImageRef As String)
        Me.New()
        ' Requires CREATE on email Dynamic array
        Try

            _branchName = BranchName
            _branchNumber = BranchNumber
            _jobType = JobType
            _groupID = GroupID
            _imageRef = ImageRef

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Document type and opening html element that RawHtml puts in front of every generated page,
    ''' before the body element.
    ''' </summary>
    Private _TAGTITLE As String = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Strict//EN""" & """http://www.w3.org/TR/xhtml1/DTD/xhtml1-strict.dtd"">" & "<html xmlns=""http://www.w3.org/1999/xhtml"">"

#End Region

    ''' <summary>
    ''' The steps run in dependency order: the template record must be filled before
    ''' PopulateTemplate reads it. PopulateTemplate must set the checkboxes before DisplayPreview,
    ''' because the style functions read those checkboxes.
    ''' </summary>
    Private Sub frmNewMimetoEmailEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Transactional Email Template Editor - Branch " & _branchNumber & " " & _branchName & " " & _jobType
            dms.Data("email", 1) = _groupID
            dms.Data("email", 2) = _jobType

            dms.CreateRecordOnly("template")
            dms.CreateRecordOnly("args")
            dms.Data("args", 1) = _branchNumber
            dms.Data("args", 2) = _jobType

            ' The record returned by the backend replaces "template" wholesale; fields 2 to 8 and
            ' 10 are read later as sections, styles and logo settings.
            dms.Record("template") = dms.CallProg("WIN.NEWACM.GET.HTML.PARAMS", dms.Record("args"))

            SetupPreview()
            SetupContextMenu()
            PopulateTemplate()
            DisplayPreview()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.frmNewMimetoEmailEdit_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub SetupContextMenu()

    End Sub

    ''' <summary>
    ''' Replaces every &amp;&amp;Bookmark&amp;&amp; in StringVal with Value, then strips every
    ''' "01/01/0001" anywhere in the result. For example, ("vehiclemake", "Renault", "Make:
    ''' &amp;&amp;vehiclemake&amp;&amp;") returns "Make: Renault". If the replace throws, the token
    ''' is removed instead. If that also fails, the error is logged and Nothing is returned.
    ''' </summary>
    Private Function SwapBookmark(ByRef Bookmark As String, ByRef Value As String, ByRef StringVal As String) As String
        Try
            Dim strRet As String = StringVal
            Dim strFindAnd As String = "&&" & Bookmark & "&&"
            Try
                strRet = StringVal.Replace(strFindAnd, Value)
                ' The strip covers the whole string, not just the swapped value, so an unset date
                ' placed by any earlier swap or in the template text also disappears.
                strRet = strRet.Replace("01/01/0001", String.Empty)
            Catch
                strRet = StringVal.Replace(strFindAnd, String.Empty)
            End Try
            Return strRet
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.SwapBookmark - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Private Sub SetupPreview()
        Try
            ' Sizing to the panel first and then docking with Fill keeps the browser covering the
            ' panel as it resizes.
            WebBrowser1.Width = pnlPreview.Width
            WebBrowser1.Height = pnlPreview.Height
            WebBrowser1.Dock = DockStyle.Fill
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.SetupPreview - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateTemplate()
        Try
            ' Field 3 holds the header style, field 5 the body style and field 7 the footer style;
            ' position 4 in each is the bold flag, and field 3 also has an underline flag at
            ' position 5. Only the exact text "1" counts as checked.
            chkHeadBold.Checked = (dms.Data("template", 3, 4) = "1")
            chkHeadUl.Checked = (dms.Data("template", 3, 5) = "1")
            chkBodyFontBold.Checked = (dms.Data("template", 5, 4) = "1")
            chkFooterFontBold.Checked = (dms.Data("template", 7, 4) = "1")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.PopulateTemplate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an inline style attribute from field 3: position 1 is the font, 2 the size and 3 the
    ''' colour, with weight taken from the checkbox rather than the record. For example, Arial, 12px
    ''' and #000 with bold ticked give style="font-family: Arial; color:#000; font-weight: bold;
    ''' font-size: 12px;".
    ''' </summary>
    Private Function HeaderStyle() As String
        Try
            Dim strFont As String = dms.Data("template", 3, 1)
            Dim strSize As String = dms.Data("template", 3, 2)
            Dim strColour As String = dms.Data("template", 3, 3)
            Return "style=" & """" & "font-family: " & strFont & "; color:" & strColour & "; font-weight: " & IIf(chkHeadBold.Checked, "bold", "normal") & "; " & "font-size: " & _
              strSize & ";" & """"
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.HeaderStyle - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as HeaderStyle, reading field 5 and the body bold checkbox.
    ''' </summary>
    Private Function BodyStyle() As String
        Try
            Dim strFont As String = dms.Data("template", 5, 1)
            Dim strSize As String = dms.Data("template", 5, 2)
            Dim strColour As String = dms.Data("template", 5, 3)
            Return "style=" & """" & "font-family: " & strFont & "; color:" & strColour & "; font-weight: " & IIf(chkBodyFontBold.Checked, "bold", "normal") & "; " & _
            "font-size: " & strSize & ";" & """"

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.BodyStyle - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as HeaderStyle, reading field 7 and the footer bold checkbox.
    ''' </summary>
    Private Function FooterStyle() As String
        Try
            Dim strFont As String = dms.Data("template", 7, 1)
            Dim strSize As String = dms.Data("template", 7, 2)
            Dim strColour As String = dms.Data("template", 7, 3)
            Return "style=" & """" & "font-family: " & strFont & "; color:" & strColour & "; font-weight: " & IIf(chkFooterFontBold.Checked, "bold", "normal") & "; " & "font-size: " & strSize & _
            ";" & """"
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.FooterStyle - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Assembles the email as a three-column table: a blank row, an optional logo row, then the
    ''' header, body and footer rows separated by spacer rows. On any exception the HTML built so
    ''' far is returned, so callers always get at least the document head and opening body.
    ''' </summary>
    Private Function RawHtml() As String

        Dim strHtml As String = _TAGTITLE & "<body>"
        Try
            Dim strTableSpacer As String = "<tr><td colspan=""3"">&nbsp;</td></tr>"

            Dim strHeadAttrs As String = HeaderStyle()
            ' Value separators inside a section become HTML line breaks, so each stored line of
            ' text shows as its own line.
            Dim strHead As String = dms.Data("template", 2).Replace(clsDmsData.VM, "<br/ >")

            Dim strBodyAttrs As String = BodyStyle()
            Dim strBody As String = dms.Data("template", 4).Replace(clsDmsData.VM, "<br/ >")

            Dim strFooterAttrs As String = FooterStyle()
            Dim strFooter As String = dms.Data("template", 6).Replace(clsDmsData.VM, "<br/ >")

            ' The logo path is _imageRef followed by "images/" and the file name in field 8,
            ' position 1, so _imageRef is expected to end with a separator.
            Dim strImage As String = _imageRef & "images/" & dms.Data("template", 8, 1)

            Dim strFinish As String = "</table></body></html>"

            strHtml += "<table width=""100%"">"
            strHtml += "<tr><td>&nbsp;</td><td>&nbsp;</td><td>&nbsp;</td></tr>"
            Dim strLogoAlign As String = "center"
            ' Field 8, position 2 chooses the logo alignment case-insensitively. For example,
            ' "right" gives right, while an empty or unknown value falls back to center.
            Select Case dms.Data("template", 8, 2).ToUpper
                Case "LEFT"
                    strLogoAlign = "left"
                Case "RIGHT"
                    strLogoAlign = "right"
                Case Else
                    strLogoAlign = "center"
            End Select
            ' With no logo file name the image row is left out, but a spacer row is still written
            ' so the header starts at the same place.
            If dms.Data("template", 8, 1).Length > 0 Then
                strHtml = strHtml & "<tr><td colspan=""3"" align=""" & strLogoAlign & """>" & "<img align=""" & strLogoAlign & """ src=""" & strImage & """ alt="""" />" & "</td></tr>"
                strHtml += strTableSpacer
            Else
                strHtml += strTableSpacer
            End If
            strHtml = strHtml & "<tr><td colspan=""3""" & strHeadAttrs & ">" & strHead & "</td</tr>"
            strHtml += strTableSpacer
            strHtml = strHtml & "<tr><td colspan=""3""" & strBodyAttrs & ">" & strBody & "</td</tr>"
            strHtml += strTableSpacer
            strHtml = strHtml & "<tr><td colspan=""3""" & strFooterAttrs & ">" & strFooter & "</td</tr>"

            strHtml += strFinish

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.RawHtml - Error: " & ex.Message)
        End Try
        Return strHtml

    End Function

    Private Sub SaveHtmlPreview(ByVal HTML As String, ByVal FileName As String)
        Try
            Dim writer As New IO.StreamWriter(FileName)
            writer.Write(HTML)
            writer.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.SaveHtmlPreview - Error: " & ex.Message)
        End Try
    End Sub

    Private Function PreviewFileName() As String
        Try
            Return FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "jmail.html")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.PreviewFileName - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Private Sub btnHeaderPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeaderPreview.Click
        Try
            DisplayPreview()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.btnHeaderPreview_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns RawHtml with every known token replaced by sample data, so the preview looks like a
    ''' sent email. If a swap fails, the unreplaced raw HTML is returned.
    ''' </summary>
    Private Function InsertSampleData() As String
        Dim strHtml As String = RawHtml()
        Try
            Dim strOnline As String = String.Empty
            Dim strOnlineLinkText As String = String.Empty

            ' Only when settings exist is the online token turned into a link. The URL gets custNo
            ' and jobNo query parameters, and the link text comes from template field 10 if it is
            ' not blank, otherwise from the settings default. Without settings, &&online&& is
            ' swapped for an empty string.
            If Not IsNothing(_mainSettings) Then
                strOnline = _mainSettings.BranchOnlineBookingURL
                If dms.Data("template", 10).Trim <> String.Empty Then
                    strOnlineLinkText = dms.Data("template", 10)
                Else
                    strOnlineLinkText = _mainSettings.OnlineBookingLinkText
                End If

                Dim strHrefUrl As String = "<a href="""
                strOnline = strOnline & "?custNo=ad34a&jobNo=" & _jobType

                strHrefUrl = strHrefUrl & strOnline & """>" & strOnlineLinkText & "</a>"
                strOnline = strHrefUrl

            End If

            Dim strFind As String = String.Empty
            Dim strReplace As String = String.Empty
            strFind = strHtml
            'webportal
            strReplace = "<a href=""https://www.google.com"">here</a>"

            ' Every token is delimited by && on both sides, so swap order does not matter. For
            ' example, &&customerfullname&& is not touched by the earlier customerforename swap.
            strFind = SwapBookmark("WebPortal", strReplace, strFind)
            strFind = SwapBookmark("customertitle", "Mr", strFind)
            strFind = SwapBookmark("customerforename", "Sam", strFind)
            strFind = SwapBookmark("customersurname", "Taylor", strFind)
            strFind = SwapBookmark("vehiclemake", "Renault", strFind)
            strFind = SwapBookmark("vehiclemodel", "Megane", strFind)
            strFind = SwapBookmark("vehiclereg", "AB12 CDE", strFind)
            strFind = SwapBookmark("registrationdate", "12/12/2015", strFind)
            ' Both the company and branch tokens preview as the branch name passed to the
            ' constructor.
            strFind = SwapBookmark("companyname", _branchName, strFind)
            strFind = SwapBookmark("branchname", _branchName, strFind)
            strFind = SwapBookmark("branchtelephone", If(_mainSettings Is Nothing, String.Empty, _mainSettings.SmsBranchDepartmentTelephoneNumber), strFind)
            ' Staff tokens use the signed-in user's details rather than fixed sample values.
            strFind = SwapBookmark("staffname", dmsuser.StaffName, strFind)
            strFind = SwapBookmark("staffemail", dmsuser.Email, strFind)
            strFind = SwapBookmark("online", strOnline, strFind)

            strFind = SwapBookmark("enginenumber", "TT27016", strFind)
            strFind = SwapBookmark("enginesize", "1598", strFind)
            strFind = SwapBookmark("enginetype", "Petrol", strFind)
            strFind = SwapBookmark("followuptype", _jobType, strFind)
            strFind = SwapBookmark("vehiclemileage", "31000", strFind)
            strFind = SwapBookmark("customerfullname", "Mr Sam Taylor", strFind)
            ' The due date is three days from today in the current culture's short date format, so
            ' it changes with the day the preview runs.
            strFind = SwapBookmark("duedate", Date.Now().AddDays(3).ToShortDateString, strFind)

            strHtml = strFind

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.InsertSampleData - Error: " & ex.Message)
        End Try
        Return strHtml
    End Function

    ''' <summary>
    ''' Writes the sample HTML to a fixed temp file and points the browser at it. Each preview
    ''' overwrites the previous file, and Refresh makes the browser reload the same path instead of
    ''' keeping the old page.
    ''' </summary>
    Private Sub DisplayPreview()
        Try
            Dim strHtml As String = InsertSampleData()
            Dim strFileName As String = PreviewFileName()


            SaveHtmlPreview(strHtml, strFileName)

            WebBrowser1.Navigate(strFileName)
            WebBrowser1.Refresh()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DisplayPreview - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DmsButton2_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Save catches and logs its own exceptions, so the form still closes when saving fails.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            Save()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the save argument as branch number, job type, then the whole template record appended
    ''' after an attribute mark. As a result, template field 1 lands at argument field 3, after the
    ''' two key fields.
    ''' </summary>
    Private Sub Save()
        Try

            dms.CreateRecordOnly("savearg")
            dms.CreateRecordOnly("saveres")
            dms.Data("savearg", 1) = _branchNumber
            dms.Data("savearg", 2) = _jobType
            dms.Record("savearg").StringVal &= clsDmsData.AM & dms.Record("template").StringVal
            dms.Record("saveres") = dms.CallProg("WIN.NEWACM.SET.HTML.PARAMS", dms.Record("savearg"))
            ' _groupID is re-read from the email record after the save so the GroupID property
            ' reflects that record once the form closes.
            _groupID = dms.Data("email", 1)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.Save - Error: " & ex.Message)
        End Try
    End Sub

#Region "Contect Menu Handlers"

    ''' <summary>
    ''' Each context-menu handler in this region follows one pattern: append its token to the end of
    ''' the field chosen by the last insert button, not at a cursor position, then reset the target
    ''' to 0. A second click without reopening the menu therefore changes nothing. The preview is
    ''' not rebuilt here; btnHeaderPreview re-renders it.
    ''' </summary>
    Private Sub mnuBranch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBranch.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&branchname&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuBranch_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Target field 2 is the header text that RawHtml reads; the menu opens over the header text
    ''' box.
    ''' </summary>
    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            _currentTextAmc = 2
            cmmInsert.Show(txtHeaderText, txtHeaderText.Location)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DmsButton3_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Target field 4 is the body text that RawHtml reads.
    ''' </summary>
    Private Sub DmsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        Try
            _currentTextAmc = 4
            cmmInsert.Show(txtBodyText, txtBodyText.Location)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DmsButton4_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Target field 6 is the footer text that RawHtml reads.
    ''' </summary>
    Private Sub DmsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton5.Click
        Try
            _currentTextAmc = 6
            cmmInsert.Show(txtFooterText, txtFooterText.Location)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.DmsButton5_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuComp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuComp.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&companyname&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuComp_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuForname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuForname.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&customerforename&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuForname_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuMake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMake.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&vehiclemake&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuMake_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuModel.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&vehiclemodel&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuModel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuRegDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegDate.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&registrationdate&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuRegDate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuRegNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegNum.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&vehiclereg&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuRegNum_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuStaffEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStaffEmail.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&staffemail&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuStaffEmail_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuStaffName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStaffName.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&staffname&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuStaffName_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuSurname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSurname.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&customersurname&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuSurname_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTitle.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&customertitle&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuTitle_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The online token becomes the booking link built in InsertSampleData.
    ''' </summary>
    Private Sub mnuUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUrl.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&online&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuUrl_Click - Error: " & ex.Message)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Appends the WebPortal token, which the preview replaces with a sample link.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try
            If _currentTextAmc > 0 Then
                dms.Data("template", _currentTextAmc) = dms.Data("template", _currentTextAmc) & "&&WebPortal&&"
            End If
            _currentTextAmc = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoEmailEdit.mnuUrl_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
