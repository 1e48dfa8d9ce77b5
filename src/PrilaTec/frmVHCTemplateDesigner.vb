' Drives a tile-based designer for VHC templates held in the "vhc" data set, with a "Template"
' data set used for the detail fields on screen. SetMode switches which buttons are usable.
' PopulateGroupCards builds one tile per group from field 5. Clicking a group fills the item tiles
' for items whose field 7 holds that group's index. Clicking an item copies its values into
' "Template" fields and loads its comments, which the comment buttons and row events edit in vhc
' fields 14 to 16. CurrentGroupIndex, CurrentItemIndex and CurrentCommentRow carry the selection
' between handlers, so a group must be picked before an item, and an item before any comment work.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.TileControlPainters.Win10
Imports DorleVo
Imports DmsKeys
Imports TalvoTia
Imports System.Linq
Imports System.Drawing

Partial Public Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Current designer mode; it is written only through SetMode, which also sets the buttons to
    ''' match.
    ''' </summary>
    Private _mode As DesignerMode = DesignerMode.Idle

    ''' <summary>
    ''' Idle allows Load, New, tyre settings and import and blocks all editing. Editing and
    ''' NewTemplate enable the same editing buttons and differ only in that NewTemplate also
    ''' disables Load and New. In all three modes the walkaround settings button is set disabled
    ''' here.
    ''' </summary>
    Private Sub SetMode(m As DesignerMode)
        _mode = m

        Select Case m
            Case DesignerMode.Idle
                btnLoad.Enabled = True
                btnNew.Enabled = True

                btnSave.Enabled = False
                btnRename.Enabled = False
                btnDeleteTemplate.Enabled = False
                btnTyreSettings.Enabled = True
                btnWalkaroundSettings.Enabled = False
                btnNewGroup.Enabled = False
                btnNewItem.Enabled = False
                btnDeleteGroup.Enabled = False
                DmsButton1.Enabled = False
                btnDuplicateVHC.Enabled = False
                btnImportVHC.Enabled = True
                btnUpload.Enabled = False

            Case DesignerMode.Editing
                btnLoad.Enabled = True
                btnNew.Enabled = True

                btnSave.Enabled = True
                btnRename.Enabled = True
                btnDeleteTemplate.Enabled = True
                btnTyreSettings.Enabled = False
                btnWalkaroundSettings.Enabled = False
                btnNewGroup.Enabled = True
                btnNewItem.Enabled = True
                btnDeleteGroup.Enabled = True
                DmsButton1.Enabled = True
                btnDuplicateVHC.Enabled = True
                btnImportVHC.Enabled = False
                btnUpload.Enabled = True

            Case DesignerMode.NewTemplate
                btnLoad.Enabled = False
                btnNew.Enabled = False

                btnSave.Enabled = True
                btnRename.Enabled = True
                btnDeleteTemplate.Enabled = True
                btnTyreSettings.Enabled = False
                btnWalkaroundSettings.Enabled = False
                btnNewGroup.Enabled = True
                btnNewItem.Enabled = True
                btnDeleteGroup.Enabled = True
                DmsButton1.Enabled = True
                btnDuplicateVHC.Enabled = True
                btnImportVHC.Enabled = False
                btnUpload.Enabled = True
        End Select

    End Sub


    Public Sub New()
        InitializeComponent()
    End Sub

    Private _suppressCheckboxEvents As Boolean = False

    Private Sub frmVHCTemplateDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tcGroups.DragSize = Size.Empty

        If dms.hasLicence("NAVIGATORVHCVIDEO") Then btnWalkaroundSettings.Enabled = True

        ' ===== Create table entry =====
        dms.createrecord("TemplateIDList", "PROFILE.TABLES", "VHC.TEMPLATES", clsDmsData.ReadAction.RaiseErrorIfRecordNotFound)

        ' Clears any selection first and then shows the Idle button layout, so nothing is editable
        ' until a template is loaded or created.
        ResetSelectionState()
        SetMode(DesignerMode.Idle)

    End Sub

    ''' <summary>
    ''' Builds a new TileItem and new elements that copy the template's size, colours, fonts,
    ''' appearance Use flags, and each element's text, position, alignment, wrap and trimming. Cards
    ''' can then have their marker text replaced without touching DummyGroup or DummyItem. A missing
    ''' TextLocation becomes a point at the origin.
    ''' </summary>
    Private Function CloneFromTemplate(ByVal template As TileItem) As TileItem
        Dim newitem As TileItem = New TileItem With {.ItemSize = template.ItemSize}

        With newitem
            .AllowHtmlText = template.AllowHtmlText
            .AppearanceItem.Normal.BackColor = template.AppearanceItem.Normal.BackColor
            .AppearanceItem.Normal.BorderColor = template.AppearanceItem.Normal.BorderColor
            .AppearanceItem.Normal.ForeColor = template.AppearanceItem.Normal.ForeColor
            .AppearanceItem.Normal.Font = template.AppearanceItem.Normal.Font

            .AppearanceItem.Normal.Options.UseBackColor = template.AppearanceItem.Normal.Options.UseBackColor
            .AppearanceItem.Normal.Options.UseBorderColor = template.AppearanceItem.Normal.Options.UseBorderColor
            .AppearanceItem.Normal.Options.UseFont = template.AppearanceItem.Normal.Options.UseFont
            .AppearanceItem.Normal.Options.UseForeColor = template.AppearanceItem.Normal.Options.UseForeColor

        End With

        For Each element In template.Elements
            Dim newElement As TileItemElement = New TileItemElement With {
                .Text = element.Text,
                .TextLocation = If(element.TextLocation, New Point()),
                .TextAlignment = element.TextAlignment
            }

            newElement.Appearance.Normal.Font = element.Appearance.Normal.Font
            newElement.Appearance.Normal.ForeColor = element.Appearance.Normal.ForeColor
            newElement.Appearance.Normal.Options.UseFont = element.Appearance.Normal.Options.UseFont
            newElement.Appearance.Normal.Options.UseForeColor = element.Appearance.Normal.Options.UseForeColor
            newElement.Appearance.Normal.Options.UseTextOptions = element.Appearance.Normal.Options.UseTextOptions
            newElement.Appearance.Normal.TextOptions.WordWrap = element.Appearance.Normal.TextOptions.WordWrap
            newElement.Appearance.Normal.TextOptions.Trimming = element.Appearance.Normal.TextOptions.Trimming

            newitem.Elements.Add(newElement)
        Next
        Return newitem
    End Function

    ''' <summary>
    ''' Replaces the text of only the first element whose text exactly equals the marker. Once
    ''' replaced, the marker is gone, so a second call with the same marker on the same card does
    ''' nothing; each card therefore starts from a fresh clone.
    ''' </summary>
    Private Sub SetDetails(item As TileItem, marker As String, newValue As String)
        For Each element In item.Elements
            If element.Text = marker Then
                element.Text = newValue
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ClearGroupCards()
        ' With no groups there is nothing to clear; otherwise only the first group, which holds
        ' the group cards, is emptied.
        If tcGroups.Groups.Count = 0 Then Exit Sub
        Dim groupG1 = tcGroups.Groups(0) ' G1

        ' BeginUpdate/EndUpdate batches the clear into one repaint, and the Finally makes sure
        ' EndUpdate still runs if the clear throws.
        tcGroups.BeginUpdate()
        Try
            groupG1.Items.Clear()

        Finally
            tcGroups.EndUpdate()
        End Try

    End Sub

    Private Sub PopulateGroupCards()
        If TileGroup1 Is Nothing Then Exit Sub

        ' Both panels are cleared because item cards and the mirrored item fields belong to the
        ' old group list.
        Call ClearGroupCards()
        Call ClearItemCards()

        Dim groupG1 = tcGroups.Groups(0)
        ' Group count comes from field 5 and item count from field 6, both read at row 0.
        Dim groupCount As Integer = dms.get_Dcount("vhc", 5, 0)
        Dim itemCount As Integer = dms.get_Dcount("vhc", 6, 0)

        tcGroups.BeginUpdate()
        Try
            ' ===== create the new group cards =====
            For g As Integer = 1 To groupCount
                Dim groupName As String = dms.get_data("vhc", 5, g, 0)
                ' A blank group name is skipped, but later groups keep their own g, so each card's
                ' Tag still equals its vhc row.
                If groupName = "" Then Continue For
                Dim newcard = CloneFromTemplate(DummyGroup)
                ' The Tag holds the vhc group row, which tcGroups_ItemClick reads back as
                ' CurrentGroupIndex.
                newcard.Tag = g
                For Each element In newcard.Elements
                    ' Every element on a group card is forced to wrap and end with an ellipsis,
                    ' whatever the template element had.
                    element.Appearance.Normal.Options.UseTextOptions = True
                    element.Appearance.Normal.TextOptions.WordWrap = WordWrap.Wrap
                    element.Appearance.Normal.TextOptions.Trimming = Trimming.EllipsisCharacter
                Next
                SetDetails(newcard, "Group Name", groupName)
                Dim itemscount As Integer = 0
                For i = 1 To itemCount
                    ' Val turns the item's group reference into a number; non-numeric text gives
                    ' 0, which never matches a group index of 1 or more.
                    If Val(dms.get_data("vhc", 7, i, 0)) = g Then
                        itemscount += 1
                        ' A card has at most ten item slots. On the eleventh match the loop stops
                        ' with itemscount at 11, so the blanking loop below does not run.
                        If itemscount > 10 Then Exit For
                        Dim iname As String = dms.get_data("vhc", 23, i, 0)
                        If iname = "" Then Continue For
                        Dim markername As String = "Item Ref " & itemscount
                        SetDetails(newcard, markername, iname)
                    End If
                Next

                ' Blanks the unused "Item Ref n" markers. For example, a group with two matching
                ' items fills slots 1 and 2 and blanks slots 3 to 10.
                For i = itemscount + 1 To 10
                    Dim markername As String = "Item Ref " & i
                    SetDetails(newcard, markername, String.Empty)
                Next

                groupG1.Items.Add(newcard)
            Next

        Finally
            tcGroups.EndUpdate()
        End Try
    End Sub

    Private Sub tcGroups_ItemClick(sender As Object, e As TileItemEventArgs) Handles tcGroups.ItemClick
        Dim item As TileItem = e.Item

        ' toggle Checked on each click
        item.Checked = Not item.Checked

        If item Is Nothing Or item.Tag Is Nothing Then Exit Sub
        Dim index As Integer
        Try
            ' A Tag that cannot convert to an integer ends the click without changing the
            ' selection.
            index = CInt(item.Tag)
        Catch ex As Exception
            Exit Sub ' format issue... ignore
        End Try
        CurrentGroupIndex = index

        ' Copies the selected group's name into Template field 3 for display.
        dms.set_data("Template", 3, 0, 0, dms.get_data("vhc", 5, index, 0))

        PopulateItemCards(index)

    End Sub
    Private Sub ClearItemCards()
        If TileGroup2 Is Nothing Then Exit Sub
        tcItems.BeginUpdate()
        Try
            TileGroup2.Items.Clear()
            ' Template fields 4, 5, 6 and 11 mirror the selected item, so they are emptied
            ' together with the item tiles and comments.
            dms.set_data("Template", 4, 0, 0, "")
            dms.set_data("Template", 5, 0, 0, "")
            dms.set_data("Template", 6, 0, 0, "")
            dms.set_data("Template", 11, 0, 0, "")
            btnWalkaroundSettings.Enabled = False
            tblComments.ClearTable()
        Finally
            tcItems.EndUpdate()
        End Try
    End Sub
    Private Sub PopulateItemCards(groupIndex As Integer)
        If TileGroup2 Is Nothing Then Exit Sub

        Call ClearItemCards()

        ' Here the item count comes from field 23, the item reference field.
        Dim itemCount As Integer = dms.get_Dcount("vhc", 23, 0)

        tcItems.BeginUpdate()
        Try
            ' ===== create the new item cards =====
            For i = 1 To itemCount
                ' Only items whose field 7 equals the clicked group index get a card, and items
                ' with a blank reference are left out.
                If Val(dms.get_data("vhc", 7, i, 0)) <> groupIndex Then Continue For
                Dim itemSiref As String = dms.get_data("vhc", 23, i, 0)
                If itemSiref = "" Then Continue For
                Dim itemDescription As String = dms.get_data("vhc", 6, i, 0)
                Dim newcard = CloneFromTemplate(DummyItem)
                ' The Tag holds the vhc item row, which tcItems_ItemClick reads back as
                ' CurrentItemIndex.
                newcard.Tag = i

                SetDetails(newcard, "Item Ref", itemSiref)
                SetDetails(newcard, "<description>", itemDescription)

                TileGroup2.Items.Add(newcard)
            Next

        Finally
            tcItems.EndUpdate()
        End Try

    End Sub
    ''' <summary>
    ''' Unlike the group handler, this one checks for a missing item and Tag before toggling
    ''' Checked.
    ''' </summary>
    Private Sub tcItems_ItemClick(sender As Object, e As TileItemEventArgs) Handles tcItems.ItemClick
        Dim item As TileItem = e.Item
        If item Is Nothing Then Exit Sub
        If item.Tag Is Nothing Then Exit Sub
        item.Checked = Not item.Checked

        Dim index As Integer
        Try
            index = CInt(item.Tag)
        Catch ex As Exception
            Exit Sub ' format issue... ignore
        End Try

        CurrentItemIndex = index

        ' Copies the item's reference (field 23) and description (field 6) into Template fields 4
        ' and 5.
        dms.set_data("Template", 4, 0, 0, dms.get_data("vhc", 23, index, 0))
        dms.set_data("Template", 5, 0, 0, dms.get_data("vhc", 6, index, 0))
        dms.set_data("Template", 6, 0, 0, dms.get_data("vhc", 13, index, 0))

        ' Field 13 holds the item type, and the tyre checkbox is ticked only for type "1".
        cbTyreItem.Checked = (dms.get_data("vhc", 13, index, 0) = "1")

        Dim a13 As String = dms.get_data("vhc", 13, index, 0)
        ' Splits the type into two flags. For example, "1" gives field 6 "1" and field 11 "0"; "2"
        ' gives field 6 "0", field 11 "1" and enables the walkaround button; any other value sets
        ' both to "0".
        dms.set_data("Template", 6, 0, 0, If(a13 = "1", "1", "0"))
        dms.set_data("Template", 11, 0, 0, If(a13 = "2", "1", "0"))
        btnWalkaroundSettings.Enabled = (a13 = "2")

        CurrentItemIndex = index
        PopulateItemComments(index)
        ' ===== update screen =====
        dms.RefreshControls()
    End Sub
    ''' <summary>
    ''' Rebuilds the comment table for one item from vhc fields 14 (comment), 15 (days) and 16
    ''' (status), reading rows under that item index. Rows with an empty comment are not shown.
    ''' </summary>
    Private Sub PopulateItemComments(itemIndex As Integer)

        Try
            With tblComments
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Comment"
                .ColHeaderDesc(2) = "Days"
                .ColHeaderDesc(3) = "Status"
                .ColWidth(1) = 40
                .ColWidth(2) = 8
                .ColWidth(3) = 10
                .resizeTable()

                Dim nRows As Integer = dms.get_Dcount("vhc", 14, itemIndex)
                For row = 1 To nRows
                    Dim commentText As String = dms.get_data("vhc", 14, itemIndex, row)
                    If commentText = "" Then Continue For
                    Dim daysText As String = dms.get_data("vhc", 15, itemIndex, row)
                    Dim statusText As String = dms.get_data("vhc", 16, itemIndex, row)
                    Dim statusColour As String = ""
                    ' Status codes 1, 2 and 3 are shown as Green, Amber and Red; any other value
                    ' shows blank.
                    Select Case statusText
                        Case "1" : statusColour = "Green"
                        Case "2" : statusColour = "Amber"
                        Case "3" : statusColour = "Red"
                    End Select
                    .AddRow({commentText, daysText, statusColour}, False, False)
                Next
            End With
        Catch ex As Exception
            ' Errors are written to diagnostics rather than shown, leaving the table as far as it
            ' got.
            WriteDiagnostics("frmVHCTemplateDesigner.vb_PopulateItemComments - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddComment_Click(sender As Object, e As EventArgs) Handles btnAddComment.Click
        ' Does nothing until an item is selected. The dialog opens with True and empty values for
        ' a new comment; the edit path passes False and the stored values.
        If CurrentItemIndex > 0 Then
            Using frm As New frmVhcComment(True, "", "", "")
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    ' Appends after the current last row. For example, with 3 comments the new one
                    ' goes into row 4 of fields 14, 15 and 16.
                    Dim row = dms.get_Dcount("vhc", 14, CurrentItemIndex) + 1
                    dms.set_data("vhc", 14, CurrentItemIndex, row, frm._comment)
                    dms.set_data("vhc", 15, CurrentItemIndex, row, frm._days)
                    dms.set_data("vhc", 16, CurrentItemIndex, row, frm._status)
                    PopulateItemComments(CurrentItemIndex)
                End If
            End Using
        End If
    End Sub

    Private Sub btnRemoveComment_Click(sender As Object, e As EventArgs) Handles btnRemoveComment.Click
        Try
            'Shouldn't be a problem really but doesn't hurt to check
            If CurrentItemIndex <= 0 Then Exit Sub
            ' A row of -1 means no comment is selected; it is reset to -1 after each removal.
            If CurrentCommentRow < 0 Then Exit Sub

            Dim theindex = CurrentItemIndex
            Dim currentrow = CurrentCommentRow
            Dim nRows As Integer = dms.get_Dcount("vhc", 14, theindex)
            Dim row As Integer = currentrow
            Dim response = clsDmsData.DmsMsgbox("Remove selected comment?", MsgBoxStyle.YesNo, "Confirm delete")
            If response = MsgBoxResult.No Then Exit Sub
            ' Shifts every later row up by one and then blanks the last row. For example, removing
            ' row 2 of 4 copies row 3 to 2 and row 4 to 3, then clears row 4.
            For r = row To nRows - 1
                dms.set_data("vhc", 14, theindex, r, dms.get_data("vhc", 14, theindex, r + 1))
                dms.set_data("vhc", 15, theindex, r, dms.get_data("vhc", 15, theindex, r + 1))
                dms.set_data("vhc", 16, theindex, r, dms.get_data("vhc", 16, theindex, r + 1))
            Next
            dms.set_data("vhc", 14, theindex, nRows, "")
            dms.set_data("vhc", 15, theindex, nRows, "")
            dms.set_data("vhc", 16, theindex, nRows, "")
            CurrentCommentRow = -1
            PopulateItemComments(theindex)
        Catch ex As Exception
            WriteDiagnostics("frmVHCTemplateDesigner.btnRemoveComment_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A click only records the row; RowSelected also records it and opens the editor.
    ''' </summary>
    Private Sub tblComments_RowClick(RowNo As Integer) Handles tblComments.RowClick
        CurrentCommentRow = RowNo
    End Sub

    Private Sub tblComments_RowSelected(RowNo As Integer) Handles tblComments.RowSelected
        Try
            CurrentCommentRow = RowNo
            If RowNo < 0 Then Exit Sub
            ' Editing needs both a selected row and a selected item.
            If CurrentItemIndex <= 0 Then Exit Sub

            Dim theindex = CurrentItemIndex
            Dim nRows As Integer = dms.get_Dcount("vhc", 14, theindex)
            Dim row As Integer = RowNo

            Dim theComment As String = dms.get_data("vhc", 14, theindex, row)
            Dim theDays As String = dms.get_data("vhc", 15, theindex, row)
            Dim theStatus As String = dms.get_data("vhc", 16, theindex, row)
            ' Edit mode is passed False with the stored values. On OK the same row is overwritten
            ' in place and the table is rebuilt.
            Using frm As New frmVhcComment(False, theComment, theDays, theStatus)
                If frm.ShowDialog(Me) = DialogResult.OK Then
                    dms.set_data("vhc", 14, theindex, row, frm._comment)
                    dms.set_data("vhc", 15, theindex, row, frm._days)
                    dms.set_data("vhc", 16, theindex, row, frm._status)
                    PopulateItemComments(theindex)
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmVHCTemplateDesigner.tblComments_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNewItem_Click(sender As Object, e As EventArgs) Handles btnNewItem.Click
        Try
            ' A new item always belongs to the selected group, so a group must be chosen first.
            If CurrentGroupIndex <= 0 Then
                clsDmsData.DmsMsgbox("Select a group before adding an item", MsgBoxStyle.Exclamation, "No group selected")
                Exit Sub
            End If

            Dim ref As String = (dms.InputBox("Item reference:", "New Item", "")).Trim()
            ' A blank or cancelled reference adds nothing.
            If ref = "" Then Exit Sub

            ' Find next free VHC item record
            Dim newRowIndex As Integer = dms.get_Dcount("vhc", 6, 0) + 1

            dms.set_data("vhc", 23, newRowIndex, 0, ref)       ' Item Ref
            dms.set_data("vhc", 6, newRowIndex, 0, "")     ' Description
            dms.set_data("vhc", 7, newRowIndex, 0, CurrentGroupIndex.ToString)       ' Group ref
            ' Type "0" is neither tyre ("1") nor walkaround ("2"), matching the flags written into
            ' the Template fields below.
            dms.set_data("vhc", 13, newRowIndex, 0, "0")       ' Item type

            CurrentItemIndex = newRowIndex

            ' The Template fields are filled directly so the new item's details appear without
            ' clicking its tile.
            dms.set_data("Template", 4, 0, 0, ref)
            dms.set_data("Template", 5, 0, 0, "")
            dms.set_data("Template", 6, 0, 0, "0")
            dms.set_data("Template", 11, 0, 0, "0")
            btnWalkaroundSettings.Enabled = False

            ' The group cards are rebuilt so the new reference appears on its group's card. The
            ' item tiles are rebuilt, and the comment table is shown empty for the new row.
            PopulateGroupCards()
            PopulateItemCards(CurrentGroupIndex)
            PopulateItemComments(newRowIndex)

        Catch ex As Exception
            WriteDiagnostics("frmVHCTemplateDesigner.btnNewItem_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
