' Drives a settings form for editing one branch at a time: the user picks a branch from a numbered
' list, and the form loads that branch's settings into records and list views. Loading a branch
' goes through ResetBranch, which builds a fresh MimetoSetup, clears the form, then fills the
' email groups, the branch parameters and lead days, and the SMS tab in that order. SetFormAccess
' switches between browsing, where only the branch list is usable, and editing, where only the
' setting boxes are usable. Save or Cancel ends an edit, and the held MimetoSetup is trashed when
' it is replaced and when the form closes.
Imports DorleVo
Imports DmsObjects

Partial Public Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Runs once when the form loads. The record-count check runs before the branch list is filled,
    ''' so any confirmation prompts appear before the user can pick a branch.
    ''' </summary>
    Private Sub frmNewMimetoSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' All four method lists share the same four-column layout filled by MethodListAdd:
            ' code, description, lead and active.
            With lvwMethodsServiceMot
                .Columns(0).Width = 59
                .Columns(1).Width = 153
                .Columns(2).Width = 75
                .Columns(3).Width = 65
            End With
            With lvwMethodsVosa
                .Columns(0).Width = 59
                .Columns(1).Width = 153
                .Columns(2).Width = 75
                .Columns(3).Width = 65
            End With
            With lvwMethodsPmi
                .Columns(0).Width = 59
                .Columns(1).Width = 153
                .Columns(2).Width = 75
                .Columns(3).Width = 65
            End With
            With lvwTacho
                .Columns(0).Width = 59
                .Columns(1).Width = 153
                .Columns(2).Width = 75
                .Columns(3).Width = 65
            End With
            CheckRecordCount()
            GetBranchList()
        Catch ex As Exception
            WriteDiagnostics("Error loading form, frmNewMimetoSetup: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up SMS tab with SMS Types etc.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetupSmsTab()
        Try
            ' Two scratch records: the arguments record carries the branch's 1-based list position
            ' in field 1, and the result of the server call replaces the whole smsparams record.
            dms.CreateRecordOnly("smsargs")
            dms.CreateRecordOnly("smsparams")
            dms.data("smsargs", 1, 0, 0) = _currentBranchNumber
            dms.Record("smsparams") = dms.CallProg("WIN.NEWACM.GET.SMS.PARAMS", dms.Record("smsargs"))
            lvwSmsTypes.Items.Clear()
            ' The count is read at field 1 of the result. Field 1 holds one SMS type name per
            ' value, and the template for type x sits in field x + 1.
            Dim iSmsTypeCount As Integer = dms.Dcount("smsparams", 1, 0)

            ' With no types, _currentSmsType keeps whatever value it had before, and that value
            ' feeds the Amc setting further down.
            If iSmsTypeCount > 0 Then
                _currentSmsType = 0
            End If
            For x As Integer = 1 To iSmsTypeCount
                '           Put in the control
                Dim i As New ListViewItem(dms.data("smsparams", 1, x, 0))
                ' The tag stores the 1-based type number as text, which matches the field number
                ' of that type's template in the smstemplate record.
                i.Tag = x.ToString
                lvwSmsTypes.Items.Add(i)
                ' Shifts each template down one field. For example, with 3 types, smsparams fields
                ' 2, 3 and 4 become smstemplate fields 1, 2 and 3.
                dms.data("smstemplate", x, 0, 0) = dms.data("smsparams", x + 1, 0, 0)
            Next

            Dim smst As String = dms.Record("smstemplate").StringVal

            ' Points the template box at a field of smstemplate. When _currentSmsType is 0, this
            ' selects field 1, the first type's template.
            txtSmsTemplate.Amc = _currentSmsType + 1
            dms.RefreshControls()


            'load fields list
            Dim aFieldsName() As String = {"CustomerName", "VehicleReg", "VehicleMakeModel", "ReminderType", "StaffName", "StaffEmail", "bookurl", "brname", "brtel", "CustomerTitle", "CustomerForename", "CustomerSurname", "LastIvnoiceDate", "VehicleMake", "VehicleModel", "VehicleDerivative"}
            ' This array runs parallel to aFieldsName, so both must keep the same length and
            ' order. The item at index i shows the description as its text and carries the
            ' matching field name as its tag.
            Dim aFieldsDesc() As String = {"Customer Full Name", "Vehicle Registration Number", "Make and Model", "Workshop Job Type", "Staff Name", "Staff Email", "Online Booking Link", "Branch Name", "Branch Telephone", "Customer Title", "Customer First Name", "Customer Last Name", "Last Invoice Date", "Vehicle Make", "Vehicle Model", "Vehicle Derivative"}
            lvwSmsFields.Items.Clear()
            For i = 0 To aFieldsName.Length - 1
                Try
                    Dim cfn As New ListViewItem(aFieldsDesc(i))
                    cfn.Tag = aFieldsName(i)
                    lvwSmsFields.Items.Add(cfn)
                Catch
                End Try
            Next
        Catch ex As Exception
            ' This flag is set on any failure above, including a failed server call or record
            ' access, so other code can tell that the SMS tab did not load fully.
            _smsLoadError = True
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.SetupSmsTab - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the four method lists from a single server call. The result holds Service/MOT methods
    ''' in field 1, PMI in field 2, VOSA in field 3 and tacho in field 4.
    ''' </summary>
    Private Sub GetLeadDays()
        Try
            Dim seCount As Integer = 0
            Dim pmiCount As Integer = 0
            Dim vosaCount As Integer = 0
            Dim tachoCount As Integer = 0
            Dim x As Integer = 0
            lvwMethodsServiceMot.Items.Clear()
            lvwMethodsPmi.Items.Clear()
            lvwMethodsVosa.Items.Clear()
            lvwTacho.Items.Clear()
            dms.CreateRecordOnly("leads")
            dms.CreateRecordOnly("leadsargs")
            ' Unlike the SMS call, this call sends _currentBranch, which is the text from the
            ' first column of the selected branch row.
            dms.data("leadsargs", 1, 0, 0) = _currentBranch
            dms.Record("leads") = dms.CallProg("WIN.NEWACM.GET.LEAD.DAYS", dms.Record("leadsargs"))
            ' Each count is taken at value 1 (the codes) of its field. A failed count is swallowed
            ' and leaves 0, so that list simply stays empty.
            Try
                seCount = dms.Dcount("leads", 1, 1)
            Catch
            End Try
            Try
                pmiCount = dms.Dcount("leads", 2, 1)
            Catch
            End Try
            Try
                vosaCount = dms.Dcount("leads", 3, 1)
            Catch
            End Try
            Try
                tachoCount = dms.Dcount("leads", 4, 1)
            Catch
            End Try
            For x = 1 To seCount
                ' Within each field, value 1 is the code, value 2 the lead, value 3 the active
                ' flag and value 4 the description. Subvalue x picks the x-th method, so the four
                ' values are expected to stay aligned by position.
                Dim methCode As String = dms.data("leads", 1, 1, x)
                Dim methLead As String = dms.data("leads", 1, 2, x)
                Dim methActv As String = dms.data("leads", 1, 3, x)
                Dim methDesc As String = dms.data("leads", 1, 4, x)
                MethodListAdd(lvwMethodsServiceMot, methCode, methDesc, methLead, methActv)
            Next
            For x = 1 To pmiCount
                Dim methCode As String = dms.data("leads", 2, 1, x)
                Dim methLead As String = dms.data("leads", 2, 2, x)
                Dim methActv As String = dms.data("leads", 2, 3, x)
                Dim methDesc As String = dms.data("leads", 2, 4, x)
                MethodListAdd(lvwMethodsPmi, methCode, methDesc, methLead, methActv)
            Next
            For x = 1 To vosaCount
                Dim methCode As String = dms.data("leads", 3, 1, x)
                Dim methLead As String = dms.data("leads", 3, 2, x)
                Dim methActv As String = dms.data("leads", 3, 3, x)
                Dim methDesc As String = dms.data("leads", 3, 4, x)
                MethodListAdd(lvwMethodsVosa, methCode, methDesc, methLead, methActv)
            Next
            For x = 1 To tachoCount
                ' Only tacho rows have their own guard, so one bad tacho entry is skipped while
                ' the rest still load. A failure in the other three loops ends the whole method.
                Try
                    Dim methCode As String = dms.data("leads", 4, 1, x)
                    Dim methLead As String = dms.data("leads", 4, 2, x)
                    Dim methActv As String = dms.data("leads", 4, 3, x)
                    Dim methDesc As String = dms.data("leads", 4, 4, x)
                    MethodListAdd(lvwTacho, methCode, methDesc, methLead, methActv)
                Catch
                End Try
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.GetLeadDays - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub MethodListAdd(ByRef Lvw As System.Windows.Forms.ListView, ByVal Code As String, ByVal Desc As String, ByVal Lead As String, ByVal Active As String)
        Try
            Dim item As New ListViewItem(Code)
            item.SubItems.Add(Desc)
            item.SubItems.Add(Lead)
            ' Any Active value other than exactly "1", including an empty string, is shown as
            ' "False".
            item.SubItems.Add(IIf(Active = "1", "True", "False"))
            Lvw.Items.Add(item)
            item = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.MethodListAdd - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the loaded branch settings into fields 2 to 22 of the parameters record, where field
    ''' 1 holds the branch, and into the checkboxes and API key box. It then selects the manual
    ''' print templates and loads the lead days.
    ''' </summary>
    Private Sub PopulateBranchParameters()
        Try
            If Not IsNothing(_setup) Then
                ' The template combos must be refilled before PopulateManualTemplateValues runs,
                ' because a selection can only match an item already in a combo.
                SetupLetterTab()
                With dms
                    .data("parameters", 2, 0, 0) = _setup.BranchActionList.JangomailUserName
                    .data("parameters", 3, 0, 0) = _setup.BranchActionList.JangomailUserNumber
                    .data("parameters", 4, 0, 0) = _setup.BranchActionList.JangomailPassword
                    .data("parameters", 5, 0, 0) = _setup.BranchActionList.JangomailReplyToEmailAddress
                    .data("parameters", 6, 0, 0) = _setup.BranchActionList.JangomailCCEmailAddress
                    .data("parameters", 7, 0, 0) = _setup.BranchActionList.JangomailBCCEmailAddress
                    .data("parameters", 8, 0, 0) = _setup.BranchActionList.BranchOnlineBookingURL
                    .data("parameters", 9, 0, 0) = _setup.BranchActionList.OnlineBookingLinkText
                    ' Booleans are stored in the record as "1" or "0", the same convention
                    ' MethodListAdd reads back for the active flag.
                    .data("parameters", 10, 0, 0) = IIf(_setup.BranchActionList.JangomailSendReadReceipt = True, "1", "0")
                    .data("parameters", 11, 0, 0) = IIf(_setup.BranchActionList.JangomailTrackEmailOpened = True, "1", "0")
                    .data("parameters", 12, 0, 0) = IIf(_setup.BranchActionList.JangomailTrackUrlClicks = True, "1", "0")
                    .data("parameters", 13, 0, 0) = _setup.BranchActionList.JangomailImageRef
                    .data("parameters", 14, 0, 0) = _setup.BranchActionList.JangomailEmailPriority
                    .data("parameters", 15, 0, 0) = _setup.BranchActionList.JangomailEmailEncoding
                    .data("parameters", 16, 0, 0) = _setup.BranchActionList.LocalPrintingServerTemplateFolder
                    .data("parameters", 17, 0, 0) = _setup.BranchActionList.CtmServerTemplateFolder
                    .datamr2("parameters", 18, 0, 0) = _setup.BranchActionList.CtmMaxSpend
                    .data("parameters", 19, 0, 0) = _setup.BranchActionList.CtmUsername
                    .data("parameters", 20, 0, 0) = _setup.BranchActionList.CtmPassword
                    .data("parameters", 21, 0, 0) = _setup.BranchActionList.CtmEmailOnSuccess
                    .data("parameters", 22, 0, 0) = _setup.BranchActionList.CtmEmailOnError
                    chkReadReceipt.Checked = _setup.BranchActionList.JangomailSendReadReceipt
                    chkEmailsOpened.Checked = _setup.BranchActionList.JangomailTrackEmailOpened
                    chkUrlClicks.Checked = _setup.BranchActionList.JangomailTrackUrlClicks
                    txtApiKey.Text = _setup.BranchActionList.BranchApiKey
                    PopulateManualTemplateValues()
                    GetLeadDays()
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.PopulateBranchParameters - Error: " & ex.Message)
            ' On failure the form returns to browse mode, which also clears the fields. The
            ' exception is rethrown so that ResetBranch shows the error box.
            SetFormAccess(False)
            Throw
        End Try
    End Sub

    Private Sub PopulateManualTemplateValues()
        Try
            ' Each combo is matched by job type name. A name with no matching combo item leaves
            ' that combo's selection as it is.
            SetTemplateNameIndex(_setup.BranchActionList.ManualPrintingTemplatesConfiguaration.GetTemplateName("Service"), cboManualPrintService)
            SetTemplateNameIndex(_setup.BranchActionList.ManualPrintingTemplatesConfiguaration.GetTemplateName("MOT"), cboManualPrintMot)
            SetTemplateNameIndex(_setup.BranchActionList.ManualPrintingTemplatesConfiguaration.GetTemplateName("VHC"), cboManualPrintVhc)
            SetTemplateNameIndex(_setup.BranchActionList.ManualPrintingTemplatesConfiguaration.GetTemplateName("PMI"), cboManualPrintPmi)
            SetTemplateNameIndex(_setup.BranchActionList.ManualPrintingTemplatesConfiguaration.GetTemplateName("VOSA"), cboManualPrintVosa)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.PopulateManualTemplateValues - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first item that equals Value, ignoring case. For example, Value "mot" against
    ''' items {"Service", "MOT"} sets SelectedIndex to 1. With no match nothing changes, and a
    ''' Nothing value raises an error that is only logged.
    ''' </summary>
    Private Sub SetTemplateNameIndex(ByVal Value As String, ByVal Combo As ComboBox)
        Try
            Dim i As Integer = 0
            For Each s As String In Combo.Items
                If Value.ToUpper = s.ToUpper Then
                    Combo.SelectedIndex = i
                    Exit For
                End If
                i = i + 1
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.SetTemplateNameIndex - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ShowEmailGroups()
        Try
            ' Groups are looked up by the keys "1" through JobTypeCount as text. A group that
            ' fails to load is skipped silently, so the list can end up shorter than the count.
            Dim count As Integer = _setup.BranchActionList.JobTypeCount
            ' BeginUpdate and EndUpdate wrap the refill so the list redraws once, not once for
            ' each row.
            lvwJangoGroups.BeginUpdate()
            lvwJangoGroups.Items.Clear()
            For x As Integer = 1 To count
                Try
                    Dim jgrp As JangoMailTransactionGroup = _setup.BranchActionList.JangoMailTransGroup(x.ToString)
                    Dim ID As String = jgrp.ID
                    Dim desc As String = jgrp.JobDescription
                    Dim online As String = jgrp.IsOnline.ToString
                    Dim i As New ListViewItem(desc)
                    i.SubItems.Add(online)
                    i.SubItems.Add(ID)
                    lvwJangoGroups.Items.Add(i)
                    i = Nothing
                Catch
                End Try
            Next
            lvwJangoGroups.EndUpdate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.ShowEmailGroups - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the parameters, smstemplate and mobile records and every list, checkbox and print
    ''' combo. Both ResetBranch and the switch to browse mode call it.
    ''' </summary>
    Private Sub ClearFields()
        Try
            dms.Record("parameters").StringVal = String.Empty
            dms.Record("smstemplate").StringVal = String.Empty
            chkReadReceipt.Checked = False
            chkUrlClicks.Checked = False
            chkEmailsOpened.Checked = False
            txtApiKey.Text = String.Empty
            ClearList(lvwMethodsPmi)
            ClearList(lvwTacho)
            ClearList(lvwMethodsVosa)
            ClearList(lvwMethodsServiceMot)
            ClearList(lvwJangoGroups)
            ClearList(lvwSmsFields)
            ClearList(lvwSmsTypes)
            For Each c As Control In boxManualPrint.Controls
                Try
                    ' Combos are recognised by a name starting with "CBO" in any case. If a
                    ' control named that way is not a ComboBox, the cast fails and the inner
                    ' handler skips it.
                    If c.Name.ToUpper.StartsWith("CBO") Then
                        With DirectCast(c, ComboBox)
                            .Items.Clear()
                            .Text = String.Empty
                        End With
                    End If
                Catch
                End Try
            Next
            dms.Record("mobile").StringVal = String.Empty
            lblSmsField.Text = String.Empty
            ' Runs after the records are emptied, so it acts on the cleared values.
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.ClearFields - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ClearList(ByRef List As System.Windows.Forms.ListView)
        Try
            List.Items.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.ClearList - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ResetBranch()
        Try
            dms.PleaseWait("Retrieving branch settings...")
            OverrideAnnoying3DBoxes()
            '           Clear the slate
            If Not IsNothing(_setup) Then
                ' The previous branch's setup is trashed before it is replaced, so only one
                ' MimetoSetup is held at a time.
                _setup.Trash()
                _setup = Nothing
            End If
            ' The new setup is built from the branch text taken from the selected row.
            _setup = New MimetoSetup(_currentBranch)
            dms.data("parameters", 1, 0, 0) = _currentBranch
            _setup.ReadMimetoParameters(dmsuser.CompanyNo)
            ' ClearFields wipes the whole parameters record, including field 1 written just above,
            ' so the branch is written to field 1 again straight after.
            ClearFields()
            dms.data("parameters", 1, 0, 0) = _currentBranch
            ShowEmailGroups()
            PopulateBranchParameters()
            ' Enters edit mode only when no step before it has thrown. A failure in
            ' PopulateBranchParameters is rethrown and lands in the handler here instead.
            SetFormAccess()
            SetupSmsTab()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.ResetBranch - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("There was an error reading parameters: " & ex.Message, MsgBoxStyle.Critical, "System Error")
        Finally
            ' Runs on success and on failure alike, so the wait message is always removed.
            dms.PleaseWaitClear()
        End Try
    End Sub

    ''' <summary>
    ''' Gives every print combo the same list of available templates.
    ''' </summary>
    Private Sub SetupLetterTab()
        Try
            For Each c As Control In boxManualPrint.Controls
                If c.Name.ToUpper.StartsWith("CBO") Then
                    With DirectCast(c, ComboBox)
                        .Items.Clear()
                        For Each s As String In _setup.BranchActionList.AvailableManualPrintTemplates
                            .Items.Add(s)
                        Next
                    End With
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.SetupLetterTab - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switch True, the default, means edit mode: the branch list is locked and the setting boxes
    ''' and buttons are enabled. False reverses this and also clears every field, so leaving edit
    ''' mode throws away any unsaved changes.
    ''' </summary>
    Private Sub SetFormAccess(Optional ByVal Switch As Boolean = True)
        Try
            lvwBranches.Enabled = Not Switch
            btnCancel.Enabled = Switch
            btnSave.Enabled = Switch
            boxJangomail.Enabled = Switch
            boxOnlineBooking.Enabled = Switch
            boxMethods.Enabled = Switch
            boxPrinting.Enabled = Switch
            boxSms.Enabled = Switch
            If Switch Then
                lvwBranches.BackColor = Color.WhiteSmoke
                lblBranchInfo.Text = "Editing Branch: " & _currentBranch.ToString & " " & _currentBranchName
            Else
                ClearFields()
                lvwBranches.BackColor = Color.White
                lblBranchInfo.Text = "Double-Click an item to load and edit"
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.SetFormAccess - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the branch list with a 1-based row number in the first column and the branch entry in
    ''' the second, and stores the global lead value.
    ''' </summary>
    Private Sub GetBranchList()
        Try

            Dim Branches() As String = MimetoSetup.GetBranches
            Dim GlobalLead As String = MimetoSetup.GetGlobalLead
            ' A global lead of "0" is replaced with "28". Any other value, including an empty one,
            ' is stored unchanged in field 1 of the global record.
            If GlobalLead = "0" Then
                GlobalLead = "28"
            End If
            dms.data("global", 1, 0, 0) = GlobalLead
            Dim branchCount As Integer = 0
            lvwBranches.Items.Clear()
            For Each branch In Branches
                branchCount += 1
                Try
                    Dim item As New ListViewItem(branchCount.ToString)
                    item.SubItems.Add(branch)
                    lvwBranches.Items.Add(item)
                    item = Nothing
                Catch ex As Exception
                    WriteDiagnostics("Unable to load branch number " & branchCount.ToString)
                End Try
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.GetBranchList - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub CheckRecordCount()
        Try
            ' Only runs for staff number "1". The clear-out needs two Yes answers in a row, and a
            ' count of 0 or less never prompts at all.
            If dmsuser.StaffNo = "1" Then
                Dim rc As Integer = MimetoSetup.MimetoRecordCount
                If rc > 0 Then
                    ' Builds, for example, "There are 3 records in the MIMETO data file..." or "There
                    ' is 1 record in the MIMETO data file...".
                    Dim dMsg As String = "There "
                    If rc <> 1 Then
                        dMsg = dMsg & "are " & CStr(rc) & " records "
                    Else
                        dMsg = dMsg & "is 1 record "
                    End If
                    dMsg = dMsg & "in the MIMETO data file, would you like to clear these out now (NB There is no going back!)"
                    If clsDmsData.DmsMsgbox(dMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Reset MIMETO File") = MsgBoxResult.Yes Then
                        dMsg = "Double-Checking, are you sure you want to clear the MIMETO file?"
                        If clsDmsData.DmsMsgbox(dMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Reset MIMETO File") = MsgBoxResult.Yes Then
                            MimetoSetup.ResetMimetoFile()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.CheckRecordCount - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            SetFormAccess(False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

   Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
      Try
         ' If SaveSettings throws, the next line is skipped and the form stays in edit mode with
         ' the entered values kept.
         SaveSettings()
         SetFormAccess(False)
      Catch ex As Exception
         WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnSave_Click - Error: " & ex.Message)
      End Try
   End Sub

    Private Sub lvwBranches_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwBranches.DoubleClick
        Try
            ' Double-clicks are ignored while a branch is being edited, because Save is enabled
            ' only in edit mode. The user must save or cancel first.
            If btnSave.Enabled Then
                Exit Sub
            End If
            Dim bItem As New ListViewItem
            Try
                ' Indexing SelectedIndices throws when no row is selected. That error is swallowed
                ' here.
                bItem = lvwBranches.Items(lvwBranches.SelectedIndices(0))
            Catch
            End Try
            If Not IsNothing(bItem) Then
                ' _currentBranch takes the row-number text from the first column, and
                ' _currentBranchNumber recomputes it from the row index plus 1. The two match
                ' because GetBranchList numbers rows in list order.
                _currentBranch = bItem.Text
                _currentBranchName = bItem.SubItems(1).Text
                _currentBranchNumber = bItem.Index + 1
                ResetBranch()
            End If
            ' Sends "GET" in field 1 and the branch in field 4. The reply replaces the acmconf
            ' record.
            dms.CreateRecordOnly("acmconf")
            dms.data("acmconf", 1, 0, 0) = "GET"
            dms.data("acmconf", 4, 0, 0) = _currentBranch
            dms.Record("acmconf") = dms.CallProg("WIN.MIMETO.ACTIVATION.DATE", dms.Record("acmconf"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwBranches_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub OverrideAnnoying3DBoxes()
    End Sub

    Private Sub frmNewMimetoSetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Releases the last loaded setup when the form closes. ResetBranch does the same
            ' before loading each new branch.
            If Not IsNothing(_setup) Then
                _setup.Trash()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.frmNewMimetoSetup_Closing - Error: " & ex.Message)
        End Try
    End Sub

End Class
