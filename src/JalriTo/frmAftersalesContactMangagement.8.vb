' Prints reminder letters for the rows ticked in the contact management table. The ticked rows
' become print arguments, a server program returns one letter row per selection, and each row goes
' by its type code either to a Click-To-Mail batch or to one local WordMerge batch. Rows whose
' items end up flagged as printed are written back through a server update, and the table is then
' reloaded. An older path reads send flags from the server and splits a dynamic array into
' service, MOT and combined batches for SendViaClickToMail, removing each sent row from the
' caller's array. Shared state lives in named dms records and in the _mimetoClass items, whose
' order must match the table rows.
Imports DmsObjects
Imports System.Text
Imports TalvoTia
Imports DorleVo
Imports DmsNavigatorCore
Imports EvlaTo
Imports Navigator.Services
Imports Navigator.Services.Api
Imports Navigator.Services.Mapping
Imports NodaTime
Imports PrideRel

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase



#Region "Letter Printing"

    ''' <summary>
    ''' Routes each selected letter either to Click-To-Mail by type or to local WordMerge printing,
    ''' then records every printed row through WIN.MIMETO.UPDATE and reloads the list. Any abort before
    ''' WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS runs leaves nothing printed and nothing recorded.
    ''' </summary>
    Private Sub ProcessLetterPrinting()
        Dim UpdateLine As StringBuilder
        Dim UpdateCount As Integer = 0
        Dim CtmService As Boolean = False
        Dim CtmMot As Boolean = False
        Dim CtmVhc As Boolean = False
        Dim CtmPmi As Boolean = False
        Dim CtmVosa As Boolean = False
        Dim CtmInterface As ClickToMailV2 = Nothing
        Dim MaxSpend As Double = 0
        Dim AccountBalance As Double = 0
        Dim CtmResult As String = String.Empty
        Dim NotPrinted As New ArrayList
        Dim ServiceLetters As New ArrayList
        Dim MotLetters As New ArrayList
        Dim VhcLetters As New ArrayList
        Dim PmiLetters As New ArrayList
        Dim VosaLetters As New ArrayList
        Dim LocalLetters As New ArrayList

        ' The wait message stays on screen through parameter loading and the licence and template
        ' checks, until PleaseWaitClear.
        dms.PleaseWait("Initialising the printing & letter interfaces...")
        GetLetterParameters()
        GetDocmailParams()

        Try
            ' If the spend limit does not parse, the exception is ignored and MaxSpend stays 0,
            ' which the balance check below treats as no limit set.
            MaxSpend = Double.Parse(_actionList.CtmMaxSpend)
            If MaxSpend > 0 Then
                WriteDiagnostics("Maximum DocMail spend: £" & MaxSpend.ToString("0.00"), Nothing)
            Else
                WriteDiagnostics("Maximum DocMail spend not set, cfhDocmail assumes unlimited subject to sufficient credit", Nothing)
            End If
        Catch ex As Exception
        End Try

        Dim CtmTemplateFolder As String = _actionList.CtmServerTemplateFolder
        Dim LocalTemplateFolder As String = _actionList.LocalPrintingServerTemplateFolder
        ' Folders are given a trailing backslash so that template file names can be appended
        ' directly; for example "T:\Ctm" becomes "T:\Ctm\".
        If Not CtmTemplateFolder.EndsWith("\") Then
            CtmTemplateFolder &= "\"
        End If
        If Not LocalTemplateFolder.EndsWith("\") Then
            LocalTemplateFolder &= "\"
        End If

        Dim StdService As Boolean = _actionList.StandardTemplateExists("SERVICE")
        Dim StdMot As Boolean = _actionList.StandardTemplateExists("MOT")
        Dim StdVhc As Boolean = _actionList.StandardTemplateExists("VHC")
        Dim StdPmi As Boolean = _actionList.StandardTemplateExists("PMI")
        Dim StdVosa As Boolean = _actionList.StandardTemplateExists("VOSA")

        ' Click-To-Mail routing is only considered when the branch holds the licence and the
        ' opt-out box is unchecked; otherwise every Ctm flag stays False and all letters fall to
        ' local printing.
        If dms.hasLicence("DocMail") And Not chkCtm.Checked Then
            If _actionList.CtmTemplatesCount > 0 Then
                CtmService = _actionList.CtmTemplateExists("SERVICE")
                CtmMot = _actionList.CtmTemplateExists("MOT")
                CtmVhc = True
                CtmPmi = True
                CtmVosa = True
            ElseIf clsDmsData.DmsMsgbox("Click-To-Mail is licenced but not configured correctly. Please contact the Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, "Configuration Error") <> 0 Then
                WriteDiagnostics("No CTM configuration in FL80 CTM.PARS." & CStr(dmsuser.BranchNo) & ", opted to abort printing", Nothing)
                Exit Sub
            End If
        End If

        dms.PleaseWaitClear()

        If chkCtm.Checked AndAlso (CtmService Or CtmMot Or CtmVhc Or CtmPmi Or CtmVosa) Then
            If clsDmsData.DmsMsgbox("The 'Do Not Use Click2Mail' Option is set, all letters will be printed locally. Is this correct", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Continue Locally") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            CtmService = False
            CtmMot = False
            CtmVhc = False
            CtmPmi = False
            CtmVosa = False
        End If

        Dim ExpectedCount As Integer
        Dim MergeFields, EmailOnSuccess, EmailOnError As String

        ' Under the same licence condition, any type without a template is listed, and a non-empty
        ' list aborts before print arguments are built, so no letter is produced or recorded.
        If dms.hasLicence("DocMail") And Not chkCtm.Checked Then
            Dim MissingTemplates As String = String.Empty
            If Not CtmService Then
                MissingTemplates = "* Service Reminders"
            End If
            If Not CtmMot Then
                If MissingTemplates <> String.Empty Then
                    MissingTemplates &= Environment.NewLine
                End If
                MissingTemplates &= "* MOT Reminders"
            End If
            If Not CtmVhc Then
                If MissingTemplates <> String.Empty Then
                    MissingTemplates &= Environment.NewLine
                End If
                MissingTemplates &= "* VHC Reminders"
            End If
            If Not CtmPmi Then
                If MissingTemplates <> String.Empty Then
                    MissingTemplates &= Environment.NewLine
                End If
                MissingTemplates &= "* PMI Reminders"
            End If
            If Not CtmVosa Then
                If MissingTemplates <> String.Empty Then
                    MissingTemplates &= Environment.NewLine
                End If
                MissingTemplates &= "* VOSA Reminders"
            End If
            If MissingTemplates.Length > 0 Then
                clsDmsData.DmsMsgbox("Navigator is unable to locate one or more of the Click-To-Mail templates." & Environment.NewLine & "Please contact Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, "Configuration Error")
                Exit Sub
            End If
        End If

        ' A CTMException aborts printing. Any other error is logged and also aborts printing.
        If CtmService Or CtmMot Or CtmVhc Or CtmPmi Or CtmVosa Then
            ' The interface is built for the user's branch, and the balance is read once here;
            ' that value is passed to every PerformClick2Mail call below.
            Try
                CtmInterface = New ClickToMailV2(CStr(dmsuser.BranchNo))
                If CtmInterface.TestMode Then
                    WriteDiagnostics("Running Click-To-Mail in TEST mode!", Nothing)
                Else
                    WriteDiagnostics("Running Click-To-Mail in LIVE mode!", Nothing)
                End If
                AccountBalance = CtmInterface.GetAccountBalance()
                WriteDiagnostics("CTM Account Balance: £" & AccountBalance.ToString("0.00"), Nothing)
            Catch ex As CTMException
                clsDmsData.DmsMsgbox("There was an error initiating the Cick-To-Mail interface: " & ex.Message & Environment.NewLine & Environment.NewLine & "Please contact Navigator Helpdesk for assistance.", MsgBoxStyle.Information, "Click To Mail Error")
                Exit Sub
            Catch ex As Exception
                WriteDiagnostics("Terminal CTM Error: " & ex.Message, Nothing)
                clsDmsData.DmsMsgbox("There was an error initiating the Cick-To-Mail interface: " & ex.Message & Environment.NewLine & Environment.NewLine & "Please contact Navigator Helpdesk for assistance.", MsgBoxStyle.Information, "Click To Mail Error")
                Exit Sub
            End Try
        End If

        ' With a positive limit, a balance at or below it only shows a warning and printing
        ' carries on. With MaxSpend 0 this test is always false.
        If (CtmService Or CtmMot Or CtmVhc Or CtmPmi Or CtmVosa) AndAlso (AccountBalance <= MaxSpend And MaxSpend > 0) Then
            clsDmsData.DmsMsgbox("The Click-To-Mail account balance of " & AccountBalance.ToString("0.00") & " is currently below the maximum spend value of " & MaxSpend.ToString("0.00") & ". Please contact Navigator Helpdesk for assistance.", MsgBoxStyle.OkOnly, "Click-To-Mail Account - Balance Check")
        End If

        WriteDiagnostics("Calling WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS to build DATA.STACK...", Nothing)
        ' The count returned by BuildPrintArgs is later compared with the number of values in
        ' attribute 4 of printpars, which the checks below rely on.
        ExpectedCount = BuildPrintArgs()

        If dms.data("printpars", 4, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("MIMETO has detected that you have not selceted any letters to process and will abort the printing function", MsgBoxStyle.Information, "Nothing Selected For Printing")
            Exit Sub
        End If

        ' A count mismatch stops before WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS runs. If it ran with
        ' arguments that did not match the selection, letters could be printed twice.
        If dms.Dcount("printpars", 4, 0) <> ExpectedCount Then
            clsDmsData.DmsMsgbox("There appears to be a mismatch in the number of letters selected and the number of letters expected, the system is unable to continue, as duplicate prints may occur", MsgBoxStyle.Exclamation, "Selection Error")
            Exit Sub
        End If

        WriteDiagnostics("Expected number of letters from onscreen selected items: " & ExpectedCount.ToString(), Nothing)
        ' The returned printres record holds one attribute per letter. Value 57 of each attribute
        ' carries the letter's type code, and the whole attribute (0,0) is what gets queued.
        dms.record("printres") = dms.CallProg("WIN.PRINT.SERVICE.FOLLOW.UP.STREAMS", dms.record("printpars"))
        WriteDiagnostics("Number of letters returned from DATA.STACK: " & CStr(dms.Dcount("printres", 0, 0)), Nothing)

        ' The loop runs to ExpectedCount rather than to the count of printres. A letter whose code
        ' is not 1 to 5 matches no Case and lands in no list, so it is neither mailed nor printed
        ' locally.
        For Letter As Integer = 1 To ExpectedCount
            Select Case dms.data("printres", Letter, 57, 0)
                Case "1"
                    If CtmService Then
                        ServiceLetters.Add(dms.data("printres", Letter, 0, 0))
                    Else
                        LocalLetters.Add(dms.data("printres", Letter, 0, 0))
                    End If
                Case "2"
                    If CtmMot Then
                        MotLetters.Add(dms.data("printres", Letter, 0, 0))
                    Else
                        LocalLetters.Add(dms.data("printres", Letter, 0, 0))
                    End If
                Case "3"
                    If CtmVhc Then
                        VhcLetters.Add(dms.data("printres", Letter, 0, 0))
                    Else
                        LocalLetters.Add(dms.data("printres", Letter, 0, 0))
                    End If
                Case "4"
                    If CtmPmi Then
                        PmiLetters.Add(dms.data("printres", Letter, 0, 0))
                    Else
                        LocalLetters.Add(dms.data("printres", Letter, 0, 0))
                    End If
                Case "5"
                    If CtmVosa Then
                        VosaLetters.Add(dms.data("printres", Letter, 0, 0))
                    Else
                        LocalLetters.Add(dms.data("printres", Letter, 0, 0))
                    End If
            End Select
        Next Letter

        WriteDiagnostics("Selection has produced " & CStr(ServiceLetters.Count) & " service reminder(s) for Click-To-Mail", Nothing)
        WriteDiagnostics("Selection has produced " & CStr(MotLetters.Count) & " MOT reminder(s) for Click-To-Mail", Nothing)
        WriteDiagnostics("Selection has produced " & CStr(VhcLetters.Count) & " VHC reminder(s) for Click-To-Mail", Nothing)
        WriteDiagnostics("Selection has produced " & CStr(PmiLetters.Count) & " PMI reminder(s) for Click-To-Mail", Nothing)
        WriteDiagnostics("Selection has produced " & CStr(VosaLetters.Count) & " VOSA reminder(s) for Click-To-Mail", Nothing)
        WriteDiagnostics("Selection has produced " & CStr(LocalLetters.Count) & " reminder(s) for local printing", Nothing)

        ' These merge field names are passed unchanged to every Click-To-Mail batch.
        MergeFields = "fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName"
        EmailOnSuccess = _actionList.CtmEmailOnSuccess
        EmailOnError = _actionList.CtmEmailOnError
        ' An empty notification address on either setting is replaced by a fixed fallback address.
        If EmailOnError = "" Then
            EmailOnError = "support@helpdesk.example"
        End If
        If EmailOnSuccess = "" Then
            EmailOnSuccess = "support@helpdesk.example"
        End If

        If CtmService Or CtmMot Or CtmVhc Or CtmPmi Or CtmVosa Then
            WriteDiagnostics("CTM Submission, On Success then email to " & EmailOnSuccess, Nothing)
            WriteDiagnostics("CTM Submission, On Error then email to " & EmailOnError, Nothing)
        End If

        ' Batches are sent in the order MOT, SERVICE, VHC, PMI, VOSA. The first call starts with
        ' an empty previous result and each later call receives the CtmResult of the one before
        ' it. LocalLetters goes into every call, and the local batch is only built after all of
        ' them.
        If Not IsNothing(CtmInterface) And MotLetters.Count > 0 Then
            CtmResult = PerformClick2Mail(CtmInterface, MotLetters, MergeFields, "MOT", CtmTemplateFolder, MaxSpend, LocalLetters, AccountBalance, EmailOnSuccess, EmailOnError, "")
        End If
        If Not IsNothing(CtmInterface) And ServiceLetters.Count > 0 Then
            CtmResult = PerformClick2Mail(CtmInterface, ServiceLetters, MergeFields, "SERVICE", CtmTemplateFolder, MaxSpend, LocalLetters, AccountBalance, EmailOnSuccess, EmailOnError, CtmResult)
        End If
        If Not IsNothing(CtmInterface) And VhcLetters.Count > 0 Then
            CtmResult = PerformClick2Mail(CtmInterface, VhcLetters, MergeFields, "VHC", CtmTemplateFolder, MaxSpend, LocalLetters, AccountBalance, EmailOnSuccess, EmailOnError, CtmResult)
        End If
        If Not IsNothing(CtmInterface) And PmiLetters.Count > 0 Then
            CtmResult = PerformClick2Mail(CtmInterface, PmiLetters, MergeFields, "PMI", CtmTemplateFolder, MaxSpend, LocalLetters, AccountBalance, EmailOnSuccess, EmailOnError, CtmResult)
        End If
        If Not IsNothing(CtmInterface) And VosaLetters.Count > 0 Then
            CtmResult = PerformClick2Mail(CtmInterface, VosaLetters, MergeFields, "VOSA", CtmTemplateFolder, MaxSpend, LocalLetters, AccountBalance, EmailOnSuccess, EmailOnError, CtmResult)
        End If

        WriteDiagnostics("Click-To-Mail complete, now sending the remainder of the letters to WordMerge...", Nothing)

        ' With no local letters, WordMerge is never created and no row gains a Printed flag here.
        If LocalLetters.Count > 0 Then
            WriteDiagnostics("WordMerge is accepting " & CStr(LocalLetters.Count) & " jobs...", Nothing)
            ' The manualprint record is refilled with one attribute per letter, so the 0-based
            ' list index 0 becomes attribute 1.
            dms.CreateRecordOnly("manualprint")
            Dim Merge As WordMerge
            Dim PrintedCount As Integer
            For Index As Integer = 0 To LocalLetters.Count - 1
                dms.data("manualprint", Index + 1, 0, 0) = CStr(LocalLetters(Index))
            Next Index
            Merge = New WordMerge()
            ' With ByMIMETO set, the merge collects the ids it handled in MIMETOIds. Only those
            ' items are flagged Printed; an item the merge skipped keeps its flag unset.
            Merge.ByMIMETO = True
            WriteDiagnostics("Calling WordMerge.PrintLetters()...", Nothing)
            Merge.PrintLetters(dms.record("manualprint"))
            PrintedCount = Merge.MIMETOIds.Count
            For Each MimetoId As String In Merge.MIMETOIds
                _mimetoClass.DataItem(MimetoId).Printed = True
            Next
            WriteDiagnostics("Disposing of WordMerge object..", Nothing)
            Merge.Dispose()
            Merge = Nothing
            ' When fewer letters were printed than queued, the user is only warned; the unprinted
            ' rows keep Printed unset and are not sent to WIN.MIMETO.UPDATE below.
            If LocalLetters.Count <> PrintedCount Then
                clsDmsData.DmsMsgbox("There was a problem locally printing the letters, please check the Workstation Setup and retry any " & "letters that are still in your list.", MsgBoxStyle.Exclamation, "Manual Print Problem")
            End If
        End If

        ' Table rows are 1-based and DataItem is 0-based. This relies on the table rows being in
        ' the same order as the _mimetoClass items.
        For Row As Integer = 1 To dmsTblData.RowCount
            WriteDiagnostics("Building arguments for WIN.MIMETO.UPDATE...", Nothing)
            If dmsTblData.RowChecked(Row) Then
                ' A row is recorded only when it is ticked and its item's Printed flag is set; a
                ' ticked row that was not printed goes into NotPrinted.
                Dim Item As MimetoDataItem = _mimetoClass.DataItem(Row - 1)
                If Item.Printed Then
                    WriteDiagnostics("Item for " & Item.CustomerFullName & " reg " & Item.VehicleRegistrationMark & " printed/processed", Nothing)
                    UpdateLine = New StringBuilder
                    ' Each update line joins, with value marks: customer number, Guid, _notes(3),
                    ' the literal "L", staff name and vehicle id; for example C1 VM G1 VM note VM
                    ' L VM name VM V1.
                    UpdateLine.Append(Item.CustomerNumber & clsDmsData.VM & Item.Guid)
                    UpdateLine.Append(clsDmsData.VM & _notes(3))
                    UpdateLine.Append(clsDmsData.VM & "L" & clsDmsData.VM & dmsuser.StaffName & clsDmsData.VM & Item.VehicleID)
                    ' UpdateCount advances only for printed rows, so MimetoUpdate attributes stay
                    ' contiguous even when some rows are skipped.
                    UpdateCount += 1
                    dms.data("MimetoUpdate", UpdateCount, 0, 0) = UpdateLine.ToString()
                Else
                    NotPrinted.Add(Row)
                End If
            End If
        Next Row

        ' WIN.MIMETO.UPDATE and the reload run only when at least one update line was written. If
        ' nothing printed, the table is left as it was.
        If dms.Dcount("MimetoUpdate", 0, 0) > 0 Then
            dms.record("updateResult") = dms.CallProg("WIN.MIMETO.UPDATE", dms.record("MimetoUpdate"))
            WriteDiagnostics("Update complete, reloading table...", Nothing)
            LoadMimetoDataTable("L")
        End If
    End Sub

    ''' <summary>
    ''' Kept as an entry point that hands everything to ProcessLetterPrinting; the diagnostic line
    ''' is written after the whole run, including runs that exited early.
    ''' </summary>
    Private Sub PrintLetters()
        ProcessLetterPrinting()
        WriteDiagnostics("using New ProcessLetterPrinting() sub...")
    End Sub

#End Region


#Region "Old Click To Mail"

    ''' <summary>
    ''' Appends one line to the info form's text box, prefixed with "&gt; ". Any exception is
    ''' swallowed, so logging can never interrupt mailing.
    ''' </summary>
    Private Sub CtmInfo(Message As String)
        Try
            Message = "> " & Message
            ' A newline goes in front only once the box has text, so the first line does not start
            ' blank.
            If _ctmInfoForm.txtCtmInfo.Text.Length > 0 Then
                Message = vbNewLine & Message
            End If
            _ctmInfoForm.txtCtmInfo.AppendText(Message)
            _ctmInfoForm.txtCtmInfo.SelectionLength = _ctmInfoForm.txtCtmInfo.Text.Length
        Catch e As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Builds the tmp record for WIN.DOCMAIL.FOLLOW.UP.RESET: attribute 1 is the branch, and value
    ''' i of attributes 2 and 3 holds element 9 and a type code for the i-th mail row. Errors are
    ''' swallowed.
    ''' </summary>
    Private Sub CtmReset(MailData As Collection)
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            For i As Integer = 1 To MailData.Count
                dms.data("tmp", 2, i, 0) = MailData(i)(9)
                ' Element 12 is mapped exactly as written: "service" gives 1, "MOT" 2, "service &
                ' MOT" 3, and anything else 0. For example, a row whose element 12 is "MOT" stores
                ' "2".
                Select Case MailData(i)(12)
                    Case "service"
                        dms.data("tmp", 3, i, 0) = "1"
                    Case "MOT"
                        dms.data("tmp", 3, i, 0) = "2"
                    Case "service & MOT"
                        dms.data("tmp", 3, i, 0) = "3"
                    Case Else
                        dms.data("tmp", 3, i, 0) = "0"
                End Select
            Next i
            dms.CallProg("WIN.DOCMAIL.FOLLOW.UP.RESET", dms.record("tmp"))
        Catch e As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ServerData is passed ByRef and changed in place: every row sent here is deleted, so the
    ''' caller is left with only the rows not mailed.
    ''' </summary>
    Private Sub ProcessClickToMail(ByRef ServerData As PrideRel.DynamicArray)

        Dim SendMOT As Boolean = False
        Dim SendService As Boolean = False
        Dim SendServiceAndMot As Boolean = False


        Dim MailDataMot As New Collection
        Dim MailDataService As New Collection
        Dim MailDataServiceAndMot As New Collection

        Try

            dms.CreateRecordOnly("Ctm")
            dms.CreateRecordOnly("CtmPars")
            dms.data("Ctm", 1, 0, 0) = dmsuser.BranchNo
            ' Attributes 1 to 3 of the returned CtmPars switch the service, MOT and combined
            ' passes on when they equal "1". An init failure shows an error and sends nothing.
            dms.record("CtmPars") = dms.CallProg("WIN.DOCMAIL.FOLLOWUP.INIT", dms.record("Ctm"))
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
            Exit Sub
        End Try

        SendService = (dms.data("CtmPars", 1, 0, 0) = "1")
        SendMOT = (dms.data("CtmPars", 2, 0, 0) = "1")
        SendServiceAndMot = (dms.data("CtmPars", 3, 0, 0) = "1")
        Dim ArrayCount As Integer
        Dim PickArray() As String
        Try

            ' The count is taken again before each pass because the deletions in the previous pass
            ' shrink the array.
            ArrayCount = ServerData.DCount(clsDmsData.AM)
            If SendService Then
                ' The loop walks backwards so that deleting row Msg never moves a row not yet
                ' visited. For example, with 3 rows where row 2 matches, deleting row 2 leaves row
                ' 1 still at index 1.
                For Msg As Integer = ArrayCount To 1 Step -1
                    PickArray = ServerData.Extract(Msg).Split(clsDmsData.VM)
                    ' The match is case-insensitive through ToUpper. A row with fewer than 13
                    ' values raises an exception here, which the outer Catch reports; batches
                    ' already sent and rows already deleted stay that way.
                    If (PickArray(12).ToUpper = "SERVICE") Then
                        ServerData.Delete(Msg)
                        MailDataService.Add(PickArray)
                    End If
                Next Msg
                If MailDataService.Count > 0 Then
                    SendViaClickToMail(MailDataService, "Service")
                End If
            End If

            ' The MOT pass only sees rows that the service pass left behind.
            ArrayCount = ServerData.DCount(clsDmsData.AM)
            If SendMOT Then
                For Msg As Integer = ArrayCount To 1 Step -1
                    PickArray = ServerData.Extract(Msg).Split(clsDmsData.VM)
                    If (PickArray(12).ToUpper = "MOT") Then
                        ServerData.Delete(Msg)
                        MailDataMot.Add(PickArray)
                    End If
                Next Msg
                If MailDataMot.Count > 0 Then
                    SendViaClickToMail(MailDataMot, "MOT")
                End If
            End If

            ArrayCount = ServerData.DCount(clsDmsData.AM)
            ' The combined pass matches "SERVICE & MOT" and runs last, after the single-type rows
            ' have been removed.
            If SendServiceAndMot Then
                For Msg As Integer = ArrayCount To 1 Step -1
                    PickArray = ServerData.Extract(Msg).Split(clsDmsData.VM)
                    If (PickArray(12).ToUpper = "SERVICE & MOT") Then
                        ServerData.Delete(Msg)
                        MailDataServiceAndMot.Add(PickArray)
                    End If
                Next Msg
                If MailDataServiceAndMot.Count > 0 Then
                    SendViaClickToMail(MailDataServiceAndMot, "Service & MOT")
                End If
            End If
        Catch ex As Exception
            ' Any failure in the three passes ends processing with one message box, and the passes
            ' not yet run are skipped.
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
        End Try

    End Sub
#End Region


End Class
