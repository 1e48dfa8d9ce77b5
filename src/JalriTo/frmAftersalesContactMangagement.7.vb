' Builds and submits a postal mailing for aftersales reminder letters through a ClickToMailV2
' client, with small helpers for the CSV file, error logging and a remote-file probe.
' PerformClick2Mail drives the sequence: options dialog, CSV written to the temp folder, mailing
' created, template added, mailing list uploaded, price estimate checked, mailing submitted, then
' each record's Printed flag in _mimetoClass is updated and the temp CSV deleted. Each step runs
' only if the previous one returned a GUID whose text does not start with "000". Failures are
' written through LogClickToMailError. The caller's CtmList and ManualList are changed in place.
Imports System.Text
Imports DevExpress.XtraEditors
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Imports Navigator.Core.Common.Helpers

Partial Public Class frmAftersalesContactMangagement : Inherits TalvoTia.frmDmsBase


    Private Function RemoteFileExists(Path As String) As Boolean
        Try
            ' Returns True only when the read succeeds and yields at least one character, so an
            ' empty remote file is treated the same as a missing one; any exception from the read
            ' also gives False.
            Return dms.ReadFile(Path).Length > 0
        Catch
            Return False
        End Try
    End Function

    Private Function SaveCtmCsvFile(ByVal CsvName As String, ByVal CsvString As String) As String
        'Save CSV File to Temp Directory
        Dim TempFilePath As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, CsvName)
        ' The file is created or overwritten in the temp docs folder under CsvName, so a second
        ' run for the same job type replaces the earlier file; the returned path is what gets
        ' uploaded and later deleted.
        Dim Sw As New System.IO.StreamWriter(TempFilePath)
        Sw.Write(CsvString.ToString())
        Sw.Close()
        Return TempFilePath 'Return Temp File Spec
    End Function

    Private Function MakeCtmCsvLine(ByVal DataLine As String) As String
        ' Fields are picked by position from the VM-split record, so DataLine must have at least
        ' 53 parts or an index error is thrown.
        Dim Part1() As String = DataLine.Split(VM)
        ' Each line starts with a newline rather than ending with one, so the headings appended
        ' first in PerformClick2Mail end up on their own line and no trailing newline follows the
        ' last record.
        Dim Line As String = Environment.NewLine
        Line = Line & Part1(0) & ","
        Line = Line & Part1(50) & ","
        Line = Line & Part1(51) & ","
        Line = Line & Part1(52) & ","
        Line = Line & Part1(1) & ","
        Line = Line & Part1(2) & ","
        Line = Line & Part1(3) & ","
        Line = Line & Part1(4) & ","
        Line = Line & Part1(5) & ","
        Line = Line & Part1(9) & ","
        Line = Line & Part1(7) & ","
        Line = Line & Part1(8) & ","
        Line = Line & Part1(10) & ","
        Line = Line & Part1(11) & ","
        ' Columns are written in a fixed order that must match the CsvHeadings passed by the
        ' caller; values are joined with commas without quoting, so a field containing a comma
        ' shifts the later columns.
        Line = Line & Part1(33) & "," & Part1(35) & ","
        Line = Line & Part1(36) & ","
        ' The staff name of the signed-in user is appended as the final column with no trailing
        ' comma, giving eighteen columns per line.
        Line = Line & dmsuser.StaffName
        Return Line
    End Function

    Private Sub LogClickToMailError(ByVal MimetoData As ArrayList,
                                    ByVal ClickToMailOrderNo As String,
                                    ByVal GUID As String,
                                    ByVal Err As String,
                                    ByVal Sts As String,
                                    ByVal TemplateName As String,
                                    ByVal CurrBalance As String,
                                    ByVal CtmUserName As String,
                                    ByVal CtmPassword As String,
                                    ByVal SubmissionType As CtmSubmissionType,
                                    ByVal JobType As String)
        ' Log every instance of errors or failures from ClickToMail
        Try
            ' Both records are created empty first; c2mlog is filled below and sent to the server,
            ' and c2mret receives whatever the server program returns.
            dms.CreateRecordOnly("c2mlog")
            dms.CreateRecordOnly("c2mret")
            For Recno As Integer = 0 To MimetoData.Count - 1
                ' Each list entry must split into at least 58 parts because parts 57 and 53 are
                ' read; field 1 and field 2 get one value per record, indexed by Recno.
                Dim MimetoLine() As String = MimetoData(Recno).Split(VM)
                dms.set_data("c2mlog", 1, Recno, 0, MimetoLine(57)) ' Enqury Ref
                dms.set_data("c2mlog", 2, Recno, 0, MimetoLine(53)) ' Won/Lost Vehicle Flag
            Next
            dms.set_data("c2mlog", 3, 0, 0, JobType) 'Job type
            dms.set_dataDate("c2mlog", 4, 0, 0, Date.Now.ToShortDateString()) ' Date
            dms.set_dataTime("c2mlog", 5, 0, 0, Date.Now.ToShortTimeString()) ' Time
            dms.set_data("c2mlog", 6, 0, 0, ClickToMailOrderNo) ' Click to mail order No
            dms.set_data("c2mlog", 7, 0, 0, GUID) ' GUID
            dms.set_data("c2mlog", 8, 0, 0, Sts) ' Sts
            dms.set_data("c2mlog", 9, 0, 0, Err) ' Error
            dms.set_data("c2mlog", 10, 0, 0, dmsuser.StaffNo) ' Staff No
            dms.set_data("c2mlog", 11, 0, 0, dmsuser.StaffName) ' Staff Name
            dms.set_data("c2mlog", 12, 0, 0, TemplateName) ' Template
            dms.set_data("c2mlog", 13, 0, 0, CurrBalance) ' Account Balance
            dms.set_data("c2mlog", 14, 0, 0, CtmUserName) ' CtmUserName
            ' The password itself is never stored; a non-empty password is logged as a fixed mask
            ' and an empty one as an empty string.
            dms.set_data("c2mlog", 15, 0, 0, If(String.IsNullOrEmpty(CtmPassword), "", "********")) ' CtmPassword
            ' The submission stage is stored as a code from 0 to 3 so a log entry shows which step
            ' failed, with -1 for any other value.
            Select Case SubmissionType
                Case CtmSubmissionType.CreateOrder
                    dms.set_data("c2mlog", 16, 0, 0, "0") ' Is creating order
                Case CtmSubmissionType.UploadTemplate
                    dms.set_data("c2mlog", 16, 0, 0, "1") ' Is uploading template
                Case CtmSubmissionType.UploadMailingList
                    dms.set_data("c2mlog", 16, 0, 0, "2") ' Is uploading mailing list
                Case CtmSubmissionType.SubmitForProcessing
                    dms.set_data("c2mlog", 16, 0, 0, "3") ' Is submitting for processing
                Case Else
                    dms.set_data("c2mlog", 16, 0, 0, "-1") ' default to not specified
            End Select
            dms.set_data("c2mlog", 17, 0, 0, dmsuser.BranchNo) ' DMS Branch No
            ' The filled c2mlog record is passed to the server program and its response is stored
            ' in c2mret.
            dms.set_record("c2mret", dms.CallProg("WIN.MIMETO.LOG.C2M", dms.get_record("c2mlog")))
        Catch ex As Exception
            ' Any failure while logging is only written to diagnostics, so logging never throws
            ' back into the mailing steps.
            WriteDiagnostics("Error logging ClickToMail failure: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the option string chosen in the dialog so the caller can pass it back as
    ''' PreviousOptions next time; it returns an empty string when Ctm is Nothing or CtmList is
    ''' empty.
    ''' </summary>
    Private Function PerformClick2Mail(
                                      ByVal Ctm As ClickToMailV2,
                                      ByRef CtmList As ArrayList,
                                      ByVal CsvHeadings As String,
                                      ByVal JobType As String,
                                      ByVal ServerDir As String,
                                      ByVal MaxPrice As Double,
                                      ByRef ManualList As ArrayList,
                                      ByVal AccountBalance As Double,
                                      ByVal EmailOnSuccess As String,
                                      ByVal EmailOnError As String,
                                      ByVal PreviousOptions As String) As String
        'Helper for CTM Job
        Dim Values As String = String.Empty
        If Not IsNothing(Ctm) And CtmList.Count > 0 Then
            ' This live balance is only shown in the options dialog; the affordability check
            ' further down uses the AccountBalance argument instead.
            Dim balance As Double = Ctm.GetAccountBalance()
            Dim TemplateName As String = _actionList.GetCtmTemplateName(JobType)

            'Get document options before uploading
            Dim OptionsForm As New frmDocMailProperties
            OptionsForm.WindowText = "Click-2-Mail Document Options for " & JobType & " Reminders"
            OptionsForm.Values = PreviousOptions
            OptionsForm.StartingBalance = balance.ToString("0.00")
            OptionsForm.ShowDialog()
            ' The selector is built from the form, and Values is read from it, before the form is
            ' disposed.
            Dim OptionsIn As New ClickToMailOptionsSelector(OptionsForm)
            Values = OptionsForm.Values
            OptionsForm.Dispose()
            OptionsForm = Nothing

            'Build mailing list file
            WriteDiagnostics("Building Mailing List CSV...")
            Dim Sb As New StringBuilder
            Sb.Append(CsvHeadings)
            For Recno As Integer = 0 To CtmList.Count - 1
                Sb.Append(MakeCtmCsvLine(CtmList(Recno)))
            Next
            'Save CSV file
            Dim CsvName As String = JobType.ToLower & ".csv"
            Dim TempCsvPath As String = SaveCtmCsvFile(CsvName, Sb.ToString)
            'Click To Mail
            Dim MailingGuid As Guid = Ctm.CreateMailing(
                OptionsIn.DocumentType,
                JobType & " Reminder",
                "Aftersales Contact Management - " & JobType & " Reminder Letter",
                OptionsIn.IsMonoChrome,
                OptionsIn.IsDuplex,
                OptionsIn.DeliveryType,
                OptionsIn.CourierToSelf,
                OptionsIn.DespatchASAP,
                OptionsIn.DespatchDate,
                OptionsIn.AddressNamePrefix,
                OptionsIn.AddressNameFormat,
                OptionsIn.DiscountCode,
                "")

            'Get the order detail to show the refnumber, then log the success
            Dim CtmOrderDetail As ClickToMailV2.MailingOrderDetails = Nothing
            ' Order details are used only when the client's current order has this mailing's GUID;
            ' otherwise CtmOrderDetail stays Nothing, later logs fall back to the mailing GUID
            ' with a blank reference, and no success message is shown.
            If Not IsNothing(Ctm.Order) Then
                If Ctm.Order.GUID.ToString() = MailingGuid.ToString() Then
                    CtmOrderDetail = Ctm.Order
                    Dim CtmStatus As String = Ctm.GetStatus(MailingGuid)
                    Dim CtmError As String = Ctm.GetProcessingError(MailingGuid)
                    ' A processing error is logged here, but the success message below is still
                    ' shown.
                    If CtmError <> "" Then
                        LogClickToMailError(CtmList, CtmOrderDetail.RefNumber, CtmOrderDetail.GUID.ToString(), CtmError, CtmStatus, TemplateName,
                                            Ctm.GetAccountBalance().ToString("0.00"), Ctm.CTMUsername, Ctm.CTMPassword, CtmSubmissionType.CreateOrder, JobType)
                    End If
                    DmsMsgbox("The MIMETO system has successfully created the ClickToMail mailing pack, order reference: " & CtmOrderDetail.RefNumber & ". Please note this number for any billing enquiries.", MsgBoxStyle.Information, "ClickToMail - " & JobType)
                    WriteDiagnostics(JobType & " Order Ref = " & CtmOrderDetail.RefNumber)
                End If
            End If
            WriteDiagnostics(JobType & " Mailing GUID = " & MailingGuid.ToString())
            ' A GUID whose text starts with "000", such as the all-zero GUID "00000000-0000-...",
            ' is treated as a failed creation and sends control to the printer-fallback branch.
            If Not IsNothing(MailingGuid) And Not MailingGuid.ToString().StartsWith("000") Then
                'Add Template
                Dim TplGuid As Guid
                ' The template path is a plain string join, so ServerDir must already end with a
                ' path separator.
                Dim TplPath As String = ServerDir & TemplateName
                Try
                    TplGuid = Ctm.AddTemplate(
                        MailingGuid,
                        JobType & " Reminder",
                        TemplateName,
                        TplPath,
                        OptionsIn.DocumentType,
                        True,
                        OptionsIn.AddressSectionFont,
                        "Document",
                        "",
                        False,
                        False,
                        "",
                        "",
                        False,
                        1,
                        1,
                        "",
                        False)
                    Dim CtmStatus As String = Ctm.GetStatus(MailingGuid)
                    Dim CtmError As String = Ctm.GetProcessingError(MailingGuid)
                    If CtmError <> "" Then
                        ' The empty catch means an exception while gathering the logging
                        ' arguments, such as a balance call, does not abort the upload sequence.
                        Try
                            LogClickToMailError(CtmList, If(CtmOrderDetail Is Nothing, "", CtmOrderDetail.RefNumber), If(CtmOrderDetail Is Nothing, MailingGuid.ToString(), CtmOrderDetail.GUID.ToString()), CtmError, CtmStatus, TemplateName,
                                                Ctm.GetAccountBalance().ToString("0.00"), Ctm.CTMUsername, Ctm.CTMPassword, CtmSubmissionType.UploadTemplate, JobType)
                        Catch
                        End Try
                    End If
                    WriteDiagnostics(JobType & " Template GUID = " & TplGuid.ToString())
                    WriteDiagnostics(JobType & " CTM Status = " & CtmStatus)
                Catch CtmEx As CtmException
                    WriteDiagnostics("Error Uploading Template: " & CtmEx.NavigatorMessage & " - " & CtmEx.Message)
                Catch Ex As Exception
                    WriteDiagnostics("Error Uploading Template: " & Ex.Message)
                End Try
                ' If AddTemplate threw, TplGuid keeps its default all-zero value, so this test
                ' fails and the upload-failure message at the matching ElseIf is shown instead.
                If Not IsNothing(TplGuid) And Not TplGuid.ToString().StartsWith("000") Then
                    Dim MailListGuid As Guid = Ctm.AddMailingList(MailingGuid, CsvName, TempCsvPath, "CSV", True, "", "", "", "")
                    Dim CtmStatus As String = Ctm.GetStatus(MailingGuid)
                    Dim CtmError As String = Ctm.GetProcessingError(MailingGuid)
                    If CtmError <> "" Then
                        Try
                            LogClickToMailError(CtmList, If(CtmOrderDetail Is Nothing, "", CtmOrderDetail.RefNumber), If(CtmOrderDetail Is Nothing, MailingGuid.ToString(), CtmOrderDetail.GUID.ToString()), CtmError, CtmStatus, TemplateName,
                                                Ctm.GetAccountBalance().ToString("0.00"), Ctm.CTMUsername, Ctm.CTMPassword, CtmSubmissionType.UploadMailingList, JobType)
                        Catch
                        End Try
                    End If
                    WriteDiagnostics(JobType & " Mail List GUID = " & MailListGuid.ToString())
                    If Not IsNothing(MailListGuid) And Not MailListGuid.ToString().StartsWith("000") Then
                        ' When the options ask for it, the sender's own address is added to the
                        ' mailing before the price is estimated.
                        If OptionsIn.AddOurAddressToMailing Then Ctm.AddSelfToMailing(MailingGuid)
                        ' The record count is passed as two of the quantity arguments, so the
                        ' estimate covers one item per CSV line.
                        Dim EstimatedPrice As Double = Ctm.GetPriceEstimate(
                                OptionsIn.DocumentType, OptionsIn.IsMonoChrome, OptionsIn.IsDuplex, OptionsIn.DeliveryType, "C5", "", 1, CtmList.Count, CtmList.Count, 0, 0, 0, OptionsIn.DiscountCode)
                        'Check 
                        If EstimatedPrice < 0 Then
                            WriteDiagnostics("Error getting estimate: " & Ctm.LastErrorMessage)
                        End If
                        ' A MaxPrice of zero or less disables the maximum-spend check. For
                        ' example, an estimate of 120 against a maximum of 100 gives the
                        ' maximum-spend warning, while 80 against a maximum of 100 and a balance
                        ' of 50 gives the balance warning. Both are only messages, and submission
                        ' below still goes ahead.
                        If EstimatedPrice > MaxPrice And MaxPrice > 0 Then
                            DmsMsgbox("The estimated Click-To-Mail cost of " & EstimatedPrice.ToString("0.00") & " exceeds the current maximum spend of " & MaxPrice.ToString("0.00") & ". Please contact Help Desk by Email address helpdesk@support.example or Telephone 01632 960000.", MsgBoxStyle.Question, "Click-To-Mail Estimate")
                        ElseIf EstimatedPrice >= AccountBalance Then
                            DmsMsgbox("The estimated Click-To-Mail cost of " & EstimatedPrice.ToString("0.00") & " exceeds the current account balance of " & AccountBalance.ToString("0.00") & ". Please contact Help Desk by Email address helpdesk@support.example or Telephone 01632 960000.", MsgBoxStyle.Exclamation, "Click-To-Mail Estimate")
                        End If
                    End If
                    If Not IsNothing(MailListGuid) And Not MailListGuid.ToString().StartsWith("000") Then
                        dms.PleaseWait("Submitting " & JobType & " Reminder Data to Click-To-Mail...")
                        ' MaxPrice is passed on to the submission as well, with a top-up payment
                        ' option and the two notification addresses.
                        Dim SubRes As String = Ctm.SubmitMailing(MailingGuid, True, False, MaxPrice, "", "Topup", True, EmailOnSuccess, EmailOnError, "", "")
                        dms.PleaseWaitClear()
                        Dim CtmError2 As String = Ctm.GetProcessingError(MailingGuid)
                        'SOMETIMES GETS VALUE OF 'SUCCESS:FALSE' EVEN WHEN THERE HAS BEEN NO ERROR??!
                        Dim NoErrFail As Boolean = CtmError2.Contains("Error code: 0")
                        ' The error-free path needs the processing text to contain "Success: True"
                        ' together with either "Error code: 0" or the insufficient-funds phrase.
                        ' An empty string matches neither, so it is handled as a failure.
                        If Not NoErrFail Then
                            If CtmError2.Contains("You have insufficient funds in your top-up account") Then
                                NoErrFail = True
                            End If
                        End If
                        Dim SubSuccess As Boolean = CtmError2.Contains("Success: True")
                        If Not NoErrFail Or Not SubSuccess Then
                            Try
                                LogClickToMailError(CtmList, If(CtmOrderDetail Is Nothing, "", CtmOrderDetail.RefNumber), If(CtmOrderDetail Is Nothing, MailingGuid.ToString(), CtmOrderDetail.GUID.ToString()), CtmError2, SubRes, TemplateName,
                                                    Ctm.GetAccountBalance().ToString("0.00"), Ctm.CTMUsername, Ctm.CTMPassword, CtmSubmissionType.SubmitForProcessing, JobType)
                            Catch
                            End Try
                            DmsMsgbox("A serious error has occurred during ClickToMail submission, the information has been logged. Please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.Critical, "ClickToMail Process Error")
                            ' On failure every record's Printed flag is reset and the list is
                            ' cleared, so the caller sees nothing as sent and the printed-marking
                            ' loop below has nothing to process.
                            For Each CtmListing As String In CtmList
                                Dim CtmLineData() As String = CtmListing.Split(VM)
                                ' Part 53 from lostreclet is DM
                                Dim CtmDmData As String = CtmLineData(53)
                                _mimetoClass.DataItem(CtmDmData).Printed = False
                            Next
                            CtmList.Clear()
                        End If
                        ' The submission result is checked case-insensitively, so a result such as
                        ' "Error: rejected" shows the failure message built from LastErrorMessage.
                        If SubRes.ToUpper().IndexOf("ERROR") >= 0 Then
                            DmsMsgbox("Click-To-Mail " & JobType & " reminder submission has failed with the message of " & Ctm.LastErrorMessage & ", please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, Nothing)
                        Else
                            'Save as printed in mimeto class
                            For Each CtmListing As String In CtmList
                                Dim CtmLineData() As String = CtmListing.Split(VM)
                                ' Part 53 from lostreclet is DM
                                Dim CtmDmData As String = CtmLineData(53)
                                ' The stored reference joins the mailing GUID and order reference
                                ' with a slash; when no order detail was matched it ends with the
                                ' slash alone.
                                Dim CtmGuid As String = MailingGuid.ToString & "/" & If(CtmOrderDetail Is Nothing, "", CtmOrderDetail.RefNumber)
                                _mimetoClass.DataItem(CtmDmData).Guid = CtmGuid
                                ' Printed is set True for each listed record unless the mailing
                                ' GUID text starts with "000".
                                _mimetoClass.DataItem(CtmDmData).Printed = Not MailingGuid.ToString().StartsWith("000")
                            Next
                        End If

                    ElseIf (CtmList.Count > 0) Then
                        DmsMsgbox("Unable to upload mailing list file to Click-To-Mail, please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, Nothing)
                    End If
                ElseIf (CtmList.Count > 0) Then
                    DmsMsgbox("Unable to upload mailing list file to Click-To-Mail, please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, Nothing)
                End If
            Else
                ' Mailing creation failed here. If the action list defaults to the printer, every
                ' record is moved to ManualList for local printing; in either case CtmList is
                ' emptied so none are treated as mailed.
                If (CtmList.Count > 0) Then
                    If _actionList.DefaultToPrinter Then
                        WriteDiagnostics("Unable to Create Mailing: " & Ctm.LastErrorMessage)
                        WriteDiagnostics("Transfering all " & JobType & " reminders to printer queue...")
                        For Each CtmListing As String In CtmList
                            ManualList.Add(CtmListing)
                        Next
                    End If
                    CtmList.Clear()
                End If
            End If

            'Delete CSV upload file
            If System.IO.File.Exists(TempCsvPath) Then
                WriteDiagnostics("Deleting local mailinglist file: " & TempCsvPath)
                IO.File.Delete(TempCsvPath)
            End If

            ' Called last, after every read of the selected options.
            OptionsIn.Trash()
        End If
        Return Values
    End Function

End Class
