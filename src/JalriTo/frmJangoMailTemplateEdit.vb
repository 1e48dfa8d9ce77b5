' Edits the HTML email templates of the signed-in user's branch and sends them all to a
' back-office program when the form closes. Load builds the template collection from the branch
' number and lists one description per template in the type combo. It then shows the header
' section of the first template. The type and section combos decide what the editing controls
' show. Each editing control's change handler writes its value straight into the JangoMail object
' of the selected template, choosing the header, body or footer field by the section combo index.
' Private enums convert between combo indexes, stored strings and display fonts, sizes and
' colours, so their member order must match the combo items.
Imports TalvoTia
''' <summary>
''' Navigator JangoMail Template Designer
''' </summary>
''' <remarks>
''' </remarks>
Public Class frmJangoMailTemplateEdit
    Inherits TalvoTia.frmDmsBase
    Const _CLSID As String = "JalriTo.frmJangoMailTemplateEdit"
#Region " Class Specific Declarations"

    ''' <summary>
    ''' Branch number of the signed-in user, captured in Init and passed to the template collection.
    ''' </summary>
    Private _branchID As String = String.Empty
    ''' <summary>
    ''' Templates of the branch, numbered 1 to Count. Item i of dmsCboTemplateType shows template i
    ''' + 1. It stays Nothing if Init fails, and then each later access throws and is only logged.
    ''' </summary>
    Private _templates As EvlaTo.DmsHtmlEmailTemplates
    Private _changingType As Boolean = False
    ''' <summary>
    ''' Number of the template being edited, counted from 1 and set by the type combo handler. It
    ''' stays 0 until that combo first changes, so any write before then goes to TemplateHtml(0).
    ''' </summary>
    Private _currentTypeIndex As Integer = 0
    ''' <summary>
    ''' Set True on load and read by ShowEmailPreview.
    ''' </summary>
    Private _previewAvailable As Boolean = False
    ''' <summary>
    ''' Must be set by the caller before the form loads, because Init copies it into the template
    ''' collection only once.
    ''' </summary>
    Public OnlineUrl As String
#End Region

#Region " Enumerations"
    Private Enum Alignments
        Left
        Middle
        Right
    End Enum

    ''' <summary>
    ''' Handlers cast dmsCboFont.SelectedIndex to this enum, so member order must match the font
    ''' combo items. For example, index 2 reads as Verdana.
    ''' </summary>
    Private Enum FontNames
        Arial
        Tahoma
        Verdana
        Helvetica
    End Enum

    ''' <summary>
    ''' Positions 0 to 5 stand for the em sizes 0.7, 0.8, 0.9, 1.0, 1.2 and 1.4, in the order of the
    ''' size combo items that are cast to this enum.
    ''' </summary>
    Private Enum FontSizes
        pt7
        pt8
        pt9
        one
        onept2
        onept4
    End Enum

    ''' <summary>
    ''' Cast from dmsCboFontColour.SelectedIndex, so Black is item 0 and Yellow is item 6. The
    ''' stored colour strings are these names in lower case.
    ''' </summary>
    Private Enum FontColours
        Black
        Blue
        DarkBlue
        Red
        Green
        Orange
        Yellow
    End Enum

    ''' <summary>
    ''' Header 0, Body 1 and Footer 2 match the section combo indexes, which the change handlers
    ''' test as the plain numbers 0, 1 and 2.
    ''' </summary>
    Private Enum Sections
        Header
        Body
        Footer
    End Enum

#End Region

#Region " Private Methods"

    Private Sub frmJangoMailTemplateEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Initialisation stuff
            _previewAvailable = True
            ' Init must run before FormatLayout. Selecting combo index 0 there raises the type
            ' handler, which reads _templates through ShowSection.
            Init()
            FormatLayout()
            ' Redraws the header of template 1 explicitly once the combo events raised by
            ' FormatLayout have run.
            ShowSection(1, Sections.Header)
            ShowEmailPreview()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.frmJangoMailTemplateEdit_Load - Error: " & ex.Message)
            ShowErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the collection for the user's branch, hands it the online URL and fills the type
    ''' combo. Any failure is only logged, so the form may continue with _templates Nothing or with
    ''' a partly filled combo.
    ''' </summary>
    Private Sub Init()
        Try
            Dim I As Integer = 0
            _branchID = dmsuser.BranchNo
            _templates = New EvlaTo.DmsHtmlEmailTemplates(_branchID, "1") ' the email template is part of the branch record
            _templates.OnlineUrl = OnlineUrl
            dmsCboTemplateType.Items.Clear()

            For I = 1 To _templates.Count
                dmsCboTemplateType.Items.Add(_templates.TemplateHtml(I).FollowUpDescription)
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.Init - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first item of both combos and sets the colour scheme. Container panels are dark
    ''' blue, and the inner panels around the text boxes are white.
    ''' </summary>
    Private Sub FormatLayout()
        Try
            ' The type is selected before the section. The type handler sets _currentTypeIndex to
            ' 1 while dmsCboSection may still have no selection (-1). That value matches no
            ' section case, so only the shared fields fill. The next line then raises the section
            ' handler, which fills the header.
            dmsCboTemplateType.SelectedIndex = 0
            dmsCboSection.SelectedIndex = 0
            pnlJMIDContainer.BackColor = Color.DarkBlue
            pnlLogoFileContainer.BackColor = Color.DarkBlue
            pnlSubjectContainer.BackColor = Color.DarkBlue
            pnlSubject.BackColor = Color.White
            pnlLogoFile.BackColor = Color.White
            pnlJmID.BackColor = Color.White
            ' The text boxes lose their borders so the white panel inside each dark-blue container
            ' acts as the visible frame. The focus handlers recolour that panel together with the
            ' box.
            txtJMID.BorderStyle = BorderStyle.None
            txtSubject.BorderStyle = BorderStyle.None
            txtLogoFile.BorderStyle = BorderStyle.None
            pnlTemplateType.BackColor = Color.DarkBlue
            pnlSubjectContainer.BackColor = Color.DarkBlue
            pnlLogoFileContainer.BackColor = Color.DarkBlue
            pnlLogoAlign.BackColor = Color.DarkBlue
            pnlTopTitle.BackColor = Color.DarkBlue
            pnlSectionTitle.BackColor = Color.DarkBlue
            pnlSection.BackColor = Color.DarkBlue
            pnlText.BackColor = Color.DarkBlue
            pnlFontName.BackColor = Color.DarkBlue
            pnlFontColour.BackColor = Color.DarkBlue
            pnlFontSize.BackColor = Color.DarkBlue
            pnlFields.BackColor = Color.DarkBlue
            pnlFieldsInner.BackColor = Color.White
            pnlPreview.BackColor = Color.WhiteSmoke
            pnlPreviewTitle.BackColor = Color.DarkBlue
            lblPreviewTitle.BackColor = Color.DarkBlue

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.FormatLayout - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one template into the controls. Subject, logo file, ID, logo alignment and the
    ''' horizontal-rule flag fill whatever the section. The Select then fills the text box and font
    ''' controls from the header, body or footer fields. An out-of-range number, a Nothing template
    ''' or a Nothing JangoMail leaves every control unchanged.
    ''' </summary>
    Private Sub ShowSection(ByVal TemplateNumber As Integer, ByVal Section As Sections)
        Try

            ' Display section data from JangoTemplate
            Dim Template As EvlaTo.DmsHtmlTemplate
            Dim Jango As EvlaTo.JangoMailTemplate

            ' And evaluates both sides, so with _templates Nothing the Count read throws and is
            ' logged even when TemplateNumber is 0. With three templates, numbers 1 to 3 pass,
            ' while 0 and 4 change nothing.
            If TemplateNumber > 0 And TemplateNumber <= _templates.Count Then
                Template = _templates.TemplateHtml(TemplateNumber)

                If Not IsNothing(Template) Then

                    Jango = Template.JangoMail
                    If IsNothing(Jango) Then Exit Sub
                    ' Assigning these controls can raise their change handlers. Those handlers
                    ' write the same values back into the template chosen by _currentTypeIndex,
                    ' and most of them call ShowSection again.
                    txtSubject.Text = Jango.Subject
                    txtLogoFile.Text = Jango.LogoFilename
                    ' The ID comes from the collection rather than the template, so it shows the
                    ' same value for every template type.
                    txtJMID.Text = _templates.JangoMailIdNumber
                    ' LogoAlign is used directly as the combo index, the same integer that
                    ' dmsCboLogoAlign_SelectedIndexChanged stores.
                    dmsCboLogoAlign.SelectedIndex = Jango.LogoAlign
                    dmsChkHoriz.Checked = Jango.UseHorizontalRule

                    ' Section may arrive as a raw combo index cast to Sections. Then -1 or any
                    ' value above 2 matches no case and leaves the text and font controls as they
                    ' were.
                    Select Case Section
                        Case Sections.Header
                            txtText.Text = Jango.HeaderText
                            ' The Get functions turn stored strings into enum positions used as
                            ' combo indexes. An unknown font gives Arial (0), an unknown colour
                            ' gives Black (0) and an unknown size gives 0.7 (0).
                            dmsCboFont.SelectedIndex = GetFont(Jango.HeaderFont)
                            dmsCboFontColour.SelectedIndex = GetFontColour(Jango.HeaderColour)
                            dmsCboFontSize.SelectedIndex = GetFontSize(Jango.HeaderFontSize)
                            dmsChkFontBold.Checked = Jango.HeaderBold
                        Case Sections.Body
                            txtText.Text = Jango.BodyText
                            dmsCboFont.SelectedIndex = GetFont(Jango.BodyFont)
                            dmsCboFontColour.SelectedIndex = GetFontColour(Jango.BodyColour)
                            dmsCboFontSize.SelectedIndex = GetFontSize(Jango.BodyFontSize)
                            dmsChkFontBold.Checked = Jango.BodyBold
                        Case Sections.Footer
                            txtText.Text = Jango.FooterText
                            dmsCboFont.SelectedIndex = GetFont(Jango.FooterFont)
                            dmsCboFontColour.SelectedIndex = GetFontColour(Jango.FooterColour)
                            dmsCboFontSize.SelectedIndex = GetFontSize(Jango.FooterFontSize)
                            dmsChkFontBold.Checked = Jango.FooterBold
                    End Select
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.ShowSection - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a size position to its em multiplier. A value outside 0 to 5 matches no case, so the
    ''' function ends without a Return and yields the Single default 0.
    ''' </summary>
    Private Function FontSize(ByVal Sz As FontSizes) As Single
        Try
            Select Case Sz
                Case FontSizes.one
                    Return 1.0F
                Case FontSizes.onept2
                    Return 1.2F
                Case FontSizes.onept4
                    Return 1.4F
                Case FontSizes.pt7
                    Return 0.7F
                Case FontSizes.pt8
                    Return 0.8F
                Case FontSizes.pt9
                    Return 0.9F
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.FontSize - Error: " & ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Maps a colour position to a drawing colour. A value outside 0 to 6 falls through to the
    ''' default Color value.
    ''' </summary>
    Private Function FontColour(ByVal Colour As FontColours) As Color
        Try
            Select Case Colour
                Case FontColours.Black
                    Return Color.Black
                Case FontColours.Blue
                    Return Color.Blue
                Case FontColours.DarkBlue
                    Return Color.DarkBlue
                Case FontColours.Green
                    Return Color.Green
                Case FontColours.Orange
                    Return Color.Orange
                Case FontColours.Red
                    Return Color.Red
                Case FontColours.Yellow
                    Return Color.Yellow
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.FontColour - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Turns an em multiplier into a pixel size. The comparison is exact on Single, so only the six
    ''' literals FontSize returns match; anything else, including FontSize's fallback 0, gives 0.
    ''' For example, size combo index 4 gives onept2, then 1.2F, then 14 px.
    ''' </summary>
    Private Function ConvertToPx(ByVal EmSz As Single) As Integer
        Try
            Select Case EmSz
                Case 0.7F
                    Return 8
                Case 0.8F
                    Return 9
                Case 0.9F
                    Return 10
                Case 1.0F
                    Return 12
                Case 1.2F
                    Return 14
                Case 1.4F
                    Return 16
                Case Else
                    Return 0
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.ConvertToPx - Error: " & ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Matching is case-insensitive because the name is lower-cased first, so "VERDANA" gives
    ''' Verdana (2). A Nothing name throws on ToLower, and the catch returns Arial.
    ''' </summary>
    Private Function GetFont(ByVal Name As String) As FontNames
        Try
            Select Case Name.ToLower
                Case "arial"
                    Return FontNames.Arial
                Case "tahoma"
                    Return FontNames.Tahoma
                Case "verdana"
                    Return FontNames.Verdana
                Case "helvetica"
                    Return FontNames.Helvetica
                Case Else
                    Return FontNames.Arial
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFont - Error: " & ex.Message)
            Return FontNames.Arial
        End Try
    End Function

    ''' <summary>
    ''' The lower-cased name must equal a case exactly. For example, "Dark Blue" with a space falls
    ''' to Black.
    ''' </summary>
    Private Function GetFontColour(ByVal Name As String) As FontColours
        Try
            Select Case Name.ToLower
                Case "red"
                    Return FontColours.Red
                Case "yellow"
                    Return FontColours.Yellow
                Case "black"
                    Return FontColours.Black
                Case "blue"
                    Return FontColours.Blue
                Case "darkblue"
                    Return FontColours.DarkBlue
                Case "green"
                    Return FontColours.Green
                Case "orange"
                    Return FontColours.Orange
                Case Else
                    Return FontColours.Black
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFontColour - Error: " & ex.Message)
            Return FontColours.Black
        End Try
    End Function

    ''' <summary>
    ''' Matches the exact text, so "1" or "1.00" is not "1.0" and falls to pt7. A template stored
    ''' with "1" therefore shows as 0.7 in the size combo.
    ''' </summary>
    Private Function GetFontSize(ByVal Value As String) As FontSizes
        Try
            Select Case Value.ToLower
                Case "0.7"
                    Return FontSizes.pt7
                Case "0.8"
                    Return FontSizes.pt8
                Case "0.9"
                    Return FontSizes.pt9
                Case "1.0"
                    Return FontSizes.one
                Case "1.2"
                    Return FontSizes.onept2
                Case "1.4"
                    Return FontSizes.onept4
                Case Else
                    Return FontSizes.pt7
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFontSize - Error: " & ex.Message)
            Return FontSizes.pt7
        End Try
    End Function

    ''' <summary>
    ''' Inverse of GetFont. It produces the capitalised names stored in the template font fields. A
    ''' position outside 0 to 3 yields Nothing.
    ''' </summary>
    Private Function GetFontNameString(ByVal FontName As FontNames) As String
        Try
            Select Case FontName
                Case FontNames.Arial
                    Return "Arial"
                Case FontNames.Helvetica
                    Return "Helvetica"
                Case FontNames.Tahoma
                    Return "Tahoma"
                Case FontNames.Verdana
                    Return "Verdana"
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFontNameString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Inverse of GetFontColour. The strings are lower case, so GetFontColour reads each one back
    ''' as the same member.
    ''' </summary>
    Private Function GetFontColourString(ByVal Colour As FontColours) As String
        Try
            Select Case Colour
                Case FontColours.Black
                    Return "black"
                Case FontColours.Blue
                    Return "blue"
                Case FontColours.DarkBlue
                    Return "darkblue"
                Case FontColours.Green
                    Return "green"
                Case FontColours.Orange
                    Return "orange"
                Case FontColours.Red
                    Return "red"
                Case FontColours.Yellow
                    Return "yellow"
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFontColourString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Produces exactly the strings GetFontSize recognises, so a size that is written and then
    ''' re-read comes back to the same combo index.
    ''' </summary>
    Private Function GetFontSizeString(ByVal Sz As FontSizes) As String
        Try
            Select Case Sz
                Case FontSizes.one
                    Return "1.0"
                Case FontSizes.onept2
                    Return "1.2"
                Case FontSizes.onept4
                    Return "1.4"
                Case FontSizes.pt7
                    Return "0.7"
                Case FontSizes.pt8
                    Return "0.8"
                Case FontSizes.pt9
                    Return "0.9"
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.GetFontSizeString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the display font for txtText from the font combo text, a pixel size from the size
    ''' combo index and the bold check box. It then sets the text colour from the colour combo. For
    ''' example, size index 3 gives one, then 1.0, then 12 px. An invalid index gives size 0, which
    ''' the Font constructor rejects. The catch then logs it and the old font stays.
    ''' </summary>
    Private Sub ApplyFormatting()
        Try
            ' IIf returns Object, so its result is cast back to FontStyle.
            Dim FontStl As FontStyle = DirectCast(IIf(dmsChkFontBold.Checked, FontStyle.Bold, FontStyle.Regular), FontStyle)
            Dim fontNew As System.Drawing.Font = New Font(dmsCboFont.Text, _
                                                          ConvertToPx(FontSize(CType(dmsCboFontSize.SelectedIndex, FontSizes))), _
                                                          FontStl, _
                                                          GraphicsUnit.Pixel)
            txtText.Font = fontNew
            txtText.ForeColor = FontColour(CType(dmsCboFontColour.SelectedIndex, FontColours))
            txtJMID.BackColor = Color.White

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.ApplyFormatting - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a modal error box titled for this editor. A failure to display it is only logged.
    ''' </summary>
    Private Sub ShowErr(ByVal Msg As String)
        Try
            MessageBox.Show(Msg, "Email Template Editor", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.ShowErr - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region " Preview Functions"
#End Region

#Region " HTML and Jango Template Functions"
#End Region

#Region " Control Event Handlers"

    Private Sub dmsCboTemplateType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboTemplateType.SelectedIndexChanged
        Try
            ' The combo index starts at 0 and templates at 1, hence the + 1. The field is updated
            ' before ShowSection, so handlers raised while the controls refill write into the
            ' newly chosen template, not the previous one.
            _currentTypeIndex = dmsCboTemplateType.SelectedIndex + 1
            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboTemplateType_SelectedIndexChanged - Error: " & ex.Message)
            ShowErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs through the wrapper that carries the Handles clause. Refilling txtText raises its
    ''' TextChanged handler, which stores the loaded text back into the same section, because
    ''' dmsCboSection already points at the new one.
    ''' </summary>
    Private Sub dmsCboSection_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboSection_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtLogoFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLogoFile.TextChanged
        Try
            ' Writes the filename into the current template, then redraws. ShowSection assigns
            ' txtLogoFile.Text the value just stored.
            _templates.TemplateHtml(_currentTypeIndex).JangoMail.LogoFilename = txtLogoFile.Text
            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtLogoFile_TextChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSubject_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject.TextChanged
        Try
            ' Same pattern as the logo filename: store into the current template first, then
            ' redraw from it.
            _templates.TemplateHtml(_currentTypeIndex).JangoMail.Subject = txtSubject.Text
            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtSubject_TextChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtJMID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJMID.TextChanged
    End Sub

    Private Sub dmsChkHoriz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsChkHoriz.CheckedChanged
        Try
            ' Stores the rule flag on the current template, so it applies to every section of that
            ' template.
            _templates.TemplateHtml(_currentTypeIndex).JangoMail.UseHorizontalRule = dmsChkHoriz.Checked
            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsChkHoriz_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the chosen font name into the section field picked by the section combo. For example,
    ''' font index 1 in section 2 sets FooterFont to "Tahoma". A section index outside 0 to 2
    ''' updates nothing, but the controls are still redrawn.
    ''' </summary>
    Private Sub dmsCboFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FontName As String = GetFontNameString(CType(dmsCboFont.SelectedIndex, FontNames))

            Select Case dmsCboSection.SelectedIndex
                Case 0
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.HeaderFont = FontName
                Case 1
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.BodyFont = FontName
                Case 2
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.FooterFont = FontName
            End Select

            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFont_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the bold flag for the selected section only, so header, body and footer keep separate
    ''' weights.
    ''' </summary>
    Private Sub dmsChkFontBold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim FontWeightBold As Boolean = dmsChkFontBold.Checked

            Select Case dmsCboSection.SelectedIndex
                Case 0
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.HeaderBold = FontWeightBold
                Case 1
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.BodyBold = FontWeightBold
                Case 2
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.FooterBold = FontWeightBold
            End Select

            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsChkFontBold_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For example, colour index 2 with section 1 sets BodyColour to "darkblue".
    ''' </summary>
    Private Sub dmsCboFontColour_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Colour As Integer = dmsCboFontColour.SelectedIndex

            Select Case dmsCboSection.SelectedIndex
                Case 0
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.HeaderColour = GetFontColourString(CType(Colour, FontColours))
                Case 1
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.BodyColour = GetFontColourString(CType(Colour, FontColours))
                Case 2
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.FooterColour = GetFontColourString(CType(Colour, FontColours))
            End Select

            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFontColour_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For example, size index 5 with section 0 sets HeaderFontSize to "1.4".
    ''' </summary>
    Private Sub dmsCboFontSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim Sz As Integer = dmsCboFontSize.SelectedIndex

            Select Case dmsCboSection.SelectedIndex
                Case 0
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.HeaderFontSize = GetFontSizeString(CType(Sz, FontSizes))
                Case 1
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.BodyFontSize = GetFontSizeString(CType(Sz, FontSizes))
                Case 2
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.FooterFontSize = GetFontSizeString(CType(Sz, FontSizes))
            End Select

            ShowSection(_currentTypeIndex, dmsCboSection.SelectedIndex)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFontSize_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the selected field's Tag text at the caret in txtText, replacing any selected text
    ''' and adding one trailing space. An empty tag leaves the text untouched.
    ''' </summary>
    Private Sub lvwFields_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If lvwFields.SelectedItems(0).Index >= 0 Then

                Dim FieldString As String

                FieldString = CStr(lvwFields.SelectedItems(0).Tag)

                If FieldString.Length > 0 Then

                    Dim intPos As Integer = txtText.SelectionStart
                    Dim strText As String = txtText.Text

                    If txtText.SelectionLength > 0 Then
                        ' The selection is removed first, so the insert happens where the
                        ' selection started.
                        strText = strText.Remove(intPos, txtText.SelectionLength)
                    End If

                    strText = strText.Insert(intPos, FieldString & " ")
                    ' Assigning Text raises TextChanged, which stores the edited text into the
                    ' current section.
                    txtText.Text = strText

                    ' Puts the caret just after the field, before the added space. For example,
                    ' with "Dear ," and the caret at 5, inserting "[NAME]" gives "Dear [NAME] ,"
                    ' with the caret at 11.
                    txtText.SelectionStart = intPos + Len(FieldString)
                    txtText.Focus()
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.lvwFields_DoubleClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ShowEmailPreview()
        Try

            If Not _previewAvailable Then

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.ShowEmailPreview - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region " DevExpress Event Handlers"


    ''' <summary>
    ''' The handlers in this region carry the Handles clauses and forward to the undecorated
    ''' handlers above, which have no Handles clause of their own.
    ''' </summary>
    Private Sub dmsChkFontBold_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsChkFontBold.CheckedChanged
        Try
            dmsChkFontBold_CheckedChanged(sender, e)


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsChkFontBold_CheckedChanged_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnPreview_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub dmsCboSection_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboSection.SelectedIndexChanged
        Try
            dmsCboSection_SelectedIndexChanged(sender, e)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboSection_SelectedIndexChanged_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lvwFields_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwFields.DoubleClick
        Try
            lvwFields_DoubleClick(sender, e)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.lvwFields_DoubleClick1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsCboFont_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboFont.SelectedIndexChanged
        Try
            dmsCboFont_SelectedIndexChanged(sender, e)


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFont_SelectedIndexChanged_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsCboFontColour_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboFontColour.SelectedIndexChanged
        Try
            dmsCboFontColour_SelectedIndexChanged(sender, e)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFontColour_SelectedIndexChanged_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsCboFontSize_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboFontSize.SelectedIndexChanged
        Try
            dmsCboFontSize_SelectedIndexChanged(sender, e)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboFontSize_SelectedIndexChanged_1 - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the typed text into the field of the selected section. It does not call ShowSection,
    ''' unlike the other handlers, so keystrokes never reassign txtText.
    ''' </summary>
    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        Try
            Dim TextValue As String = txtText.Text

            Select Case dmsCboSection.SelectedIndex
                Case 0
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.HeaderText = TextValue
                Case 1
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.BodyText = TextValue
                Case 2
                    _templates.TemplateHtml(_currentTypeIndex).JangoMail.FooterText = TextValue
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtText_TextChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsCboLogoAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboLogoAlign.SelectedIndexChanged
        Try
            ' Stores the combo index itself, the same integer ShowSection later uses to select the
            ' alignment item.
            _templates.TemplateHtml(_currentTypeIndex).JangoMail.LogoAlign = dmsCboLogoAlign.SelectedIndex

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.dmsCboLogoAlign_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends every template to the back office, one call per template, edited or not. On a failure
    ''' the user is told and may cancel the close to keep the edits. A failure part-way leaves
    ''' the later templates unsent.
    ''' </summary>
    Private Sub frmJangoMailTemplateEdit_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

            Dim I As Integer = 0
            Dim AM As String = DorleVo.clsDmsData.AM
            Dim VM As String = DorleVo.clsDmsData.VM
            Dim ProgramName As String = "WIN.JANGOMAIL.SET.TEMPLATE"
            Dim Template As EvlaTo.DmsHtmlTemplate

            ' Both records are created once and reused for every template. Each pass overwrites
            ' their contents.
            If Not dms.RecordExists("update") Then dms.CreateRecordOnly("update")
            If Not dms.RecordExists("rval") Then dms.CreateRecordOnly("rval")

            If Not IsNothing(_templates) Then
                For I = 1 To _templates.Count
                    Template = _templates.TemplateHtml(I)
                    ' Builds the record from the follow-up code, the VM value, the branch number,
                    ' the AM value and then the template's own write-back record. The AM and VM
                    ' values from clsDmsData separate these parts.
                    dms.Record("update").StringVal = Template.FollowUpCode & VM _
                                                         & dmsuser.BranchNo & AM _
                                                         & Template.JangoMail.WriteBackRec()
                    ' Each call replaces rval, so after the loop it holds only the result for the
                    ' last template. A Nothing template throws here and ends the loop in the
                    ' catch.
                    dms.Record("rval") = dms.CallProg(ProgramName, dms.Record("update"))
                Next
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.frmJangoMailTemplateEdit_Closing - Error: " & ex.Message)
            ' Answering No sets Cancel, which keeps the form open with its edits. Answering Yes
            ' lets it close.
            e.Cancel = (DorleVo.clsDmsData.DmsMsgbox("The templates could not be saved: " & ex.Message & vbCrLf & "Close without saving?", MsgBoxStyle.YesNo, "Email Template Editor") = MsgBoxResult.No)
        End Try
    End Sub

    Private Sub txtText_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.GotFocus
        Try
            ' Yellow marks the box being edited. LostFocus restores white.
            txtText.BackColor = Color.Yellow

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtText_GotFocus1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtText_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.LostFocus
        Try
            txtText.BackColor = Color.White

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtText_LostFocus1 - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtJMID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJMID.LostFocus
        Try
            ' Restores both the box and its frame panel to the white that FormatLayout gives them.
            txtJMID.BackColor = Color.White
            pnlJmID.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtJMID_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtJMID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJMID.GotFocus
        Try
            ' The frame panel is recoloured with the box, so the whole framed field highlights,
            ' not just the text area.
            txtJMID.BackColor = Color.Yellow
            pnlJmID.BackColor = Color.Yellow
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtJMID_GotFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtText_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            txtText.BackColor = Color.Yellow
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtText_GotFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            txtText.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtText_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSubject_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject.GotFocus
        Try
            ' Same two-part highlight as the ID field: box and panel together.
            txtSubject.BackColor = Color.Yellow
            pnlSubject.BackColor = Color.Yellow
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtSubject_GotFocus - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub txtSubject_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject.LostFocus
        Try
            txtSubject.BackColor = Color.White
            pnlSubject.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtSubject_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtLogoFile_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLogoFile.GotFocus
        Try
            ' Same two-part highlight for the logo filename box and its panel.
            txtLogoFile.BackColor = Color.Yellow
            pnlLogoFile.BackColor = Color.Yellow
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtLogoFile_GotFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtLogoFile_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLogoFile.LostFocus
        Try
            txtLogoFile.BackColor = Color.White
            pnlLogoFile.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.txtLogoFile_LostFocus - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            ShowEmailPreview()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmJangoMailTemplateEdit.btnRefresh_Click - Error: " & ex.Message)
        End Try
    End Sub
#End Region

End Class
