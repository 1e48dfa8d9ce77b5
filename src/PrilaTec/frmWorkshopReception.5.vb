' Handles branch changes and diary-date navigation on the workshop reception form, and shows or
' hides an embedded MOT diary panel beside the main table. Each date handler changes the integer
' DiaryDate field, reloads the table, then passes the new date to RefrashMotDiary. The filter flag
' decides whether the MOT panel is shown. The shared _frmMot instance is built once, sized by an
' hour count from the backend, and reused on later calls.
Imports Stimulsoft.Report
Imports Navigator.Core.Common
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports WinFormHtmlEditor
Imports Extensions
Imports Calendar
Imports System.Windows.Forms
Imports System.Console
Imports DorleVo
Imports DmsManufacturerInterfaces
Imports DmsGarageData
Imports DmsOrm
Imports TalvoTia
Imports EvlaTo

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Changing branch alters dmsuser.BranchNo, so the status bar and table are rebuilt afterwards
    ''' to match the new branch.
    ''' </summary>
    Private Async Sub MnuChangeBranch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            dmsuser.ChangeBranch()

            PopulateStatusBar()
            Await PopulateTableAsync(True)

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_mnuChangeBranch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub RefrashMotDiary(ByVal refDate As Integer)
        Try

        ' Only a value of "1" in filter field 4 shows the MOT panel; any other value hides it and
        ' its date controls.
        If dms.datanumeric("Filters", 4, 0, 0) = "1" Then
            ' Once _frmMot exists it is only moved to the new date, so panelMot keeps the width
            ' set when it was first built.
            If _frmMot IsNot Nothing Then
                _frmMot.RefreshDate(refDate)
                _frmMot.MakeContained(panelMot)
                _frmMot.Show()
                panelMot.Visible = True

                'Sets parameters for the "While you wait" screen
                panelMot.Left = (tabControl1.Width - panelMot.Width - 15)
                ' Places the panel 15 pixels from the right edge and shrinks the main panel to
                ' fill the rest, e.g. tab width 1200 and panel 300 give Left 885 and main width
                ' 872.
                PanelControl2.Width = (tabControl1.Width - panelMot.Width - 28)
                lblDiaryDate.Visible = True
                txtDiaryDate.Visible = True
                btnNextDay.Visible = True
                btnPrevDay.Visible = True

            Else
                Dim MOTHours As Integer
                dms.createrecord("Mot", "PARAMETERS", "WHILE.YOU.WAIT.BAYS." & dmsuser.BranchNo & ".2", DorleVo.clsDmsData.ReadAction.ReadOrCreate)
                'This is legacy code but we don't know what it is doing, so we must leave it in other wise who knows what will break in the database ?!
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("WYW")
                ' The tmp record passes field 1 = date, field 2 = "2" and field 3 = branch to the
                ' backend program, whose result replaces the WYW record.
                dms.data("tmp", 1, 0, 0) = refDate
                dms.data("tmp", 2, 0, 0) = "2"
                dms.data("tmp", 3, 0, 0) = dmsuser.BranchNo
                dms.record("WYW") = dms.CallProg("WIN.WORKS.SHOW.MOT.DIARY", dms.record("tmp"))
                ' Field 1 of the returned WYW record is read as a count of hours and used to scale
                ' the panel width.
                MOTHours = dms.data("WYW", 1, 0, 0)
                _frmMot = New frmMotDiary(refDate)
                _frmMot.TopLevel = False
                _frmMot.autoRefresh = False
                _frmMot.MakeContained(panelMot)
                _frmMot.Show()
                ' Width grows with the hour count, e.g. an original width of 100 and 3 hours give
                ' 300.
                panelMot.Width = s_panelMotOriginalWidth * MOTHours
                panelMot.Visible = True

                'Sets parameters for the "While you wait" screen
                panelMot.Left = (tabControl1.Width - panelMot.Width - 15)
                PanelControl2.Width = (tabControl1.Width - panelMot.Width - 28)
                lblDiaryDate.Visible = True
                txtDiaryDate.Visible = True
                btnNextDay.Visible = True
                btnPrevDay.Visible = True
            End If
        Else

            panelMot.Visible = False
            PanelControl2.Width = tabControl1.Width - 15
            lblDiaryDate.Visible = False
            txtDiaryDate.Visible = False
            btnNextDay.Visible = False
            btnPrevDay.Visible = False
        End If

        ' Runs in both the shown and hidden cases, so the controls and table always reflect the
        ' new layout.
        dms.RefreshControls()
        Await PopulateTableAsync(False)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_RefrashMotDiary - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub btnPrevDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevDay.Click
        Try
            ' Steps the stored diary date back by one, then reloads the table before refreshing
            ' the MOT diary with the same value.
            dms.datanumeric("DiaryDate", 1, 0, 0) = dms.datanumeric("DiaryDate", 1, 0, 0) - 1
            Await PopulateTableAsync(True)
            RefrashMotDiary(CInt(dms.datanumeric("DiaryDate", 1, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnPrevDay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub btnNextDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextDay.Click
        Try
            ' Mirrors the previous-day handler but adds one to the stored date.
            dms.datanumeric("DiaryDate", 1, 0, 0) = dms.datanumeric("DiaryDate", 1, 0, 0) + 1
            Await PopulateTableAsync(True)
            RefrashMotDiary(CInt(dms.datanumeric("DiaryDate", 1, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnNextDay_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The edited text box has already updated DiaryDate, so this handler only reloads the table
    ''' and the MOT diary.
    ''' </summary>
    Private Async Sub txtDiaryDate_DmsUpdated() Handles txtDiaryDate.DmsUpdated
        Try
            Await PopulateTableAsync(True)
            RefrashMotDiary(CInt(dms.datanumeric("DiaryDate", 1, 0, 0)))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_txtDiaryDate_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
