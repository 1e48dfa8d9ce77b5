' Loads the aftersales follow-up contacts for the contact method picked in the list view, shows
' them in the data table, and checks the settings each method needs before processing.
' ChangeAction reads the method code from the selected item and calls LoadMimetoDataTable. That
' method disposes the previous loader, clears the table, maps the code to a ContactMethodType and
' starts a new AftersalesContactManagement loader. When the loader raises ItemsLoaded, the handler
' builds rows with MakeMimetoDataRow, fills the summary labels, starts a workflow thread and, for
' SMS, fetches the SMS text. CheckParameters uses the same codes to pick a settings check, and
' CheckCtmParameters reports the letter-mailing setup in one message box.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports Plugins.Master

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

#Region "MIMETO Calls"


    Private Sub ChangeAction()
        ' While the form is still loading, selection changes are ignored so that no load starts
        ' during setup.
        If _formLoading Then Exit Sub
        Dim aDesc As String = String.Empty
        Dim aType As String = String.Empty

        ' The button is enabled before the selection check, so it stays enabled even when nothing
        ' is selected and the method exits early.
        dmsBtnProcess.Enabled = True
        Try
            With lvwContactMethods
                If .SelectedItems.Count = 0 Then Exit Sub

                ' The tag holds the one-letter method code ("E", "T", "S", "L" or "A"). The code
                ' is then used to look up the description and to drive LoadMimetoDataTable and
                ' GetLastColumnHeader.
                aType = CType(.SelectedItems(0).Tag, String)
                aDesc = _actionList.Action(aType).Description
                WriteDiagnostics(" MIMETO: Rebuilding UI with items for " & aDesc & "...", Nothing)

                ' LoadMimetoDataTable overwrites this text with its own action text once the
                ' loader has started. "Process ..." therefore stays on the button only if that
                ' load fails first.
                dmsBtnProcess.Text = "Process " & aDesc
                dmsTblData.ColHeaderDesc(_LAST_FIELD) = GetLastColumnHeader(aType)
                ' This call only starts the load; rows reach the table later through the
                ' ItemsLoaded handler.
                LoadMimetoDataTable(aType)


                ' This comparison is case-sensitive, unlike the one in the Finally block.
                If aType = "L" Then
                    chkCtm.Visible = True
                Else
                    chkCtm.Visible = False
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics(" MIMETO: Error in ChangeAction - " & ex.Message, Nothing)

        Finally
            ' The Finally block has the last word on chkCtm. It runs even after an early exit or a
            ' failed load, and shows the box only for the "L" tag (case-insensitive). This
            ' overrides the visibility set in LoadMimetoDataTable.
            Try
                If aType.ToUpper = "L" Then
                    chkCtm.Visible = True
                Else
                    chkCtm.Visible = False
                End If
            Catch
            End Try
            ' Runs on every path, including the early exit and the error path, so a please-wait
            ' display is always cleared.
            dms.PleaseWaitClear()

        End Try

    End Sub

    ''' <summary>
    ''' Element order must match the table columns. The last element comes from _mimetoClass by row
    ''' index, and its header is set from GetLastColumnHeader.
    ''' </summary>
    Private Function MakeMimetoDataRow(Item As MimetoDataItem, RowNo As Integer) As String()
        ' If building the array throws, the exception is swallowed and Nothing is returned to the
        ' caller.
        Dim Row As String() = Nothing
        Try

            ' An unset date formats as "01/01/0001" in day-first or month-first short date
            ' formats, and the Replace blanks it. The customer column combines name and number,
            ' e.g. "Jane Smith [1234]".
            Row = {Item.VehicleRegistrationMark, Item.VehicleRegistrationDate.ToShortDateString.Replace("01/01/0001", ""),
                   Item.VehicleColour, Item.VehicleMake, Item.VehicleModel, Item.VehicleIdentificationNumber,
                   Item.CustomerFullName & " [" & Item.CustomerNumber & "]", Item.LastInvoiceDate.ToShortDateString.Replace("01/01/0001", ""),
                   Item.FollowUpType, Item.NextServiceDate, Item.NextMotDate, Item.NextVHCDate, Item.NextPmiDate, Item.NextVosaDate, _mimetoClass(RowNo)}

        Catch ex As Exception

        End Try
        Return Row

    End Function

    Private Sub _mimetoClass_ItemsLoaded() Handles _mimetoClass.ItemsLoaded
        WriteDiagnostics(" MIMETO: Asynchronous Call to WIN.MIMETO.DATA has returned", Nothing)
        WriteDiagnostics(" -- Number of items collected from file CUSTOMERS.SERVICE.FOLLOW.UP = " & _mimetoClass.MimetoItemCount, Nothing)
        ' Selection is reset to the first row, which matches the label below being filled from
        ' item 0.
        _currentRowSelected = 1

        If _mimetoClass.MimetoItemCount > 0 Then
            If Not _formLoading Then dms.PleaseWait("Loading " & _mimetoClass.ContactMethodDescription & " items...")
            For I = 0 To _mimetoClass.MimetoItemCount - 1
                Dim aItem As MimetoDataItem
                Dim aRow As String()

                Try
                    aItem = _mimetoClass.DataItem(I)
                    aRow = MakeMimetoDataRow(aItem, I)
                    dmsTblData.AddRow(aRow, False, False)

                    Dim FollowUpDesc As String = String.Empty
                    Dim ConTactDesc As String = String.Empty

                    ' Upper-casing makes the follow-up type match case-insensitively. TACHO and
                    ' unknown types give empty text, so the label gets no "Due" line.
                    FollowUpDesc = aItem.FollowUpType.ToUpper()
                    Select Case FollowUpDesc
                        Case "SERVICE"
                            ConTactDesc = "Service Due " & aItem.NextServiceDate
                        Case "MOT"
                            ConTactDesc = "MOT Due " & aItem.NextMotDate
                        Case "VHC"
                            ConTactDesc = "VHC Due " & aItem.NextVHCDate
                        Case "PMI"
                            ConTactDesc = "PMI Due " & aItem.NextPmiDate
                        Case "VOSA"
                            ConTactDesc = "VOSA Due " & aItem.NextVosaDate
                        Case "TACHO"
                            ConTactDesc = ""
                        Case Else
                            ConTactDesc = ""
                    End Select


                    ' Only the first item fills the selection label: vehicle, a blank line,
                    ' customer, then the due text if there is any.
                    If I = 0 Then

                        Me.lblSelected.Text = aItem.VehicleMake & " " & aItem.VehicleModel & " " & aItem.VehicleRegistrationMark & Environment.NewLine
                        Me.lblSelected.Text += Environment.NewLine & aItem.CustomerNumber & " - " & aItem.CustomerFullName

                        If ConTactDesc <> "" Then
                            Me.lblSelected.Text += Environment.NewLine & ConTactDesc
                        End If
                    End If


                Catch ex As Exception
                    ' A failing item is logged and skipped, and the loop carries on with the next
                    ' one.
                    WriteDiagnostics(" -- Error loading item number " & I & " : " & ex.Message, Nothing)
                End Try

            Next

        End If
        lblMethod.Text = "Showing " & _mimetoClass.MimetoItemCount & " contact"
        ' The details label copies the text before the plural and method suffix are added, so it
        ' reads e.g. "Showing 3 contact".
        Me.lblDetailsMethod.Text = lblMethod.Text

        ' Pluralises for every count except one: 0 gives "Showing 0 contacts for …" and 1 gives
        ' "Showing 1 contact for …".
        If _mimetoClass.MimetoItemCount <> 1 Then
            lblMethod.Text += "s"
        End If

        lblMethod.Text += " for " & _mimetoClass.ContactMethodDescription

        ' The workflow load runs on a separate thread that is kept in _helperThreads. It is
        ' started through the list's last entry, and any error from adding or starting it is
        ' swallowed.
        Dim MimetoWorkflowLoad As New Thread(AddressOf WorkflowLoadTrigger)
        With _helperThreads
            Try
                .Add(MimetoWorkflowLoad)
                .Item(.Count - 1).Start()
            Catch
            End Try
        End With

        ' SMS text is fetched only after SMS items have loaded.
        If _mimetoClass.ContactMethod = AftersalesContactManagement.ContactMethodType.Sms Then GetSmsText()

        If Not _formLoading Then dms.PleaseWaitClear()

    End Sub

    Private Sub LoadMimetoDataTable(ContactMethodCode As String)

        Dim cmt As AftersalesContactManagement.ContactMethodType
        Dim ActionDesc As String = String.Empty

        lblMethod.Text = String.Empty
        ' The CTM checkbox is hidden first and shown again only for the "S" and "L" codes.
        chkCtm.Visible = False

        ' The previous loader is disposed before a new one replaces it in the same field.
        If Not IsNothing(_mimetoClass) Then _mimetoClass.Dispose()

        Try
            ' Errors while clearing the table or setting column widths are ignored so that loading
            ' can still go ahead.
            dmsTblData.ClearTable()
            SetColWidths()
        Catch

        End Try

        dmsBtnProcess.Enabled = True

        Try
            ' The codes are case-sensitive here. An unmatched code leaves cmt at the enum's
            ' default zero value and ActionDesc empty.
            Select Case ContactMethodCode
                Case "E"
                    ActionDesc = "Send Emails"
                    cmt = AftersalesContactManagement.ContactMethodType.Email
                Case "T"
                    ActionDesc = "Process Calls"
                    cmt = AftersalesContactManagement.ContactMethodType.TelephoneCall
                Case "S"
                    ActionDesc = "Send SMS"
                    chkCtm.Visible = True
                    cmt = AftersalesContactManagement.ContactMethodType.Sms
                Case "L"
                    chkCtm.Visible = True
                    Dim HasMail As Boolean = dms.hasLicence("DOCMAIL")
                    ' With both CTM credentials set, letters are submitted; otherwise they are
                    ' printed. CheckParameters uses the same test to choose between the CTM check
                    ' and the manual print check.
                    If _actionList.CtmUsername <> "" And _actionList.CtmPassword <> "" Then
                        ActionDesc = "Submit Letters"
                    Else
                        ActionDesc = "Print Letters"
                    End If

                    cmt = AftersalesContactManagement.ContactMethodType.Letter
                Case "A"
                    ActionDesc = "Upload File"
                    cmt = AftersalesContactManagement.ContactMethodType.Agency
            End Select

            ' The loader is scoped to the user's branch number and staff name.
            _mimetoClass = New AftersalesContactManagement(cmt, CStr(dmsuser.BranchNo), dmsuser.StaffName)
            _mimetoClass.StartLoading()
            dmsBtnProcess.Text = ActionDesc
            dmsTblData.ColHeaderDesc(_LAST_FIELD) = GetLastColumnHeader(ContactMethodCode)
            dmsChkAll.Checked = False
            ' _currentMethod is updated only when the loader was created and started without
            ' error.
            _currentMethod = ContactMethodCode

        Catch ex As Exception
            Dim ErrorMsg As String = "There was an unexpected error loading the MIMETO table: " & ex.Message & ". Please contact the Navigator support team for assistance."
            WriteDiagnostics(" MIMETO: Error in LoadTable - " & ex.Message, Nothing)
            DmsMsgbox(ErrorMsg, MsgBoxStyle.Critical, "Data Retrieval Error")
            ' On failure, the table is cleared again after the user has been told, so it shows no
            ' stale rows.
            dmsTblData.ClearTable()
        End Try
    End Sub

    Private Sub CheckManualPrintParams()

        ' Only records that the manual print check has run; nothing is validated.
        _manPrintChecked = True

    End Sub

    Private Sub CheckTelephoneParams()

    End Sub

    Private Sub CheckAgencyParams()

    End Sub

    Private Sub CheckParameters()
        Try

            ' With nothing selected, indexing SelectedItems throws; the exception is caught below
            ' and only logged.
            Dim MethodSelected As String = CStr(lvwContactMethods.SelectedItems(0).Tag)
            If MethodSelected <> "" Then
                ' The branch's workshop info is stored in _wi, and CheckCtmParameters reads its
                ' job list.
                _wi = _actionList(CStr(dmsuser.BranchNo))
                ' Codes are upper-cased here, so they match regardless of case, unlike in
                ' LoadMimetoDataTable.
                Select Case MethodSelected.ToUpper

                    Case "L"
                        If _actionList.CtmUsername <> "" And _actionList.CtmPassword <> "" Then
                            CheckCtmParameters()
                        Else
                            CheckManualPrintParams()
                        End If
                    Case "E"
                        CheckJangoParams()
                    Case "S"
                        CheckSmsParameters()
                    Case "T"
                        CheckTelephoneParams()
                    Case "A"
                        CheckAgencyParams()
                End Select
            End If

        Catch ex As Exception
            WriteDiagnostics("MIMETO CheckParameters - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CheckCtmParameters()
        Try
            Dim ErrMessage As String = String.Empty
            Dim TemplateNames As String = String.Empty
            Dim Jobs As Integer = 0
            ' The flag is set before any check, so it stays set even if a later step throws.
            _ctmChecked = True

            If Not (_actionList.CtmPassword <> "" And _actionList.CtmUsername <> "") Then
                ErrMessage = "The branch Click-To-Mail username and password have NOT been set." & Environment.NewLine
            Else
                ErrMessage = "The branch Click-To-Mail username and password look good." & Environment.NewLine
            End If

            If Not IsNothing(_wi) Then
                Dim NoOfJobs As Integer = _wi.JobCount()
                If NoOfJobs > 0 Then
                    Dim Desc As String = String.Empty
                    ' Jobs are indexed from 1 to NoOfJobs, and only active ones count. For
                    ' example, active jobs "Service" and "MOT" give Jobs = 2 and the text
                    ' "Service, MOT", plus each job's template name.
                    For I = 1 To NoOfJobs
                        Dim Job As ActionList.WorkshopInfo.Item.Job = _wi.GetJob(I)
                        If Job.Active Then
                            Jobs += 1
                            If Desc <> "" Then Desc += ", "
                            Desc += Job.Description
                            If TemplateNames <> "" Then TemplateNames += ", "
                            TemplateNames += _actionList.GetCtmTemplateName(Job.Description)
                        End If
                    Next
                    If ErrMessage <> "" Then ErrMessage += Environment.NewLine
                    If Desc <> "" Then
                        If Jobs = 1 Then
                            ErrMessage += "There is currently one workshop job type active for this branch: " & Desc
                        Else
                            ErrMessage += "There are currently " & Jobs & " job types active for this branch: " & Desc
                        End If
                    End If
                Else
                    If ErrMessage <> "" Then ErrMessage += Environment.NewLine
                    ErrMessage += "There are no MIMETO jobs configured for this branch!"
                End If
            Else
                If ErrMessage <> "" Then ErrMessage += Environment.NewLine
                ErrMessage += "Unable to obtain job information for this branch!"
            End If

            Dim TestMode As Boolean = False

            ' The CTM account is contacted for test mode and balance only when both credentials
            ' are set.
            If _actionList.CtmPassword <> "" And _actionList.CtmUsername <> "" Then
                Dim Ctm As New ClickToMailV2(CStr(dmsuser.BranchNo))
                TestMode = Ctm.TestMode
                Dim MaxSpend As Double = 0
                Try
                    ' A missing or unparsable max spend stays 0 and is shown as "(Unlimited)"; for
                    ' example, "250" gives "£250.00".
                    MaxSpend = Double.Parse(_actionList.CtmMaxSpend)
                Catch

                End Try
                Dim Tx As String = "£" & MaxSpend.ToString("0.00")
                If Tx = "£0.00" Then
                    Tx = "(Unlimited)"
                End If
                If ErrMessage <> "" Then ErrMessage += Environment.NewLine & Environment.NewLine
                ErrMessage += "Your current CTM balance is £" & Ctm.GetAccountBalance().ToString("0.00") & " and your maximum is spend is " & Tx & "."
            End If

            If TemplateNames <> "" Then
                If ErrMessage <> "" Then ErrMessage += Environment.NewLine & Environment.NewLine
                ErrMessage += "The following templates have been located and will be used for CTM: " & TemplateNames
            Else
                If ErrMessage <> "" Then ErrMessage += Environment.NewLine & Environment.NewLine
                ' This distinguishes active jobs that lack templates from having no active jobs at
                ' all.
                If Jobs > 0 Then
                    ErrMessage += "There are active job types, but no templates have been located."
                Else
                    ErrMessage += "The CTM job types and template settings are incomplete, please contact Navigator Support for assistance."
                End If

            End If

            ' Test mode is reported last, so the warning closes the message.
            If TestMode Then
                If ErrMessage <> "" Then ErrMessage += Environment.NewLine & Environment.NewLine
                ErrMessage += "** CTM is running in TEST mode **"
            End If
            DmsMsgbox(ErrMessage, MsgBoxStyle.Information, "Checking Click-To-Mail Parameters")

        Catch ex As Exception
            ' Any failure, including the balance lookup, replaces the whole summary with a single
            ' critical message.
            DmsMsgbox("There was an error checking the MIMETO base parameters for Click-To-Mail: " & ex.Message, MsgBoxStyle.Critical, "Base Parameter Failure")
        End Try
    End Sub


#End Region

End Class
