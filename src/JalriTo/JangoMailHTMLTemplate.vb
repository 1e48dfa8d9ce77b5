' Builds one email's HTML and plain-text bodies from a branch template that the constructor loads
' once through clsDmsData. The template fields feed the style properties and HtmlMainTable, and
' HtmlCode wraps that table into a full XHTML page. InsertFieldsHtml and InsertFieldsPlainText
' each pass their body to Substitute, which replaces every "&&name&&" bookmark with data from a
' MimetoDataItem and from the transaction group's parent action list. Every handler sends errors
' to WriteDiagnostics and returns Nothing, so callers must be ready for a Nothing result.
Imports DorleVo

''' <summary>
''' Builds one branch template into HTML and plain-text email bodies, filling
''' "&amp;&amp;name&amp;&amp;" bookmarks from an MimetoDataItem.
''' </summary>
Public Class JangoMailHTMLTemplate
#Region " Private constants."
    ''' <summary>
    ''' The XHTML doctype and opening html tag that HtmlCode puts in front of the body markup.
    ''' </summary>
    Private Const _TAGTITLE = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Strict//EN""" &
                              """http://www.w3.org/TR/xhtml1/DTD/xhtml1-strict.dtd""><html xmlns=""http://www.w3.org/1999/xhtml"">"

#End Region


#Region " Private members."
    ''' <summary>
    ''' The group passed to the constructor; it supplies the template number and, through
    ''' ParentActionList, the branch and staff values used in substitution.
    ''' </summary>
    Private _transGroup As JalriTo.JangoMailTransactionGroup
    Private _recData As String = String.Empty
    Private _subject As String = String.Empty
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
    Private _logo As String = String.Empty
    ''' <summary>
    ''' The default base for logo images, used unless template field 20 holds a value.
    ''' </summary>
    Private _logoUrl As String = "https://www.jangomail.com/application/clients/"
    Private _logoAlign As String = "left"
    Private _arrData() As String

    ''' <summary>
    ''' The per-template booking link from field 21. When it is not empty, Substitute uses it
    ''' instead of the branch online booking URL for the HTML "online" bookmark.
    ''' </summary>
    Private _myBookLink As String = String.Empty
    Private _jmUserNo As String = String.Empty
#End Region


#Region " Private methods."
    ''' <summary>
    ''' Every catch block in the class reports through this method, and the failing member then
    ''' returns Nothing.
    ''' </summary>
    Private Sub WriteDiagnostics(ex As String)
    End Sub


    ''' <summary>
    ''' Returns Value unchanged for plain-text output or when it is Nothing; otherwise HTML-encodes
    ''' it, so for example "A&amp;B" becomes "A&amp;amp;B".
    ''' </summary>
    Private Function HtmlText(Value As String, AsText As Boolean) As String
        If AsText OrElse Value Is Nothing Then Return Value
        Return System.Net.WebUtility.HtmlEncode(Value)
    End Function


    ''' <summary>
    ''' Replaces every "&amp;&amp;Bookmark&amp;&amp;" in StringVal with Value. A Nothing Value
    ''' removes the bookmark, because String.Replace deletes matches when the new value is null.
    ''' </summary>
    Private Function SwapBookmark(ByRef Bookmark As String, ByRef Value As String, ByRef StringVal As String) As String
        Try
            Dim strString As String = StringVal
            Dim strFind As String = "&&" & Bookmark & "&&"
            Try
                strString = StringVal.Replace(strFind, Value)
                ' This runs on every swap, so each "01/01/0001" in the whole message is removed,
                ' whether it came from the template or from an inserted value.
                strString = strString.Replace("01/01/0001", String.Empty)
            Catch
                ' If the first replace fails, this falls back to removing the bookmark. When
                ' StringVal itself is Nothing this also fails, and the outer handler returns
                ' Nothing.
                strString = StringVal.Replace(strFind, String.Empty)
            End Try
            Return strString
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.SwapBookmark - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function


#End Region


#Region " Public Properties."
    Public ReadOnly Property TransactionGroup() As JangoMailTransactionGroup
        Get
            Return _transGroup
        End Get
    End Property
#End Region


#Region " Private methods."


    ''' <summary>
    ''' Runs the bookmark swaps in a fixed order over Msg. AsText selects unencoded values and
    ''' plain-text versions of the portal and online-booking entries. Because each swap gets the
    ''' previous result, one Nothing result makes the rest of the swaps return Nothing too.
    ''' </summary>
    Private Function Substitute(ByRef Msg As String, ByRef Item As MimetoDataItem, Optional AsText As Boolean = False) As String
        Try
            ' The template's own booking link takes priority; the branch URL is used only when it
            ' is empty.
            Dim onlineBook As String = _myBookLink

            If onlineBook = "" Then
                onlineBook = _transGroup.ParentActionList.BranchOnlineBookingURL
            End If

            ' With no booking URL, onlineBook stays empty and the HTML "online" bookmark is
            ' removed.
            If onlineBook.Length > 0 Then
                Dim vehicleNo As String = String.Empty
                Dim custNo As String

                ' An ID with a dot after its first character is split, and only the part before
                ' the dot goes through Encrypt. For example, "123.4" becomes the EncryptedKey of
                ' "123" followed by ".4". An ID with no dot, or with a dot at position 0, is
                ' passed to Encrypt whole.
                If Item.VehicleID.IndexOf(".") > 0 Then
                    custNo = Item.VehicleID.Split(CChar("."))(0)
                    Dim ventry As String = Item.VehicleID.Split(CChar("."))(1)
                    vehicleNo = New Encrypt(custNo).EncryptedKey & "." & ventry
                Else
                    vehicleNo = New Encrypt(Item.VehicleID).EncryptedKey
                End If

                Dim link As String = "<a href="""
                onlineBook = onlineBook & "?custNo=" & vehicleNo & "&jobNo=" & Item.FollowUpType
                link = link & onlineBook & """>" & _transGroup.ParentActionList.OnlineBookingLinkText & "</a>"
                onlineBook = link
            End If

            ' The portal link comes from a clsDmsData call: the customer number goes in field 1 of
            ' the "Portal" record, and the returned record's field 2 is used as the URL.
            Dim portal As New clsDmsData
            portal.CreateRecordOnly("Portal")
            portal.Data("Portal", 1) = Item.CustomerNumber
            portal.Record("Portal") = portal.CallProg("WIN.CUSTOMER.WEB.PORTAL.LINK", portal.Record("Portal"))
            Dim portalText As String = "<a href=""" & portal.Data("Portal", 2) & """>here</a>"
            ' Plain text gets the bare portal URL instead of an anchor whose link text is "here".
            If AsText Then
                portalText = portal.Data("Portal", 2)
            End If
            portal.Dispose()
            portal = Nothing

            Dim strString As String = Msg
            ' Values inserted earlier are scanned again by later swaps. In HTML mode encoding
            ' turns "&" into "&amp;", so encoded values cannot form a later bookmark.
            strString = SwapBookmark("WebPortal", portalText, strString)
            strString = SwapBookmark("customertitle", HtmlText(Item.CustomerTitle, AsText), strString)
            strString = SwapBookmark("customerforename", HtmlText(Item.CustomerFirstName, AsText), strString)
            strString = SwapBookmark("customersurname", HtmlText(Item.CustomerSurname, AsText), strString)
            strString = SwapBookmark("vehiclemake", HtmlText(Item.VehicleMake, AsText), strString)
            strString = SwapBookmark("vehiclemodel", HtmlText(Item.VehicleModel, AsText), strString)
            strString = SwapBookmark("vehiclereg", HtmlText(Item.VehicleRegistrationMark, AsText), strString)
            strString = SwapBookmark("registrationdate", HtmlText(CStr(Item.VehicleRegistrationDate), AsText), strString)
            ' Both "companyname" and "branchname" are filled with the branch name.
            strString = SwapBookmark("companyname", HtmlText(_transGroup.ParentActionList.BranchName, AsText), strString)
            strString = SwapBookmark("branchname", HtmlText(_transGroup.ParentActionList.BranchName, AsText), strString)
            strString = SwapBookmark("branchtelephone", HtmlText(_transGroup.ParentActionList.SmsBranchDepartmentTelephoneNumber, AsText), strString)
            strString = SwapBookmark("staffname", HtmlText(_transGroup.ParentActionList.DmsUser.StaffName, AsText), strString)
            strString = SwapBookmark("staffemail", HtmlText(_transGroup.ParentActionList.DmsUser.Email, AsText), strString)
            ' HTML output uses the anchor built above. Plain text always uses the branch URL, even
            ' when a template booking link is set.
            If Not AsText Then
                strString = SwapBookmark("online", onlineBook, strString)
            Else
                Dim txt As String = "For Online Bookings visit " & _transGroup.ParentActionList.OnlineBookingLinkText & ": " & _transGroup.ParentActionList.BranchOnlineBookingURL
                strString = SwapBookmark("online", txt, strString)
            End If
            strString = SwapBookmark("enginenumber", HtmlText(Item.EngineNumber, AsText), strString)
            strString = SwapBookmark("enginesize", HtmlText(Item.EngineSize, AsText), strString)
            strString = SwapBookmark("enginetype", HtmlText(Item.EngineType, AsText), strString)
            strString = SwapBookmark("followuptype", HtmlText(Item.FollowUpType, AsText), strString)
            strString = SwapBookmark("vehiclemileage", HtmlText(CStr(Item.VehicleMileage), AsText), strString)
            strString = SwapBookmark("customerfullname", HtmlText(Item.CustomerFullName, AsText), strString)
            ' The "duedate" value depends on FollowUpType, ignoring case, so "mot" picks
            ' NextMotDate. Any other type removes the bookmark.
            Select Case Item.FollowUpType.ToUpper()
                Case "SERVICE"
                    strString = SwapBookmark("duedate", HtmlText(Item.NextServiceDate, AsText), strString)
                Case "MOT"
                    strString = SwapBookmark("duedate", HtmlText(Item.NextMotDate, AsText), strString)
                Case "VHC"
                    strString = SwapBookmark("duedate", HtmlText(Item.NextVHCDate, AsText), strString)
                Case "PMI"
                    strString = SwapBookmark("duedate", HtmlText(Item.NextPmiDate, AsText), strString)
                Case Else
                    strString = SwapBookmark("duedate", String.Empty, strString)
            End Select
            strString = SwapBookmark("urlpars", HtmlText(Item.UrlParameters, AsText), strString)
            Return strString
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Substitute - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function


#End Region


#Region " Public methods."

    ''' <summary>
    ''' Substitutes bookmark fields in with their corresponding values
    ''' held against a RESOURCE MANAGEMENT contact object.
    ''' </summary>
    ''' <returns>A string of HTML code to be used AS TEXT in the email </returns>
    ''' <param name="Item">Item.</param>
    Public Function InsertFieldsHtml(Item As MimetoDataItem) As String
        Try
            ' The template text is put into the HTML without encoding, so only substituted item
            ' values are encoded.
            Dim strHTML As String = HtmlCode(Item)
            Return Substitute(strHTML, Item)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.InsertFieldsHtml - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Substitutes bookmark fields in with their corresponding values
    ''' held against a RESOURCE MANAGEMENT contact object.
    ''' </summary>
    ''' <returns>A string of data to be used AS TEXT in the email (plain text).</returns>
    ''' <param name="Item">Item.</param>
    Public Function InsertFieldsPlainText(Item As MimetoDataItem) As String
        Try
            ' Each section's clsDmsData.VM marks become line breaks, and sections are separated by
            ' a blank line, giving header, blank line, body, blank line, footer.
            Dim strMsg As String = _headerText.Replace(clsDmsData.VM, System.Environment.NewLine) + System.Environment.NewLine + System.Environment.NewLine
            strMsg = strMsg + _bodyText.Replace(clsDmsData.VM, System.Environment.NewLine) + System.Environment.NewLine + System.Environment.NewLine
            strMsg = strMsg + _footerText.Replace(clsDmsData.VM, System.Environment.NewLine)
            Return Substitute(strMsg, Item, True)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.InsertFieldsPlainText - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Returns the complete page: the doctype and html tag, then a body holding HtmlMainTable. The
    ''' bookmarks are still in place at this stage.
    ''' </summary>
    Public ReadOnly Property [HtmlCode](Optional Item As MimetoDataItem = Nothing) As String
        Get
            Return _TAGTITLE & "<body>" & HtmlMainTable & "</body></html>"
        End Get
    End Property


    Public ReadOnly Property Subject() As String
        Get
            Return _subject
        End Get
    End Property


    Public ReadOnly Property HeaderText() As String
        Get
            Return _headerText
        End Get
    End Property


    ''' <summary>
    ''' Builds an inline style attribute from the header template fields. For example, font "Arial",
    ''' colour "#000", bold, size "1.2" gives font-family Arial, color #000, font-weight bold and
    ''' font-size 1.2em.
    ''' </summary>
    Public ReadOnly Property HtmlStyleHeader() As String
        Get
            Try
                Return "style=""font-family: " & _headerFont & "; color:" & _headerColour &
                        "; font-weight: " & IIf(_hdrBold, "bold", "normal") & "; " & "font-size: " &
                        _headerFontSize & "em;" & """"
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.HtmlStyleHeader - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Same pattern as HtmlStyleHeader, using the body fields.
    ''' </summary>
    Public ReadOnly Property HtmlStyleBody() As String
        Get
            Try
                Return "style=""font-family: " & _bodyFont & "; color:" & _bodyColour &
                        "; font-weight: " & IIf(_bodyBold, "bold", "normal") & "; " & "font-size: " &
                        _bodyFontSize & "em;" & """"
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.HtmlStyleBody - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Same pattern as HtmlStyleHeader, using the footer fields.
    ''' </summary>
    Public ReadOnly Property HtmlStyleFooter() As String
        Get
            Try
                Return "style=""font-family: " & _footerFont & "; color:" & _footerColour &
                        "; font-weight: " & IIf(_footBold, "bold", "normal") & "; " & "font-size: " &
                        _footerFontSize & "em;" & """"
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.HtmlStyleFooter - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property


    Public ReadOnly Property HtmlMainTable() As String
        Get
            Try
                ' Within each section's text, each occurrence of this value becomes "<br />".
                Dim btCh As String = clsDmsData.VM
                Dim pgBr As String = "<tr><td colspan=""2"">&nbsp;</td></tr>"
                Dim strTable As String = "<table width=""100%"">"
                Dim logoImg As String = String.Empty
                ' With a logo there is an image row spanning both columns; without one, an empty
                ' two-cell row takes its place.
                If _logo <> "" Then
                    ' Adds the slash to the field itself, so later calls find it already present.
                    ' Example: base ".../clients/", user "42" and logo "a.png" give
                    ' ".../clients/42/images/a.png".
                    If Not _logoUrl.EndsWith("/") Then
                        _logoUrl += "/"
                    End If

                    logoImg = _logoUrl & _jmUserNo & "/images/" & _logo
                    strTable = strTable & "<tr><td colspan=""2"" align=""" & _logoAlign & """><img align=""" &
                                            _logoAlign & """" & " src=""" & logoImg & """ alt="""" /></td></tr>"
                Else
                    strTable = strTable & "<tr><td>&nbsp;</td><td>&nbsp;</td></tr>"
                End If

                ' The table rows are header, an optional rule, a spacer, body, another spacer,
                ' then footer, each with its own inline style.
                strTable = strTable & "<tr><td colspan=""2"" " & Me.HtmlStyleHeader & ">" & _headerText.Replace(btCh, "<br />") & "</td></tr>"

                If _hr Then
                    strTable = strTable & "<tr><td colspan=""2""><hr></td></tr>"
                End If

                strTable = strTable & pgBr

                strTable = strTable & "<tr><td colspan=""2"" " & Me.HtmlStyleBody & ">" & _bodyText.Replace(btCh, "<br />") & "</td></tr>"
                strTable = strTable & pgBr
                strTable = strTable & "<tr><td colspan=""2"" " & Me.HtmlStyleFooter & ">" & _footerText.Replace(btCh, "<br />") & "</td></tr>"
                strTable = strTable & "</table>"

                Return strTable
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.HtmlMainTable - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Loads the template for BranchNo and the group's HtmlTemplateNumber in one call. If anything
    ''' fails, the fields keep their defaults and the error goes to WriteDiagnostics, so the object
    ''' is still created.
    ''' </summary>
    Public Sub New(Group As JangoMailTransactionGroup,
                   BranchNo As String)
        Try
            _transGroup = Group
            Dim pt As New clsDmsData
            pt.CreateRecordOnly("pars")
            pt.CreateRecordOnly("html")
            pt.Data("pars", 1) = BranchNo
            pt.Data("pars", 2) = _transGroup.HtmlTemplateNumber
            pt.Record("html") = pt.CallProg("WIN.JANGOMAIL.GET.TEMPLATE",
                                            pt.Record("pars"))
            _recData = pt.Record("html").StringVal
            ' Keeps the raw record split on clsDmsData.AM; the fields below are read through Data
            ' by position.
            _arrData = _recData.Split(CChar(clsDmsData.AM))
            _subject = pt.Data("html", 1)
            _headerText = pt.Data("html", 2)
            _headerFont = pt.Data("html", 3)
            _headerFontSize = pt.Data("html", 4)
            _headerColour = pt.Data("html", 5)
            ' Flag fields count as true only when they are exactly "1"; any other value, including
            ' an empty one, means false.
            _hdrBold = pt.Data("html", 6) = "1"
            _hr = pt.Data("html", 7) = "1"
            _bodyText = pt.Data("html", 8)
            _bodyFont = pt.Data("html", 9)
            _bodyFontSize = pt.Data("html", 10)
            _bodyColour = pt.Data("html", 11)
            _bodyBold = pt.Data("html", 12) = "1"
            _footerText = pt.Data("html", 13)
            _footerFont = pt.Data("html", 14)
            _footerFontSize = pt.Data("html", 15)
            _footerColour = pt.Data("html", 16)
            _footBold = pt.Data("html", 17) = "1"
            _logo = pt.Data("html", 18)
            ' This overwrites the "left" default even when field 19 is empty.
            _logoAlign = pt.Data("html", 19)
            ' The default logo base URL is replaced only when field 20 is not empty.
            If pt.Data("html", 20) <> "" Then
                _logoUrl = pt.Data("html", 20)
            End If
            ' The value is trimmed so that a field holding only spaces counts as empty and
            ' Substitute falls back to the branch URL.
            _myBookLink = pt.Data("html", 21).Trim()
            _jmUserNo = pt.Data("html", 22)
            pt.Dispose()
            pt = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try
    End Sub
#End Region


End Class
