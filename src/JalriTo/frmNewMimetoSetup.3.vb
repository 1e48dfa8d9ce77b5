' Holds the branch setup form's handlers for closing, notification flags, saving, method lists,
' group previews and SMS templates, all built around the dms record store. The flag check boxes
' and SMS controls only change in-memory records such as "parameters" and "smstemplate".
' SaveSettings is the point where those records are sent to the back-end programs, together with
' records it builds from the method lists and letter combo boxes. The method lists are edited
' through frmNewMimetoEditMethod and reordered by MoveListViewItem, and their row order is the
' order SaveSettings writes. _currentSmsType is set by choosing an SMS type and is read when a
' merge field is added, so a type must be selected first.
Imports DorleVo

Partial Public Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

#Region "Form Buttons"

    ''' <summary>
    ''' An enabled boxJangomail is taken to mean an edit is in progress, so closing then needs
    ''' confirmation. Otherwise the form closes at once.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            If boxJangomail.Enabled Then
                ' Answering No leaves the form open with its edits intact.
                If clsDmsData.DmsMsgbox("You are currently editing the branch settings, are you sure you would like to close this window", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Lose Changes") = MsgBoxResult.Yes Then
                    Me.Close()
                End If
            Else

                Me.Close()

            End If
        Catch ex As Exception
            ' Errors are only logged and are not rethrown, so a failed close leaves the form on
            ' screen.
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Only writes "1" or "0" into field 10 of the in-memory "parameters" record. Nothing reaches
    ''' the back end until SaveSettings sends that record to WIN.NEWACM.WRITE.PARAMS.
    ''' </summary>
    Private Sub chkReadReceipt_CheckedChanged(sender As Object, e As EventArgs) Handles chkReadReceipt.CheckedChanged
        Try
            If chkReadReceipt.Checked Then
                dms.set_data("parameters", 10, 0, 0, "1")
            Else
                dms.set_data("parameters", 10, 0, 0, "0")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.chkReadReceipt_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the read receipt flag, but uses field 11 of "parameters". It is also saved
    ''' only by SaveSettings.
    ''' </summary>
    Private Sub chkEmailsOpened_CheckedChanged(sender As Object, e As EventArgs) Handles chkEmailsOpened.CheckedChanged
        Try
            If chkEmailsOpened.Checked Then
                dms.set_data("parameters", 11, 0, 0, "1")
            Else
                dms.set_data("parameters", 11, 0, 0, "0")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.chkEmailsOpened_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, using field 12 of "parameters".
    ''' </summary>
    Private Sub chkUrlClicks_CheckedChanged(sender As Object, e As EventArgs) Handles chkUrlClicks.CheckedChanged
        Try
            If chkUrlClicks.Checked Then
                dms.set_data("parameters", 12, 0, 0, "1")
            Else
                dms.set_data("parameters", 12, 0, 0, "0")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.chkUrlClicks_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends activation, parameters, methods, SMS templates and letter templates as separate
    ''' back-end calls, in that order. An exception stops the remaining calls, is shown to the user
    ''' and passed on to the caller, and ClearFields runs only when every call has completed.
    ''' </summary>
    Private Sub SaveSettings()
        Try

            ' Field 1 carries the literal "SET" and field 4 carries _currentBranch, rather than
            ' the branch number used by the later records.
            dms.set_data("acmconf", 1, 0, 0, "SET")
            dms.set_data("acmconf", 4, 0, 0, _currentBranch)
            ' "nnn" is created empty before set_record fills it with the result of the activation
            ' program.
            dms.CreateRecordOnly("nnn")
            dms.set_record("nnn", dms.CallProg("WIN.MIMETO.ACTIVATION.DATE", dms.get_record("acmconf")))

            Dim MethodCounter As Integer = 0

            ' The "parameters" record already holds the check box flags in fields 10 to 12. Here
            ' the branch number goes into field 1, and field 1 of "global" is copied into field
            ' 14, before the whole record is sent.
            dms.set_data("parameters", 1, 0, 0, _currentBranchNumber)

            dms.set_data("parameters", 14, 0, 0, dms.get_data("global", 1, 0, 0))
            Dim write_params As String = dms.CallProg("WIN.NEWACM.WRITE.PARAMS", dms.get_record("parameters")).StringVal

            ' Save all of the Methods
            dms.CreateRecordOnly("methodupdate")
            ' In "methodupdate", field 1 is the branch number. Fields 3 to 6 hold the Service/MOT,
            ' PMI, VOSA and Tacho lists. Each row becomes a value numbered from 1, and its four
            ' columns become subvalues 1 to 4.
            dms.set_data("methodupdate", 1, 0, 0, _currentBranchNumber)
            ' Field 2 is "1" when chkUpdateMimetoMethods is ticked and "0" otherwise.
            dms.set_data("methodupdate", 2, 0, 0, IIf(chkUpdateMimetoMethods.Checked, "1", "0"))

            ' Service, MOT and Body
            For Each itm As ListViewItem In lvwMethodsServiceMot.Items
                ' The counter gives the row's position in the list, so the saved order is the
                ' on-screen order set by the up/down buttons. For example, the second Service/MOT
                ' row is written to field 3, value 2.
                MethodCounter += 1
                dms.set_data("methodupdate", 3, MethodCounter, 1, itm.SubItems(0).Text)
                dms.set_data("methodupdate", 3, MethodCounter, 2, itm.SubItems(1).Text)
                dms.set_data("methodupdate", 3, MethodCounter, 3, itm.SubItems(2).Text)
                ' The Active column is compared without regard to case, so "True" or "TRUE" saves
                ' "1" and any other text saves "0".
                dms.set_data("methodupdate", 3, MethodCounter, 4, IIf(itm.SubItems(3).Text.ToUpper = "TRUE", "1", "0"))
            Next

            ' Pmi
            MethodCounter = 0
            ' The counter was reset to 0 above, so the PMI rows also start at value 1, now in
            ' field 4.
            For Each itm As ListViewItem In lvwMethodsPmi.Items
                MethodCounter += 1
                dms.set_data("methodupdate", 4, MethodCounter, 1, itm.SubItems(0).Text)
                dms.set_data("methodupdate", 4, MethodCounter, 2, itm.SubItems(1).Text)
                dms.set_data("methodupdate", 4, MethodCounter, 3, itm.SubItems(2).Text)
                dms.set_data("methodupdate", 4, MethodCounter, 4, IIf(itm.SubItems(3).Text.ToUpper = "TRUE", "1", "0"))
            Next

            ' Vosa
            MethodCounter = 0
            ' VOSA rows go to field 5 and follow the same column-to-subvalue layout.
            For Each itm As ListViewItem In lvwMethodsVosa.Items
                MethodCounter += 1
                dms.set_data("methodupdate", 5, MethodCounter, 1, itm.SubItems(0).Text)
                dms.set_data("methodupdate", 5, MethodCounter, 2, itm.SubItems(1).Text)
                dms.set_data("methodupdate", 5, MethodCounter, 3, itm.SubItems(2).Text)
                dms.set_data("methodupdate", 5, MethodCounter, 4, IIf(itm.SubItems(3).Text.ToUpper = "TRUE", "1", "0"))
            Next

            ' Tacho
            MethodCounter = 0
            ' Tacho rows go to field 6 with the same layout.
            For Each itm As ListViewItem In lvwTacho.Items
                MethodCounter += 1
                dms.set_data("methodupdate", 6, MethodCounter, 1, itm.SubItems(0).Text)
                dms.set_data("methodupdate", 6, MethodCounter, 2, itm.SubItems(1).Text)
                dms.set_data("methodupdate", 6, MethodCounter, 3, itm.SubItems(2).Text)
                dms.set_data("methodupdate", 6, MethodCounter, 4, IIf(itm.SubItems(3).Text.ToUpper = "TRUE", "1", "0"))
            Next

            ' All four method lists go to the back end in this single call.
            Dim error_out As String = dms.CallProg("WIN.NEWACM.UPDATE.METHODS", dms.get_record("methodupdate")).StringVal

            ' When _smsLoadError is set, the SMS block is skipped entirely and no SMS call is
            ' made. The letter templates below are still saved.
            If Not _smsLoadError Then
                dms.set_data("smsargs", 1, 0, 0, _currentBranchNumber)
                dms.set_data("smsargs", 2, 0, 0, dms.get_data("smsparams", 1, 0, 0))
                ' Template fields 1..n are copied into smsargs fields 3..n+2, after the branch
                ' number and the first smsparams value. For example, template 1 goes to field 3
                ' and template 2 to field 4. If the count is 0, the loop does not run.
                For k = 1 To dms.get_Dcount("smstemplate", 0, 0)
                    dms.set_data("smsargs", k + 2, 0, 0, dms.get_data("smstemplate", k, 0, 0))
                Next
                Dim error_out_2 As String = dms.CallProg("WIN.NEWACM.SET.SMS.PARAMS", dms.get_record("smsargs")).StringVal
            End If

            ' Save the Letter Templates
            Dim service As String = cboManualPrintService.Text
            ' The displayed text of each combo box is saved, which can be text the user typed
            ' rather than a list entry.
            Dim mot As String = cboManualPrintMot.Text
            Dim vehic As String = cboManualPrintVhc.Text
            Dim pmi As String = cboManualPrintPmi.Text
            Dim vosa As String = cboManualPrintVosa.Text

            ' Fields 2 to 6 of "templateupdate" receive the service, MOT, VHC, PMI and VOSA letter
            ' templates, in that order, after the branch number in field 1.
            dms.CreateRecordOnly("templateupdate")
            dms.set_data("templateupdate", 1, 0, 0, _currentBranchNumber)
            dms.set_data("templateupdate", 2, 0, 0, service)
            dms.set_data("templateupdate", 3, 0, 0, mot)
            dms.set_data("templateupdate", 4, 0, 0, vehic)
            dms.set_data("templateupdate", 5, 0, 0, pmi)
            dms.set_data("templateupdate", 6, 0, 0, vosa)

            Dim error_out_3 As String = dms.CallProg("WIN.NEWACM.SET.LETTERS", dms.get_record("templateupdate")).StringVal

            ' This runs only if every back-end call above completed without throwing.
            ClearFields()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.SaveSettings - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The settings could not be saved completely: " & ex.Message, MsgBoxStyle.Exclamation, "Save Failed")
            ' Rethrowing keeps the original exception and stack, so callers must be ready to catch
            ' it after the message has been shown.
            Throw
        End Try
    End Sub

#End Region

#Region "Branch Settings"

    ''' <summary>
    ''' This only guards against changing branch while edits are open. A disabled lvwBranches means
    ''' an edit is in progress. When the list is enabled, nothing further happens here.
    ''' </summary>
    Private Sub GroupBox2_DoubleClick(sender As Object, e As EventArgs) Handles GroupBox2.DoubleClick
        Try
            If Not lvwBranches.Enabled Then
                clsDmsData.DmsMsgbox("Please Save or Cancel the current edits before selecting a different branch", MsgBoxStyle.Information, "Edits Open")
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.GroupBox2_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Jango Methods"

    ''' <summary>
    ''' lvwJangoGroups_DoubleClick starts this on its own thread, and it then runs itself again on
    ''' the form's thread. Column 2 of the group row
    ''' holds the group ID and is updated only when the edit form returns a different one.
    ''' </summary>
    Private Sub ShowPreview()

        ' On the worker thread started by lvwJangoGroups_DoubleClick, InvokeRequired is true.
        ' Invoke then runs this method synchronously on the form's thread, and the worker thread
        ' returns as soon as that call finishes.
        If Me.InvokeRequired Then
            Try
                Me.Invoke(New MethodInvoker(AddressOf ShowPreview))
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMimetoSetup.ShowPreview - Error: " & ex.Message, Nothing)
            End Try
            Return
        End If

        ' If no group row is selected, this returns Nothing and no dialog is shown.
        Dim lvwi As ListViewItem = GetListViewItem(lvwJangoGroups)

        If Not IsNothing(lvwi) Then

            ' The edit form receives the group name from column 0 and the group ID from column 2.
            ' It also gets a path made by joining JangomailImageRef, JangomailUserNumber and a
            ' trailing "/".
            Dim frm As New frmNewMimetoEmailEdit(_currentBranchNumber, _currentBranchName, lvwi.Text, lvwi.SubItems(2).Text, _setup.BranchActionList.JangomailImageRef & _setup.BranchActionList.JangomailUserNumber & "/")
            frm.MainSettings = _setup.BranchActionList
            ' Passing Me makes this form the dialog's owner, so the dialog stays in front of it
            ' while open.
            frm.ShowDialog(Me)
            If lvwi.SubItems(2).Text <> frm.GroupID Then
                lvwi.SubItems(2).Text = frm.GroupID
            End If
            frm.Dispose()
            frm = Nothing

        End If

    End Sub

    ''' <summary>
    ''' The new STA thread does no work of its own. ShowPreview immediately marshals back to the
    ''' form's thread.
    ''' </summary>
    Private Sub lvwJangoGroups_DoubleClick(sender As Object, e As EventArgs) Handles lvwJangoGroups.DoubleClick

        Try

            Dim staShowForm As New Threading.Thread(AddressOf ShowPreview)
            staShowForm.SetApartmentState(Threading.ApartmentState.STA)
            staShowForm.Start()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwJangoGroups_DoubleClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Service/MOT rows use column 1 for the description, column 2 for lead days and column 3 for
    ''' "True"/"False". The edit dialog is seeded with these values, and only the fields it changed
    ''' are written back.
    ''' </summary>
    Private Sub lvwMethodsServiceMot_DoubleClick(sender As Object, e As EventArgs) Handles lvwMethodsServiceMot.DoubleClick
        Try

            Dim curselection As ListViewItem = GetListViewItem(lvwMethodsServiceMot)

            If Not IsNothing(curselection) Then

                Dim oldDesc As String = (curselection.SubItems(1).Text)
                Dim oldActive As Boolean = curselection.SubItems(3).Text.ToUpper() = "TRUE"
                Dim oldLd As String = (curselection.SubItems(2).Text)

                Dim frm As New frmNewMimetoEditMethod(oldLd, oldActive, "Service, MOT and VHC", oldDesc)
                frm.ShowDialog()
                If frm.ActiveFlag <> oldActive Then
                    ' The row is written through SelectedItems(0), which is the same item as
                    ' curselection because the modal dialog blocks any change of selection.
                    lvwMethodsServiceMot.SelectedItems(0).SubItems(3).Text = IIf(frm.ActiveFlag, "True", "False")
                End If
                If frm.LeadDays <> oldLd Then
                    lvwMethodsServiceMot.SelectedItems(0).SubItems(2).Text = frm.LeadDays
                End If
                If frm.Description <> oldDesc Then
                    lvwMethodsServiceMot.SelectedItems(0).SubItems(1).Text = frm.Description
                End If
                frm.Dispose()

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwMethodsServiceMot_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' SelectedItems(0) throws when nothing is selected. The inner Catch swallows that, so the
    ''' result is Nothing for an empty selection and the first selected row otherwise.
    ''' </summary>
    Private Function GetListViewItem(ByRef ListViewControl As ListView) As ListViewItem
        Try

            Dim curSelection As ListViewItem = Nothing
            Try
                curSelection = ListViewControl.SelectedItems(0)
            Catch
            End Try
            Return curSelection
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.GetListViewItem - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The templates dialog is modal and is disposed as soon as it closes. Nothing from it is read
    ''' back here.
    ''' </summary>
    Private Sub btnC2MTemplates_Click(sender As Object, e As EventArgs) Handles btnC2MTemplates.Click
        Try
            Dim frm As New frmClickToMailTemplates
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnC2MTemplates_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Other Methods"

    ''' <summary>
    ''' Same edit flow as the Service/MOT list, with the dialog titled "PMI".
    ''' </summary>
    Private Sub lvwMethodsPmi_DoubleClick(sender As Object, e As EventArgs) Handles lvwMethodsPmi.DoubleClick
        Try


            Dim curselection As ListViewItem = GetListViewItem(lvwMethodsPmi)

            If Not IsNothing(curselection) Then

                Dim oldDesc As String = (curselection.SubItems(1).Text)
                Dim oldActive As Boolean = curselection.SubItems(3).Text.ToUpper() = "TRUE"
                Dim oldLd As String = (curselection.SubItems(2).Text)

                Dim frm As New frmNewMimetoEditMethod(oldLd, oldActive, "PMI", oldDesc)
                frm.ShowDialog()
                If frm.ActiveFlag <> oldActive Then
                    lvwMethodsPmi.SelectedItems(0).SubItems(3).Text = IIf(frm.ActiveFlag, "True", "False")
                End If
                If frm.LeadDays <> oldLd Then
                    lvwMethodsPmi.SelectedItems(0).SubItems(2).Text = frm.LeadDays
                End If
                If frm.Description <> oldDesc Then
                    lvwMethodsPmi.SelectedItems(0).SubItems(1).Text = frm.Description
                End If
                frm.Dispose()

            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwMethodsPmi_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same edit flow, with the dialog titled "VOSA".
    ''' </summary>
    Private Sub lvwMethodsVosa_DoubleClick(sender As Object, e As EventArgs) Handles lvwMethodsVosa.DoubleClick
        Try

            Dim curselection As ListViewItem = GetListViewItem(lvwMethodsVosa)

            If Not IsNothing(curselection) Then

                Dim oldDesc As String = (curselection.SubItems(1).Text)
                Dim oldActive As Boolean = curselection.SubItems(3).Text.ToUpper() = "TRUE"
                Dim oldLd As String = (curselection.SubItems(2).Text)

                Dim frm As New frmNewMimetoEditMethod(oldLd, oldActive, "VOSA", oldDesc)
                frm.ShowDialog()
                If frm.ActiveFlag <> oldActive Then
                    lvwMethodsVosa.SelectedItems(0).SubItems(3).Text = IIf(frm.ActiveFlag, "True", "False")
                End If
                If frm.LeadDays <> oldLd Then
                    lvwMethodsVosa.SelectedItems(0).SubItems(2).Text = frm.LeadDays
                End If
                If frm.Description <> oldDesc Then
                    lvwMethodsVosa.SelectedItems(0).SubItems(1).Text = frm.Description
                End If
                frm.Dispose()

            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwMethodsVosa_DoubleClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same edit flow, with the dialog titled "Tachometer".
    ''' </summary>
    Private Sub lvwTacho_DoubleClick(sender As Object, e As EventArgs) Handles lvwTacho.DoubleClick

        Try

            Dim curselection As ListViewItem = GetListViewItem(lvwTacho)

            If Not IsNothing(curselection) Then

                Dim oldDesc As String = (curselection.SubItems(1).Text)
                Dim oldActive As Boolean = curselection.SubItems(3).Text.ToUpper() = "TRUE"
                Dim oldLd As String = (curselection.SubItems(2).Text)

                Dim frm As New frmNewMimetoEditMethod(oldLd, oldActive, "Tachometer", oldDesc)
                frm.ShowDialog()
                If frm.ActiveFlag <> oldActive Then
                    lvwTacho.SelectedItems(0).SubItems(3).Text = IIf(frm.ActiveFlag, "True", "False")
                End If
                If frm.LeadDays <> oldLd Then
                    lvwTacho.SelectedItems(0).SubItems(2).Text = frm.LeadDays
                End If
                If frm.Description <> oldDesc Then
                    lvwTacho.SelectedItems(0).SubItems(1).Text = frm.Description
                End If
                frm.Dispose()

            End If

        Catch ex As Exception
            WriteDiagnostics("Error editing method: " & ex.Message, Nothing)
        End Try

    End Sub


#End Region

#Region "Code to Move Methods"

    Private Sub btnSvcUp_Click(sender As Object, e As EventArgs) Handles btnSvcUp.Click
        Try
            MoveListViewItem(lvwMethodsServiceMot, False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnSvcUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected row one place up or down by removing it and reinserting the same item.
    ''' With no selection, or when moving down from the last row or up from row 0, nothing changes.
    ''' Any error during the move is swallowed by the inner Catch.
    ''' </summary>
    Private Sub MoveListViewItem(ByRef Lvw As ListView, Down As Boolean)
        Try

            Dim curselection As ListViewItem = GetListViewItem(Lvw)
            If IsNothing(curselection) Then
                Exit Sub
            End If

            If Down Then

                If curselection.Index = Lvw.Items.Count - 1 Then
                    Exit Sub
                End If

                Try
                    ' The target index is taken before removal. For example, with 4 rows and row 2
                    ' moving down, NewIndex is 3. After removal the count is 3, so the Add branch
                    ' places the item last, at index 3.
                    Dim NewIndex As Integer = curselection.Index + 1
                    ' The item must leave the collection before it is reinserted, because a
                    ' ListViewItem cannot sit in a list twice.
                    Lvw.Items.RemoveAt(curselection.Index)
                    If NewIndex = Lvw.Items.Count Then
                        Lvw.Items.Add(curselection)
                    Else
                        Lvw.Items.Insert(NewIndex, curselection)
                    End If
                Catch
                End Try
            Else

                If curselection.Index = 0 Then
                    Exit Sub
                End If
                Try
                    ' Moving up from index 2 removes the row and inserts it at index 1. The rows
                    ' above it are not affected by the removal, so no adjustment is needed.
                    Dim NewIndex As Integer = curselection.Index - 1
                    Lvw.Items.RemoveAt(curselection.Index)
                    Lvw.Items.Insert(NewIndex, curselection)
                Catch
                End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.MoveListViewItem - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSvcDown_Click(sender As Object, e As EventArgs) Handles btnSvcDown.Click
        Try
            MoveListViewItem(lvwMethodsServiceMot, True)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnSvcDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPmiUp_Click(sender As Object, e As EventArgs) Handles btnPmiUp.Click
        Try
            MoveListViewItem(lvwMethodsPmi, False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnPmiUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPmiDown_Click(sender As Object, e As EventArgs) Handles btnPmiDown.Click
        Try
            MoveListViewItem(lvwMethodsPmi, True)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnPmiDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnVosaUp_Click(sender As Object, e As EventArgs) Handles btnVosaUp.Click
        Try
            MoveListViewItem(lvwMethodsVosa, False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnVosaUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnVosaDown_Click(sender As Object, e As EventArgs) Handles btnVosaDown.Click
        Try
            MoveListViewItem(lvwMethodsVosa, True)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnVosaDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The selected type's Tag must parse as an integer. If it does not, Integer.Parse throws, the
    ''' error is logged, and the current SMS type stays as it was.
    ''' </summary>
    Private Sub lvwSmsTypes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvwSmsTypes.SelectedIndexChanged


        Try

            Dim curselection As ListViewItem = GetListViewItem(lvwSmsTypes)

            If IsNothing(curselection) Then Exit Sub

            txtSmsTemplate.Amc = Integer.Parse(CStr(curselection.Tag))
            ' This number is used as the "smstemplate" field number by btnAddSmsField_Click. For
            ' example, a Tag of "3" makes later merge fields append to field 3.
            _currentSmsType = txtSmsTemplate.Amc
            lblSmsMsgType.Text = "Message - " & curselection.Text

            ' RefreshControls is called after Amc changes so the bound controls show the newly
            ' chosen type's template.
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.lvwSmsTypes_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the selected field's Tag as a merge marker to the current SMS type's template. For
    ''' example, "Hello" with a Tag of NAME becomes "Hello &lt;&lt;NAME&gt;&gt;".
    ''' </summary>
    Private Sub btnAddSmsField_Click(sender As Object, e As EventArgs) Handles btnAddSmsField.Click

        Try
            Dim curselection As ListViewItem = GetListViewItem(lvwSmsFields)

            If IsNothing(curselection) Then Exit Sub

            ' Each click adds a leading space and another marker, so clicking twice inserts the
            ' field twice.
            dms.set_data("smstemplate", _currentSmsType, 0, 0, dms.get_data("smstemplate", _currentSmsType, 0, 0) & " <<" & curselection.Tag & ">>")
            ' The change is made in the record, and RefreshControls then shows it in the template
            ' box.
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMimetoSetup.btnAddSmsField_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
