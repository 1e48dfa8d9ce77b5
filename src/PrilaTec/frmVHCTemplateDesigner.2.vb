' Handlers for the VHC template designer, which edits an in-memory "vhc" record holding groups and
' items and keeps the on-screen selection in a second "Template" record bound to the form's
' inputs. Every change to groups or items is made by shifting values within the record's
' attributes, followed by PopulateGroupCards/PopulateItemCards to redraw the tiles from the
' record. The template-level handlers (new, load, save, rename, duplicate, delete, import) keep
' the "vhc" record, the TemplateIDList record and the id dropdown in step, and call
' ResetSelectionState before switching templates so no stale indexes or field values carry over.
' SetMode is called last in each flow so the UI state matches whichever record is now loaded.
Imports DevExpress.XtraEditors
Imports DorleVo
Partial Public Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Deletes the selected item by moving every later item up one row across all seven per-item
    ''' attributes, so the rows stay packed with no gaps.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' Item indexes are 1-based and 0 means nothing is selected, so there is nothing to
            ' delete.
            If CurrentItemIndex <= 0 Then Return

            Dim targetIndex As Integer = CurrentItemIndex
            ' The count of attribute 6 is treated as the number of item rows; the other per-item
            ' attributes are assumed to run parallel to it.
            Dim lastIndex As Integer = dms.DCount("vhc", 6, 0)

            If clsDmsData.DmsMsgbox("Remove selected item (and its comments)?",
                                    MsgBoxStyle.YesNo, "Confirm delete") = MsgBoxResult.No Then Return

            ' Example: with 5 items and item 2 selected, rows 3..5 are copied into rows 2..4 and
            ' then row 5 is blanked below. If the last item is selected, the loop does not run and
            ' only the blanking happens.
            For i As Integer = targetIndex To lastIndex - 1
                dms.Data("vhc", 6, i, 0) = dms.Data("vhc", 6, i + 1, 0)
                dms.Data("vhc", 7, i, 0) = dms.Data("vhc", 7, i + 1, 0)
                dms.Data("vhc", 13, i, 0) = dms.Data("vhc", 13, i + 1, 0)
                dms.Data("vhc", 23, i, 0) = dms.Data("vhc", 23, i + 1, 0)
                dms.Data("vhc", 14, i, 0) = dms.Data("vhc", 14, i + 1, 0)
                dms.Data("vhc", 15, i, 0) = dms.Data("vhc", 15, i + 1, 0)
                dms.Data("vhc", 16, i, 0) = dms.Data("vhc", 16, i + 1, 0)
            Next

            ' The old last row is now a duplicate of the row above it, so each attribute is
            ' emptied to remove it.
            dms.Data("vhc", 6, lastIndex, 0) = ""
            dms.Data("vhc", 7, lastIndex, 0) = ""
            dms.Data("vhc", 13, lastIndex, 0) = ""
            dms.Data("vhc", 23, lastIndex, 0) = ""
            dms.Data("vhc", 14, lastIndex, 0) = ""
            dms.Data("vhc", 15, lastIndex, 0) = ""
            dms.Data("vhc", 16, lastIndex, 0) = ""

            ' Reset selection state and clear paste fields
            CurrentItemIndex = 0
            ' -1 marks "no comment row", unlike the group and item indexes, which use 0.
            CurrentCommentRow = -1
            dms.Data("Template", 4, 0, 0) = ""
            dms.Data("Template", 5, 0, 0) = ""
            dms.Data("Template", 6, 0, 0) = ""

            ' Groups are redrawn as well as items, because the group tiles reflect the item rows.
            PopulateGroupCards()
            ' The group selection survives an item delete, so its items are redrawn; with no group
            ' selected the item area is just emptied.
            If CurrentGroupIndex > 0 Then
                PopulateItemCards(CurrentGroupIndex)
            Else
                ClearItemCards()
            End If

        Catch ex As Exception
            ' Errors are only logged, so a failure partway through the shift can leave the record
            ' part-updated.
            WriteDiagnostics($"frmVHCTemplateDesigner.DmsButton1_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a group after the current last one, selects it, and marks only its tile as checked.
    ''' </summary>
    Private Sub btnNewGroup_Click(sender As Object, e As EventArgs) Handles btnNewGroup.Click
        Try
            Dim groupName As String = dms.InputBox("Group name:", "New Group", "").Trim()
            ' Trim is applied first, so a blank or whitespace-only name or an empty dialog result
            ' adds nothing.
            If groupName = "" Then Return

            ' Example: with 3 groups the new one is written at index 4, which then becomes
            ' CurrentGroupIndex.
            Dim newIndex As Integer = dms.DCount("vhc", 5, 0) + 1
            dms.Data("vhc", 5, newIndex, 0) = groupName

            CurrentGroupIndex = newIndex
            ' The group name field is filled in so the name editor shows the new group, and later
            ' edits there rename it through txtGroupName_DmsUpdated.
            dms.Data("Template", 3, 0, 0) = groupName

            PopulateGroupCards()
            PopulateItemCards(CurrentGroupIndex)

            ' Ensure only one tile in the first group is checked
            If tcGroups.Groups.Count > 0 Then
                Dim firstGroup As TileGroup = tcGroups.Groups(0)
                For Each tile As TileItem In firstGroup.Items
                    Dim idx As Integer
                    ' Each tile's Tag holds its group index as text; tiles whose Tag is missing or
                    ' not numeric are left unchanged.
                    If tile.Tag IsNot Nothing AndAlso Integer.TryParse(tile.Tag.ToString(), idx) Then
                        tile.Checked = (idx = CurrentGroupIndex)
                    End If
                Next
            End If

        Catch ex As Exception
            WriteDiagnostics($"frmVHCTemplateDesigner.btnNewGroup_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected group, then removes its items and renumbers the items of later groups
    ''' so their group references still point to the right rows after the shift.
    ''' </summary>
    Private Sub btnDeleteGroup_Click(sender As Object, e As EventArgs) Handles btnDeleteGroup.Click
        Try
            If CurrentGroupIndex <= 0 Then Return

            Dim targetIndex As Integer = CurrentGroupIndex
            Dim groupName As String = dms.Data("vhc", 5, targetIndex, 0)

            If clsDmsData.DmsMsgbox($"Remove group '{groupName}' and all its items/comments?",
                                    MsgBoxStyle.YesNo, "Confirm delete") = MsgBoxResult.No Then Return

            ' Remove group row by shifting
            Dim groupCount As Integer = dms.DCount("vhc", 5, 0)
            ' Same shift-and-blank as the item delete, here for the group names in attribute 5.
            If groupCount > 0 Then
                For i As Integer = targetIndex To groupCount - 1
                    dms.Data("vhc", 5, i, 0) = dms.Data("vhc", 5, i + 1, 0)
                Next
                dms.Data("vhc", 5, groupCount, 0) = ""
            End If

            ' Remove items/comments for this group (group number stored in attribute 7)
            Dim itemCount As Integer = dms.DCount("vhc", 6, 0)
            ' writeIndex trails readIndex; the items that are kept are copied down over the
            ' removed ones in a single pass.
            Dim writeIndex As Integer = 0
            For readIndex As Integer = 1 To itemCount
                Dim ordVal As String = dms.Data("vhc", 7, readIndex, 0)
                Dim groupForItem As Integer = 0
                ' If the group number is not numeric, TryParse leaves 0, so the item is kept and
                ' written back with group "0".
                Integer.TryParse(ordVal, groupForItem)

                If groupForItem <> targetIndex Then
                    ' Example: deleting group 2 of 3 drops the group-2 items, leaves group-1 items
                    ' as 1, and rewrites group-3 items as 2 to match the shifted names.
                    If groupForItem > targetIndex Then
                        groupForItem -= 1
                    End If

                    writeIndex += 1
                    dms.Data("vhc", 6, writeIndex, 0) = dms.Data("vhc", 6, readIndex, 0)
                    dms.Data("vhc", 7, writeIndex, 0) = groupForItem.ToString()
                    dms.Data("vhc", 13, writeIndex, 0) = dms.Data("vhc", 13, readIndex, 0)
                    dms.Data("vhc", 23, writeIndex, 0) = dms.Data("vhc", 23, readIndex, 0)
                    dms.Data("vhc", 14, writeIndex, 0) = dms.Data("vhc", 14, readIndex, 0)
                    dms.Data("vhc", 15, writeIndex, 0) = dms.Data("vhc", 15, readIndex, 0)
                    dms.Data("vhc", 16, writeIndex, 0) = dms.Data("vhc", 16, readIndex, 0)
                End If
            Next

            ' Clear any trailing rows
            For r As Integer = writeIndex + 1 To itemCount
                dms.Data("vhc", 6, r, 0) = ""
                dms.Data("vhc", 7, r, 0) = ""
                dms.Data("vhc", 13, r, 0) = ""
                dms.Data("vhc", 23, r, 0) = ""
                dms.Data("vhc", 14, r, 0) = ""
                dms.Data("vhc", 15, r, 0) = ""
                dms.Data("vhc", 16, r, 0) = ""
            Next

            ' Reset selection state and paste fields
            CurrentGroupIndex = 0
            CurrentItemIndex = 0
            CurrentCommentRow = -1

            dms.Data("Template", 3, 0, 0) = ""
            dms.Data("Template", 4, 0, 0) = ""
            dms.Data("Template", 5, 0, 0) = ""
            dms.Data("Template", 6, 0, 0) = ""

            PopulateGroupCards()
            ClearItemCards()

        Catch ex As Exception
            WriteDiagnostics($"frmVHCTemplateDesigner.btnDeleteGroup_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the tyre settings dialog modally; nothing is read back from it here.
    ''' </summary>
    Private Sub btnTyreSettings_Click(sender As Object, e As EventArgs) Handles btnTyreSettings.Click
        Using frm As New frmVhcTyreSettings()
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Loads the chosen template into the "vhc" record, refusing if it is already loaded or nothing
    ''' is selected.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Dim id As String = ddlTemplateId.SelectedText
        ' Template attribute 1 holds the id of the loaded template, so matching it means the
        ' template is already loaded.
        If id <> "" AndAlso id = dms.Data("Template", 1, 0, 0) Then
            clsDmsData.DmsMsgbox("Already Loaded", MsgBoxStyle.Exclamation, "Load Template")
            Return
        End If
        If id = "" Then
            clsDmsData.DmsMsgbox("Please select a Template Id", MsgBoxStyle.Exclamation, "Load Template")
            Return
        End If
        ' Validate id by loading profile only
        ResetSelectionState()

        dms.CreateRecord("vhc", "VHC.TEMPLATES", id, clsDmsData.ReadAction.Read)
        ' Blank description and no groups are both taken to mean the id does not exist;
        ' btnNew_Click uses the reverse of this test to detect an existing id.
        If dms.Data("vhc", 1, 0, 0).Trim() = "" AndAlso dms.DCount("vhc", 5, 0) = 0 Then
            clsDmsData.DmsMsgbox("No template found", MsgBoxStyle.Exclamation, "Load Template")
            Return
        End If


        'Set the template ID and description from the loaded template
        dms.Data("Template", 1, 0, 0) = id
        ' The description goes into the bound Template field so it can be edited; btnSave_Click
        ' copies it back.
        dms.Data("Template", 2, 0, 0) = dms.Data("vhc", 1, 0, 0)

        PopulateGroupCards()
        SetMode(DesignerMode.Editing)
        dms.RefreshControls()
    End Sub


    ''' <summary>
    ''' Copies the edited description back, stamps the record, writes it, then unloads it and
    ''' returns the designer to Idle.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If dms.Data("Template", 1, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("No template loaded", MsgBoxStyle.Exclamation, "Save Template")
            Return
        End If

        ' Trim is applied before the empty check, so a description of only spaces is rejected.
        Dim description As String = dms.Data("Template", 2, 0, 0).Trim()
        If description = "" Then
            clsDmsData.DmsMsgbox("Please enter a description", MsgBoxStyle.Exclamation, "Save Template")
            Return
        End If

        ' Update profile description on the file record
        dms.Data("vhc", 1, 0, 0) = description
        ' Attribute 3 gets the save date, and attribute 4 below gets the current user added as a
        ' new value, building a list of editors.
        dms.Data("vhc", 3, 0, 0) = CStr(clsDmsData.Date())
        ' Example: if two names are already stored, the count is 2 and this user is written at
        ' position 3.
        Dim editNo As Integer = dms.DCount("vhc", 4, 0) + 1
        dms.Data("vhc", 4, editNo, 0) = dmsuser.StaffName

        dms.WriteRecord("vhc")
        ResetSelectionState()
        ' The record is reset after ResetSelectionState, so both the cards and the record are
        ' empty by the time the mode changes to Idle.
        dms.ResetRecord("vhc")
        SetMode(DesignerMode.Idle)

        ' The id list is reloaded so the dropdown reflects the saved template.
        ddlTemplateId.ReloadLookupFile()
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Writes the edited name through to the selected group and redraws the tiles; with no group
    ''' selected, the edit is not stored anywhere.
    ''' </summary>
    Private Sub txtGroupName_DmsUpdated() Handles txtGroupName.DmsUpdated
        If CurrentGroupIndex > 0 Then
            dms.Data("vhc", 5, CurrentGroupIndex, 0) =
                dms.Data("Template", 3, 0, 0)
            PopulateGroupCards()
        End If
    End Sub

    ''' <summary>
    ''' Item reference edits go to attribute 23 of the selected item; both card sets are redrawn
    ''' because the tiles display the item data.
    ''' </summary>
    Private Sub txtItemRef_DmsUpdated() Handles txtItemRef.DmsUpdated
        If CurrentItemIndex > 0 Then
            dms.Data("vhc", 23, CurrentItemIndex, 0) = dms.Data("Template", 4, 0, 0)
            PopulateGroupCards()
            PopulateItemCards(CurrentGroupIndex)
        End If
    End Sub

    ''' <summary>
    ''' Item description edits go to attribute 6, the attribute whose count defines the number of
    ''' items.
    ''' </summary>
    Private Sub txtItemDescription_DmsUpdated() Handles txtItemDescription.DmsUpdated
        If CurrentItemIndex > 0 Then
            dms.Data("vhc", 6, CurrentItemIndex, 0) = dms.Data("Template", 5, 0, 0)
            PopulateGroupCards()
            PopulateItemCards(CurrentGroupIndex)
        End If
    End Sub

    ''' <summary>
    ''' The tyre and walkaround checkboxes share attribute 13 of the item, so only one can be set;
    ''' each handler clears the other box.
    ''' </summary>
    Private Sub cbTyreItem_CheckedChanged(sender As Object, e As EventArgs) Handles cbTyreItem.CheckedChanged
        ' When the walkaround handler unchecks this box in code, this flag makes the handler
        ' return here, so the "2" it just wrote is not overwritten with "0".
        If _suppressCheckboxEvents Then Exit Sub
        If CurrentItemIndex <= 0 Then Exit Sub

        _suppressCheckboxEvents = True
        Try
            If cbTyreItem.Checked Then
                ' "1" is stored for a tyre item, and Template attribute 11 is reset to "0".
                dms.Data("vhc", 13, CurrentItemIndex, 0) = "1"
                dms.Data("Template", 11, 0, 0) = "0"

                ' Uncheck and disable walkaround video option
                cbWalkroundVideo.Checked = False
                btnWalkaroundSettings.Enabled = False

            Else
                dms.Data("vhc", 13, CurrentItemIndex, 0) = "0"
            End If
        Finally
            ' Finally clears the flag even on error; a flag left set would silence both handlers
            ' for good.
            _suppressCheckboxEvents = False
        End Try
    End Sub

    ''' <summary>
    ''' The walkaround version of the tyre handler: it stores "2" and enables the walkaround
    ''' settings only while the box is checked.
    ''' </summary>
    Private Sub cbWalkroundVideo_CheckedChanged(sender As Object, e As EventArgs) Handles cbWalkroundVideo.CheckedChanged
        If _suppressCheckboxEvents Then Exit Sub
        If CurrentItemIndex <= 0 Then Exit Sub

        _suppressCheckboxEvents = True
        Try
            If cbWalkroundVideo.Checked Then
                dms.Data("vhc", 13, CurrentItemIndex, 0) = "2"
                dms.Data("Template", 6, 0, 0) = "0"

                ' Uncheck and disable tyre item option
                cbTyreItem.Checked = False
                btnWalkaroundSettings.Enabled = True
            Else
                dms.Data("vhc", 13, CurrentItemIndex, 0) = "0"
                btnWalkaroundSettings.Enabled = False
            End If
        Finally
            _suppressCheckboxEvents = False
        End Try
    End Sub

    ''' <summary>
    ''' Passes the whole in-memory "vhc" record as one string and replaces it wholesale only when
    ''' the dialog returns OK, so cancelling discards the dialog's changes.
    ''' </summary>
    Private Sub btnWalkaroundSettings_Click(sender As Object, e As EventArgs) Handles btnWalkaroundSettings.Click
        ' Get the current VHC record data
        Dim currentTemplate As String = dms.Record("vhc").StringVal

        ' Open the walkaround settings form with current VHC data
        Using frm As New frmVhcWalkaroundSettings(currentTemplate)

            If frm.ShowDialog(Me) = DialogResult.OK Then
                ' Update the VHC record with the changes from the walkaround settings
                dms.Record("vhc").StringVal = frm.UpdatedTemplate
            End If

        End Using
    End Sub

    ''' <summary>
    ''' Creates a new template: checks the id is unused, adds it to the id list, writes a new
    ''' profile record, then loads it in NewTemplate mode.
    ''' </summary>
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim newId As String = dms.InputBox("Enter new Id:", "New Template", "").Trim()
        If newId = "" Then
            clsDmsData.DmsMsgbox("Please enter a Template Id", MsgBoxStyle.Exclamation, "New Template")
            Return
        End If

        ' 1) Check if the template Id already exists
        dms.CreateRecord("vhc", "VHC.TEMPLATES", newId, clsDmsData.ReadAction.Read)
        ' Reverse of the load check: a non-blank description or any group means the id is already
        ' taken.
        If dms.Data("vhc", 1, 0, 0).Trim() <> "" OrElse dms.DCount("vhc", 5, 0) > 0 Then
            clsDmsData.DmsMsgbox("Template Id already exists", MsgBoxStyle.Exclamation, "New Template")
            Return
        End If

        Dim description As String = dms.InputBox("Enter description:", "New Template", "").Trim()
        If description = "" Then
            clsDmsData.DmsMsgbox("Please enter a desc", MsgBoxStyle.Exclamation, "New Template")
            Return
        End If

        ' 2) Add to TemplateIDList
        Dim listCount As Integer = dms.DCount("TemplateIDList", 1, 0)
        ' Example: with 7 ids already listed, the new one is stored at position 8 and the list is
        ' written straight away.
        dms.Data("TemplateIDList", 1, listCount + 1, 0) = newId
        dms.WriteRecord("TemplateIDList")

        ddlTemplateId.ClearSelectedItem()

        ' 3) Create template profile in vhc.templates
        dms.CreateRecord("vhc", "VHC.TEMPLATES", newId, clsDmsData.ReadAction.Read)
        ' Attributes 2 and 3 both get today's date here; later saves update only attribute 3.
        dms.Data("vhc", 2, 0, 0) = CStr(clsDmsData.Date())
        dms.Data("vhc", 1, 0, 0) = description
        dms.Data("vhc", 3, 0, 0) = CStr(clsDmsData.Date())
        Dim editNo As Integer = dms.DCount("vhc", 4, 0) + 1
        dms.Data("vhc", 4, editNo, 0) = dmsuser.StaffName
        dms.WriteRecord("vhc")

        ' 5) Load profile into UI state
        ResetSelectionState()
        ' Template attribute 10 is set along with the loaded id, matching the rename and duplicate
        ' flows.
        dms.Data("Template", 10, 0, 0) = newId
        dms.Data("Template", 1, 0, 0) = newId
        dms.Data("Template", 2, 0, 0) = description
        SetMode(DesignerMode.NewTemplate)
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Clears the selection indexes, the bound Template fields 1 to 6, all tiles and the comments
    ''' table; fields 10 and 11 and the "vhc" record itself are left as they are.
    ''' </summary>
    Private Sub ResetSelectionState()
        CurrentGroupIndex = 0
        CurrentItemIndex = 0
        CurrentCommentRow = -1
        dms.Data("Template", 1, 0, 0) = ""
        dms.Data("Template", 2, 0, 0) = ""
        dms.Data("Template", 3, 0, 0) = ""
        dms.Data("Template", 4, 0, 0) = ""
        dms.Data("Template", 5, 0, 0) = ""
        dms.Data("Template", 6, 0, 0) = ""

        ClearItemCards()
        ClearGroupCards()
        tblComments.ClearTable()
    End Sub

    ''' <summary>
    ''' Renames by writing the record under a new id and removing the old one, after an optional
    ''' save of pending edits.
    ''' </summary>
    Private Sub btnRename_Click(sender As Object, e As EventArgs) Handles btnRename.Click
        Try
            Dim oldId As String = dms.Data("Template", 1, 0, 0).Trim()
            ' A fresh copy of the stored record is read into "savedvhc", so comparing it with the
            ' in-memory "vhc" string shows any unsaved edits.
            dms.CreateRecord("savedvhc", "VHC.TEMPLATES", oldId, clsDmsData.ReadAction.Read)
            Dim backupData As String = dms.Record("savedvhc").StringVal
            Dim currentData As String = dms.Record("vhc").StringVal
            If currentData <> backupData Then
                Dim save As MsgBoxResult = clsDmsData.DmsMsgbox("You have unsaved changes. Save changes before renaming?",
                                    MsgBoxStyle.YesNoCancel, "Rename Template")
                If save = MsgBoxResult.Cancel Then Return
                If save = MsgBoxResult.Yes Then
                    dms.WriteRecord("vhc")
                    backupData = dms.Record("vhc").StringVal
                    currentData = backupData
                Else
                    ' Choosing No drops the edits by using the stored copy as the data that gets
                    ' moved.
                    currentData = backupData
                End If
            End If

            Dim newId As String = dms.InputBox("Enter new Id:", "Rename Template", "").Trim()
            If newId = "" Then Return
            ' The check ignores case, so a change only in letter case counts as the same id.
            If newId.Equals(oldId, StringComparison.OrdinalIgnoreCase) Then
                clsDmsData.DmsMsgbox("New Template Id must be different.",
                                  MsgBoxStyle.Exclamation, "Rename Template")
                Return
            End If

            dms.CreateRecord("checkVhc", "VHC.TEMPLATES", newId, clsDmsData.ReadAction.Read)
            ' Here any non-blank stored record counts as existing, which is stricter than the
            ' description-or-groups test used elsewhere.
            If dms.Record("checkVhc").StringVal.Trim() <> "" Then
                clsDmsData.DmsMsgbox("That Template Id already exists.",
                                  MsgBoxStyle.Exclamation, "Rename Template")
                Return
            End If

            ' Copy profile to new file and remove original file
            dms.CreateRecord("vhc", "VHC.TEMPLATES", newId, clsDmsData.ReadAction.Read)
            dms.Record("vhc").StringVal = currentData
            dms.WriteRecord("vhc")

            dms.CreateRecord("TemplateIDList", "PROFILE.TABLES", "VHC.TEMPLATES", clsDmsData.ReadAction.Read)
            Dim listCount As Integer = dms.DCount("TemplateIDList", 1, 0)
            Dim found As Boolean = False
            ' The new id is added only if missing, so the list never holds it twice.
            For i As Integer = 1 To listCount
                If dms.Data("TemplateIDList", 1, i, 0).Trim().Equals(newId, StringComparison.OrdinalIgnoreCase) Then
                    found = True
                    Exit For
                End If
            Next
            If Not found Then
                dms.Data("TemplateIDList", 1, listCount + 1, 0) = newId
                listCount += 1
            End If

            Dim delIndex As Integer = 0
            ' Only the first entry for the old id is removed; if it is not found, the list is
            ' still written unchanged apart from any addition.
            For i As Integer = 1 To listCount
                If dms.Data("TemplateIDList", 1, i, 0).Trim().Equals(oldId, StringComparison.OrdinalIgnoreCase) Then
                    delIndex = i
                    Exit For
                End If
            Next
            If delIndex > 0 Then dms.Record("TemplateIDList").Delete(1, delIndex)
            dms.WriteRecord("TemplateIDList")

            dms.CreateRecordOnly("del")
            dms.Data("del", 1, 0, 0) = oldId
            ' The old template is deleted by a server-side program that receives its id in a
            ' one-field record.
            dms.CallProg("WIN.DELETE.VHC.TEMPLATE", dms.Record("del"))

            ' Update UI state to new id
            dms.Data("Template", 10, 0, 0) = newId
            dms.Data("Template", 1, 0, 0) = newId
            ' The description is taken from the moved data, so it reflects whatever the Yes or No
            ' choice kept.
            dms.Data("Template", 2, 0, 0) = dms.Data("vhc", 1, 0, 0)

            PopulateGroupCards()
            SetMode(DesignerMode.Editing)
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics($"frmVHCTemplateDesigner.btnRename_Click - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, removes the loaded id from the id list, deletes the stored template
    ''' through the server program, and returns the designer to Idle with the dropdown cleared and
    ''' reloaded.
    ''' </summary>
    Private Sub btnDeleteTemplate_Click(sender As Object, e As EventArgs) Handles btnDeleteTemplate.Click
        If clsDmsData.DmsMsgbox("Are you sure?", MsgBoxStyle.YesNo, "Delete Template") = MsgBoxResult.Yes Then
            ' The id list is read fresh here, so removing the entry starts from the stored state.
            dms.CreateRecord("TemplateIDList", "PROFILE.TABLES", "VHC.TEMPLATES", clsDmsData.ReadAction.Read)
            Dim id As String = dms.Data("Template", 1, 0, 0).Trim()
            Dim count As Integer = dms.DCount("TemplateIDList", 1, 0)
            Dim idIndex As Integer = 0
            For i As Integer = 1 To count
                If dms.Data("TemplateIDList", 1, i, 0).Trim().Equals(id, StringComparison.OrdinalIgnoreCase) Then
                    idIndex = i
                    Exit For
                End If
            Next
            If idIndex > 0 Then dms.Record("TemplateIDList").Delete(1, idIndex)
            dms.WriteRecord("TemplateIDList")

            dms.CreateRecordOnly("del")
            dms.Data("del", 1, 0, 0) = id
            dms.CallProg("WIN.DELETE.VHC.TEMPLATE", dms.Record("del"))

            ResetSelectionState()
            dms.ResetRecord("vhc")

            SetMode(DesignerMode.Idle)

            dms.Data("Template", 10, 0, 0) = ""
            ddlTemplateId.ClearSelectedItem()
            ddlTemplateId.ReloadLookupFile()
            ddlTemplateId.RefreshItem()
            dms.RefreshControls()
        End If

    End Sub

    ''' <summary>
    ''' Copies the loaded template, including any unsaved edits, under a generated id and switches
    ''' the designer to the copy.
    ''' </summary>
    Private Sub btnDuplicateVHC_Click(sender As Object, e As EventArgs) Handles btnDuplicateVHC.Click
        Try
            ' 1. Get current template info
            Dim currentId As String = dms.Data("Template", 1, 0, 0).Trim()
            If currentId = "" Then
                clsDmsData.DmsMsgbox("No template loaded to duplicate.", MsgBoxStyle.Exclamation, "Duplicate Template")
                Return
            End If

            ' 2. Generate a new unique Id for the duplicate
            dms.CreateRecord("TemplateIDList", "PROFILE.TABLES", "VHC.TEMPLATES", clsDmsData.ReadAction.Read)
            ' Candidates are tried in order: "-COPY", "-COPY2" ... "-COPY9". Example: if X-COPY
            ' and X-COPY2 exist, X-COPY3 is used.
            Dim newId As String = $"{currentId}-COPY"
            Dim n As Integer = 1
            While True
                Dim exists As Boolean = False
                For i As Integer = 1 To dms.DCount("TemplateIDList", 1, 0)
                    If dms.Data("TemplateIDList", 1, i, 0).Trim().Equals(newId, StringComparison.OrdinalIgnoreCase) Then
                        exists = True
                        Exit For
                    End If
                Next
                If Not exists Then Exit While
                n += 1
                ' Once nine names are taken the loop stops, and no copy is made.
                If n > 9 Then
                    clsDmsData.DmsMsgbox("Too many copies already exist. Please rename an existing copy first.", MsgBoxStyle.Exclamation, "Duplicate Template")
                    Return
                End If
                newId = $"{currentId}-COPY{n}"
            End While

            ' 3. Duplicate profile data into new record
            Dim currentData As String = dms.Record("vhc").StringVal
            dms.CreateRecord("vhc", "VHC.TEMPLATES", newId, clsDmsData.ReadAction.Read)
            dms.Record("vhc").StringVal = currentData ' Copy all data

            ' 4. Update profile fields for the copy
            Dim origDesc As String = dms.Data("vhc", 1, 0, 0).Trim()
            dms.Data("vhc", 1, 0, 0) = $"{origDesc} - Copy"
            dms.Data("vhc", 2, 0, 0) = CStr(clsDmsData.Date())
            dms.Data("vhc", 3, 0, 0) = CStr(clsDmsData.Date())
            ' Clearing attribute 4 removes the source's editor history, leaving the current user
            ' as the only value.
            dms.Data("vhc", 4, 0, 0) = "" 'clear any existing
            dms.Data("vhc", 4, 1, 0) = dmsuser.StaffName
            dms.WriteRecord("vhc")

            ' 5. Add new Id to TemplateIDList
            Dim listCount As Integer = dms.DCount("TemplateIDList", 1, 0)
            dms.Data("TemplateIDList", 1, listCount + 1, 0) = newId
            dms.WriteRecord("TemplateIDList")

            ' 6. Switch UI to new duplicate template
            ResetSelectionState()
            dms.Data("Template", 10, 0, 0) = newId
            dms.Data("Template", 1, 0, 0) = newId
            dms.Data("Template", 2, 0, 0) = $"{origDesc} - Copy"

            PopulateGroupCards()
            SetMode(DesignerMode.Editing)
            ddlTemplateId.ReloadLookupFile()
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics($"frmVHCTemplateDesigner.btnDuplicateVHC_Click - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Imports a CSV: the file is copied to a server folder and a server program builds the
    ''' template, which returns a status and a message.
    ''' </summary>
    Private Sub btnImportVHC_Click(sender As Object, e As EventArgs) Handles btnImportVHC.Click
        Try
            ' 1. Show open file dialog to select files to import 
            Dim fileName As String = ""
            Dim contents() As Byte
            Dim fileName2 As String

            Using ofd As New OpenFileDialog()
                With ofd
                    .Multiselect = False
                    .DefaultExt = "csv"
                    .Filter = "CSV Files (*.csv)|*.csv|All Files (*.*)|*.*"
                    If ofd.ShowDialog(Me) <> DialogResult.OK Then Return
                    fileName = ofd.FileName
                End With
            End Using

            ' 2. Prompt user to enter a template Id
            Dim newId As String = dms.InputBox("Enter Id:", "Import VHC Template", "").Trim()
            If newId = "" Then Return

            ' 3. Read file and create import record to call import
            Try
                Dim fs = System.IO.File.OpenRead(fileName)
                ' ReDim takes an upper bound, so Length-1 gives an array of exactly Length bytes;
                ' an empty file gives an empty array.
                ReDim contents(CInt(fs.Length - 1))
                fs.Read(contents, 0, CInt(fs.Length))
                fs.Close()
            Catch ex As Exception
                ' Any failure to read the file is reported as the file being in use.
                clsDmsData.DmsMsgbox("Error: The file you have selected is currently in use.", MsgBoxStyle.Exclamation, "Import VHC Template")
                Return
            End Try
            ' The server copy is named after this machine's host name, so imports from different
            ' machines do not collide, while a repeat import from the same machine overwrites the
            ' earlier file.
            fileName2 = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.ServerImagesDirectory, $"{System.Net.Dns.GetHostName()}.csv")
            dms.WriteFile(fileName2, contents)

            ' 4. Create import record and specify csv file name and id
            dms.CreateRecordOnly("Import")
            dms.Data("Import", 1, 0, 0) = fileName
            dms.Data("Import", 2, 0, 0) = fileName2
            dms.Data("Import", 3, 0, 0) = newId

            ' 5. Call import task 
            dms.CreateRecordOnly("Return")
            ' The returned record is checked below: attribute 1 holds the status, and attribute 2
            ' holds text that is shown in every case.
            dms.Record("Return") = dms.CallProg("WIN.VHC.IMPORT", dms.Record("Import"))

            ' 6. Handle returned record 
            If dms.Data("Return", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.Data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import VHC Template")
                Return
            ElseIf dms.Data("Return", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("VHC Template imported successfully: " & dms.Data("Return", 2, 0, 0), MsgBoxStyle.Information, "Import VHC Template")
                ddlTemplateId.ReloadLookupFile()
            Else
                clsDmsData.DmsMsgbox("Error: Failed to import - " & dms.Data("Return", 2, 0, 0), MsgBoxStyle.Exclamation, "Import VHC Template")
                Return
            End If
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics($"frmVHCTemplateDesigner.btnImportVHC_Click - Error: {ex.Message}", Nothing)
        End Try

    End Sub

End Class
