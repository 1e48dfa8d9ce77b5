''' <summary>
''' Lists marketing campaigns in a report grid and opens dialogs to build, view or export them. Load
''' sets the export button's visibility, then Populate fills the grid from a server call. A campaign
''' saved in the build dialog and a row selected in the grid both go through DisplayCampaign, which
''' shows the view dialog modally. After those dialogs close, the grid is reloaded to reflect any
''' change made there.
''' </summary>
Public Class frmNewMarketingCampaign

    Private Sub frmNewMarketingCampaign_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Only staff number "1" sees the export button; every other user has it hidden. The
            ' comparison is made on the string value.
            If TalvoTia.frmDmsBase.dmsuser.StaffNo = "1" Then
                Me.btnExperianExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                Me.btnExperianExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            Populate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.frmNewMarketingCampaign_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CreateNewCampaign()
        Try
            Dim dlg As New frmNewMarketingBuildCampaign
            dlg.ShowDialog()
            dlg.Hide()
            ' ListNo and Description must be read before Dispose below. Only a campaign saved
            ' there opens, with a quantity of 0.
            If dlg.DialogResult = DialogResult.OK Then
                DisplayCampaign(dlg.ListNo, dlg.Description, "0")
            End If
            dlg.Dispose()
            dlg = Nothing
            ' Reloads the grid whether or not a campaign was saved. When one was saved,
            ' DisplayCampaign has already reloaded it once.
            Populate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.CreateNewCampaign - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim Qty As Integer
            ' Column 3 holds the quantity. A blank or non-numeric cell becomes 0, so
            ' DisplayCampaign's Integer parameter gets a number. Columns 0 and 1 supply the list
            ' number and description.
            If IsNumeric(DmsReport1.Item(RowNo, 3)) Then
                Qty = DmsReport1.Item(RowNo, 3)
            Else
                Qty = 0
            End If
            DisplayCampaign(DmsReport1.Item(RowNo, 0), DmsReport1.Item(RowNo, 1), Qty)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DisplayCampaign(ListNo As String, Description As String, Qty As Integer)
        Try


            Dim dlg As New frmNewMarketingViewCampaign(ListNo, Description, Qty)
            ' Blocks until the view dialog closes; only then is it disposed and the grid reloaded.
            dlg.ShowDialog()
            dlg.Dispose()
            Populate()
            Me.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.DisplayCampaign - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnNew_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNew.ItemClick
        Try
            CreateNewCampaign()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.btnNew_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.btnClose_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnExperianExport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExperianExport.ItemClick
        Try
            Dim dlg As New frmNewManageExperian
            ' Modal, but unlike the campaign dialogs, nothing is reloaded after it closes.
            dlg.ShowDialog()
            dlg.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.btnExperianExport_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Async Sub, so callers carry on without waiting for the grid to load. Errors raised after the
    ''' await are still caught here.
    ''' </summary>
    Private Async Sub Populate()
        Try
            ' A temporary record with field 1 set to "1" is passed as the argument to the
            ' WIN.MAILSHOT.LISTS call.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "1"
            Await DmsReport1.PopulateCallAsync("WIN.MAILSHOT.LISTS", dms.record("tmp"), False)
            ' Sorting runs only after the load completes. A numeric sort on column 0 puts list 10
            ' after list 9 rather than after list 1.
            DmsReport1.SetColumnAsNumericSort(0)
            DmsReport1.SortAscending(0)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCampaign.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
