' Loads one branch's contact-management settings from back-office programs into named records of
' the shared dms data object, lets the user edit them, and sends them back when Close is clicked.
' On load the records are created, the Tmp record is filled with the branch number and "GET", and
' Tmp is passed to fetch the parameters, SMS and email records; the letter table and the
' contact-stream list are then filled. Stream editing runs off _currentRow, a 0-based list index,
' while letter selection runs off _currRow, a 1-based table row. btnClose_Click sends parameters,
' streams, SMS and email in that order, and most handlers catch and log exceptions instead of
' raising them.
Imports DevExpress.Utils
Imports TalvoTia
Imports DorleVo

''' <summary>
''' Form to manage Aftersales Contact Management stream settings
''' </summary>
Public Class frmMimetoConfig

#Region " Class Constants "

    ''' <summary>
    ''' Program names passed to dms.CallProg; the same base-params program both reads the stream
    ''' list (a "GET" argument) and saves it (a record whose field 1 is "SET").
    ''' </summary>
    Private Const _RPC_MIMETO_PARAMS As String = "WIN.MIMETO.BASE.PARAMS"
    Private Const _RPC_MIMETO_FULL_PARAMS_GET = "WIN.MIMETO.PARAMETERS.GET"           'Get MIMETO parameter data from BO
    Private Const _RPC_MIMETO_SMS As String = "WIN.MIMETO.SMSBODY"                    'Data mode for retrieving Sms Body data
    Private Const _RPC_MIMETO_EMAIL As String = "WIN.MIMETO.EMAILOPTS"                'Data mode for retrieving Email Options data
    Private Const _RPC_MIMETO_FULL_PARAMS_SET = "WIN.MIMETO.PARAMETERS.SET"    'Set MIMETO parameter data in BO

    ''' <summary>
    ''' The name of the dms record for SMS text
    ''' </summary>
    Private Const _SMSREC As String = "smsbody"

    ''' <summary>
    ''' The name of the dms record for Email options
    ''' </summary>
    Private Const _EMLREC As String = "emailOptions"

    ''' <summary>
    ''' The name of the dms record for Mimeto parameters
    ''' </summary>
    Private Const _PARREC As String = "Data"

    ''' <summary>
    ''' The name of the dms record for Aftersales Contact Management Settings
    ''' </summary>
    Private Const _SETTINGS As String = "StreamSettings"

    ''' <summary>
    ''' Class id passed to LogException and LogMemberEvents by the MOT and service+MOT letter
    ''' handlers.
    ''' </summary>
    Private Const _CLSID As String = "JalriTo.frmMimetoConfig"

#End Region

#Region " Class Variables "

    ''' <summary>
    ''' The Channel Async Click-To-Mail Interface
    ''' </summary>
    ''' <remarks></remarks>
    Private _ctmail As New EvlaTo.Mailing

    ''' <summary>
    ''' Holds the current selected row
    ''' </summary>
    ''' <remarks></remarks>
    Private _currentRow As Integer = 0

    ''' <summary>
    ''' The left margin relative to the lvwStreams ListView control
    ''' </summary>
    ''' <remarks></remarks>
    Private _leftMarg As Integer = 0

    ''' <summary>
    ''' The top margin relative to the lvwStreams ListView control
    ''' </summary>
    ''' <remarks></remarks>
    Private _topMarg As Integer = 0

    ''' <summary>
    ''' Letter count
    ''' </summary>
    ''' <remarks></remarks>
    Private _letterCount As Integer = 0

    ''' <summary>
    ''' The current row int the letter table
    ''' </summary>
    ''' <remarks></remarks>
    Private _currRow As Integer = 0
#End Region

#Region " Class Methods "

    ''' <summary>
    ''' Code to destroy any objects
    ''' </summary>
    ''' <param name="Obj"></param>
    Private Sub DestroyThis(ByRef Obj As Object)
        ' Obj is ByRef, so this only clears the caller's variable; the object itself is not
        ' disposed.
        Try
            If Not IsNothing(Obj) Then
                Obj = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DestroyThis - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the currently selected sms text field
    ''' into the SMS template text
    ''' </summary>
    Private Sub AddFieldToSms()
        Dim smsField As New SmsTextFields
        Try
            Dim field As String = String.Empty

            ' SelectedIndex is -1 when nothing is picked, and then the SMS text is left unchanged.
            If dmsCboSmsFields.SelectedIndex >= 0 Then
                ' The combo position is used directly as the bookmark index, so the combo's item
                ' order must line up with SmsBookmark's numbering.
                field = smsField.SmsBookmark(dmsCboSmsFields.SelectedIndex)
                With dms
                    ' Appends the bookmark with a leading space to the whole smsbody record, then
                    ' refreshes controls so the edited text is redrawn before focus returns to the
                    ' body box.
                    .record(_SMSREC).StringVal &= " " & field
                    .RefreshControls()
                    dmsTxtSmsBody.Focus()
                End With
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.AddFieldToSms - Error: " & ex.Message)
        Finally
            DestroyThis(smsField)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the Jangomail template editor
    ''' </summary>
    Private Sub EditEmailTemplate()
        Dim jango As frmJangoMailTemplateEdit
        Try

            jango = New frmJangoMailTemplateEdit
            ' The template editor's URL comes from field 8 of the emailOptions record.
            jango.OnlineUrl = dms.get_data(_EMLREC, 8).ToString()
            jango.ShowDialog()
            jango.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.EditEmailTemplate - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the properties of the pnlinput panel and displays it
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MoveInput()
        Try
            With pnlInput
                ' set panel in position
                .Left = _leftMarg + lvwStreams.Columns.Item(0).Width
                ' Item bounds are relative to the list's client area, so adding the list's top
                ' (plus 1) places the panel on the row within the list's container.
                .Top = _topMarg + lvwStreams.Items(_currentRow).Bounds.Top
                ' Matching column 1's width makes the text box cover only the lead-days cell.
                .Width = lvwStreams.Columns.Item(1).Width
                .Visible = True
            End With
            txtInputLead.Focus()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.MoveInput - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the current item up one place
    ''' </summary>
    Private Sub MoveUp()
        Try
            ' Row 0 cannot move up.
            If _currentRow = 0 Then Exit Sub

            Dim intNewRow As Integer = _currentRow - 1
            Dim itmMove As ListViewItem = lvwStreams.Items(_currentRow)
            lvwStreams.Items.RemoveAt(_currentRow)
            ' Removing then re-inserting one place earlier swaps the item with its neighbour, e.g.
            ' A,B,C with row 2 current becomes A,C,B.
            lvwStreams.Items.Insert(intNewRow, itmMove)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.MoveUp - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the current item down one place
    ''' </summary>
    Private Sub MoveDown()
        Try
            ' The last row cannot move down; on an empty list Count - 1 is -1, so the check fails
            ' and Items(0) throws into the catch below.
            If _currentRow = lvwStreams.Items.Count - 1 Then Exit Sub

            Dim intNewRow As Integer = _currentRow + 1
            Dim itmMove As ListViewItem = lvwStreams.Items(_currentRow)
            lvwStreams.Items.RemoveAt(_currentRow)
            lvwStreams.Items.Insert(intNewRow, itmMove)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.MoveDown - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the letters from the dms object into the letter table
    ''' </summary>
    Private Sub LoadLetters()

        Try
            Dim letterCount As Integer = 0
            Dim letterFile() As String = Nothing
            Dim letterAftersales() As String = Nothing

            ' Field 2 of the Data record holds the letter count; a blank or non-numeric value
            ' makes Parse throw, skipping both the headers and the rows.
            letterCount = Integer.Parse(dms.get_data(_PARREC, 2))
            ' Fields 3 and 4 are value-mark separated lists, and position i in each belongs to the
            ' same letter.
            letterFile = dms.get_data(_PARREC, 3).Split(CChar(DorleVo.clsDmsData.VM))
            letterAftersales = dms.get_data(_PARREC, 4).Split(CChar(DorleVo.clsDmsData.VM))

            With dmsTblLetters
                'Set headers
                .ColHeaderDesc(1) = "Document Name"
                .ColHeaderDesc(2) = "Aftersales Type"
                .ColHeaderDesc(3) = "Click-To-Mail"
            End With
            _letterCount = letterCount

            If Not IsNothing(letterFile) And Not IsNothing(letterAftersales) Then
                'Load letters into table
                For i As Integer = 0 To letterCount - 1
                    Try
                        Dim rowValues(2) As String
                        rowValues(0) = letterFile(i)
                        rowValues(1) = letterAftersales(i)
                        ' The Click-To-Mail column is left blank here and filled by
                        ' CheckForCtmOverride, which Load calls straight after.
                        rowValues(2) = ""
                        dmsTblLetters.AddRow(rowValues, False, False)
                    Catch ex As Exception
                        'Don't load any with missing data
                    End Try
                Next
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.LoadLetters - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Initialise the dms objects
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitialiseDmsData()
        Try
            With dms
                ' Every record must exist before SetTempBaseArgs and the CallProg fetches in Load
                ' write to or read from them.
                .CreateRecordOnly(_PARREC)          'Mimeto parameters
                .CreateRecordOnly(_SMSREC)          'Sms options
                .CreateRecordOnly(_EMLREC)          'Email options
                .CreateRecordOnly(_SETTINGS)        'Mimeto settings
                .CreateRecordOnly("Tmp")            'Temp
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.InitialiseDmsData - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the base args for the tmp record
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTempBaseArgs()
        Try
            Dim recordName As String = "Tmp"
            With dms
                ' Tmp carries the branch number in field 1 and "GET" in field 2; Load passes this
                ' same record to the parameters, SMS and email fetches.
                .resetrecord(recordName)
                .set_data(recordName, 1, 0, 0, CType(dmsuser.BranchNo, String))
                .set_data(recordName, 2, 0, 0, "GET")
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.SetTempBaseArgs - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prepare the UI components
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetupUI()
        Try
            pnlLead.BackColor = Color.Blue

            'Set back to default
            pnlAgencyOptions.BackColor = GroupBox1.BackColor
            pnlEmailOpts.BackColor = GroupBox1.BackColor
            pnlSmsOptions.BackColor = GroupBox1.BackColor

            pnlMsgBody.BackColor = Color.DarkBlue
            pnlMainSettingsTitle.BackColor = Color.DarkBlue
            lblMainTitle.BackColor = Color.DarkBlue

            ' Each heading shows the user's branch number, since all loaded data belongs to that
            ' branch.
            gbLetters.Text = "Letters For Branch " & CType(dmsuser.BranchNo, String)
            gbEmail.Text = "Email Settings For Branch " & CType(dmsuser.BranchNo, String)
            gbSms.Text = "SMS Settings For Branch " & CType(dmsuser.BranchNo, String)
            lblBranch.Text = "Branch: " & CType(dmsuser.BranchNo, String)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.SetupUI - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Setup a borderless input box for editing the lead days
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitialiseEditBox()
        Try
            _leftMarg = lvwStreams.Left + 5     'These consts need be changed to suit what ever skin 
            _topMarg = lvwStreams.Top + 1       'the control is used on.
            ' A white panel behind a borderless text box makes the lead-days editor look like part
            ' of the list cell.
            pnlInput.BackColor = Color.White
            txtInputLead.BorderStyle = Windows.Forms.BorderStyle.None
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.InitialiseEditBox - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Gets the current contact methods from the backoffice
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetContactMethods()
        Try
            With dms
                ' Tmp is rebuilt with only "GET" in field 1, replacing the branch arguments, so
                ' this must run after Load's other Tmp-based fetches.
                .resetrecord("Tmp")
                .set_data("Tmp", 1, 0, 0, "GET")
                .set_record(_SETTINGS, .CallProg(_RPC_MIMETO_PARAMS, .get_record("Tmp")))
            End With

            lvwStreams.Items.Clear()

            ' The count of values in field 1 gives the number of streams; value t of fields 1, 2
            ' and 3 gives its code, lead days and enabled flag.
            Dim cs As Integer = dms.get_Dcount(_SETTINGS, 1)
            If cs > 0 Then
                For t As Integer = 1 To cs
                    Dim item As New ListViewItem
                    item.Tag = dms.get_data(_SETTINGS, 1, t)
                    item.Text = GetStreamDesc(CType(item.Tag, String))
                    item.SubItems.Add(dms.get_data(_SETTINGS, 2, t))
                    ' Only "1" ticks the stream, e.g. field 1 "E" VM "S" with field 3 "1" VM "0"
                    ' gives a ticked Email row and an unticked Text Message row.
                    item.Checked = (dms.get_data(_SETTINGS, 3, t) = "1")
                    lvwStreams.Items.Add(item)
                Next t
            Else
                ' With no streams returned the user is told and stream editing is switched off;
                ' letters, SMS and email stay editable.
                clsDmsData.DmsMsgbox _
                  ("This system has not been configured to use Aftersales Contact Management, " & _
                     "please ask the Navigator helpdesk for more information", _
                   vbInformation, _
                   "Contact Streams")

                DisableEdits()
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.GetContactMethods - Error: " & ex.Message)
        End Try
    End Sub

    ' This routine disables all data entry/edit fields
    Private Sub DisableEdits()
        Try
            ' Only the stream list and its Move Up, Move Down and Edit buttons are disabled.
            lvwStreams.Enabled = False
            DmsButton1.Enabled = False 'Move Up
            DmsButton2.Enabled = False 'Move Down
            DmsButton3.Enabled = False 'Edit

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DisableEdits - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Save the current list of contact methods
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveContactMethods()
        Try
            With dms
                ' The save layout sits one field later than the GET reply: field 1 "SET", field 2
                ' codes, field 3 lead days, field 4 flags.
                .set_data(_SETTINGS, 1, 0, 0, "SET")
                For Each itm As ListViewItem In lvwStreams.Items
                    ' Value position is the item's current index plus 1, so the order set with
                    ' Move Up and Move Down is the order saved.
                    .set_data(_SETTINGS, 2, itm.Index + 1, 0, CType(itm.Tag, String))
                    If itm.Index = 0 Then
                        ' The first stream's lead days are always sent as "0", whatever the cell
                        ' shows.
                        .set_data(_SETTINGS, 3, 1, 0, "0")
                    Else
                        .set_data(_SETTINGS, 3, itm.Index + 1, 0, itm.SubItems(1).Text)
                    End If
                    If itm.Checked = True Then
                        .set_data(_SETTINGS, 4, itm.Index + 1, 0, "1")
                    Else
                        .set_data(_SETTINGS, 4, itm.Index + 1, 0, "0")
                    End If
                Next

                ' The program's reply is not read.
                .CallProg(_RPC_MIMETO_PARAMS, .get_record(_SETTINGS))

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.SaveContactMethods - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the Word Merge dialog, allowing the user to browse for letters
    ''' </summary>
    ''' <param name="ActionType">The Aftersales Action Type</param>
    ''' <param name="RowNo">The row counter</param>
    ''' <remarks></remarks>
    Private Sub LetterChoose(ByVal ActionType As String, ByVal RowNo As Integer)
        Try
            Dim word As New EvlaTo.WordMerge
            Dim docs As Collection = Nothing
            ' Click-to-mail template names are offered to the chooser only when the DocMail
            ' licence is held; otherwise docs stays Nothing.
            If CType(dms.hasLicence("DocMail"), Boolean) = True Then
                docs = _ctmail.TemplateNamesOnLoad
            End If
            ' The suggested file is the upper-cased action type plus the branch number plus
            ' ".doc", e.g. "service" at branch 3 gives "SERVICE3.doc"; the choice goes into value
            ' RowNo of Data field 3, so table row n maps to value n.
            dms.set_data(_PARREC, 3, RowNo, 0, word.ChooseLetterFileOnServer(ActionType.ToUpper & dmsuser.BranchNo & ".doc", docs))

            ' A "$CTM$|" prefix marks a click-to-mail template: the row is flagged "Yes" and only
            ' the text after the first "|" is kept.
            If dms.get_data(_PARREC, 3, RowNo).StartsWith("$CTM$|") Then
                dmsTblLetters.set_data(RowNo, 3, 1, "Yes")
                dms.set_data(_PARREC, 3, RowNo, 0, Split(dms.get_data(_PARREC, 3, RowNo), "|")(1))
            Else
                dmsTblLetters.set_data(RowNo, 3, 1, "No")
            End If
            ' Column 2 of the row receives the text after the first "|" in the stored value.
            dmsTblLetters.set_data(RowNo, 2, 1, dms.get_data(_PARREC, 3, RowNo).Split("|"c)(1))
            DestroyThis(word)
            DestroyThis(docs)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.LetterChoose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks existing document templates to see if any are overridden to use CTM
    ''' </summary>
    Private Sub CheckForCtmOverride()
        Try
            If CType(dms.hasLicence("DocMail"), Boolean) = True Then
                ' Table rows are 1-based and column 1 holds the document name checked against the
                ' click-to-mail templates.
                For i As Integer = 1 To dmsTblLetters.RowCount
                    Dim doc As String = dmsTblLetters.get_data(i, 1, 1)
                    If _ctmail.FileIsTemplate(doc) Then
                        dmsTblLetters.set_data(i, 3, 1, "Yes")
                    Else
                        dmsTblLetters.set_data(i, 3, 1, "No")
                    End If
                Next
            Else
                ' Without the licence every row is marked "No".
                For i As Integer = 1 To dmsTblLetters.RowCount
                    dmsTblLetters.set_data(i, 3, 1, "No")
                Next
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.CheckForCtmOverride - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the preview screen and allows a user to see how a text message is
    ''' going to look before it is saved
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewTextMessage()
        Try
            ' Replace tags with values from source
            Dim template As String = MessagePreview(dms.get_data(_SMSREC, 3).Replace(clsDmsData.VM, vbCrLf))
            Dim prwText As frmMarketingStreamSmsPreview
            Dim ti As TextItem = Nothing
            WriteDiagnostics("Enter PreviewTextMessage()")

            prwText = New frmMarketingStreamSmsPreview
            ' The preview form reads msgrec by position: a fixed sample number, the message text,
            ' then the staff name.
            prwText.msgrec = New String() {"07888999999", template, dmsuser.StaffName}
            prwText.ShowDialog()
            prwText.Dispose()
            prwText = Nothing
            DestroyThis(ti)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.PreviewTextMessage - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region " Form Events "

    ''' <summary>
    ''' Loads the form and data
    ''' </summary>
    Private Sub frmServiceFollowUpConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' There is no Try here, so an exception from any of these calls leaves this handler; the
        ' order matters because records must exist before Tmp is filled, and letters must load
        ' before the click-to-mail check.
        lblApiKey.Text = String.Empty
        SetupUI()
        InitialiseDmsData()
        SetTempBaseArgs()
        ' The full parameter reply replaces the Data record, which LoadLetters and the lines below
        ' then read.
        dms.set_record(_PARREC, dms.CallProg(_RPC_MIMETO_FULL_PARAMS_GET, dms.get_record("Tmp")))

        LoadLetters()
        CheckForCtmOverride()
        ' Data fields 6 and 7 are copied into the contact record; btnClose_Click copies them back
        ' before saving.
        dms.set_data("contact", 1, 0, 0, dms.get_data(_PARREC, 6))
        dms.set_data("contact", 2, 0, 0, dms.get_data(_PARREC, 7))
        dms.set_record(_SMSREC, dms.CallProg(_RPC_MIMETO_SMS, dms.get_record("Tmp")))
        dms.set_record(_EMLREC, dms.CallProg(_RPC_MIMETO_EMAIL, dms.get_record("Tmp")))
        InitialiseEditBox()
        ' Runs last because it rebuilds Tmp, which the SMS and email fetches above still need.
        GetContactMethods()
        ' Field 5 of the Data record is shown as the API key.
        lblApiKey.Text = dms.get_data(_PARREC, 5)
    End Sub

#Region " Contact Lead Streams "

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            ' Save system-wide data

            dms.set_data(_PARREC, 2, 0, 0, CType(dmsuser.BranchNo, String))         ' Branch number
            dms.set_data(_PARREC, 6, 0, 0, dms.get_data("contact", 1))              ' Contact control field 1
            dms.set_data(_PARREC, 7, 0, 0, dms.get_data("contact", 2))              ' Contact control field 2
            ' Saves run in a fixed order: parameters, streams, SMS, then email, and no reply is
            ' checked.
            dms.CallProg(_RPC_MIMETO_FULL_PARAMS_SET, dms.get_record(_PARREC))         'Save

            SaveContactMethods()

            With dms
                ' The SMS record is sent back with the branch in field 1 and "SET" in field 2.
                .set_data(_SMSREC, 1, 0, 0, CType(dmsuser.BranchNo, String))
                .set_data(_SMSREC, 2, 0, 0, "SET")
                .CallProg(_RPC_MIMETO_SMS, .get_record(_SMSREC))

                ' The email save reuses the smsbody record as its envelope, replacing field 3 (the
                ' SMS text) with the whole email record, so it must follow the SMS save.
                .set_data(_SMSREC, 3, 0, 0, dms.get_record(_EMLREC).StringVal)
                .CallProg(_RPC_MIMETO_EMAIL, .get_record(_SMSREC))
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        Try
            ' Loads the current row's lead days into the editor and selects them all, so typing
            ' replaces the old value.
            txtInputLead.Text = lvwStreams.Items(_currentRow).SubItems.Item(1).Text
            txtInputLead.SelectAll()
            MoveInput()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton3_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtInputLead_LostFocus(sender As Object, e As EventArgs)
        pnlInput.Visible = False
    End Sub

    Private Sub txtInputLead_LostFocus1(sender As Object, e As EventArgs) Handles txtInputLead.LostFocus
        Try
            ' Leaving the box hides the editor without storing the text; only Enter commits.
            pnlInput.Visible = False
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.txtInputLead_LostFocus1 - Error: " & ex.Message)
        End Try
    End Sub

    ' Routine to capture when the user presses the ESC or ENTER key whilst in the input lead days textbox.
    Private Sub txtInputLead_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtInputLead.KeyDown
        Try
            Dim eventargs As KeyEventArgs
            eventargs = e

            If eventargs.KeyCode = Keys.Enter Then
                eventargs.Handled = True

                ' Enter stores the text only if numeric, e.g. "14" is kept while "abc" is dropped,
                ' and the editor closes either way.
                If IsNumeric(txtInputLead.Text) Then
                    lvwStreams.Items(_currentRow).SubItems(1).Text = txtInputLead.Text
                End If
                pnlInput.Visible = False
                lvwStreams.Focus()
            ElseIf eventargs.KeyCode = Keys.Escape Then
                ' Escape closes the editor and discards the typed text.
                eventargs.Handled = True
                pnlInput.Visible = False
                lvwStreams.Focus()
            ElseIf eventargs.KeyCode < Keys.D0 Or eventargs.KeyCode > Keys.D9 Then
                ' Handled is left False, so the key still goes to the text box.
                eventargs.Handled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.txtInputLead_KeyDown1 - Error: " & ex.Message)
        End Try

    End Sub

#End Region

#Region " Letter "

    ''' <summary>
    ''' If a row is selected, then this is to choose a new doc template
    ''' </summary>
    ''' <param name="RowNo"></param>
    ''' <remarks></remarks>
    Private Sub dmsTblLetters_RowSelected(RowNo As Integer) Handles dmsTblLetters.RowSelected
        Try
            ' Uses _currRow set by RowClick rather than RowNo; 0 means no row, and column 2's
            ' action type names the suggested file.
            If _currRow > 0 Then
                LetterChoose(dmsTblLetters.get_data(_currRow, 2, 1), _currRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.dmsTblLetters_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Choose a new document if there is a row selected
    ''' </summary>
    Private Sub DmsButton5_Click(sender As Object, e As EventArgs) Handles DmsButton5.Click
        Try
            ' Same action as selecting a row, for the row last clicked.
            If _currRow > 0 Then
                LetterChoose(dmsTblLetters.get_data(_currRow, 2, 1), _currRow)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton5_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Manages row select
    ''' </summary>
    ''' <param name="RowNo"></param>
    Private Sub dmsTblLetters_RowClick(RowNo As Integer) Handles dmsTblLetters.RowClick
        Try
            ' _currRow holds a 1-based table row, kept apart from the 0-based stream list index
            ' in _currentRow.
            _currRow = dmsTblLetters.RowsSelected()(0)
        Catch
            ' With no selected row the index throws, and 0 tells the letter handlers that nothing
            ' is chosen.
            _currRow = 0
        End Try
    End Sub

#End Region

    Private Sub lvwStreams_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwStreams.KeyDown
        Try
            Dim eventargs As KeyEventArgs
            eventargs = e

            ' Enter opens the same inline editor as the Edit button.
            If eventargs.KeyCode = Keys.Enter Then
                txtInputLead.Text = lvwStreams.Items(_currentRow).SubItems.Item(1).Text
                txtInputLead.SelectAll()
                MoveInput()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.lvwStreams_KeyDown - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            MoveDown()
            ' Focus goes back to the list so keyboard use can continue.
            lvwStreams.Focus()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton2_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            MoveUp()
            lvwStreams.Focus()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton1_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub lvwStreams_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwStreams.SelectedIndexChanged
        Try
            ' When the selection is cleared, SelectedIndices(0) throws and _currentRow keeps its
            ' last value.
            _currentRow = lvwStreams.SelectedIndices(0)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.lvwStreams_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnTempl_Click(sender As Object, e As EventArgs) Handles dmsBtnTempl.Click
        Try
            EditEmailTemplate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.dmsBtnTempl_Click - Error: " & ex.Message)
        End Try
    End Sub

#Region " Sms "

    ''' <summary>
    ''' Adds the selected bookmark to the sms template body
    ''' </summary>
    Private Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click
        Try
            AddFieldToSms()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton4_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Preview a sms message
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dmsBtnSmsPreview_Click(sender As Object, e As EventArgs) Handles dmsBtnSmsPreview.Click
        Try
            PreviewTextMessage()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.dmsBtnSmsPreview_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#End Region

#Region " Private Functions "

    Private Function GetStreamDesc(ByVal StreamCode As String) As String
        Try
            ' The match ignores case; unknown codes show "????", and a Nothing code throws on
            ' ToUpper, giving "?".
            Select Case StreamCode.ToUpper
                Case "E" : Return "Email"
                Case "S" : Return "Text Message"
                Case "L" : Return "Letter"
                Case "T" : Return "Telephone"
                Case "A" : Return "Agency"
                Case Else : Return "????"
            End Select

        Catch
            Return "?"
        End Try
    End Function

    Private Function MessagePreview(ByVal MsgTemplate As String) As String
        Dim bmk As New SmsTextFields
        Try
            ' Each known bookmark is swapped for a fixed sample value; any other bookmark text
            ' stays as typed.
            Return MsgTemplate.Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.CustomerName), "Mr Adam Smith").
                               Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.ReminderType), " Service/MOT etc").
                               Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.StaffEmail), "user@email.com").
                               Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.StaffName), "Mr Service Desk").
                               Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.VehicleMakeModel), "Porsche 911 GT").
                               Replace(bmk.SmsBookmark(SmsTextFields.SmsBookmarks.VehicleReg), "GCJ 911")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.MessagePreview - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Private Sub btnSelectMOTLetter_Click(sender As Object, e As EventArgs) Handles btnSelectMOTLetter.Click
        ' Steps are gathered into one string joined with the AM mark, then split in Finally, so
        ' the log is written on both success and failure.
        Dim sLogText As String = "Enter btnSelectMOTLetter_Click()..."
        Try
            Dim word As New EvlaTo.WordMerge
            Dim docs As Collection = Nothing
            If CType(dms.hasLicence("DocMail"), Boolean) = True Then
                sLogText &= clsDmsData.AM & "Retrieving ClickToMail templates..."
                docs = _ctmail.TemplateNamesOnLoad
            End If
            ' Works like LetterChoose for the single value in Data field 7, with "MOT" plus the
            ' branch number as the suggested file.
            dms.set_data(_PARREC, 7, 0, 0, word.ChooseLetterFileOnServer("MOT" & dmsuser.BranchNo & ".doc", docs))
            If dms.get_data(_PARREC, 7).StartsWith("$CTM$|") Then
                ' The picture marks that a click-to-mail template was chosen, and the prefix is
                ' stripped from the stored value.
                picCtmMOT.Visible = True
                dms.set_data(_PARREC, 7, 0, 0, Split(dms.get_data(_PARREC, 7), "|")(1))
            Else
                picCtmMOT.Visible = False
            End If

        Catch ex As Exception
            sLogText &= clsDmsData.AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, _CLSID, dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        Finally
            LogMemberEvents(_CLSID, ".btnSelectMOTLetter_Click", sLogText.Split(clsDmsData.AM))
        End Try
    End Sub

    Private Sub btnSelectBothLetters_Click(sender As Object, e As EventArgs) Handles btnSelectBothLetters.Click
        Dim sLogText As String = "Enter btnSelectBothLetters_Click()..."
        Try
            Dim word As New EvlaTo.WordMerge
            Dim docs As Collection = Nothing
            If CType(dms.hasLicence("DocMail"), Boolean) = True Then
                sLogText &= clsDmsData.AM & "Retrieving ClickToMail templates..."
                docs = _ctmail.TemplateNamesOnLoad
            End If

            ' Same as the MOT handler, but writes Data field 8, suggests "SERVICE+MOT" plus the
            ' branch number, and shows picCtmServiceMOT.
            dms.set_data(_PARREC, 8, 0, 0, word.ChooseLetterFileOnServer("SERVICE+MOT" & dmsuser.BranchNo & ".doc", docs))
            If dms.get_data(_PARREC, 8).StartsWith("$CTM$|") Then
                picCtmServiceMOT.Visible = True
                dms.set_data(_PARREC, 8, 0, 0, Split(dms.get_data(_PARREC, 8), "|")(1))
            Else
                picCtmServiceMOT.Visible = False
            End If

        Catch ex As Exception
            sLogText &= clsDmsData.AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, _CLSID, dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        Finally
            LogMemberEvents(_CLSID, ".btnSelectBothLetters_Click", sLogText.Split(clsDmsData.AM))
        End Try
    End Sub

    Private Sub DmsButton7_Click(sender As Object, e As EventArgs) Handles DmsButton7.Click
        Try
            Dim manageBL As New frmMimetoBlacklists
            ' Opens the blacklist form modally and disposes it once it is closed.
            manageBL.ShowDialog()
            manageBL.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton7_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMimetoConfig_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            SaveEmailOptions()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.frmMimetoConfig_Closing - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub SaveEmailOptions()
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated

    End Sub

    Private Sub dmsBtnAddDoc_Click(sender As Object, e As EventArgs) Handles dmsBtnAddDoc.Click

    End Sub

    Private Sub dmsCboSmsFields_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dmsCboSmsFields.SelectedIndexChanged

    End Sub

    Private Sub gbAgency_Enter(sender As Object, e As EventArgs) Handles gbAgency.Enter

    End Sub

    Private Sub DmsButton8_Click(sender As Object, e As EventArgs) Handles DmsButton8.Click
        Try
            Dim testInterface As New frmMimetoMain
            ' Opens frmMimetoMain modally and disposes it once it is closed.
            testInterface.ShowDialog()
            testInterface.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoConfig.DmsButton8_Click - Error: " & ex.Message)
        End Try

    End Sub
#End Region


End Class
