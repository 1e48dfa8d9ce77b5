' Edits a walkaround template string held in the "walkaround" record. The constructor loads the
' string and UpdatedTemplate reads it back. Chapter fields sit in columns 25 to 30 at sub-index 0,
' one slot per chapter, and each chapter's prompt lines sit in column 27 at sub-indexes 1 and up.
' Every add, remove or move writes the record first, then rebuilds the affected table and
' re-selects through SelectChapter. The only other state is _currentChapterIndex, _promptRow and a
' second record, "WrvInput", which holds the text typed for a new prompt line.
Imports TalvoTia
Imports DorleVo

Public Class frmVhcWalkaroundSettings

    ''' <summary>
    ''' 1-based slot of the chapter shown in the detail pane; 0 means none, and the add-prompt,
    ''' remove and mandatory handlers return early when it is 0 or less.
    ''' </summary>
    Private _currentChapterIndex As Integer = 0
    ''' <summary>
    ''' Set while SelectChapter changes the detail controls, so their change handlers ignore the
    ''' updates this causes instead of rebuilding the list or writing the record.
    ''' </summary>
    Private _suppressEvents As Boolean = False
    ' Tracks selected prompt row; -1 = no selection
    Private _promptRow As Integer = -1

    Public Sub New(templateStringVal As String)
        Call InitializeComponent()
        ' Both records must exist before any bound control or handler touches them.
        Call dms.CreateRecordOnly("walkaround")
        dms.record("walkaround").StringVal = templateStringVal
        Call dms.CreateRecordOnly("WrvInput")
    End Sub

    ''' <summary>
    ''' Returns the (possibly modified) string template after dialog closes with OK.
    ''' </summary>
    Public ReadOnly Property UpdatedTemplate As String
        Get
            ' Returns whatever the record holds now, because edits are written to it as they are
            ' made.
            Return dms.record("walkaround").StringVal
        End Get
    End Property

    Private Sub frmVhcWalkaroundSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Details start disabled; SelectChapter(1) enables them again because its index is
        ' positive.
        SetDetailEnabled(False)
        PopulateChapters()
        ' select the first chapter
        SelectChapter(1)
    End Sub

#Region "Chapter list population"

    Private Sub PopulateChapters()
        tblChapters.ClearTable()
        tblChapters.Cols = 3
        tblChapters.ColHeaderDesc(1) = "Order"
        tblChapters.ColHeaderDesc(2) = "Chapter ID"
        tblChapters.ColHeaderDesc(3) = "Title"

        tblChapters.ColWidth(1) = 5
        tblChapters.ColWidth(2) = 15
        tblChapters.ColWidth(3) = 30

        tblChapters.resizeTable()

        ' Slots with a blank ID are skipped but keep their slot number in the Order column, e.g.
        ' IDs "A", "", "C" give rows with Order 1 and 3.
        Dim count As Integer = dms.Dcount("walkaround", 25, 0)
        For i As Integer = 1 To count
            Dim chapterId As String = dms.data("walkaround", 25, i, 0)
            If chapterId = "" Then Continue For
            Dim title As String = dms.data("walkaround", 26, i, 0)
            tblChapters.AddRow({i.ToString(), chapterId, title}, False, False)
        Next
    End Sub

    Private Sub PopulatePromptLines()
        tblPromptLines.ClearTable()
        tblPromptLines.Cols = 1
        tblPromptLines.ColHeaderDesc(1) = "Prompt Line"
        tblPromptLines.ColWidth(1) = 60
        tblPromptLines.resizeTable()

        ' With no chapter selected the table keeps its header but gets no rows.
        If _currentChapterIndex <= 0 Then Return

        ' Lines for chapter N are read from sub-indexes 1 to count of column 27, and blank lines
        ' are not shown.
        Dim count As Integer = dms.Dcount("walkaround", 27, _currentChapterIndex)
        For i As Integer = 1 To count
            Dim value As String = dms.data("walkaround", 27, _currentChapterIndex, i)
            If value = "" Then Continue For
            tblPromptLines.AddRow({value}, False, False)
        Next
    End Sub

#End Region

#Region "Chapter list selection & detail display"

    Private Sub SelectChapter(idx As Integer)
        _currentChapterIndex = idx
        ' The Finally clears the flag even if a control throws, so later edits are not silently
        ' ignored.
        _suppressEvents = True
        Try
            txtChapterId.Vmc = idx
            txtTitle.Vmc = idx
            txtMaxDuration.Vmc = idx
            txtScript.Vmc = idx
            cbMandatory.Vmc = idx

            ' Index 0 disables every detail control, which is how removal leaves the pane.
            SetDetailEnabled(idx > 0)
            PopulatePromptLines()
            ' Reset prompt line selection
            _promptRow = -1
        Finally
            _suppressEvents = False
        End Try

        ' These run after the flag is cleared, so any update events they raise reach the handlers.
        UpdateButtons()
        Call dms.RefreshControls()
    End Sub

    Private Sub SetDetailEnabled(enabled As Boolean)
        txtChapterId.Enabled = enabled
        txtTitle.Enabled = enabled
        txtMaxDuration.Enabled = enabled
        txtScript.Enabled = enabled
        cbMandatory.enabled = enabled
        tblPromptLines.Enabled = enabled
        txtNewPromptLine.Enabled = enabled
        btnAddPrompt.Enabled = enabled
        ' Remove Prompt button is enabled by row-click selection
        btnRemovePrompt.Enabled = False
    End Sub

    Private Sub UpdateButtons()
        Dim chapterCount As Integer = dms.Dcount("walkaround", 25, 0)
        ' E.g. with 3 chapters at index 3, Remove and Move Up are enabled but Move Down is not;
        ' index 0 disables all three.
        Dim hasSelection As Boolean = (_currentChapterIndex > 0 AndAlso _currentChapterIndex <= chapterCount)

        btnRemoveChapter.Enabled = hasSelection
        btnMoveUp.Enabled = hasSelection AndAlso _currentChapterIndex > 1
        btnMoveDown.Enabled = hasSelection AndAlso _currentChapterIndex < chapterCount
    End Sub

    Private Sub tblChapters_RowClick(RowNo As Integer) Handles tblChapters.RowClick
        ' The Order column holds the chapter index, as rows with a blank ID are not listed.
        SelectChapter(CInt(tblChapters.data(RowNo, 1)))
    End Sub

#End Region

#Region "Chapter add / remove / move"

    Private Sub btnAddChapter_Click(sender As Object, e As EventArgs) Handles btnAddChapter.Click
        ' The new chapter goes after the last counted slot, e.g. with 2 chapters it becomes slot 3
        ' with ID "CH_3", "30" in column 29 and mandatory "1" in column 30.
        Dim newIdx As Integer = dms.Dcount("walkaround", 25, 0) + 1
        dms.data("walkaround", 25, newIdx, 0) = "CH_" & newIdx.ToString()
        dms.data("walkaround", 26, newIdx, 0) = "New Chapter"
        dms.data("walkaround", 29, newIdx, 0) = "30"
        dms.data("walkaround", 30, newIdx, 0) = "1"

        PopulateChapters()
        SelectChapter(newIdx)
    End Sub

    Private Sub btnRemoveChapter_Click(sender As Object, e As EventArgs) Handles btnRemoveChapter.Click
        If _currentChapterIndex <= 0 Then Return
        If DorleVo.clsDmsData.DmsMsgbox("Remove this chapter?", MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.No Then Return

        Dim count As Integer = dms.Dcount("walkaround", 25, 0)
        ' Each later chapter moves up one slot, then the last slot is blanked, e.g. removing 2 of
        ' 4 copies 3 to 2 and 4 to 3, then clears 4. Only sub-index 0 of each column is copied.
        For i As Integer = _currentChapterIndex To count - 1
            For col As Integer = 25 To 30
                dms.data("walkaround", col, i, 0) = dms.data("walkaround", col, i + 1, 0)
            Next
        Next
        For col As Integer = 25 To 30
            dms.data("walkaround", col, count, 0) = ""
        Next

        ' Selecting 0 first clears and disables the details before the list is rebuilt.
        SelectChapter(0)
        PopulateChapters()
    End Sub

    Private Sub btnMoveUp_Click(sender As Object, e As EventArgs) Handles btnMoveUp.Click
        If _currentChapterIndex <= 1 Then Return
        SwapChapters(_currentChapterIndex, _currentChapterIndex - 1)
        ' The selected chapter now sits one slot higher, so it is re-selected there.
        Dim newIdx As Integer = _currentChapterIndex - 1
        PopulateChapters()
        SelectChapter(newIdx)
    End Sub

    Private Sub btnMoveDown_Click(sender As Object, e As EventArgs) Handles btnMoveDown.Click
        ' The last slot cannot move further down.
        If _currentChapterIndex >= dms.Dcount("walkaround", 25, 0) Then Return
        Dim newIdx As Integer = _currentChapterIndex + 1
        SwapChapters(_currentChapterIndex, newIdx)
        PopulateChapters()
        SelectChapter(newIdx)
    End Sub

    ''' <summary>
    ''' Swaps all six columns at sub-index 0; both callers pass adjacent slots.
    ''' </summary>
    Private Sub SwapChapters(firstIdx As Integer, secondIdx As Integer)
        For col As Integer = 25 To 30
            Dim temp As String = dms.data("walkaround", col, firstIdx, 0)
            dms.data("walkaround", col, firstIdx, 0) = dms.data("walkaround", col, secondIdx, 0)
            dms.data("walkaround", col, secondIdx, 0) = temp
        Next
    End Sub

#End Region

#Region "Detail edit events"

    ''' <summary>
    ''' Rebuilds the list so an edited ID shows at once; skipped while SelectChapter runs.
    ''' </summary>
    Private Sub txtChapterId_DmsUpdated() Handles txtChapterId.DmsUpdated
        If _suppressEvents Then Return
        PopulateChapters()
    End Sub

    Private Sub txtTitle_DmsUpdated() Handles txtTitle.DmsUpdated
        If _suppressEvents Then Return
        PopulateChapters()
    End Sub

    Private Sub cbMandatory_CheckedChanged(sender As Object, e As EventArgs) Handles cbMandatory.CheckedChanged
        If _suppressEvents OrElse _currentChapterIndex <= 0 Then Return
        ' Stored as "1" or "0", matching the "1" given to new chapters.
        dms.data("walkaround", 30, _currentChapterIndex, 0) = If(cbMandatory.Checked, "1", "0")
    End Sub

#End Region

#Region "Prompt lines"

    Private Sub tblPromptLines_RowClick(RowNo As Integer) Handles tblPromptLines.RowClick
        ' RowNo is used directly as the prompt sub-index when removing; 0 or less keeps Remove
        ' disabled.
        _promptRow = RowNo
        btnRemovePrompt.Enabled = RowNo > 0
    End Sub

    Private Sub btnAddPrompt_Click(sender As Object, e As EventArgs) Handles btnAddPrompt.Click
        If _currentChapterIndex <= 0 Then Return
        ' Text is trimmed, so input of only spaces adds nothing.
        Dim promptText As String = dms.data("WrvInput", 1, 0, 0).Trim()
        If promptText = "" Then Return

        ' Appended after the last counted line, e.g. with 2 lines it goes to sub-index 3; the
        ' input is then cleared and controls refreshed so the box empties.
        Dim nextLine As Integer = dms.Dcount("walkaround", 27, _currentChapterIndex) + 1
        dms.data("walkaround", 27, _currentChapterIndex, nextLine) = promptText
        dms.data("WrvInput", 1, 0, 0) = ""
        dms.RefreshControls()

        PopulatePromptLines()
    End Sub

    Private Sub btnRemovePrompt_Click(sender As Object, e As EventArgs) Handles btnRemovePrompt.Click
        If _currentChapterIndex <= 0 OrElse _promptRow <= 0 Then Return

        Dim count As Integer = dms.Dcount("walkaround", 27, _currentChapterIndex)
        For i As Integer = _promptRow To count - 1
            dms.data("walkaround", 27, _currentChapterIndex, i) = _
                dms.data("walkaround", 27, _currentChapterIndex, i + 1)
        Next
        dms.data("walkaround", 27, _currentChapterIndex, count) = ""
        _promptRow = -1
        btnRemovePrompt.Enabled = False

        PopulatePromptLines()
    End Sub

#End Region

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Save and Cancel differ only in the result; edits already written stay in the record
        ' either way.
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
