' Gathers mailshot campaign criteria into the dms "Mailshot" record through small sub-forms hosted
' inside panelSelection, and lets the user list, delete, page through and save them. Each opener
' shown clears the panel, docks a new non-top-level form and wires its Add event to a matching
' *_Event handler. That handler copies the form's inputs to fixed Mailshot positions, disposes the
' form and clears the panel. Removing a control from the panel raises ControlRemoved, which calls
' PopulateSelection to reload both grids and recount selection groups through TotSelections.
' btnSave copies the GDPR controls back with doGDPR before writing the record.
Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

    Private Sub Profiles_Workshop_OrderNo_Event(ByVal frm As JalriTo.frmNewMarketingBuildCheckBoxForm)

        Try
            ' An empty txt writes nothing, so the value already held at (3, 2, 0) is kept.
            If frm.txt <> "" Then
                dms.set_data("Mailshot", 3, 2, 0, frm.txt)
            End If

            ' Nothing else keeps a reference to the hosted sub-form, so it is disposed here.
            ' Clearing the panel afterwards raises ControlRemoved, which refreshes the selection
            ' list.
            frm.Dispose()

            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_OrderNo_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Profiles_Workshop_Turnover()

        Try
            ' The form reports back through its Add event rather than a dialog result, so the
            ' three values are read in Profiles_Workshop_Turnover_Event.
            Dim frm As New JalriTo.frmNewMarketingBuildInputDataForm
            frm.Label_1 = "Turnover From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.DmsInteger
            frm.Label_2 = "Turnover To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.DmsInteger
            frm.Label_3 = "Year to report on (4 digit)"
            frm.DataType_3 = DorleVo.DmsTextBox.DataType.dms_date_YYYY
            ' TopLevel must be False before the form is added to panelSelection, because WinForms
            ' refuses to add a top-level form to a control collection.
            frm.TopLevel = False

            ' Clearing first leaves only one input form docked at a time. The removal of the old
            ' form fires ControlRemoved.
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            AddHandler frm.Add, AddressOf Me.Profiles_Workshop_Turnover_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_Turnover - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Profiles_Workshop_Turnover_Event(ByVal frm As JalriTo.frmNewMarketingBuildInputDataForm)
        Try

            ' Items are 1-based, matching Label_1 to Label_3, and each is written independently.
            ' For example, entering only "Turnover From" = 5000 sets (3, 3, 1) to "5000" and
            ' leaves (3, 3, 2) and (3, 3, 3) as they were.
            If frm.Item(1) <> "" Then
                dms.set_data("Mailshot", 3, 3, 1, frm.Item(1))
            End If

            If frm.Item(2) <> "" Then
                dms.set_data("Mailshot", 3, 3, 2, frm.Item(2))
            End If

            If frm.Item(3) <> "" Then
                dms.set_data("Mailshot", 3, 3, 3, frm.Item(3))
            End If

            frm.Dispose()

            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Workshop_Turnover_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Data_Cleansed_Flags()

        Try
            Dim frm As New frmNewMarketingBuildDataCleansedFlags
            frm.TopLevel = False

            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            AddHandler frm.Add, AddressOf Me.Data_Cleansed_Flags_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Data_Cleansed_Flags - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Data_Cleansed_Flags_Event(ByVal frm As JalriTo.frmNewMarketingBuildDataCleansedFlags)
        Try

            ' Unlike the other handlers, Flags is written without an empty check, so an empty
            ' value still overwrites (30, 0, 0).
            dms.set_data("Mailshot", 30, 0, 0, frm.Flags)
            frm.Dispose()

            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Data_Cleansed_Flags_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Profiles_Marketing_AllowMailshot()

        Try
            Dim frm As New JalriTo.frmNewMarketingBuildCheckBoxForm
            ' The checkbox form returns its answer in txt. Profiles_Marketing_AllowMailshot_Event
            ' stores it at (25, 4, 0) only when it is non-empty.
            frm.Label_1 = "Exclude Do Not Mailshot?"
            frm.TopLevel = False

            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill

            AddHandler frm.Add, AddressOf Me.Profiles_Marketing_AllowMailshot_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Marketing_AllowMailshot - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Profiles_Marketing_AllowMailshot_Event(ByVal frm As JalriTo.frmNewMarketingBuildCheckBoxForm)
        Try
            If frm.txt <> "" Then
                dms.set_data("Mailshot", 25, 4, 0, frm.txt)
            End If


            frm.Dispose()

            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Profiles_Marketing_AllowMailshot_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' This fires whenever a sub-form leaves the panel, including the Clear done before showing a
    ''' new one, so the selection list reloads each time. A sub-form not already being disposed is
    ''' disposed here, as nothing else holds it once it has left the panel.
    ''' </summary>
    Private Sub panelSelection_ControlRemoved(sender As Object, e As ControlEventArgs) Handles panelSelection.ControlRemoved
        Try
            If Not e.Control.Disposing Then e.Control.Dispose()

            ' PopulateSelection is an Async Sub and is not awaited, so the tree selection is
            ' cleared before the grids finish reloading.
            PopulateSelection()
            treeSelection.SelectedNode = Nothing


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.panelSelection_ControlRemoved - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub rptSelection_RowSelected(RowNo As Integer) Handles rptSelection.RowSelected
        Try
            ' Column 3 supplies the text shown in the prompt, and nothing is deleted unless the
            ' answer is Yes.
            If DorleVo.clsDmsData.DmsMsgbox("Delete Test : """ & rptSelection.Item(RowNo, 3), vbYesNo, "Marketing Campaign") = vbYes Then
                Dim keys() As String
                ' Column 0 may hold several comma-separated keys, and columns 1 and 2 are shared
                ' by all of them. For example, "4,7" gives Delete("Mailshot", 4, id, cri) and then
                ' Delete("Mailshot", 7, id, cri). Without a comma the value becomes a one-element
                ' array.
                If rptSelection.Item(RowNo, 0).IndexOf(",") <> -1 Then
                    keys = rptSelection.Item(RowNo, 0).Split(New [Char]() {","c})
                Else
                    ReDim keys(0)
                    keys(0) = rptSelection.Item(RowNo, 0)
                End If

                For Each key As String In keys

                    ' Each key is tried on its own and its exceptions are swallowed. A non-numeric
                    ' key or a failed Delete skips only that key, and the remaining keys are still
                    ' processed.
                    Try
                        Dim id As Integer = CInt(rptSelection.Item(RowNo, 1))
                        Dim cri As Integer = CInt(rptSelection.Item(RowNo, 2))
                        dms.Delete("Mailshot", CInt(key), CInt(rptSelection.Item(RowNo, 1)), CInt(rptSelection.Item(RowNo, 2)))

                    Catch ex As Exception
                    End Try
                Next

                PopulateSelection()
            End If


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.rptSelection_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try


            ' doGDPR runs before WriteRecord so the current GDPR control states are in the record
            ' when it is written. If either call throws, the form stays open and DialogResult is
            ' not set to OK.
            doGDPR()
            dms.WriteRecord("Mailshot")

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub doGDPR()

        ' SelectedIndex is stored as-is, so -1 is written when nothing is selected.
        dms.set_data("Mailshot", 32, 1, 0, GDPRTy.SelectedIndex)

        ' Convert.ToByte turns True into 1 and False into 0. LoadGDPR reverses this with ToInt16
        ' and then ToBoolean.
        dms.set_data("Mailshot", 32, 2, 1, Convert.ToByte(email.Checked))
        dms.set_data("Mailshot", 32, 2, 2, Convert.ToByte(SMS.Checked))
        dms.set_data("Mailshot", 32, 2, 3, Convert.ToByte(Letter.Checked))
        dms.set_data("Mailshot", 32, 2, 4, Convert.ToByte(Telephone.Checked))
        dms.set_data("Mailshot", 32, 2, 5, Convert.ToByte(SMedia.Checked))

        dms.set_data("Mailshot", 32, 3, 0, GDPRtoc.SelectedIndex)

    End Sub

    'procedure to load the GDPR user saved data
    Private Sub LoadGDPR()

        ' Only (32, 1, 0) is tested. When it is empty, all seven GDPR positions are seeded with 0,
        ' so the first list entries are selected and every channel is unchecked. The seeding also
        ' keeps the conversions below from meeting an empty string, which Convert.ToInt16 rejects.
        If dms.get_data("Mailshot", 32, 1, 0) = "" Then

            dms.set_data("Mailshot", 32, 1, 0, 0)

            dms.set_data("Mailshot", 32, 2, 1, 0)
            dms.set_data("Mailshot", 32, 2, 2, 0)
            dms.set_data("Mailshot", 32, 2, 3, 0)
            dms.set_data("Mailshot", 32, 2, 4, 0)
            dms.set_data("Mailshot", 32, 2, 5, 0)

            dms.set_data("Mailshot", 32, 3, 0, 0)

        End If

        ' The stored text is converted implicitly to an index; for example, "2" selects the third
        ' entry.
        GDPRTy.SelectedIndex = dms.get_data("Mailshot", 32, 1, 0)
        ' A stored "1" becomes Int16 1 and then True; "0" gives False.
        email.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mailshot", 32, 2, 1)))
        SMS.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mailshot", 32, 2, 2)))
        Letter.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mailshot", 32, 2, 3)))
        Telephone.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mailshot", 32, 2, 4)))
        SMedia.Checked = Convert.ToBoolean(Convert.ToInt16(dms.get_data("Mailshot", 32, 2, 5)))

        GDPRtoc.SelectedIndex = dms.get_data("Mailshot", 32, 3, 0)

    End Sub

    Public ReadOnly Property ListNo() As String
        Get
            Return _ListNo
        End Get
    End Property
    Public ReadOnly Property Description() As String
        Get
            ' The value is read from the record on every access, so it reflects edits made since
            ' the form opened.
            Return dms.get_data("Mailshot", 7, 0, 0)
        End Get
    End Property
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    Private Sub TotSelections()
        Dim rec As Integer
        Dim seloption() As String

        dms.CreateRecordOnly("SelectionCriterias")

        ' Count how many selections exist
        _totSelections = 1
        rec = 1
        ' TotMailShot holds the list returned by the display program. Splitting it on AM gives the
        ' field count that bounds the loop below.
        seloption = dms.get_record("TotMailShot").StringVal.Split(DorleVo.clsDmsData.AM)

        ' When (4, 0, 0) is empty, the count stays at 1 and only a fresh SelectionCriterias record
        ' is created.
        If dms.get_data("TotMailShot", 4, 0, 0) <> "" Then
            Dim intTotalValues As Integer = seloption.Length

            'Store them in SelectionCriteria file
            dms.set_data("SelectionCriterias", 1, 0, 0, dms.get_data("TotMailShot", 3, 4, 0))

            Dim criteria As String = dms.get_data("TotMailShot", 3, 4, 0)
            ' A group is identified by the text before the first space. An entry without a space
            ' makes Substring throw, and because TotSelections has no Try, the exception is
            ' handled in PopulateSelection.
            Dim testcriteria = criteria.Substring(0, criteria.IndexOf(" "))
            Dim testNextCriteria As String = ""
            Dim onlyCriteria = ""

            ' Only a change between consecutive entries starts a group. For example, (3,4,0)="A
            ' x", (4,4,0)="A y" and (5,4,0)="B z" give 2 groups, with SelectionCriterias holding
            ' "A x" at 1 and "B z" at 2. The prefixes A, B, A would give 3 groups.
            For i As Integer = 4 To intTotalValues
                testNextCriteria = dms.get_data("TotMailShot", i, 4, 0)
                onlyCriteria = testNextCriteria.Substring(0, testNextCriteria.IndexOf(" "))

                If testcriteria <> onlyCriteria Then
                    rec += 1
                    dms.set_data("SelectionCriterias", rec, 0, 0, testNextCriteria)
                    testcriteria = onlyCriteria
                    _totSelections += 1
                End If

            Next

        End If

        Label6.Text = _totSelections.ToString
        ' With one group both paging buttons are off; otherwise only Up is enabled.
        If _totSelections = 1 Then
            btnUp.Enabled = False
            btnDown.Enabled = False
        Else
            btnDown.Enabled = False
            btnUp.Enabled = True
        End If
    End Sub
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        Try

            btnDown.Enabled = True
            btnUp.Enabled = True

            ' Up is disabled on reaching _totSelections and Down on reaching 1, which keeps the
            ' value within that range. For example, with 3 groups, two Up clicks from 1 reach 3
            ' and disable Up.
            _selectedSelection += 1

            If _selectedSelection = _totSelections Then
                btnUp.Enabled = False
            End If

            Label4.Text = _selectedSelection

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.btnUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Try

            btnUp.Enabled = True
            btnDown.Enabled = True

            _selectedSelection -= 1

            If _selectedSelection = 1 Then
                btnDown.Enabled = False
            End If

            Label4.Text = _selectedSelection
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.btnDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' For example, _ListNo "120" with group 2 gives "120.2".
            Dim ListNo As String = _ListNo & "." & _selectedSelection

            Dim frm As New frmNewMarketingSelectAdditionalSelectionMode(ListNo, _selectedSelection)
            frm.ShowDialog()
            ' Only when the dialog reports a change is the sub-list number stored at (31, group,
            ' 0). The grid is then reloaded from the (31, 0, 0) value, passed in a temporary "Add"
            ' record.
            If frm.ChangedOrNot Then

                dms.set_data("Mailshot", 31, _selectedSelection, 0, ListNo)
                dms.CreateRecordOnly("Add")
                dms.set_data("Add", 1, 0, 0, dms.get_data("Mailshot", 31, 0, 0))
                rptAdditionalSelection.PopulateCallAsync("WIN.MAILSHOT.LOAD.ADDITIONAL.SELECTION", dms.get_record("Add"), False)
            End If
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub rptAdditionalSelection_RowSelected(ByVal RowNo As Integer) Handles rptAdditionalSelection.RowSelected
        Try

            If DorleVo.clsDmsData.DmsMsgbox("The selected criteria will be deleted. Press ok to procede", vbOKCancel, "") = vbOK Then

                dms.CreateRecordOnly("tmp1")
                ' Grid rows start at 0 while positions under 31 start at 1, so row 0 maps to (31,
                ' 1, 0). The list number is read and sent to the server delete before the local
                ' Delete removes it.
                dms.set_data("tmp1", 1, 0, 0, dms.get_data("Mailshot", 31, RowNo + 1, 0))
                dms.CallProg("WIN.MAILSHOT.DELETE.ADDITIONAL.SELECTION", dms.get_record("tmp1"))

                dms.Delete("Mailshot", 31, RowNo + 1, 0)
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Mailshot", 31, 0, 0))
                rptAdditionalSelection.PopulateCallAsync("WIN.MAILSHOT.LOAD.ADDITIONAL.SELECTION", dms.get_record("tmp"), False)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildCampaign.rptAdditionalSelection_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub EditAdditionalCampaign(ByVal ListNo As String)
        Try
            ' This overload is called without a group number. The grid is refreshed by Populate
            ' after the modal dialog closes, whether or not anything changed.
            Dim frm As New frmNewMarketingSelectAdditionalSelectionMode(ListNo)
            frm.ShowDialog()
            frm.Dispose()
            Populate()

            Me.Show()

            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.DisplayCampaign - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Populate()
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Mailshot", 31, 0, 0))
            rptAdditionalSelection.PopulateCallAsync("WIN.MAILSHOT.LOAD.ADDITIONAL.SELECTION", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub rptAdditionalSelection_RowClicked(rowno As Integer) Handles rptAdditionalSelection.RowClicked
        Try
            ' _toEdit keeps the zero-based row, and btnEditSelection_Click adds 1 to reach the
            ' matching (31, n, 0) position.
            _toEdit = rowno
            btnEditSelection.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.rptAdditionalSelection_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnEditSelection_Click(sender As Object, e As EventArgs) Handles btnEditSelection.Click

        Try
            EditAdditionalCampaign(dms.get_data("Mailshot", 31, _toEdit + 1, 0))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.btnEditSelection_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Callers cannot await this Async Sub, so any exception, including those after an Await, must
    ''' be caught by its own Try.
    ''' </summary>
    Private Async Sub PopulateSelection()

        Try
            Diagnostics("Mailshot Before Call : " & dms.get_record("MailShot").StringVal)
            dms.CreateRecordOnly("TotMailShot")
            ' The display program is called twice. This synchronous call fills TotMailShot for
            ' TotSelections, and the awaited call below fills rptSelection from the same Mailshot
            ' record.
            dms.set_record("TotMailShot", dms.CallProg("WIN.MAILSHOT.DISPLAY.SELECTION", dms.get_record("Mailshot")))
            Dim xx As String() = dms.get_record("Mailshot").StringVal.Split(DorleVo.clsDmsData.AM)

            Await rptSelection.PopulateCallAsync("WIN.MAILSHOT.DISPLAY.SELECTION", dms.get_record("Mailshot"), False)

            Diagnostics("Mailshot After Call : " & dms.get_record("MailShot").StringVal)


            ' TotSelections runs only after the grid load completes and reads the TotMailShot
            ' record set above.
            TotSelections()
            ' With no value at (31, 0, 0), the additional-selection grid is left unreloaded.
            If dms.get_data("Mailshot", 31, 0, 0) = "" Then
                Exit Sub
            End If
            dms.CreateRecordOnly("Add")
            dms.set_data("Add", 1, 0, 0, dms.get_data("Mailshot", 31, 0, 0))
            Await rptAdditionalSelection.PopulateCallAsync("WIN.MAILSHOT.LOAD.ADDITIONAL.SELECTION", dms.get_record("Add"), False)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.PopulateSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
