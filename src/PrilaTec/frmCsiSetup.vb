' Loads and saves a branch's CSI settings: an SMS subject and body, the CSI email template with
' per-section formatting, the jango configuration fields and a two-value webpage setup. On load,
' each set is fetched through a dms.CallProg host program keyed by dmsuser.BranchNo and placed
' into controls or dms records. btnSave writes them back in the order SMS, mail config, mail
' template, webpage. The template lives in _csiTemplate, and the section combo sets _Section so
' that text, font, size, colour and bold edits go straight into that section's fields. _Focus
' remembers which of four text boxes was last left, so picking a substitution row inserts a
' <<placeholder>> there; most handlers log exceptions through WriteDiagnostics rather than letting
' them escape.
Imports EvlaTo.DmsHtmlEmailTemplates.Defaults
Imports EvlaTo.DmsHtmlTemplate
Imports EvlaTo.EmailParameters
Imports EvlaTo.JangomailTemplate
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Imports DmsObjects.clsDmsParameters
Imports DorleVo
Public Class frmCsiSetup

#Region "declarations"

    Private _Template As EvlaTo.DmsHtmlEmailTemplates
    ''' <summary>
    ''' Built and read from the database in GetJangoMailParams; the edit handlers change its
    ''' JangoMail fields in place, and SaveJangoMailTemplate serialises it with WriteBackRec.
    ''' </summary>
    Private _csiTemplate As EvlaTo.DmsHtmlTemplate
    ''' <summary>
    ''' Name of the text box most recently left, set by the Leave handlers; tblSub_RowSelected
    ''' inserts into that box and then clears it.
    ''' </summary>
    Private _Focus As String
    ''' <summary>
    ''' Lower-case section name set by DetermineSection; the edit handlers call _Section.ToLower, so
    ''' any edit fired while it is still Nothing throws, and the exception is caught in that
    ''' handler.
    ''' </summary>
    Private _Section As String
    Private _FocusAmc As Integer

    'enums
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
    ''' Used as dmsCboFont indexes in the same way: Arial 0, Tahoma 1, Verdana 2, Helvetica 3.
    ''' </summary>
    Private Enum FontNames
        Arial
        Tahoma
        Verdana
        Helvetica
    End Enum

    ''' <summary>
    ''' Indexes pair with stored size strings, from pt7 = 0 for "0.7" up to onept4 = 5 for "1.4".
    ''' </summary>
    Private Enum FontSizes
        pt7
        pt8
        pt9
        one
        onept2
        onept4
    End Enum

    Private Enum Alignments

        Left
        Middle
        Right
    End Enum

    ''' <summary>
    ''' Compared against dmsCboSection.SelectedIndex in DetermineSection; Body is 1.
    ''' </summary>
    Private Enum Sections
        Header
        Body
        Footer
    End Enum
#End Region

#Region "form load"
    ''' <summary>
    ''' Step order matters: setting the section combo inside GetJangoMailParams fills the editor
    ''' from the template just loaded. A single Try wraps all four steps, so an exception escaping
    ''' one would skip the later ones, although each step also catches its own.
    ''' </summary>
    Private Sub frmCsiSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            GetSMS()

            BuildSubstitutionTable()

            GetJangoMailParams()

            GetWebpageSetup()

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_frmCsiSetup_Load - Error: " & ex.Message)
        End Try

    End Sub
#End Region

#Region "save"
    ''' <summary>
    ''' Each save method catches its own exceptions, so a failure in one does not stop the later
    ''' saves; the outer Catch only sees what escapes them.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        Try

            'sms
            SaveSMS()

            'jango
            SaveJangoMailConfig()
            SaveJangoMailTemplate()

            'web page
            SaveWebpageSetup()

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_btnSave_Click - Error: " & ex.Message)
        End Try

    End Sub
#End Region

#Region "jango mail"

    Private Sub GetJangoMailParams()

        Try

            ' The branch's jango settings object; its username, password, user id and CSI group id
            ' go into jango slots 1 to 4. btnCheckId_Click later reads slots 1 and 2 and
            ' overwrites slot 3.
            Dim jm As New EvlaTo.JangoMail(dmsuser.BranchNo)

            'get config
            dms.set_data("jango", 1, 0, 0, jm.JangomailUsername)
            dms.set_data("jango", 2, 0, 0, jm.Password)
            dms.set_data("jango", 3, 0, 0, jm.UserID)
            dms.set_data("jango", 4, 0, 0, jm.GroupId("CSI"))

            Try
                ' jangoConfig is sent with the branch and a READ action at slot 10, and is then
                ' replaced by what WIN.CSI.EMAIL.PARAMS returns. SaveJangoMailConfig sends this
                ' record back with SAVE. A failure here is shown to the user, and loading still
                ' continues.
                dms.set_data("jangoConfig", 1, 0, 0, dmsuser.BranchNo)
                dms.set_data("jangoConfig", 10, 0, 0, "READ")
                dms.set_record("jangoConfig", dms.CallProg("WIN.CSI.EMAIL.PARAMS", dms.get_record("jangoConfig")))
          
            Catch ex As Exception
                DmsMsgbox(ex.Message)

            End Try

            'get template
            _csiTemplate = New EvlaTo.DmsHtmlTemplate("CSI", _
                                               "CSI", _
                                               3, _
                                               dmsuser.BranchNo, _
                                               jm.GroupId("CSI"), _
                                               jm.JangomailUsername, _
                                               jm.UserID)

            ' Fills the template, built for the CSI group, branch and jango user, from the
            ' database through dms; the controls below are set from its JangoMail values.
            _csiTemplate.DatabaseRead(dms)

            'email

            txtEmailSubj.Text = _csiTemplate.JangoMail.subject
            dms.set_data("txtLogofl", 1, 0, 0, _csiTemplate.JangoMail.logoFilename)
            ' logoAlign is used directly as the combo index, so stored alignment values must be
            ' valid indexes for dmsCboLogoAlign.
            dmsCboLogoAlign.SelectedIndex = _csiTemplate.JangoMail.logoAlign
            If _csiTemplate.JangoMail.useHorizontalRule Then
                dmsChkHoriz.CheckState = CheckState.Checked
            Else
                dmsChkHoriz.CheckState = CheckState.Unchecked
            End If

            'email tab
            dms.set_data("email", 1, 0, 0, _csiTemplate.JangoMail.subject)
            dms.set_data("txtLogofl", 1, 0, 0, _csiTemplate.JangoMail.logoFilename)
            dmsCboLogoAlign.SelectedIndex = _csiTemplate.JangoMail.logoAlign

            If _csiTemplate.JangoMail.useHorizontalRule Then
                dmsChkHoriz.CheckState = CheckState.Checked
            Else
                dmsChkHoriz.CheckState = CheckState.Unchecked
            End If

            ' Changing the index raises SelectedIndexChanged, which runs DetermineSection and
            ' loads the body text and format into the editor; if the combo already showed Body, no
            ' change event fires.
            dmsCboSection.SelectedIndex = Sections.Body

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_GetJangoMailParams - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub SaveJangoMailConfig()

        Try

            ' saverec is recreated on each save and holds the branch number, the jangoConfig
            ' record text and "SAVE", joined by am.
            dms.CreateRecordOnly("saverec")
            Dim am As String = DorleVo.clsDmsData.am
            dms.get_record("saverec").StringVal = dmsuser.BranchNo & am & dms.get_record("jangoConfig").StringVal & am & "SAVE"

            ' parres is created only when missing, unlike saverec; it receives the host program's
            ' reply.
            If Not dms.RecordExists("parres") Then
                dms.CreateRecordOnly("parres")
            End If

            dms.set_record("parres", dms.CallProg("WIN.CSI.EMAIL.PARAMS", dms.get_record("saverec")))

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_SaveJangoMailConfig - Error: " & ex.Message)
            DmsMsgbox(ex.Message)
        End Try

    End Sub



    Private Sub SaveJangoMailTemplate()

        Try

            Dim am As String = clsDmsData.am
            Dim vm As String = clsDmsData.vm

            Dim templateDetail As String = ""

            ' If the template never loaded, templateDetail stays empty, and the request is still
            ' sent with only the leading "4" and branch part.
            If Not IsNothing(_csiTemplate) Then

                ' The subject is the only value copied from a control here; section text and
                ' format were already written into the template by the edit handlers.
                _csiTemplate.JangoMail.subject = txtEmailSubj.Text
                templateDetail = _csiTemplate.JangoMail.WriteBackRec()

            End If

            ' Request layout: "4", vm, the branch number, am, then the serialised template.
            dms.get_record("send").StringVal = "4" & vm & dmsuser.BranchNo & am & templateDetail

            dms.set_record("response", dms.CallProg("WIN.JANGOMAIL.SET.TEMPLATE", dms.get_record("send")))

            Dim response As String = dms.get_record("response").StringVal

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_SaveJangoMailTemplate - Error: " & ex.Message)
            DmsMsgbox(ex.Message)
        End Try

    End Sub

    Private Sub btnCheckId_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckId.Click

        Try

            ' Authenticates with the username and password in jango slots 1 and 2, then keeps the
            ' last 7 characters of the reply as slot 3, the slot filled from jm.UserID at load. A
            ' reply shorter than 7 characters makes Substring throw, and that exception is logged.
            Dim jm As New _jangomailapi.JangoMail
            Dim res As String = jm.AuthenticateUser(dms.get_data("jango", 1, 0, 0), dms.get_data("jango", 2, 0, 0))
            dms.set_data("jango", 3, 0, 0, res.Substring(res.Length - 7))

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_btnCheckId_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DetermineSection()

        Try
            ' Loads the chosen section into the shared editor controls. _Section is set before the
            ' controls change, so the change handlers fired by these assignments write the same
            ' values back into this section, not the previous one. An index matching no section,
            ' such as -1, leaves _Section and the editor as they were.
            Dim jm As EvlaTo.JangomailTemplate = _csiTemplate.JangoMail

            Select Case dmsCboSection.SelectedIndex

                Case Sections.Header
                    _Section = "header"
                    txtEmail.Text = jm.headerText
                    'format
                    dmsCboFont.SelectedIndex = GetFont(jm.headerFont)
                    dmsCboFontColour.SelectedIndex = GetFontColour(jm.headerColour)
                    dmsCboFontSize.SelectedIndex = GetFontSize(jm.headerFontSize)
                    dmsChkFontBold.Checked = jm.headerBold

                Case Sections.Body
                    _Section = "body"
                    txtEmail.Text = jm.bodyText
                    'format
                    dmsCboFont.SelectedIndex = GetFont(jm.bodyFont)
                    dmsCboFontColour.SelectedIndex = GetFontColour(jm.bodyColour)
                    dmsCboFontSize.SelectedIndex = GetFontSize(jm.bodyFontSize)
                    dmsChkFontBold.Checked = jm.bodyBold

                Case Sections.Footer
                    _Section = "footer"
                    txtEmail.Text = jm.footerText
                    'format
                    dmsCboFont.SelectedIndex = GetFont(jm.footerFont)
                    dmsCboFontColour.SelectedIndex = GetFontColour(jm.footerColour)
                    dmsCboFontSize.SelectedIndex = GetFontSize(jm.footerFontSize)
                    dmsChkFontBold.Checked = jm.footerBold

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_DetermineSection - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub dmsCboSection_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles dmsCboSection.SelectedIndexChanged

        Try


            DetermineSection()

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_dmsCboSection_SelectedIndexChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub dmsCboFont_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles dmsCboFont.SelectedIndexChanged

        Try

            ' Any unexpected error here is shown to the user rather than logged, unlike the
            ' sibling handlers.
            Select Case _Section.ToLower

                Case "header"
                    ' Example: index 3 is Helvetica, so headerFont becomes "Helvetica".
                    _csiTemplate.JangoMail.headerFont = GetFontNameString(dmsCboFont.SelectedIndex)

                Case "body"
                    _csiTemplate.JangoMail.bodyFont = GetFontNameString(dmsCboFont.SelectedIndex)

                Case "footer"
                    _csiTemplate.JangoMail.footerFont = GetFontNameString(dmsCboFont.SelectedIndex)

            End Select

        Catch ex As Exception
            DmsMsgbox(ex.Message)
        End Try

    End Sub

    Private Sub dmsCboFontSize_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles dmsCboFontSize.SelectedIndexChanged

        Try

            Select Case _Section.ToLower

                Case "header"
                    ' Example: index 5 is onept4, so headerFontSize becomes "1.4".
                    _csiTemplate.JangoMail.headerFontSize = GetFontSizeString(dmsCboFontSize.SelectedIndex)

                Case "body"
                    _csiTemplate.JangoMail.bodyFontSize = GetFontSizeString(dmsCboFontSize.SelectedIndex)

                Case "footer"
                    _csiTemplate.JangoMail.footerFontSize = GetFontSizeString(dmsCboFontSize.SelectedIndex)

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_dmsCboFontSize_SelectedIndexChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub dmsCboFontColour_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles dmsCboFontColour.SelectedIndexChanged

        Try

            Select Case _Section.ToLower

                Case "header"
                    ' Example: index 2 is DarkBlue, so headerColour becomes "darkblue".
                    _csiTemplate.JangoMail.headerColour = GetFontColourString(dmsCboFontColour.SelectedIndex)

                Case "body"
                    _csiTemplate.JangoMail.bodyColour = GetFontColourString(dmsCboFontColour.SelectedIndex)

                Case "footer"
                    _csiTemplate.JangoMail.footerColour = GetFontColourString(dmsCboFontColour.SelectedIndex)

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_dmsCboFontColour_SelectedIndexChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtEmail_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtEmail.TextChanged

        Try

            ' Every text change copies the whole box into the current section, so the template
            ' always holds the editor's text and no separate commit is needed before saving.
            Select Case _Section.ToLower

                Case "header"
                    _csiTemplate.JangoMail.headerText = txtEmail.Text

                Case "body"
                    _csiTemplate.JangoMail.bodyText = txtEmail.Text

                Case "footer"
                    _csiTemplate.JangoMail.footerText = txtEmail.Text

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_txtEmail_TextChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub dmsChkFontBold_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles dmsChkFontBold.CheckedChanged

        Try

            ' Same routing by _Section as the other handlers; the check state is stored as a
            ' Boolean flag for that section.
            Select Case _Section.ToLower

                Case "header"
                    _csiTemplate.JangoMail.headerBold = dmsChkFontBold.Checked

                Case "body"
                    _csiTemplate.JangoMail.bodyBold = dmsChkFontBold.Checked

                Case "footer"
                    _csiTemplate.JangoMail.footerBold = dmsChkFontBold.Checked

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_dmsChkFontBold_CheckedChanged - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Matching ignores case; any unknown name falls back to Arial, so the combo shows Arial for an
    ''' unrecognised stored font.
    ''' </summary>
    Private Function GetFont(ByVal Name As String) As FontNames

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

    End Function

    ''' <summary>
    ''' Matching ignores case; any unknown colour name shows as Black.
    ''' </summary>
    Private Function GetFontColour(ByVal Name As String) As FontColours

        Select Case Name.ToLower

            Case "black"
                Return FontColours.Black

            Case "blue"
                Return FontColours.Blue

            Case "darkblue"
                Return FontColours.DarkBlue

            Case "red"
                Return FontColours.Red

            Case "green"
                Return FontColours.Green

            Case "orange"
                Return FontColours.Orange

            Case "yellow"
                Return FontColours.Yellow

            Case Else
                Return FontColours.Black


        End Select

    End Function

    ''' <summary>
    ''' Only these exact strings match, so a value such as "1" or "1.00" falls through to pt7, as
    ''' does any unlisted value or an exception.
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

            End Select

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup_GetFontSize - Error: " & ex.Message)
            Return FontSizes.pt7
        End Try

        Return FontSizes.pt7

    End Function

    ''' <summary>
    ''' Inverse of GetFont; a value outside the enum, such as a combo index of -1, gives "Arial".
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
            WriteDiagnostics("frmCsiSetup_GetFontNameString - Error: " & ex.Message)
            Return "Arial"
        End Try

        Return "Arial"

    End Function

    ''' <summary>
    ''' Inverse of GetFontColour; a value outside the enum gives "black".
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
            WriteDiagnostics("frmCsiSetup_GetFontColourString - Error: " & ex.Message)
            Return "black"

        End Try

        Return "black"
    End Function

    ''' <summary>
    ''' Inverse of GetFontSize: index 0 gives "0.7" and index 5 gives "1.4".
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
            WriteDiagnostics("frmCsiSetup_GetFontSizeString - Error: " & ex.Message)
            Return "1.2"

        End Try

    End Function

#End Region

#Region "sms"

    Private Sub GetSMS()

        Try

            ' Request tmp carries the branch at slot 1, then GET and CSI in sub-slots 1 and 2 of
            ' slot 2; the reply's (3,1,0) holds the subject.
            dms.CreateRecordOnly("smsin")
            dms.CreateRecordOnly("tmp")

            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 2, 1, 0, "GET")
            dms.set_data("tmp", 2, 2, 0, "CSI")

            dms.set_record("smsin", dms.CallProg("WIN.MIMETO.SMSBODY", dms.get_record("tmp")))

            txtSmsSubj.Text = dms.get_data("smsin", 3, 1, 0)
            ' (3,1,0) is deleted twice before the rest of slot 3 is read as the body. This mirrors
            ' SaveSMS, which writes the subject, vm, vm, then "^" and the body.
            dms.Delete("smsin", 3, 1, 0)
            dms.Delete("smsin", 3, 1, 0)

            Dim msg As String = dms.get_data("smsin", 3, 0, 0)
            ' Leading ^ characters, which SaveSMS places before the body, are stripped, and the
            ' marker character is turned back into line breaks.
            msg = msg.TrimStart("^"c)
            msg = msg.Replace("�", System.Environment.NewLine)
            txtSms.Text = msg

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_GetSMS - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub SaveSMS()

        Try

            Dim vm As String = clsDmsData.vm
            Dim s As String = ""
            ' Line breaks become the same marker character that GetSMS turns back into new lines.
            Dim body As String = txtSms.Text.Replace(System.Environment.NewLine, "�")
            Dim subj As String = txtSmsSubj.Text
            ' Example: subject "Hi" and body "A", newline, "B" give "Hi", vm, vm, "^A", the
            ' marker, then "B".
            s = subj & vm & vm & "^" & body

            dms.CreateRecordOnly("smsrec")
            dms.set_data("smsrec", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("smsrec", 2, 1, 0, "SET")
            dms.set_data("smsrec", 2, 2, 0, "CSI")
            dms.set_data("smsrec", 3, 0, 0, s)
            ' The reply is not kept, so a rejected save shows no message unless CallProg throws.
            dms.CallProg("WIN.MIMETO.SMSBODY", dms.get_record("smsrec"))


        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_SaveSMS - Error: " & ex.Message)
            DmsMsgbox(ex.Message)
        End Try

    End Sub

#End Region

#Region "webpage"

    Private Sub GetWebpageSetup()

        Try

            ' GET request for the branch. The reply's slot 1 goes to web slot 2 and its slot 2 to
            ' web slot 1, so the two values swap places between the host reply and the form
            ' record.
            dms.CreateRecordOnly("getweb")
            dms.set_data("getweb", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("getweb", 2, 0, 0, "GET")
            dms.CreateRecordOnly("webgot")
            dms.set_record("webgot", dms.CallProg("WIN.CSI.PARAMS", dms.get_record("getweb")))

            dms.set_data("web", 2, 0, 0, dms.get_data("webgot", 1, 0, 0))
            dms.set_data("web", 1, 0, 0, dms.get_data("webgot", 2, 0, 0))

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_GetWebpageSetup - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub SaveWebpageSetup()

        Try

            dms.CreateRecordOnly("setweb")
            dms.set_data("setweb", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("setweb", 2, 0, 0, "SET")
            ' The SET request sends web slot 2 at slot 3 and web slot 1 at slot 4, undoing the
            ' swap made in GetWebpageSetup.
            dms.set_data("setweb", 3, 0, 0, dms.get_data("web", 2, 0, 0))
            dms.set_data("setweb", 4, 0, 0, dms.get_data("web", 1, 0, 0))
            dms.CreateRecordOnly("settmps")
            dms.set_record("settmp", dms.CallProg("WIN.CSI.PARAMS", dms.get_record("setweb")))

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_SaveWebpageSetup - Error: " & ex.Message)
            DmsMsgbox(ex.Message)
        End Try

    End Sub

    Private Sub BuildSubstitutionTable()

        Try

            With tblSub

                ' One column; the text of each row is what tblSub_RowSelected wraps in << >> and
                ' inserts, so renaming a row changes the inserted placeholder.
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                tblSub.AddRow({"Reg No"}, False, False)
                tblSub.AddRow({"Vehicle Make"}, False, False)
                tblSub.AddRow({"Vehicle Model"}, False, False)
                tblSub.AddRow({"Job No"}, False, False)
                tblSub.AddRow({"Appointment Time"}, False, False)
                tblSub.AddRow({"Appointment Date"}, False, False)
                tblSub.AddRow({"Customer Name"}, False, False)
                tblSub.AddRow({"Staff Name"}, False, False)
                tblSub.AddRow({"URL"}, False, False)

            End With

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_BuildSubstitutionTable - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking the table takes focus from the text box, so these Leave handlers record which box
    ''' the placeholder should go into.
    ''' </summary>
    Private Sub txtSms_Leave(sender As System.Object, e As System.EventArgs) Handles txtSms.Leave

        _Focus = "txtSms"

    End Sub

    Private Sub txtSmsSubj_Leave(sender As System.Object, e As System.EventArgs) Handles txtSmsSubj.Leave

        _Focus = "txtSmsSubj"

    End Sub

    Private Sub txtEmailSubj_Leave(sender As System.Object, e As System.EventArgs) Handles txtEmailSubj.Leave

        _Focus = "txtEmailSubj"

    End Sub

    Private Sub txtEmail_Leave(sender As System.Object, e As System.EventArgs) Handles txtEmail.Leave

        _Focus = "txtEmail"

    End Sub

    Private Sub tblSub_RowSelected(RowNo As Integer) Handles tblSub.RowSelected

        Try

            ' A _Focus of Nothing also matches String.Empty, because VB string comparison treats
            ' Nothing as empty, so nothing is inserted before any box has been left.
            Select Case _Focus

                Case String.Empty
                    'do nothing
                    Exit Sub

                Case "txtSms"
                    ' SelectedText replaces the current selection, or inserts at the caret when
                    ' nothing is selected; for example, picking the Job No row inserts <<Job No>>.
                    txtSms.SelectedText = "<<" & tblSub.data(RowNo, 1, 1) & ">>"

                Case "txtSmsSubj"
                    txtSmsSubj.SelectedText = "<<" & tblSub.data(RowNo, 1, 1) & ">>"

                Case "txtEmailSubj"
                    txtEmailSubj.SelectedText = "<<" & tblSub.data(RowNo, 1, 1) & ">>"

                Case "txtEmail"
                    txtEmail.SelectedText = "<<" & tblSub.data(RowNo, 1, 1) & ">>"

            End Select

            ' Cleared so that a second table click inserts nothing until a text box is left again.
            _Focus = String.Empty

        Catch ex As Exception
            WriteDiagnostics("frmCsiSetup.vb_tblSub_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

    Private Function ExtractStrings(ByVal s As String) As String()

        Dim sarray() As String = s.Split(">"c)
        Dim al As New ArrayList

        For Each str As String In sarray
            Dim pos1 As Integer = s.IndexOf("<<") + 1
            Dim pos2 As Integer = s.IndexOf(">>", pos1)
            Dim result As String = s.Substring(pos1, pos2 - pos1)
        Next

        Return DirectCast(al.ToArray(GetType(String)), String())

    End Function


#End Region


End Class
