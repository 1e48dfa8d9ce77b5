' Shows workshop loading for one date and shift across several tabs. The constructor stores the
' date and shift and sets the caption. Load fills the main grid through a stored call built from
' date, shift and branch. The other tabs fill only when selected, each guarded by its own flag.
' Check buttons filter the main grid by a column label, and populateDate lets a caller re-target
' the form and reload that grid.
Option Explicit On
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports MinoZa

Imports DevExpress.XtraTab
Imports System.Threading.Tasks
Imports System.ComponentModel
Imports Stimulsoft.Base

Public Class frmViewLoading

    ''' <summary>
    ''' Set by the constructor and by populateDate, and read by every populate method, so a tab
    ''' reflects whatever date and shift are current when it is visited.
    ''' </summary>
    Private _date As String
    Private _shift As String

    ''' <summary>
    ''' Guard flags for the tab loaders; a set flag makes the loader return at once.
    ''' </summary>
    Private _hoursPopulated As Boolean = False
    Private _skillsPopulated As Boolean = False
    Private _loanCarPopulated As Boolean = False
    Private _motPopulated As Boolean = False
    Public Sub New(ByVal [date] As String, ByVal shift As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Text = "Loading for " & dms.DateOConv([date])
        _date = [date]
        _shift = shift

    End Sub

    ''' <summary>
    ''' The flag is set and never cleared, so the embedded MOT diary is built once and keeps the
    ''' date it was given, even after populateDate changes _date.
    ''' </summary>
    Private Sub PopulateMotDiary()

        If _motPopulated Then Return
        _motPopulated = True


        ' Builds a scratch record whose field 1 holds the date; the form is constructed from that
        ' field.
        dms.CreateRecordOnly("tmp")

        dms.data("tmp", 1) = _date
        Dim frm As New frmMotDiary(dms.data("tmp", 1))


        ' MakeContained is called before the form is added to the tab page, so it is already in
        ' its embedded state when shown.
        frm.MakeContained()
        tabMot.Controls.Add(frm)
        frm.Show()
    End Sub


    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Column 0 of the selected row is passed to JobCard.DisplayJobProgress; any exception is
    ''' logged rather than raised.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

        Try
            Call JobCard.DisplayJobProgress(DmsReport1(RowNo, 0))

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptReception_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.CheckedChanged

        Try
            ' Only clears the filter on checking; unchecking All changes nothing here.
            If btnAll.Checked Then
                Call DmsReport1.ClearFilterView()
            End If
        Catch

        End Try
    End Sub

    Private Sub BtnWaiting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaiting.CheckedChanged
        Try
            ' Clearing first means filters never stack: only the label of the checked button
            ' applies, and an uncheck leaves the grid unfiltered.
            Call DmsReport1.ClearFilterView()
            If btnWaiting.Checked Then
                Call DmsReport1.FilterView("Waiting?")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewLoading.vb_btnWaiting_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnCollectionOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollectionOnly.CheckedChanged
        Try
            Call DmsReport1.ClearFilterView()
            If btnCollectionOnly.Checked Then
                Call DmsReport1.FilterView("Collection?")
            End If
        Catch

        End Try
    End Sub

    Private Sub BtnCourtesyOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCourtesyOnly.CheckedChanged
        Try
            Call DmsReport1.ClearFilterView()
            If btnCourtesyOnly.Checked Then
                Call DmsReport1.FilterView("Courtesy Car?")
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Once the form is embedded, its Close button is hidden.
    ''' </summary>
    Private Sub FrmViewLoading_MadeContained() Handles Me.MadeContained
        Me.btnClose.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads only the main grid; tabs whose flags are clear pick up the new date and shift on
    ''' their next visit.
    ''' </summary>
    Public Async Function populateDate(ByVal [date] As String, ByVal shift As String) As Task
        Me.Text = "Loading for " & dms.DateOConv([date])
        _date = [date]
        _shift = shift
        Await PopulateLoading()
    End Function
    ''' <summary>
    ''' Record fields are 1 = date, 2 = shift, 3 = branch. The Finally clears the flag whether the
    ''' call succeeds or throws, so a failed load can be retried.
    ''' </summary>
    Private Async Function PopulateTechniciansHours() As Task
        If _hoursPopulated Then Return
        _hoursPopulated = True
        Try
            dms.CreateRecordOnly("techs")

            dms.data("techs", 1) = _date
            dms.data("techs", 2) = _shift
            dms.data("techs", 3) = dmsuser.BranchNo
            Await Me.RptTechniciansHours.PopulateCallAsync("WIN.WORKS.VIEW.TECHNICIANS.HOURS", dms.record("techs"))
        Finally
            _hoursPopulated = False
        End Try
    End Function
    ''' <summary>
    ''' Has no guard flag, so each call re-queries. Exceptions pass to the caller.
    ''' </summary>
    Private Async Function PopulateLoading() As Task

        dms.CreateRecordOnly("loading")

        dms.data("loading", 1) = _date
        dms.data("loading", 2) = _shift
        dms.data("loading", 3) = dmsuser.BranchNo
        Await DmsReport1.PopulateCallAsync("WIN.WORKS.VIEW.LOADING", dms.record("loading"))
    End Function
    Private Async Function PopulateSkillsLoading() As Task

        If _skillsPopulated Then Return
        _skillsPopulated = True
        Try
            dms.CreateRecordOnly("skills")

            dms.data("skills", 1) = _date
            dms.data("skills", 2) = _shift
            dms.data("skills", 3) = dmsuser.BranchNo
            Await RptSkillsLoading.PopulateCallAsync("WIN.WORKS.VIEW.DIARY.SKILLS.LOADING", dms.record("skills"))
        Finally
            _skillsPopulated = False
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other reports, this record has no shift: field 1 = date, field 2 = branch.
    ''' </summary>
    Private Async Function PopulateLoanCarReport() As Task
        If _loanCarPopulated Then Return
        _loanCarPopulated = True
        Try
            dms.CreateRecordOnly("datesRecord")

            dms.data("datesRecord", 1) = _date
            dms.data("datesRecord", 2) = dmsuser.BranchNo
            Await RptLoanCar.PopulateCallAsync("WIN.LOANCARS.REPORT", dms.record("datesRecord"))
        Finally
            _loanCarPopulated = False
        End Try
    End Function

    ''' <summary>
    ''' As an Async Sub, Load returns to WinForms before the query ends, so errors are caught and
    ''' logged here rather than reaching a caller.
    ''' </summary>
    Private Async Sub FrmViewLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Await PopulateLoading()


        Catch ex As Exception
            WriteDiagnostics("frmViewLoading.vb_frmViewLoading_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loan car, hours and skills clear their populated flag once loading finishes, so those grids
    ''' re-query on every visit to their tab unless a load is still running. The MOT diary keeps its flag, so its embedded form is
    ''' built and added to the tab only once per form.
    ''' </summary>
    Private Async Sub TabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged
        Try
            If e.Page Is TbpLoanCar Then
                ' PopulateLoanCarReport clears its flag when its load finishes, so a later visit
                ' re-queries while a visit during a running load returns early.
                Await PopulateLoanCarReport()
            ElseIf e.Page Is TbpTechniciansHours Then
                Await PopulateTechniciansHours()
            ElseIf e.Page Is TbpSkillsLoading Then
                Await PopulateSkillsLoading()
            ElseIf e.Page Is tabMot Then
                ' PopulateMotDiary is synchronous, so it is called without Await.
                PopulateMotDiary()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewLoading.vb_frmViewLoading_Load - Error: " & ex.Message)
        End Try
    End Sub
End Class
