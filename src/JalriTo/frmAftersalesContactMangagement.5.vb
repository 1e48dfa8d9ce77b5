' Checks the branch's email and SMS setup for its active workshop jobs and drives the contact
' workflow: it loads the workflow grid, moves items forward or back through contact methods, and
' dispatches the current method's action. These methods read shared form state (_jmail,
' _actionList, _wi, _mimetoClass and the dms records). That state must be populated first; the
' check routines stop with a critical box when a base object is missing. Moving items is a
' two-phase exchange with WIN.MIMETO.ADVANCE. An "ENQ" call returns a flag, a prompt, a target and
' an id for each item, and after the user confirms each prompt an "ADV" or "REV" call commits it.
' Grid loads all pass through LoadWorkflow, which fills DmsReport1 asynchronously through
' WIN.MIMETO.WORKFLOW.
Imports System.Collections
Imports DorleVo.clsDmsData
Imports DorleVo
Imports System.Text
Imports DmsObjects
Imports TalvoTia
Imports TalvoTia.frmDmsBase
Imports System.Windows
Imports Plugins.Master
Imports PrideRel
Imports PrideRel.clsPickData
Imports NodaTime

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Builds one report string and shows it in a single information box. Sections are separated by
    ''' a blank line and per-job lines by a single newline. Missing _jmail, missing _actionList or
    ''' an invalid _jmail each show their own box and exit. Errors in the credential and job block
    ''' become a report line rather than ending the check, and only errors outside it go to
    ''' diagnostics alone.
    ''' </summary>
    Private Sub CheckJangoParams()
        ' The flag is set before any check, so it is true even when the method exits early.
        _emailChecked = True
        Dim MissingItems As String = String.Empty
        Dim jeto As JangomailTransactionalEmailOptions
        Dim JobCount As Integer = 0
        Try
            If IsNothing(_jmail) Then
                clsDmsData.DmsMsgbox("Unable to retrieve Email base params, please contact Navigator Support for assistance.", vbCritical, "Foundation Error")
                Exit Sub
            End If
            If IsNothing(_actionList) Then
                clsDmsData.DmsMsgbox("Unable to load MIMETO base parameters , please contact Navigator Support for assistance.", vbCritical, "Foundation Error")
                Exit Sub
            End If
            If _jmail.valid = False Then
                Dim errstr As String = _jmail.lastError
                If errstr <> "" Then
                    clsDmsData.DmsMsgbox("The Email parameters appear to be corrupt or incomplete, the problem could be: " & errstr, vbExclamation, "Missing Parameters")
                Else
                    clsDmsData.DmsMsgbox("The Email parameters appear to be corrupt or incomplete", vbExclamation, "Missing Parameters")
                End If
                Exit Sub
            End If
            If IsNothing(_wi) Then
                MissingItems = "Unable to load the Workshop Job information for MIMETO."
            Else
                Try
                    ' Two credential sources are tested separately: branch configuration read
                    ' through Jmt, and the user name and password held in _actionList that jbc
                    ' authenticates with. An empty branch credential and a failed authentication
                    ' give different lines.
                    Dim Jmt As New JangoMailConfig(dmsuser.BranchNo)
                    Dim jbc As New JangoMailBaseClass(_actionList.JangomailUserName, _actionList.JangomailPassword)
                    Dim Auth As JangoMailAuthenticatedUser
                    Auth = jbc.AuthenticateUser
                    If Jmt.UserName = "" Or Jmt.UserPassword = "" Then
                        If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                        MissingItems &= "The Email remote server Username and/or Password has not been set."
                    End If
                    If Auth.Success = False Then
                        If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                        MissingItems &= "The Email remote server Username or Password do not match."
                    End If
                    If IsNothing(jbc) Then
                        If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                        MissingItems &= "Unable to connect to the remote email server."
                    End If
                    If dmsuser.Email = "" Then
                        If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                        MissingItems &= "Your user account does have your email address, the email server uses this value as the Sender's address."
                    End If
                    ' GoodOptions becomes False only when copying an option from _actionList
                    ' throws. In that case the whole job and template check below is skipped. jeto
                    ' is filled here but not sent anywhere.
                    Dim GoodOptions As Boolean = True
                    jeto = New JangomailTransactionalEmailOptions
                    If Not IsNothing(jeto) Then
                        Try
                            jeto.priority = _actionList.JangomailEmailPriority
                            jeto.encoding = _actionList.JangomailEmailEncoding
                            jeto.bcc = _actionList.JangomailBCCEmailAddress
                            jeto.cc = _actionList.JangomailCCEmailAddress
                            jeto.replyToAddress = _actionList.JangomailReplyToEmailAddress
                            jeto.clickTrack = _actionList.JangomailTrackUrlClicks
                            jeto.openTrack = _actionList.JangomailTrackEmailOpened
                            jeto.readReceipt = _actionList.JangomailSendReadReceipt
                        Catch ex As Exception
                            GoodOptions = False
                            If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                            MissingItems &= "Unable to determine the remote email options, please contact Navigator Support for assistance."
                        End Try
                    Else
                        If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                        MissingItems &= "Unable to determine the remote email options, please contact Navigator Support for assistance."
                    End If

                    Dim TransGroups As New ArrayList
                    Dim HtmlTemplates As New ArrayList
                    If GoodOptions = True Then
                        If Not IsNothing(_wi) Then
                            Dim jc As Integer = _wi.JobCount
                            If jc > 0 Then
                                Dim JobStr As String = String.Empty
                                ' Jobs in _wi are numbered from 1 to JobCount. Only active jobs
                                ' are counted. Each must resolve to a transaction group by its
                                ' Code and then to an HTML template by the group's template
                                ' number. Each pair is added to TransGroups and HtmlTemplates at
                                ' the same index.
                                For jx As Integer = 1 To jc
                                    Dim wij As ActionList.WorkshopInfo.Item.Job = _wi.GetJob(jx)
                                    If wij.Active = True Then
                                        JobCount += 1
                                        If JobStr <> "" Then JobStr &= ", "
                                        JobStr &= wij.Description
                                        Dim jtg As JangoMailTransactionGroup = _actionList.JangoMailTransGroup(wij.Code)
                                        Dim jth As JangoMailHTMLTemplate
                                        If Not IsNothing(jtg) Then
                                            jth = _actionList.GetJangoMailHtmlTemplate(jtg.HtmlTemplateNumber)
                                            If Not IsNothing(jth) Then
                                                TransGroups.Add(jtg)
                                                HtmlTemplates.Add(jth)
                                            Else
                                                If MissingItems <> "" Then MissingItems &= Environment.NewLine
                                                MissingItems &= "Unable to define Email Template information for " & wij.Description
                                            End If
                                        Else
                                            If MissingItems <> "" Then MissingItems &= Environment.NewLine
                                            MissingItems &= "Unable to define Email Transaction Group information for " & wij.Description
                                        End If
                                    End If
                                Next
                                If MissingItems <> "" Then MissingItems &= Environment.NewLine
                                ' Example: active jobs "Service" and "MOT" give "There are
                                ' currently 2 job types active for this branch: Service, MOT"; a
                                ' single job uses the "one workshop job type" wording instead.
                                If JobStr <> "" Then
                                    If JobCount = 1 Then
                                        MissingItems &= "There is currently one workshop job type active for this branch: " & JobStr
                                    Else
                                        MissingItems &= "There are currently " & JobCount & " job types active for this branch: " & JobStr
                                    End If
                                End If
                            Else
                                If MissingItems <> "" Then MissingItems &= Environment.NewLine
                                MissingItems &= "There are no MIMETO jobs configured for this branch!"
                            End If
                        End If
                        Dim GroupTest As String = String.Empty
                        If TransGroups.Count > 0 Then
                            ' Depends on the two lists staying parallel, so index jx in
                            ' HtmlTemplates is the template of group jx. A group is reported
                            ' online only if IsOnline is true and its template's HtmlCode(Nothing)
                            ' is non-empty.
                            For jx As Integer = 0 To TransGroups.Count - 1
                                Dim jtg As JangoMailTransactionGroup = DirectCast(TransGroups(jx), JangoMailTransactionGroup)
                                Dim jth As JangoMailHTMLTemplate = DirectCast(HtmlTemplates(jx), JangoMailHTMLTemplate)
                                If jtg.IsOnline And jth.HtmlCode(Nothing) <> "" Then
                                    If GroupTest <> "" Then GroupTest &= ", "
                                    GroupTest &= jtg.JobDescription & " Email group is online with an ID of " & jtg.ID
                                Else
                                    If GroupTest <> "" Then GroupTest &= ", "
                                    GroupTest &= jtg.JobDescription & " Email group is not online but MIMETO will attempt to use the default group ID."
                                End If
                            Next
                            If GroupTest <> "" Then
                                If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                                MissingItems &= GroupTest
                            End If
                        End If
                        TransGroups = Nothing
                        HtmlTemplates = Nothing
                    End If
                Catch ex As Exception
                    If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                    MissingItems &= "There was a problem loading the Email authentication items: " & ex.Message
                End Try
            End If
            ' This summary is appended whatever the earlier checks found. CC and BCC are listed
            ' only when a reply-to address exists. With all three set the text reads "...is: r.
            ' The CC email address is: c. The BCC email address is: b."; with BCC alone the BCC
            ' sentence follows ". " directly.
            If _actionList.JangomailReplyToEmailAddress <> "" Then
                If MissingItems <> "" Then MissingItems &= Environment.NewLine & Environment.NewLine
                MissingItems &= "The ReplyTo email address is: " & _actionList.JangomailReplyToEmailAddress
                If _actionList.JangomailCCEmailAddress <> "" Then
                    MissingItems &= ". The CC email address is: " & _actionList.JangomailCCEmailAddress & "."
                End If
                If _actionList.JangomailBCCEmailAddress <> "" Then
                    MissingItems &= If(_actionList.JangomailCCEmailAddress <> "", " ", ". ") & "The BCC email address is: " & _actionList.JangomailBCCEmailAddress & "."
                End If
            End If
            If MissingItems <> "" Then clsDmsData.DmsMsgbox(MissingItems, vbInformation, "Checking Email Parameters")
        Catch ex As Exception
            WriteDiagnostics("MIMETO CheckJangoParams - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the email check for SMS and sets _smsChecked at the start. For each active job it
    ''' looks up the SMS template by the job's Description, whereas the email path resolves groups
    ''' by Code. It then reports whether that template was found. Only a missing _actionList stops
    ''' the check with its own box.
    ''' </summary>
    Private Sub CheckSmsParameters()
        Dim JobCount As Integer = 0
        _smsChecked = True
        Dim MissingParams As String = String.Empty
        Try
            If IsNothing(_actionList) Then
                clsDmsData.DmsMsgbox("Unable to load MIMETO base parameters , please contact Navigator Support for assistance.", vbCritical, "Foundation Error")
                Exit Sub
            Else
                If Not IsNothing(_wi) Then
                    Dim jc As Integer = _wi.JobCount
                    If jc > 0 Then
                        Dim JobStr As String = String.Empty
                        For jx As Integer = 1 To jc
                            Dim wij As ActionList.WorkshopInfo.Item.Job = _wi.GetJob(jx)
                            If wij.Active = True Then
                                JobCount += 1
                                Dim jtm As String = _actionList.SmsTemplate(wij.Description)
                                If JobStr <> "" Then JobStr &= ", "
                                If jtm <> "" Then
                                    JobStr &= wij.Description & " SMS is active and the template has been located"
                                Else
                                    JobStr &= wij.Description & " SMS is active BUT the template has NOT been located"
                                End If
                            End If
                        Next
                        If JobStr <> "" Then
                            If MissingParams <> "" Then MissingParams &= Environment.NewLine & Environment.NewLine
                            MissingParams &= JobStr
                        End If
                    Else
                        If MissingParams <> "" Then MissingParams &= Environment.NewLine
                        MissingParams &= "There are no MIMETO jobs configured for this branch!"
                    End If
                Else
                    If MissingParams <> "" Then MissingParams &= Environment.NewLine
                    MissingParams &= "There are no MIMETO jobs configured for this branch!"
                End If
            End If
            If MissingParams <> "" Then clsDmsData.DmsMsgbox(MissingParams, vbInformation, "Checking SMS Parameters")
        Catch ex As Exception
            WriteDiagnostics("MIMETO CheckSmsParameters - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the "args" record with the branch number in field 1 and the filter in field 2. An
    ''' empty filter becomes "ALL". AM marks become VM, so a list of several entries travels as
    ''' multiple values inside the single field 2. The call is asynchronous, so the grid fills after
    ''' this returns; errors appear in an error box.
    ''' </summary>
    Private Sub LoadWorkflow(ByVal Args As String)
        Try
            dms.CreateRecordOnly("args")
            If Args.Length = 0 Then Args = "ALL"
            Args = Args.Replace(AM, VM)
            dms.set_data("args", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("args", 2, 0, 0, Args)
            DmsReport1.PopulateCallAsync("WIN.MIMETO.WORKFLOW", dms.get_record("args"), False)
        Catch ex As Exception
            ShowErr(ex.Message)
        End Try
    End Sub

    Private Sub WorkflowLoadTrigger()
        Dim ProperArgs As String = String.Empty
        Try
            ' Index 0 of the view combo is the all-items view, where the move buttons are
            ' disabled. Any other view builds arguments for the current contact method and enables
            ' them.
            If dmsCboWFView.SelectedIndex = 0 Then
                ProperArgs = WorkflowAll()
                dmsBtnAdvance.Enabled = False
                dmsBtnDelete.Enabled = False
                dmsBtnReverse.Enabled = False
            Else
                ProperArgs = WorkflowCurrentMethod()
                dmsBtnAdvance.Enabled = True
                dmsBtnDelete.Enabled = True
                dmsBtnReverse.Enabled = True
            End If
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
        ' Runs outside the Try, so a failure while building arguments still loads the grid, with
        ' the empty string turned into "ALL".
        LoadWorkflow(ProperArgs)

    End Sub

    ''' <summary>
    ''' If ContactMethod cannot be read it stays -1. An item cannot advance when ContactMethod
    ''' equals the number of listed contact methods.
    ''' </summary>
    Private Sub AdvanceMimetoItem(ByVal MimetoId As String)
        Dim currentacmmethod As Integer = -1
        Try
            currentacmmethod = _mimetoClass.ContactMethod
        Catch

        End Try

        Try

            If currentacmmethod = lvwContactMethods.Items.Count Then
                clsDmsData.DmsMsgbox("Unable to advance item, no more contact methods available!", vbInformation, "Advance Item")
                Exit Sub
            End If

            dms.CreateRecordOnly("advanceargs")
            dms.CreateRecordOnly("advanceres")
            dms.set_data("advanceargs", 1, 0, 0, MimetoId)
            dms.set_data("advanceargs", 2, 0, 0, "ENQ")
            dms.set_data("advanceargs", 3, 0, 0, "FWD")
            dms.set_record("advanceres", dms.CallProg("WIN.MIMETO.ADVANCE", dms.get_record("advanceargs")))
            ' The ENQ reply in field 1 is split on VM: index 0 is the success flag, 1 the prompt
            ' shown to the user, 2 the target passed back, and 3 the id to commit. A reply with
            ' fewer than four values throws and is only logged.
            Dim xx() As String = dms.get_data("advanceres", 1, 0, 0).Split(VM)
            If clsDmsData.DmsMsgbox(xx(1), vbOKCancel + vbInformation, "Confirm Advance") = vbOK Then
                ' The commit call goes out only when the user presses OK and the flag is "1"; the
                ' staff name goes in field 4.
                If xx(0) = "1" Then
                    dms.set_data("advanceargs", 1, 0, 0, xx(3))
                    dms.set_data("advanceargs", 2, 0, 0, "ADV")
                    dms.set_data("advanceargs", 3, 0, 0, xx(2))
                    dms.set_data("advanceargs", 4, 0, 0, dmsuser.StaffName)
                    dms.set_record("advanceres", dms.CallProg("WIN.MIMETO.ADVANCE", dms.get_record("advanceargs")))
                    ' Reloads the table for the code of the current contact method so the advanced
                    ' item leaves the view.
                    LoadMimetoDataTable(_mimetoClass.ContactMethodCode(_mimetoClass.ContactMethod))
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("MIMETO AdvanceMimetoItem - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Direction goes straight into the ENQ request, for example "FWD". At commit, "FWD" maps to
    ''' "ADV" and any other value maps to "REV". A failed row count leaves selectedrowcount at 0,
    ''' and that takes the else branch message.
    ''' </summary>
    Private Sub ConfirmAdvance(ByVal Direction As String)
        Dim selectedrowcount As Integer = 0
        Dim currentacmmethod As Integer = -1

        Try
            selectedrowcount = DmsReport1.SelectedRows.Count
        Catch
        End Try
        Try
            currentacmmethod = lvwContactMethods.SelectedItems(0).Index
        Catch

        End Try

        If selectedrowcount > 0 Then
            Try
                ' Here the zero-based list index is compared with Count - 1. AdvanceMimetoItem
                ' instead compares ContactMethod with Count. With no list selection the index
                ' stays -1, which never counts as the last method. The check also applies when
                ' Direction is a reverse.
                If currentacmmethod = lvwContactMethods.Items.Count - 1 Then
                    clsDmsData.DmsMsgbox("Unable to advance item, no more contact methods available!", vbInformation, "Contact Manager")
                    Exit Sub
                End If

                ' The record names are reused across calls when they already exist. Field 1 is
                ' overwritten, and the reset below clears them before the commit.
                If Not dms.RecordExists("advargs") Then dms.CreateRecordOnly("advargs")
                If Not dms.RecordExists("advres") Then dms.CreateRecordOnly("advres")

                dms.set_data("advargs", 2, 0, 0, "ENQ")
                dms.set_data("advargs", 3, 0, 0, Direction)
                Dim ids As String = String.Empty
                ' SelectedRows is zero-based, hence i - 1. The VehicleID values are joined with VM
                ' into field 1, so one ENQ call covers every selected row.
                For i As Integer = 1 To selectedrowcount
                    Dim mimeto As MimetoDataItem = _mimetoClass.DataItem(DmsReport1.SelectedRows(i - 1))
                    If ids.Length > 0 Then
                        ids &= VM
                    End If
                    ids &= mimeto.VehicleID
                Next
                dms.set_data("advargs", 1, 0, 0, ids)

                dms.set_record("advres", dms.CallProg("WIN.MIMETO.ADVANCE", dms.get_record("advargs")))
                ' The reply holds one AM-separated attribute per item. Each attribute has the same
                ' four VM-separated values as in AdvanceMimetoItem.
                Dim managers() As String = dms.get_record("advres").StringVal.Split(AM)
                Dim APV As Integer = 0

                ' Cleared so the ENQ ids and direction do not reach the commit request. Field 2
                ' then holds the single commit action for all items.
                dms.resetrecord("advargs")
                dms.set_data("advargs", 2, 0, 0, IIf(Direction = "FWD", "ADV", "REV"))

                ' Each item gets its own confirmation prompt. Confirmed items with flag "1" are
                ' written at value position APV of fields 1 and 3, which keeps each id aligned
                ' with its target. Example: three replies with the first and third confirmed go to
                ' positions 1 and 2.
                For Each m As String In managers
                    Dim itemdetail() As String = m.Split(VM)
                    If clsDmsData.DmsMsgbox(itemdetail(1), vbOKCancel + vbInformation, "Confirm Advance") = vbOK Then
                        If itemdetail(0) = "1" Then
                            APV = APV + 1
                            dms.set_data("advargs", 1, APV, 0, itemdetail(3))
                            dms.set_data("advargs", 3, APV, 0, itemdetail(2))
                        End If
                    End If
                Next
                dms.set_data("advargs", 4, 0, 0, dmsuser.StaffName)

                ' Sent after the loop however many items were confirmed. The data table and the
                ' workflow grid are both reloaded afterwards.
                dms.set_record("advres", dms.CallProg("WIN.MIMETO.ADVANCE", dms.get_record("advargs")))
                LoadMimetoDataTable(_mimetoClass.ContactMethod)
                WorkflowLoadTrigger()

            Catch ex As Exception
                WriteDiagnostics("Error: " & ex.Message)
            End Try
        Else
            clsDmsData.DmsMsgbox("Unable to move item, no more contact methods available!", vbInformation, "Contact Manager")
        End If

    End Sub

    Private Sub ProcessAction()
        Try
            WriteDiagnostics(" MIMETO: Processing action for " & _mimetoClass.ContactMethodDescription)
            ' Maps the current contact method to its handler; a value outside these five cases
            ' does nothing apart from the diagnostic line above.
            Select Case _mimetoClass.ContactMethod
                Case AftersalesContactManagement.ContactMethodType.Email
                    JangoMail()
                Case AftersalesContactManagement.ContactMethodType.TelephoneCall
                    TelephoneCalls()
                Case AftersalesContactManagement.ContactMethodType.Sms
                    TextMessages()
                Case AftersalesContactManagement.ContactMethodType.Letter
                    PrintLetters()
                Case AftersalesContactManagement.ContactMethodType.Agency
                    AgencyList()
            End Select
        Catch ex As Exception
            WriteDiagnostics("Error in ProcessAction: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception raised while showing the box is swallowed, so error reporting cannot itself
    ''' raise.
    ''' </summary>
    Private Sub ShowErr(ByVal ErrText As String)
        Try
            Windows.Forms.MessageBox.Show(ErrText, "Aftersales Contact Management", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds the mail object for the user's branch. If construction throws, _jmail keeps its
    ''' previous value, which may be Nothing; CheckJangoParams treats Nothing as a foundation error.
    ''' </summary>
    Private Sub SetJangoMail()
        Try
            _jmail = New JangoMail(dmsuser.BranchNo)
        Catch ex As Exception
            WriteDiagnostics(" MIMETO: Error in SetJangoMail - " & ex.Message)
        End Try
    End Sub

End Class
