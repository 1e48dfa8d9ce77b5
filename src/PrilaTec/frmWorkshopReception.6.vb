' Workshop reception form logic that reacts to tab changes, branch changes, filter toggles,
' refresh clicks and the grid/TCard view switch. Each handler updates toolbar state and then
' reloads the matching data, mostly through PopulateTableAsync. The two embedded TCard forms are
' stopped when leaving their tabs and started when entering them. Errors in every handler are
' caught and written to diagnostics instead of being shown.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Docking2010.Customization
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    Private Async Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControl1.SelectedPageChanged
        Try
            ' Dispatches on the selected page's Name; a page whose name matches no case falls
            ' through and changes nothing.
            Select Case CType(tabControl1.SelectedTabPage, Control).Name

                Case "tabFollowUps"
                    ' Both TCard forms are stopped before a table tab loads. Either may still be
                    ' Nothing if its tab has not been visited yet.
                    If Not IsNothing(_frmTCard) Then _frmTCard.Stop()
                    If Not IsNothing(_frmTCardEstimates) Then _frmTCardEstimates.Stop()
                    ShowFollowUps()
                Case "tabReception"
                    If Not IsNothing(_frmTCard) Then _frmTCard.Stop()
                    If Not IsNothing(_frmTCardEstimates) Then _frmTCardEstimates.Stop()
                    btnFilterAwaitingParts.Enabled = True
                    btnTodaysJobsOnly.Enabled = True
                    btnMyJobsOnly.Enabled = True
                    btnSelectReceptionist.Enabled = False
                    Await PopulateTableAsync(False)
                Case "tabEstimates"

                    ' Access needs both the Bodyshop licence and the user parameter equal to "1".
                    ' Failing either one shows the message and switches back to reception, which
                    ' raises this handler again for tabReception.
                    If dms.hasLicence("Bodyshop") = False OrElse dmsuser.Parameter("Bodyshop") <> "1" Then
                        clsDmsData.DmsMsgbox("Estimates are only available to bodyshop!Taking back to service reception", MsgBoxStyle.Exclamation, "Workshop Reception")
                        ' A failure while switching pages back is swallowed, and Exit Sub still
                        ' skips starting the estimates card.
                        Try
                            tabControl1.SelectedTabPage = Me.tabReception
                        Catch ex As Exception

                        End Try
                        Exit Sub
                    End If

                    If Not IsNothing(_frmTCard) Then _frmTCard.Stop()
                    ' The estimates card is built only on the first visit. Later
                    ' visits keep the existing instance and start it again.
                    If IsNothing(_frmTCardEstimates) Then
                        _frmTCardEstimates = New frmReceptionTCard
                        _frmTCardEstimates.Estimates = True
                        _frmTCardEstimates.MakeContained(Me.tabEstimates)
                        _frmTCardEstimates.Show()
                        _frmTCardEstimates.Start()
                    Else
                        _frmTCardEstimates.Start()
                    End If
                    ' Unlike the other tabs, the estimates tab enables receptionist selection. It
                    ' disables the my-jobs and today's-jobs filters.
                    btnMyJobsOnly.Enabled = False
                    btnTodaysJobsOnly.Enabled = False
                    btnSelectReceptionist.Enabled = True
                Case "tabSalesJobs"
                    If Not IsNothing(_frmTCard) Then _frmTCard.Stop()
                    If Not IsNothing(_frmTCardEstimates) Then _frmTCardEstimates.Stop()
                    ' Sales jobs disables all four filter buttons and reloads with True, unlike
                    ' reception, which reloads with False.
                    btnFilterAwaitingParts.Enabled = False
                    btnMyJobsOnly.Enabled = False
                    btnTodaysJobsOnly.Enabled = False
                    btnSelectReceptionist.Enabled = False
                    Await PopulateTableAsync(True)

                Case "tabBookingsforApproval"
                    If Not IsNothing(_frmTCard) Then _frmTCard.Stop()
                    If Not IsNothing(_frmTCardEstimates) Then _frmTCardEstimates.Stop()
                    btnFilterAwaitingParts.Enabled = False
                    btnMyJobsOnly.Enabled = False
                    btnTodaysJobsOnly.Enabled = False
                    btnSelectReceptionist.Enabled = False
                    Await PopulateTableAsync(False)

                Case "TabVhcJobs"
                    ' Uses Or, so both licence checks always run. VHC jobs load if either licence
                    ' is present; otherwise the tab is left as it was.
                    If dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC") Then
                        Await PopulateVhcJobs()
                    End If
                Case "tabFollowUpsNew"

                    Await PopulateControlFollowUps()


                Case "tabvehicledashboard"
                    popultatevehicleDashboard()
            End Select

        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopReception.vb_TabControl1_SelectedIndexChanged - Error: {ex.Message}", Nothing)

        End Try
    End Sub

    Private Async Sub btnChangeBranch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        Try


            ' The status bar and table are refreshed after the branch change, so both are read
            ' after ChangeBranch returns.
            dmsuser.ChangeBranch()


            PopulateStatusBar()

            Await PopulateTableAsync(True)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnChangeBranch_ItemClick - Error: " & ex.Message, Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' Saves each toolbar filter as a "1"/"0" flag in Filters slots 1 to 3. For example, with My
    ''' Jobs down and the others up, the slots hold "1", "0", "0". The table is then reloaded.
    ''' </summary>
    Private Async Sub Filterjobs()
        Try
            If (btnMyJobsOnly.Down = True) Then
                dms.datanumeric("Filters", 1, 0, 0) = "1"
            Else
                dms.datanumeric("Filters", 1, 0, 0) = "0"
            End If
            If (btnTodaysJobsOnly.Down = True) Then
                dms.datanumeric("Filters", 2, 0, 0) = "1"
            Else
                dms.datanumeric("Filters", 2, 0, 0) = "0"
            End If
            If (btnFilterAwaitingParts.Down = True) Then
                dms.datanumeric("Filters", 3, 0, 0) = "1"
            Else
                dms.datanumeric("Filters", 3, 0, 0) = "0"
            End If

            ' Only the today's-jobs flag is passed on to the reception TCard, and only when that
            ' card already exists.
            If Not IsNothing(_frmTCard) Then _frmTCard.TodaysJobsOnly = btnTodaysJobsOnly.Down
            Await PopulateTableAsync(False)
        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopReception.vb_filterjobs - Error: {ex.Message}", Nothing)

        End Try
    End Sub


    Private Async Sub BtnRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        Try


            Await PopulateTableAsync(True)


        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnRefresh_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Async Sub ToggleSwitch1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ToggleSwitch1.ItemClick
        Try
            ' Any view other than TcardView counts as grid mode, so the click switches to the
            ' TCard. Otherwise the grid is restored.
            If rptReception.MainView IsNot rptReception.TcardView Then
                SwitchToTcard()
            Else
                VScrollBar1.Visible = False
                ' The caption names the view the next click will switch to, not the view now
                ' shown.
                ToggleSwitch1.Caption = "TCard View"
                rptReception.MainView = rptReception.GridView1
                ' The grid is reloaded after MainView is reassigned, so the data lands in
                ' GridView1.
                Await PopulateTableAsync(True)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_ToggleSwitch1_ItemClick - Error: " & ex.Message, Nothing)

        End Try
    End Sub

End Class
