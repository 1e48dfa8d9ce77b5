' Runs a settings and test screen for MIMETO follow-up contacts at the user's branch. The Load
' handler reads parameter and letter records into named dms records, shows which jobs are enabled
' and their lead times, lists the contact methods, and ticks boxes for letter templates that
' exist. The test button sends one sample contact by email, SMS, Docmail preview or WordMerge
' print. The methods pass data through shared named records such as "DOCMAIL", "DOCMAILPARAMS",
' "acmpars" and "letterparams", so Load must run before any test and BaseParams before
' RawDataItem. Fixed sample customer and vehicle values fill most fields.
Imports System.IO
Imports TalvoTia.frmDmsBase
Imports EvlaTo.WordMerge
Imports DmsObjects
Imports DorleVo.clsDmsData
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports System.Text
Imports Navigator.Plugins.Finance.Utilities
Imports Navigator.Plugins.Finance
Imports NodaTime

Public Class frmMIMETOSettings

    ''' <summary>
    ''' Built in Load from the user's branch and staff number; only SendLetter uses it, to make a
    ''' preview file.
    ''' </summary>
    Private _testDocMail As DocMail
    ''' <summary>
    ''' Set by BaseParams; PrintLetter reads its "L" action, so it stays Nothing until BaseParams
    ''' has succeeded once.
    ''' </summary>
    Private _actionList As ActionList

    Private Sub frmMIMETOSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        _testDocMail = New DocMail(dmsuser.BranchNo, CInt(dmsuser.StaffNo), "")

        ' Each call reads one stored item into a named record that later methods read by name; the
        ' METHOD and DOCMAIL keys end in the branch number, so each branch keeps its own lists.
        dms.createrecord("ACMJOBS", "PARAMETERS", "MIMETO.JOBS", DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("SERVMOTLEAD", "PARAMETERS", "SERVICE.LEAD", DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("METHOD", "PARAMETERS", "MIMETO.METHOD.CODES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("SERVMOTGAP", "PARAMETERS", "SERVICE.MOT.DAYS", DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("NIGHTCOLLECTINGDATA", "PARAMETERS", "NEW.MIMETO", DorleVo.clsDmsData.ReadAction.Read)

        dms.createrecord("DOCMAIL", "STANDARD.LETTERS", "DOCMAIL.LETTERS.CATEGORIES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("DOCMAILPARAMS", "PARAMETERS", "DOCMAIL.PARAMS", DorleVo.clsDmsData.ReadAction.Read)

        ' Column 1 of ACMJOBS holds the job labels and each branch has its own flag column after
        ' it, so branch 1 reads column 2 and branch 3 reads column 4.
        Dim col2 As Integer = dmsuser.BranchNo + 1
        ' One value per job row; only rows 1 to 6 map to a checkbox, so further rows are ignored,
        ' and with fewer rows the unmatched checkboxes keep their designer state.
        Dim ct As Integer = dms.Dcount("ACMJOBS", 1, 0)
        For i As Integer = 1 To ct
            Select Case i
                Case 1
                    servicechk.Visible = True
                    ' Turns the box red when its caption differs from the stored label for that
                    ' row, which shows that the row order no longer matches the form.
                    If servicechk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then servicechk.BackColor = Color.Red
                    lds.Visible = True
                    ' Only the value "1" counts as enabled, and only then is the lead time
                    ' appended to the label's designer text.
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        servicechk.Checked = True
                        lds.Text &= dms.get_data("SERVMOTLEAD", 1, 0, 0)
                    Else
                        servicechk.Checked = False
                    End If
                Case 2
                    motchk.Visible = True
                    If motchk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then motchk.BackColor = Color.Red
                    ldm.Visible = True
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        motchk.Checked = True
                        ldm.Text &= dms.get_data("SERVMOTLEAD", 1, 0, 0)
                    Else
                        motchk.Checked = False
                    End If
                Case 3
                    ' The VHC lead record is read only when ACMJOBS has at least three rows.
                    dms.createrecord("VHCLEAD", "PARAMETERS", "VHC.LEAD", DorleVo.clsDmsData.ReadAction.Read)
                    vhcchk.Visible = True
                    If vhcchk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then vhcchk.BackColor = Color.Red
                    ldv.Visible = True
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        vhcchk.Checked = True
                        ldv.Text &= dms.get_data("VHCLEAD", 1, 0, 0)
                    Else
                        vhcchk.Checked = False
                    End If
                Case 4
                    ' Cases 5 and 6 also read PMILEAD; it exists by then because the loop reaches
                    ' row 4 before them.
                    dms.createrecord("PMILEAD", "PARAMETERS", "PMI.LEAD", DorleVo.clsDmsData.ReadAction.Read)
                    pmichk.Visible = True
                    If pmichk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then pmichk.BackColor = Color.Red
                    ldp.Visible = True
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        pmichk.Checked = True
                        ldp.Text &= dms.get_data("PMILEAD", 1, 0, 0)
                    Else
                        pmichk.Checked = False
                    End If
                Case 5
                    vosachk.Visible = True
                    If vosachk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then vosachk.BackColor = Color.Red
                    ldvo.Visible = True
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        vosachk.Checked = True
                        ldvo.Text &= dms.get_data("PMILEAD", 1, 0, 0)
                    Else
                        vosachk.Checked = False
                    End If
                Case 6
                    tachochk.Visible = True
                    If tachochk.Text <> dms.get_data("ACMJOBS", 1, i, 0) Then tachochk.BackColor = Color.Red
                    ldt.Visible = True
                    If dms.get_data("ACMJOBS", col2, i, 0) = "1" Then
                        tachochk.Checked = True
                        ldt.Text &= dms.get_data("PMILEAD", 1, 0, 0)
                    Else
                        tachochk.Checked = False
                    End If
            End Select
        Next

        ' Rows are walked from last to first and each is inserted at index 0, so the list ends in
        ' the stored order. Columns are field 4, field 1, field 2, then the active flag shown as
        ' "True" for "1" and "False" for anything else.
        Dim ltx As Integer = dms.Dcount("METHOD", 1, 0)
        ' The same array is refilled on each pass; the ListViewItem constructor takes the strings
        ' when the item is built, so earlier rows keep their values.
        Dim itm(4) As String
        For i As Integer = ltx To 1 Step -1
            itm(0) = dms.get_data("METHOD", 4, i, 0)
            itm(1) = dms.get_data("METHOD", 1, i, 0)
            itm(2) = dms.get_data("METHOD", 2, i, 0)
            Dim ac As String = "False"
            If dms.get_data("METHOD", 3, i, 0) = "1" Then ac = "True"
            itm(3) = ac
            Dim lvi = New ListViewItem(itm)
            MethodListView.Items.Insert(0, lvi)
        Next

        ' Appends the stored day gap to the label's designer text.
        ServMot.Text &= dms.get_data("SERVMOTGAP", 1, 0, 0)
        Dim good As String = "OFF"
        ' A flag of "1" shows ON; any other value, including an empty one, shows OFF.
        If dms.get_data("NIGHTCOLLECTINGDATA", 1, 0, 0) = "1" Then good = "ON"
        CollectingData.Text &= good

        ' check template availability for letters 
        DocServ.Checked = StandardTemplateExists("SERVICE", 1)
        ' Position 1 checks the Docmail template column and folder; position 2 checks the print
        ' template column and folder.
        DocMOT.Checked = StandardTemplateExists("MOT", 1)
        DocServMOT.Checked = StandardTemplateExists("SERVICE/MOT", 1)

        PrServ.Checked = StandardTemplateExists("SERVICE", 2)
        PrMOT.Checked = StandardTemplateExists("MOT", 2)
        PrServMOT.Checked = StandardTemplateExists("SERVICE/MOT", 2)
        ' Index 0 makes email and the first job the defaults; TestJob.Text later becomes part of
        ' the template keys.
        TestJob.SelectedIndex = 0
        Intef.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Takes the last DOCMAIL row whose field 1 equals jobType and reads field position+1 as the
    ''' file name, so position 1 reads field 2 and position 2 reads field 3. The name is joined to
    ''' the folder in DOCMAILPARAMS field 5 (position 1) or field 10 (any other position) by plain
    ''' concatenation, so the stored folder must end in a separator. With no matching row the name
    ''' stays empty and the check runs on the folder path alone. Any exception returns False.
    ''' </summary>
    Function StandardTemplateExists(ByVal jobType As String, ByVal position As Integer) As Boolean
        Try
            Dim _template As String = ""
            For i As Integer = 1 To dms.Dcount("DOCMAIL", 1, 0)
                If dms.get_data("DOCMAIL", 1, i, 0) = jobType Then
                    _template = dms.get_data("DOCMAIL", position + 1, i, 0)
                End If
            Next
            Dim path As String = ""

            If position <> 1 Then 'PRINT LETTER PATH
                path = dms.get_data("DOCMAILPARAMS", 10, 0, 0)
            Else 'DOCMAIL LETTER PATH
                path = dms.get_data("DOCMAILPARAMS", 5, 0, 0)
            End If

            ' A template counts as present only when its read content is not empty, so an empty
            ' file reports False like a missing one.
            If dms.ReadFile(path & _template).Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Intef index 0 tests email, 1 tests SMS and 2 tests letters, where clickCh picks a WordMerge
    ''' print when ticked and a Docmail preview when not. Clearing txtInfo first keeps the log to
    ''' this run only.
    ''' </summary>
    Private Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        txtInfo.Text = ""
        Select Case Intef.SelectedIndex
            Case 0
                SendEmail()
            Case 1
                SendSMS()
            Case 2
                If clickCh.Checked = True Then
                    PrintLetter()
                Else
                    SendLetter()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Needs a typed address. Loads the job's email template for the branch, swaps its placeholders
    ''' through ChangeBody, and sends the result with WIN.SEND.HTML.EMAIL, logging each step in
    ''' txtInfo.
    ''' </summary>
    Private Sub SendEmail()
        txtInfo.Text &= vbNewLine & "Starting Email intrface ......"
        If EmailBox.Text = "" Then
            DmsMsgbox("Unable to continue, there is no Email address set.", vbExclamation, "Missing Email")
            Exit Sub
        End If

        ' The key combines job and branch, for example "MIMETO.MOT.EMAIL.2" for MOT at branch 2.
        ' Field 1 is copied into Send field 5 and field 2 is the body.
        dms.createrecord("EmailTemp", "PARAMETERS", "MIMETO." & TestJob.Text & ".EMAIL." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
        txtInfo.Text &= vbNewLine & "Load the email tamplate for " & TestJob.Text

        Dim email As String = dms.get_data("EmailTemp", 2, 0, 0)
        Dim emailb = ChangeBody(email)
        txtInfo.Text &= vbNewLine & "Variables changed successfully ...."

        ' Send layout: 1 a sample name, 2 the typed address, 3 a fixed subject, 4 a fixed sender
        ' address, 5 template field 1, 10 the HTML body; fields 6 to 9 are left unset.
        dms.CreateRecordOnly("Send")

        dms.set_data("Send", 1, 0, 0, "John Smith")
        dms.set_data("Send", 2, 0, 0, EmailBox.Text)
        dms.set_data("Send", 3, 0, 0, "Testing Emails")
        dms.set_data("Send", 4, 0, 0, "helpdesk@dealer-support.example")
        dms.set_data("Send", 5, 0, 0, dms.get_data("EmailTemp", 1, 0, 0))
        dms.set_data("Send", 10, 0, 0, emailb)

        ' The program's reply is stored as the Answer record; any value other than "1" in its
        ' field 1, including an empty reply, is logged as a failure.
        dms.set_record("Answer", dms.CallProg("WIN.SEND.HTML.EMAIL", dms.get_record("Send")))
        If dms.get_data("Answer", 1, 0, 0) = "1" Then
            txtInfo.Text &= vbNewLine & "Email sent ...."
        Else
            txtInfo.Text &= vbNewLine & "Problem with sending email !!!!"
        End If

        txtInfo.Text &= vbNewLine & "Test interface done...."
    End Sub

    ''' <summary>
    ''' Replaces each known /TOKEN/ with a fixed sample value; any other token stays as written, and
    ''' because Replace is case-sensitive "/name/" is left unchanged. Both the email and SMS tests
    ''' use it.
    ''' </summary>
    Private Function ChangeBody(ByVal emailB As String) As String
        emailB = emailB.Replace("/TITLE/", "Mr")
        emailB = emailB.Replace("/NAME/", "John")
        emailB = emailB.Replace("/SURNAME/", "Smith")
        emailB = emailB.Replace("/MAKE/", "Renault")
        emailB = emailB.Replace("/MODEL/", "ZOE")
        emailB = emailB.Replace("/REGNO/", "ABC123")
        emailB = emailB.Replace("/REGDATE/", "01/09/2014")
        emailB = emailB.Replace("/MILEAGE/", "5235")
        emailB = emailB.Replace("/SDATE/", "18/09/2019")
        emailB = emailB.Replace("/MDATE/", "23/10/2019")

        Return emailB
    End Function

    ''' <summary>
    ''' Adds the text on a new line of the log; an error from the text box goes to diagnostics, so
    ''' logging cannot abort the process that called it.
    ''' </summary>
    Private Sub AppendInfo(ByVal text As String)

        Try

            txtInfo.AppendText(Environment.NewLine + text)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.AppendInfo - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Passes branch and company to WIN.MIMETO.GET.BASE.PARAMS, keeps the reply in acmpars and builds
    ''' _actionList from it. On failure, _actionList keeps its earlier value, which is Nothing
    ''' before the first success.
    ''' </summary>
    Private Sub BaseParams()
        Try
            With dms
                .CreateRecordOnly("acmpars")
                .CreateRecordOnly("acmargs")


                ' Arguments: field 1 is the branch, field 2 the company.
                .set_data("acmargs", 1, 0, 0, dmsuser.BranchNo)
                .set_data("acmargs", 2, 0, 0, dmsuser.CompanyNo)

                .set_record("acmpars", .CallProg("WIN.MIMETO.GET.BASE.PARAMS", .get_record("acmargs")))

                ' The whole reply string goes to ActionList; RawDataItem later copies acmpars
                ' fields 1 and 2, so this call must come first.
                _actionList = New ActionList(.get_record("acmpars").StringVal)
                If IsNothing(_actionList.DmsUser) Then _actionList.DmsUser = dmsuser
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.BaseParams - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one VM-delimited raw item for MimetoDataItem. Fields are positional, so adding or
    ''' removing any append shifts every later field. Returns Nothing on error.
    ''' </summary>
    Private Function RawDataItem() As String
        Try
            Dim res As String = ""
            ' Values in the copied parameter fields are converted from VM to SVM so that they stay
            ' inside one position instead of adding extra ones.
            Dim vm As String = DorleVo.clsDmsData.VM
            Dim svm As String = DorleVo.clsDmsData.SVM
            Dim jobtype As String = ""
            ' Vehicle field 4 maps 2 to MOT, 3 to VHC, 4 to PMI and 5 to VOSA; any other value,
            ' including an empty one, becomes Service.
            Dim jtype As String = dms.get_data("vehicle", 4, 0, 0)
            Select Case jtype
                Case ("2")
                    jobtype = "MOT"
                Case ("3")
                    jobtype = "VHC"
                Case ("4")
                    jobtype = "PMI"
                Case ("5")
                    jobtype = "VOSA"
                Case Else
                    jobtype = "Service"
            End Select

            ' The leading positions are a fixed id, the job type, today's date, acmpars fields 1
            ' and 2, the value "3" and yesterday's date; dates use the current culture's short
            ' format.
            res = "12345" & vm & jobtype & vm & DateTime.Now.ToShortDateString & vm
            res &= dms.get_data("acmpars", 1, 0, 0).Replace(vm, svm) & vm
            res &= dms.get_data("acmpars", 2, 0, 0).Replace(vm, svm) & vm
            res &= "3" & vm & DateTime.Now.AddDays(-1).ToShortDateString & vm
            res &= "" & vm & "" & vm
            res &= "" & vm & "12345" & vm

            ' The customer block mixes fixed sample values with the email and mobile typed on the
            ' form, so the parsed item carries the tester's real contact details.
            res &= "Mr" & vm
            res &= "John" & vm
            res &= "Smith" & vm
            res &= EmailBox.Text & vm
            res &= "1 Sample Road" & vm
            res &= "Sampletown" & vm
            res &= "Sampleshire" & vm
            res &= "AB12CD" & vm
            res &= "" & vm
            ' Customer field 4 fills two consecutive positions.
            res &= dms.get_data("customer", 4, 0, 0) & vm
            res &= dms.get_data("customer", 4, 0, 0) & vm
            res &= mobNum.Text & vm
            res &= "ABS123" & vm
            res &= "21/01/2019" & vm
            res &= "Renault" & vm
            res &= "ZOE" & vm
            res &= "XZ1234567890987654321" & vm
            res &= "01/09/2014" & vm
            res &= "18500" & vm
            res &= "1.1.5.12.1.12" & vm
            res &= dms.get_data("vehicle", 4, 0, 0) & vm
            res &= DateTime.Now.AddDays(-1).ToShortDateString & vm
            res &= "23/10/2019" & vm
            res &= "18/09/2019" & vm
            res &= "XZ1234567890987654321" & vm
            res &= "996633" & vm
            res &= dms.get_data("vehicle", 5, 0, 0) & vm
            res &= "Sports" & vm
            res &= "1598" & vm
            res &= "Petrol" & vm
            res &= "Manual" & vm
            res &= "5 Door" & vm
            res &= "2012" & vm
            ' The last three dates are 60, 30 and 10 days before today; the final one has no
            ' trailing VM, so the string does not end with an empty field.
            res &= DateTime.Now.AddDays(-60).ToShortDateString & vm
            res &= DateTime.Now.AddDays(-30).ToShortDateString & vm
            res &= DateTime.Now.AddDays(-10).ToShortDateString

            Return res
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RawDataItem - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses the same rule as StandardTemplateExists: only non-empty content read through dms
    ''' counts, and errors are logged and return False.
    ''' </summary>
    Private Function RemoteFileExists(Path As String) As Boolean
        Try
            Return dms.ReadFile(Path).Length > 0

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RemoteFileExists - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Works on the local file system, not through dms; a path that does not exist is skipped, and
    ''' errors are logged instead of raised.
    ''' </summary>
    Private Sub RemoveFile(filePath As String)
        Try
            AppendInfo("Removing File: " & filePath)

            If File.Exists(filePath) Then
                File.Delete(filePath)
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.RemoveFile - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first three DOCMAIL rows: letterparams gets the job type (field 1) and field 3,
    ''' the column StandardTemplateExists uses for print templates, and docmailparams gets fields 1
    ''' and 2 plus DOCMAILPARAMS fields 1, 2 and 5. A fourth DOCMAIL row is never copied, and the
    ''' records read here must already exist from Load.
    ''' </summary>
    Private Sub ReadLetterParams()

        dms.CreateRecordOnly("targs")
        dms.CreateRecordOnly("letterparams")

        dms.set_data("targs", 1, 0, 0, dmsuser.BranchNo)

        dms.set_data("letterparams", 1, 1, 0, dms.get_data("DOCMAIL", 1, 1, 0))
        dms.set_data("letterparams", 1, 2, 0, dms.get_data("DOCMAIL", 1, 2, 0))
        dms.set_data("letterparams", 1, 3, 0, dms.get_data("DOCMAIL", 1, 3, 0))
        dms.set_data("letterparams", 2, 1, 0, dms.get_data("DOCMAIL", 3, 1, 0))
        dms.set_data("letterparams", 2, 2, 0, dms.get_data("DOCMAIL", 3, 2, 0))
        dms.set_data("letterparams", 2, 3, 0, dms.get_data("DOCMAIL", 3, 3, 0))

        'docmailparams
        dms.CreateRecordOnly("docmailparams")
        dms.set_data("docmailparams", 1, 1, 0, dms.get_data("DOCMAIL", 1, 1, 0))
        dms.set_data("docmailparams", 1, 2, 0, dms.get_data("DOCMAIL", 1, 2, 0))
        dms.set_data("docmailparams", 1, 3, 0, dms.get_data("DOCMAIL", 1, 3, 0))
        dms.set_data("docmailparams", 2, 1, 0, dms.get_data("DOCMAIL", 2, 1, 0))
        dms.set_data("docmailparams", 2, 2, 0, dms.get_data("DOCMAIL", 2, 2, 0))
        dms.set_data("docmailparams", 2, 3, 0, dms.get_data("DOCMAIL", 2, 3, 0))


        dms.set_data("docmailparams", 3, 0, 0, dms.get_data("DOCMAILPARAMS", 1, 0, 0))
        dms.set_data("docmailparams", 4, 0, 0, dms.get_data("DOCMAILPARAMS", 2, 0, 0))
        dms.set_data("docmailparams", 5, 0, 0, dms.get_data("DOCMAILPARAMS", 5, 0, 0))
    End Sub


    ''' <summary>
    ''' Builds one comma-separated line in a fixed order: full name, title, first name, last name,
    ''' five address lines, registration, make, model, two empty fields, registration date, service
    ''' date and MOT date, with an empty last field. A comma typed into any box becomes a separator
    ''' and shifts every later field.
    ''' </summary>
    Private Sub SendLetter()
        Try

            AppendInfo("Begin Click-2-Mail Process")

            Dim sb As StringBuilder = New StringBuilder()

            sb.Append(Titletx.Text & " " & Nametx.Text & " " & Lasttx.Text & ",")
            sb.Append(Titletx.Text & ",")
            sb.Append(Nametx.Text & ",")
            sb.Append(Lasttx.Text & ",")

            sb.Append(addtx1.Text & ",")
            sb.Append(addtx2.Text & ",")
            sb.Append(addtx3.Text & ",")
            sb.Append(addtx4.Text & ",")
            sb.Append(addtx5.Text & ",")

            sb.Append(Vrmtx.Text & ",")
            sb.Append(Maketx.Text & ",")
            sb.Append(Modeltx.Text & ",")

            sb.Append("" & ",") ' Vin
            sb.Append("" & ",") ' Engine

            sb.Append(regdattx.Text & ",") ' regdate
            sb.Append(Servicetx.Text & ",") ' servicedate
            sb.Append(Mottx.Text & ",") ' motdate

            sb.Append("")


            AppendInfo("Creating CSV file ....")

            ' MakePreview receives the line and the job name, and the path it returns is logged;
            ' any exception logs only "Main error." without detail.
            Dim pathToFile As String = _testDocMail.MakePreview(sb.ToString, TestJob.Text)

            AppendInfo(pathToFile)
        Catch ex As Exception
            AppendInfo("Main error.")
        End Try

    End Sub

    ''' <summary>
    ''' Checks the mobile number, then a WordMerge SMS balance of at least 0.5, then loads the job's
    ''' SMS template, swaps its placeholders and sends it. The Using block disposes WordMerge on
    ''' every exit, including the early balance exit, and errors go to diagnostics rather than to
    ''' txtInfo.
    ''' </summary>
    Private Sub SendSMS()
        Try
            txtInfo.Text &= vbNewLine & "Starting SMS intrface ......"

            If String.IsNullOrEmpty(mobNum.Text) Then
                DmsMsgbox("Unable to continue, there is no mobile number set.", vbExclamation, "Missing File")

                Exit Sub
            End If

            ' Example: a number typed with spaces between its digit groups fails this check.
            If Not IsNumeric(mobNum.Text) Then
                DmsMsgbox("Unable to continue, mobile number is not numeric.", vbExclamation, "Not Numeric")
                Exit Sub
            End If

            Using wm As EvlaTo.WordMerge = New EvlaTo.WordMerge()
            Dim balance As Double = wm.CheckSmsBalance()
            ' Example: a balance of 0.49 stops here, while 0.5 goes on.
            If balance < 0.5 Then

                DmsMsgbox("You have less than minimum on the account. Please call Help Desk to top up account.", vbOKOnly, "Low Balance")
                Exit Sub
            End If
            txtInfo.Text &= vbNewLine & "Balance is OK ......"

            ' The key combines job and branch, for example "MIMETO.SERVICE.SMS.1". Field 2 holds the
            ' text.
            dms.createrecord("SMSTemp", "PARAMETERS", "MIMETO." & TestJob.Text & ".SMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
            txtInfo.Text &= vbNewLine & "Loaded SMS template ......"

            Dim smstemp As String = dms.get_data("SMSTemp", 2, 0, 0)
            txtInfo.Text &= vbNewLine & smstemp
            Dim msgStr As String = ChangeBody(smstemp)
            txtInfo.Text &= vbNewLine & "Variables changed successfully ...."

            dms.CreateRecordOnly("SendSMS")

            ' The message goes in value 14 and the number in value 31 of field 1, the layout this
            ' call passes to SendSms.
            dms.set_data("SendSMS", 1, 14, 0, msgStr)
            dms.set_data("SendSMS", 1, 31, 0, mobNum.Text)

            txtInfo.Text &= vbNewLine & "Sending SMS ...."
            wm.SendSms(dms.get_record("SendSMS"))
            End Using

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoTestLayer.SendSms - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Runs BaseParams, builds and parses a raw item, logs whether the "L" method is active without
    ''' stopping on it, copies letter names with ReadLetterParams, checks the templates on the
    ''' server, picks one by TestJob, then fills manualprint and prints it through WordMerge.
    ''' </summary>
    Private Sub PrintLetter()
        Try
            AppendInfo("Begin printing of test letter via 'WordMerge'")

            Dim pathToLetter As String = String.Empty

            Dim templateFolder As String = String.Empty

            AppendInfo("Checking Base Parameters via WIN.MIMETO.BASE.PARAMS ....")

            BaseParams()

            ' Get the 'raw' data item, we pass this to 'MimetoDataItem' for processing
            pathToLetter = RawDataItem()
            Dim mimetoItem As MimetoDataItem = New MimetoDataItem(pathToLetter, dmsuser.BranchNo)

            ' If BaseParams never succeeded, _actionList is Nothing, and the resulting exception
            ' ends the test through the Catch at the bottom.
            If _actionList.Action("L").Active Then
                AppendInfo("Contact Method LETTERS IS Active")
            Else
                AppendInfo("Contact Method LETTERS is NOT Active")
            End If

            AppendInfo("Obtaining template names from FL56 LETTER.CATEGORIES." & dmsuser.BranchNo)

            ReadLetterParams()

            AppendInfo("Assuming that templates are stored in D:\dms\letters\")

            ' Template names from letterparams are joined to this folder with Path.Combine.
            templateFolder = FolderHelper.ServerLettersDirectory

            ' Set all the defaults, we assume a 'missing' template file
            Dim serviceTemplate As String = String.Empty
            Dim motTemplate As String = String.Empty
            Dim serMotTemplate As String = String.Empty
            Dim realTemplate As String = String.Empty

            Dim serviceExists As Boolean = False
            Dim motExists As Boolean = False
            Dim serMotExists As Boolean = False

            If IsNothing(_actionList.DmsUser) Then _actionList.DmsUser = dmsuser

            ' Check that the templates exist on the server, using passed letter params
            ' check path (letterparams 2:1:0)
            If dms.Dcount("letterparams", 1, 0) > 0 Then

                AppendInfo("Checking templates exist:")

                ' Each row is classified by its job type: a match on "MOT" gives 1, on "SERVICE"
                ' gives 2 and on "SERVICE/MOT" gives 3. Later checks win, so "Service/MOT" ends as
                ' 3, while a name that matches none of them keeps 1 and is treated as MOT.
                For i As Integer = 1 To dms.Dcount("letterparams", 1, 0)
                    Dim tPath As String = Path.Combine(templateFolder, dms.get_data("letterparams", 2, i, 0))
                    Dim f As Integer = 1
                    If dms.get_data("letterparams", 1, i, 0).ToUpper.IndexOf("MOT") >= 0 Then
                        f = 1
                    End If
                    If dms.get_data("letterparams", 1, i, 0).ToUpper.IndexOf("SERVICE") >= 0 Then
                        f = 2
                    End If
                    If dms.get_data("letterparams", 1, i, 0).ToUpper.IndexOf("SERVICE/MOT") >= 0 Then
                        f = 3
                    End If
                    ' When two rows fall into the same case, the later row's name and result
                    ' replace the earlier ones.
                    Select Case f
                        Case 2

                            serviceExists = RemoteFileExists(tPath)
                            serviceTemplate = dms.get_data("letterparams", 2, i, 0)
                            AppendInfo(serviceTemplate & " : " & IIf(serviceExists, "OK", "MISSING"))
                        Case 1
                            motExists = RemoteFileExists(tPath)
                            motTemplate = dms.get_data("letterparams", 2, i, 0)
                            AppendInfo(motTemplate & " : " & IIf(motExists, "OK", "MISSING"))
                        Case 3
                            serMotExists = RemoteFileExists(tPath)
                            serMotTemplate = dms.get_data("letterparams", 2, i, 0)
                            AppendInfo(serMotTemplate & " : " & IIf(serMotExists, "OK", "MISSING"))
                    End Select
                Next

            Else

                AppendInfo("Was expecting:")
                AppendInfo("<1> MV list of template names eg 'servicerem.doc]motrem.doc'")
                AppendInfo("<2> MV list of corresponding follow up type eg 'Service]MOT'")

                DmsMsgbox("Missing or incomplete FL56 item, LETTER.CATEGORIES." & dmsuser.BranchNo, vbExclamation, "Missing Template Names")

                Exit Sub

            End If

            ' Select template to print based on selection
            Select Case (TestJob.SelectedIndex + 1).ToString()
                Case "1"
                    If Not serviceExists Then
                        DmsMsgbox("Unable to continue with WordMerge, Service template is missing from server", _
                           vbExclamation, "Missing File")

                        Exit Sub
                    Else
                        realTemplate = serviceTemplate
                    End If
                Case "2"
                    If Not motExists Then
                        DmsMsgbox("Unable to continue with WordMerge, MOT template is missing from server", vbExclamation, "Missing File")

                        Exit Sub
                    Else
                        realTemplate = motTemplate
                    End If
                Case ("3")
                    If Not serMotExists Then
                        DmsMsgbox("Unable to continue with WordMerge, Service/MOT template is missing from server", vbExclamation, "Missing File")
                        Exit Sub
                    Else
                        realTemplate = serMotTemplate
                    End If
            End Select

            ' Set up the data fields needed for the Wordmerge function, since it can't access the temporary data item here generated (and deleted by exit from MimetoDataItem() function)
            ' manualprint fields used: 1=name, 2=addr1, 3=addr2, 4=addr3, 5=addr4, 6=addr5, 7=addr6, 8=make, 9=model, 10=vrm, 11=to, 12=ys, 14=followuptype, 15=template, 16=from, 19=lettername, 31=todaysdt, 32=mobile, 33=email, 34=tel, 40=vid
            dms.CreateRecordOnly("manualprint")
            ' These values come from the MimetoDataItem parsed from RawDataItem, so their content
            ' follows the positional layout built there.
            dms.set_data("manualprint", 1, 1, 0, mimetoItem.CustomerFullName)
            dms.set_data("manualprint", 1, 2, 0, mimetoItem.CustomerAddressLine(1))
            dms.set_data("manualprint", 1, 3, 0, mimetoItem.CustomerAddressLine(2))
            dms.set_data("manualprint", 1, 4, 0, mimetoItem.CustomerAddressLine(3))
            dms.set_data("manualprint", 1, 5, 0, mimetoItem.CustomerAddressLine(4))
            dms.set_data("manualprint", 1, 6, 0, mimetoItem.CustomerPostCode)
            dms.set_data("manualprint", 1, 7, 0, "")
            dms.set_data("manualprint", 1, 8, 0, mimetoItem.VehicleMake)
            dms.set_data("manualprint", 1, 9, 0, mimetoItem.VehicleModel)
            dms.set_data("manualprint", 1, 10, 0, mimetoItem.VehicleRegistrationMark)
            ' The greeting is built from the parsed full name.
            dms.set_data("manualprint", 1, 11, 0, "Dear " & mimetoItem.CustomerFullName)
            dms.set_data("manualprint", 1, 12, 0, "Yours Sincerely")
            dms.set_data("manualprint", 1, 14, 0, mimetoItem.FollowUpType)
            dms.set_data("manualprint", 1, 15, 0, realTemplate)
            dms.set_data("manualprint", 1, 16, 0, dmsuser.StaffName)
            dms.set_data("manualprint", 1, 19, 0, mimetoItem.CustomerFullName)

            dms.set_data("manualprint", 1, 31, 0, System.DateTime.Now.ToShortDateString)
            dms.set_data("manualprint", 1, 32, 0, mimetoItem.CustomerMobileNumber)
            dms.set_data("manualprint", 1, 33, 0, mimetoItem.CustomerEmailAddress)
            dms.set_data("manualprint", 1, 34, 0, mimetoItem.CustomerHomeTelephoneNumber)

            dms.set_data("manualprint", 1, 40, 0, mimetoItem.VehicleID)

            AppendInfo("Initiating WordMerge functions, with one test data item...")

            Dim wm As EvlaTo.WordMerge = New EvlaTo.WordMerge()
            ' The diagnostic window is attached only when it is open, and the failure branch below
            ' can then copy its text into the log.
            If Not IsNothing(User.Diag) Then wm.DiagnosticWindow = User.Diag

            wm.ByMIMETO = True

            wm.PrintLetters(dms.get_record("manualprint"))

            ' Success is judged only by WordMerge having recorded at least one MIMETO id.
            If wm.MIMETOIds.Count > 0 Then
                AppendInfo("Test item successfully printed, please check your printer")
            Else

                ' Reached when WordMerge recorded no MIMETO id.
                AppendInfo("An internal error within EvlaTo.WordMerge has occurred")
                If Not IsNothing(User.Diag) Then
                    AppendInfo(User.Diag.txtDiag.Text)
                Else
                    AppendInfo("For a more detailed description of the errors please ensure that you have the diagnostics window running")
                End If
            End If

            wm.Dispose()
            wm = Nothing

            AppendInfo("Printing of Letters end")

        Catch ex As Exception
            ' Any failure, including a missing ActionList, goes only to diagnostics, so the log
            ' gets no closing line.
            WriteDiagnostics("JalriTo.frmMimetoTestLayer.PrintLetter - Error: " & ex.Message, Nothing)

        End Try

    End Sub


End Class
