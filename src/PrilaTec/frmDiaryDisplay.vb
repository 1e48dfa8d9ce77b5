' Shows a grid of diary dates filled by a server program chosen by the IsWeekly record, and shades
' each row by how much of its time is booked. Clicking a row turns its date into a day count,
' stores it with a shift in _Date and _Shift, and fills an embedded loading view for that day. In
' weekly mode the Prev and Next buttons step through the dates held for the clicked row in the
' WeeklyData record. Confirming closes the dialog with OK and leaves Date, Shift, PartsOnly,
' PreEstimate and preEstimateType for the caller to read, while in view-only mode a separate diary
' window opens instead. LoadData runs again after each change to the weekly choice, a note or a
' rebuild.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports TalvoTia.frmDmsBase


Public Class frmDiaryDisplay
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Created on the first ShowLoading call and reused afterwards, so the panel only ever holds
    ''' one loading view.
    ''' </summary>
    Private frmLoading As frmViewLoading
    Private _ViewOnly As Boolean = False
    ''' <summary>
    ''' Defaults to the signed-in user's branch. The branch constructor overwrites it, which a
    ''' ReadOnly field allows inside a constructor.
    ''' </summary>
    Private ReadOnly _BranchNo As String = TalvoTia.frmDmsBase.dmsuser.BranchNo
    ''' <summary>
    ''' 1-based position among the WeeklyData dates of the current row. Prev and Next wrap it
    ''' between 1 and the count of those dates.
    ''' </summary>
    Private _CurrentWeeklyDay As Int16 = 1
    Private _weekly As Boolean = False
    ''' <summary>
    ''' Held in hundredths: LoadData divides it by 100 for the label.
    ''' </summary>
    Private _TotalTime As Int32
    Private FontStyle As Boolean = True
    ''' <summary>
    ''' Seeds IsWeekly from the user's WEEKLY.DIARY.VIEW parameter so that LoadData knows which
    ''' server program to call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("DiaryDate")
        dms.CreateRecordOnly("IsWeekly")
        dms.Record("IsWeekly").StringVal = TalvoTia.frmDmsBase.dmsuser.Parameter("WEEKLY.DIARY.VIEW")
    End Sub
    ''' <summary>
    ''' Uses the given branch instead of the user's, and creates no IsWeekly record.
    ''' </summary>
    Public Sub New(ByVal BranchNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("DiaryDate")
        _BranchNo = BranchNo
    End Sub
    Public Property ViewOnly() As Boolean
        Get
            Return _ViewOnly
        End Get
        Set(ByVal Value As Boolean)
            ' Reserve Parts is hidden in view-only mode. The Bodyshop controls are hidden here,
            ' and LoadData shows or hides them again by licence and parameter.
            _ViewOnly = Value
            btnReserveParts.Visible = Not Value
            txtBodyshop.Visible = False
            btnBodyshop.Visible = False
        End Set
    End Property
    Public Property TotalTime() As Int32
        Get
            Return _TotalTime
        End Get
        Set(ByVal Value As Int32)
            _TotalTime = Value
        End Set
    End Property
    Private Sub frmDiaryDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
        ' LoadData returns at its first Await, so this runs before the grid is filled. It also
        ' keeps Display Day in step with the weekly check that LoadData may have set.
        BtnDisplayDay.Visible = DmsWeeklyDisplay.Checked
    End Sub

    ''' <summary>
    ''' Gives cells in the column whose handle is 18 a bar from 0 to 100, shaded from salmon to
    ''' green. A new repository item is built for each cell request.
    ''' </summary>
    Private Sub rptDiary_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles rptDiary.CustomRowCellEdit
        If e.Column.ColumnHandle = 18 Then
            Dim ProgressBar As RepositoryItemProgressBar = New RepositoryItemProgressBar()
            ProgressBar.ProgressViewStyle = ProgressViewStyle.Broken
            ProgressBar.ShowTitle = True
            ProgressBar.PercentView = False
            ProgressBar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ProgressBar.DisplayFormat.FormatString = "n4"
            ProgressBar.ShowTitle = False
            ProgressBar.Minimum = 0
            ProgressBar.Maximum = 100
            ProgressBar.StartColor = Color.LightSalmon
            ProgressBar.EndColor = Color.LightGreen
            e.RepositoryItem = ProgressBar
        End If
    End Sub

    ''' <summary>
    ''' In view-only mode this opens the diary only when IsWeekly is not 1, using the _Date and
    ''' _Shift from the last row click. Otherwise it returns OK to the caller.
    ''' </summary>
    Private Sub rptDiary_RowSelected(ByVal RowNo As Integer) Handles rptDiary.RowSelected
        Try

            If (ViewOnly = True) Then
                If (dms.Numeric("IsWeekly", 1) <> 1) Then DisplayDiary(_Date, _Shift)
            Else
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        Catch e As Exception
            WriteDiagnostics("frmDiaryDisplay.vb_rptDiary_RowSelected - Error: " & e.Message, Nothing)
        End Try
    End Sub
    Public Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Set as a day count by row clicks and by Prev and Next. btnOk instead copies the DiaryDate
    ''' value as it stands.
    ''' </summary>
    Private _Date As String
    Private _Shift As String
    Private _PartsOnly As Boolean
    Private _PreEstimate As Boolean
    ''' <summary>
    ''' Zero-based grid row of the last row click. WeeklyData lookups use CurrentRow + 1, so row 0
    ''' reads value 1.
    ''' </summary>
    Private CurrentRow As Integer = 0
    Public ReadOnly Property [Date]() As String
        Get
            Return _Date
        End Get
    End Property
    Public ReadOnly Property Shift() As String
        Get
            Return _Shift
        End Get
    End Property
    Public ReadOnly Property PartsOnly() As Boolean
        Get
            Return _PartsOnly
        End Get
    End Property
    Public ReadOnly Property PreEstimate() As Boolean
        Get
            Return _PreEstimate
        End Get
    End Property
    ''' <summary>
    ''' Acts only when DiaryDate value 1 is non-empty. The shift is always set to 1 here, and then
    ''' the diary opens (view-only) or the dialog closes with OK.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            If dms.DataMC("DiaryDate", 1) <> "" Then
                _Date = dms.DataMC("DiaryDate", 1)
                _Shift = 1
                If ViewOnly = True Then
                    DisplayDiary(_Date, _Shift)
                Else
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            End If
        Catch f As Exception
            WriteDiagnostics("frmDiaryDisplay.vb_btnOk_Click - Error: " & f.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Opens frmShowDiary modally for the given date and shift and this form's branch. It disposes
    ''' the window afterwards and ignores any error raised while doing so.
    ''' </summary>
    Private Sub DisplayDiary(ByVal Date_ As String, ByVal shift As String)
        Dim diary As New frmShowDiary(Date_, _BranchNo, shift)
        diary.ShowDialog()
        Try
            diary.Dispose()
            diary = Nothing
        Catch
        End Try
    End Sub
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

    End Sub
    ''' <summary>
    ''' Flags a parts-only choice for the caller before closing with OK.
    ''' </summary>
    Private Sub btnReserveParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReserveParts.Click
        _PartsOnly = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnBodyshop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBodyshop.Click
        Try
            ' Flags a pre-estimate for the caller. preEstimateType supplies the matching value.
            _PreEstimate = True
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch g As Exception
            WriteDiagnostics("frmDiaryDisplay.vb_btnBodyshop_Click - Error: " & g.Message, Nothing)
        End Try

    End Sub
    Public ReadOnly Property preEstimateType() As String
        Get
            ' Read from the DiaryDate record each time the property is used, not stored when the
            ' dialog closes.
            Return dms.DataMC("DiaryDate", 2)
        End Get
    End Property
    ''' <summary>
    ''' Each data row is shaded by booked time (column 4) as a percentage of total time (column 6).
    ''' Above 25 it is white, above 0 light yellow, otherwise pink. For example, 2 of 10 gives 20,
    ''' which is yellow. Row handles below 0 are left unstyled.
    ''' </summary>
    Private Sub rptDiary_FetchRowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles rptDiary.FetchRowStyle
        Dim rowHandle As Integer = e.RowHandle

        If rowHandle >= 0 Then
            Dim TimeBooked As Decimal = CType(rptDiary.Item(rowHandle, 4), Decimal)
            Dim TotalTime As Decimal = CType(rptDiary.Item(rowHandle, 6), Decimal)
            Dim Percentage As Decimal
            ' A zero total counts as 100 percent, so such rows show white and no division by zero
            ' occurs.
            If TotalTime = "0" Then
                Percentage = 100
            Else
                Percentage = (TimeBooked / TotalTime) * 100
            End If
            If Percentage > 25 Then
                e.Appearance.BackColor = Color.White
                e.Appearance.BackColor2 = Color.White
            ElseIf Percentage > 0 Then
                e.Appearance.BackColor = Color.LightYellow
                e.Appearance.BackColor2 = Color.LightYellow
            Else
                e.Appearance.BackColor = Color.LightPink
                e.Appearance.BackColor2 = Color.LightPink
            End If
        End If
    End Sub

    Private Sub BtnAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddNote.Click
        ' CurrentRow stays 0 until a row is clicked, so the note goes to the first row's ID23
        ' value by default.
        Dim Dates As String = rptDiary.Item(CurrentRow, "ID23")
        Dim AddNote As New FrmAddDiaryNote(Dates)
        AddNote.ShowDialog()
        ' Reloads the grid after the note dialog closes so the new note can show.
        LoadData()
        dms.RefreshControls()
    End Sub
    Private Sub DmsWeeklyDisplay_CheckedChanged(sender As Object, e As EventArgs) Handles DmsWeeklyDisplay.CheckedChanged
        If DmsWeeklyDisplay.Checked = True Then
            ' Stores 1 for weekly and empty otherwise, then writes the record so that LoadData
            ' reads the new choice.
            dms.Data("IsWeekly", 1) = 1
            DmsLoadingNext.Visible = True
            DmsLoadingPrev.Visible = True
            BtnDisplayDay.Visible = True
        Else
            DmsLoadingNext.Visible = False
            DmsLoadingPrev.Visible = False
            BtnDisplayDay.Visible = False
            dms.Data("IsWeekly", 1) = ""
        End If
        dms.WriteRecord("IsWeekly")
        LoadData()
        dms.RefreshControls()
    End Sub
    Private Async Sub DmsLoadingPrev_Click(sender As Object, e As EventArgs) Handles DmsLoadingPrev.Click
        ' Steps back one date and wraps below 1 to the row's last date: day 1 of 5 goes to 5.
        ' Value 3 of each entry is a date and value 4 a shift.
        _CurrentWeeklyDay = _CurrentWeeklyDay - 1
        If (_CurrentWeeklyDay < 1) Then _CurrentWeeklyDay = dms.Dcount("WeeklyData", CurrentRow + 1)
        Dim newDate As String = dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 3)
        ' _Date holds a day count from 31 Dec 1967: the day after gives 1, and a year on gives 366
        ' or 367. The loading view changes only when that count changes.
        If (_Date <> CDate(newDate).Subtract(New DateTime("1967", "12", 31)).TotalDays) Then
            _Date = CDate(newDate).Subtract(New DateTime("1967", "12", 31)).TotalDays
            _Shift = dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 4)
            lblLoading.Text = "Daily Loading for " & newDate
            Await ShowLoading()
        End If
    End Sub
    Private Async Sub DmsLoadingNext_Click(sender As Object, e As EventArgs) Handles DmsLoadingNext.Click
        _CurrentWeeklyDay = _CurrentWeeklyDay + 1
        ' Wraps past the last date to 1: day 5 of 5 goes to 1. The view reloads only when the new
        ' date's day count differs from _Date.
        If (_CurrentWeeklyDay > dms.Dcount("WeeklyData", CurrentRow + 1)) Then _CurrentWeeklyDay = 1

        Dim NewDate As String = dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 3)
        If (_Date <> CDate(NewDate).Subtract(New DateTime("1967", "12", 31)).TotalDays) Then
            _Date = CDate(NewDate).Subtract(New DateTime("1967", "12", 31)).TotalDays
            _Shift = dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 4)
            lblLoading.Text = "Daily Loading for " & NewDate
            Await ShowLoading()
        End If
    End Sub
    ''' <summary>
    ''' The loading view is built once and then repopulated for _Date and _Shift. A user with
    ''' privilege 1061 can then add a note.
    ''' </summary>
    Private Async Function ShowLoading() As Threading.Tasks.Task
        ' The first call adds the view to pnlLoadingC. Later calls await populateDate with the
        ' current _Date and _Shift.
        If IsNothing(frmLoading) = True Then
            frmLoading = New frmViewLoading(_Date, _Shift)
            pnlLoadingC.Controls.Add(frmLoading.MakeContained)
            frmLoading.Show()
        Else
            Await frmLoading.populateDate(_Date, _Shift)
        End If
        If TalvoTia.frmDmsBase.dmsuser.HasPrivilege("1061") Then
            BtnAddNote.Visible = True
            BtnAddNote.Enabled = True
        End If
    End Function
    ''' <summary>
    ''' The button stays disabled while the server rebuilds the diary for the user's branch, not
    ''' _BranchNo. The returned record replaces tmp, and the grid is reloaded. On failure a message
    ''' is shown and the button is enabled again.
    ''' </summary>
    Private Sub btnRebuildDiary_Click(sender As Object, e As EventArgs) Handles btnRebuildDiary.Click
        Try
            btnRebuildDiary.Enabled = False
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dmsuser.BranchNo
            dms.Record("tmp") = dms.CallProg("WIN.REBUILD.WORKS.DIARY", dms.Record("tmp"))
            LoadData()
            btnRebuildDiary.Enabled = True
        Catch ex As Exception
            MsgBox("Diary Rebuild Failed")
            btnRebuildDiary.Enabled = True
        End Try
    End Sub
    Private Sub BtnDisplayDay_Click(sender As Object, e As EventArgs) Handles BtnDisplayDay.Click
        Try
            ' Opens the diary for the weekly date now stepped to on the last clicked row. The date
            ' is converted through Iconv with "D" and paired with that entry's shift.
            DisplayDiary(dms.Iconv(dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 3), "D"), dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 4))
        Catch ex As Exception
            WriteDiagnostics("frmDiaryDisplay.BtnDisplayDay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Async Sub rptDiary_RowClicked(ByVal rowno As Integer) Handles rptDiary.RowClicked
        Try
            Dim Diary As String = rptDiary.Item(rowno, 2)
            ' Only the text before the first hyphen in column 2 is parsed as the date.
            Diary = Diary.Split("-")(0).Trim
            If dms.Data("IsWeekly", 1) = "1" Then
                ' Clicking a row whose date matches _Date does nothing, which avoids reloading the
                ' same day.
                If _Date <> CDate(Diary).Subtract(New DateTime("1967", "12", 31)).TotalDays Then
                    _Date = CDate(Diary).Subtract(New DateTime("1967", "12", 31)).TotalDays
                    ' Set before the shift lookup, since WeeklyData is read through CurrentRow.
                    ' Each new weekly row starts again at day 1.
                    CurrentRow = rowno
                    _CurrentWeeklyDay = 1
                    _Shift = dms.Data("WeeklyData", CurrentRow + 1, _CurrentWeeklyDay, 4)
                    lblLoading.Text = "Daily Loading for " & Diary
                    Await ShowLoading()
                End If
            Else
                If _Date <> CDate(Diary).Subtract(New DateTime("1967", "12", 31)).TotalDays Then
                    _Date = CDate(Diary).Subtract(New DateTime("1967", "12", 31)).TotalDays
                    ' In daily mode the shift comes from column 3 of the grid, not from
                    ' WeeklyData.
                    _Shift = rptDiary.Item(rowno, 3)
                    lblLoading.Text = "Daily Loading for " & Diary
                    Await ShowLoading()
                    ' CurrentRow feeds Add Note and the WeeklyData lookups.
                    CurrentRow = rowno
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDiaryDisplay.vb_rptDiary_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Async Sub LoadData()
        ' Shows TotalTime divided by 100, so 350 appears as 3.5.
        TotalTimeLabel.Text = " Total job time to book: " & (_TotalTime / 100) & " "
        Try
            ' Rebuild Diary is made visible for users with privilege 1061.
            If TalvoTia.frmDmsBase.dmsuser.HasPrivilege("1061") Then btnRebuildDiary.Visible = True
            If dms.hasLicence("Bodyshop") = True AndAlso TalvoTia.frmDmsBase.dmsuser.Parameter("Bodyshop") = "1" Then
                txtBodyshop.Visible = True
                btnBodyshop.Visible = True
            Else
                txtBodyshop.Visible = False
                btnBodyshop.Visible = False
            End If
            ' The Diary record carries the branch in value 1 and "2" in value 2 as input to the
            ' server program.
            dms.createrecord("Diary", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Populate)
            dms.Data("Diary", 1) = _BranchNo
            dms.Data("Diary", 2) = "2"
            rptDiary.SuspendLayout()
            If (dms.Data("IsWeekly", 1) = "1") Then
                ' WeeklyData is created before the grid is filled, because the row click, Prev,
                ' Next and Display Day handlers read it by row.
                dms.createrecord("WeeklyData", "PARAMETERS", "DIARY.WEEKLY.LIST", DorleVo.clsDmsData.ReadAction.MultiValued)
                DmsWeeklyDisplay.Checked = True
                Await rptDiary.PopulateCallAsync("WIN.WORKS.DIARY.DATES.WEEKLY", dms.Record("Diary"), False)
                Dim v As DorleVo.DmsReport.Split = rptDiary.Splits(0)
                ' Both modes hide the same columns and widen column 18 after the grid is filled,
                ' since the split's columns come from that fill.
                v.DisplayColumns(10).Visible = False
                v.DisplayColumns(13).Visible = False
                v.DisplayColumns(14).Visible = False
                v.DisplayColumns(15).Visible = False
                v.DisplayColumns(16).Visible = False
                v.DisplayColumns(17).Visible = False


                v.DisplayColumns(18).Width = 250

                v.DisplayColumns(0).Visible = False
            Else
                ' Daily mode calls the non-weekly program and creates no WeeklyData record.
                Await rptDiary.PopulateCallAsync("WIN.WORKS.DIARY.DATES", dms.Record("Diary"), False)
                Dim v As DorleVo.DmsReport.Split = rptDiary.Splits(0)
                v.DisplayColumns(10).Visible = False
                v.DisplayColumns(13).Visible = False
                v.DisplayColumns(14).Visible = False
                v.DisplayColumns(15).Visible = False
                v.DisplayColumns(16).Visible = False
                v.DisplayColumns(17).Visible = False


                v.DisplayColumns(18).Width = 250

                v.DisplayColumns(0).Visible = False
            End If
            rptDiary.ResumeLayout()
        Catch e As Exception
            WriteDiagnostics("frmDiaryDisplay.vb_frmDiaryDisplay_Load - Error: " & e.Message, Nothing)
        End Try
    End Sub
End Class
