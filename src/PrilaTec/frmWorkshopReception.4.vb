' Refreshes the workshop reception screen and shows the VHC tab only when either VHC licence is
' held. PopulateTableAsync is the central path, and the menu refresh, sub-contract posting and MOT
' refresh all end by calling it. It does nothing while any of its three reports is exporting.
' Otherwise it loads the branch warnings and builds a "Data" request record. It then either fills
' the selected tab's own report and returns, or falls through to fill the reception grid, whose
' fields, sort and columns are driven by the "Filters" record (field 4 for MOT mode, field 5 for
' due-out mode).
Imports System.Web
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTab
Imports GalnoTra.frmAccounts
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports PrideRel.frmBooking
Imports DmsPurchaseOrder.PurchaseOrder
Imports Navigator.Core.Common
Imports WinFormHtmlEditor
Imports Calendar
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraScheduler.Drawing
Imports PrideRel
Imports DevExpress.XtraBars
Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

#Region "VHC Search Box"
    ''' <summary>
    ''' Returns without touching the search box or job list when neither licence is present. The
    ''' search box is initialised before the job list is populated.
    ''' </summary>
    Private Async Function SetUpVhc() As Task
        If dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC") Then
            TabVhcJobs.PageVisible = True
        Else
            Exit Function
        End If
        InitVhcSearchBox()
        Await PopulateVhcJobs()
    End Function
#End Region


#Region "Refresh Methods"

    ''' <summary>
    ''' Being an Async Sub, callers cannot await it. In MOT mode (Filters field 4 is "1") the MOT
    ''' view is moved to today's date before the table reloads.
    ''' </summary>
    Private Async Sub RefreshTableAndMotAsync()

        If dms.datanumeric("Filters", 4) = "1" Then
            _frmMot.RefreshDate(clsDmsData.Date())
        End If

        Await PopulateTableAsync()
    End Sub

    Private Async Function PopulateTableAsync(Optional refresh As Boolean = False) As Task

        ' While an export runs on any of the three reports, the whole refresh is skipped, so
        ' warnings and grids keep their previous content.
        If (rptSalesWork.ExportInProgress Or rptBookingsforApproval.ExportInProgress Or rptReception.ExportInProgress) Then

            Exit Function
        End If

        ' The warnings record is keyed per branch, so branch 3 reads WORKSHOP.WARNINGS.3. Field 1
        ' feeds both the general and bookings labels, and field 2 feeds the VHC label.
        dms.createrecord("Warnings", "PARAMETERS", "WORKSHOP.WARNINGS." + CStr(dmsuser.BranchNo), clsDmsData.ReadAction.WithLock)
        lblWarnings.Text = dms.data("Warnings", 1)
        lblBookingsWarning.Text = dms.data("Warnings", 1)
        lblVhcWarnings.Text = dms.data("Warnings", 2)

        Await PopulateControlFollowUps()

        'Looks like empty warning testing
        If lblBookingsWarning.Text <> "" Then
            ' A panel turns red only when its warning text is non-empty.
            pnlWarningsBookings.BackColor = Color.Red
        Else
            pnlWarningsBookings.BackColor = Color.Transparent
        End If

        If lblVhcWarnings.Text <> "" Then
            pnlWarningsVHC.BackColor = Color.Red
        Else
            pnlWarningsVHC.BackColor = Color.Transparent
        End If
        lblBookingsWarning.ForeColor = Color.White
        lblVhcWarnings.ForeColor = Color.White

        ' This record is the request passed to every report population call below, with the branch
        ' number in field 1.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1) = CStr(dmsuser.BranchNo)

        With tabControl1

            If .SelectedTabPage Is tabSalesJobs Then
                ' Filters and sort are saved before reloading and reapplied afterwards, so the
                ' user's grid state survives the refresh.
                saveRptFiltersOrSort()
                Await rptSalesWork.PopulateCallAsync("WIN.WORKS.SALES.JOBS.REPORT", dms.record("Data"), False)
                applyPreview()
                applyRptFiltersOrSort()

                ' The preview setting is stored per staff member, and an empty value defaults to
                ' checked. Saving it straight back stores that default on first use.
                dms.createrecord("PreviewCheck", "PARAMETERS", "PREVIEW.CHECK" + dmsuser.StaffNo, clsDmsData.ReadAction.WithLock)

                If dms.data("PreviewCheck", 1) <> "" Then
                    cbEnablePreview.Checked = CBool(dms.data("PreviewCheck", 1))

                Else
                    cbEnablePreview.Checked = True

                End If

                savePreviewCheck()

                Exit Function

            ElseIf .SelectedTabPage Is tabBookingsforApproval Then
                rptBookingsforApproval.GridControl1.ForceInitialize()
                Await rptBookingsforApproval.PopulateCallAsync("WIN.WORKS.BOOKINGS.FOR.APPROVAL", dms.record("Data"), False)
                Exit Function

            ElseIf .SelectedTabPage Is tabEstimates And _frmTCardEstimates IsNot Nothing Then
                ' Errors from the estimates refresh are only logged, and the method returns either
                ' way.
                Try
                    _frmTCardEstimates.ManualRefreshData(False)
                Catch ex As Exception
                    WriteDiagnostics("frmWorkshopReception.vb_populateTableAsync - Error:  " & ex.Message, Nothing)

                End Try
                Exit Function

            ' If this tab is selected without a licence, or the estimates form is Nothing on its
            ' tab, control falls through to populate the reception grid.
            ElseIf .SelectedTabPage Is TabVhcJobs Then
                If dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC") Then
                    Await PopulateVhcJobs() ' popuate VHC
                    Exit Function
                End If

            End If
        End With

        ' Field 2 is set to "1" only when the caller passes refresh, as the menu refresh does.
        If refresh Then dms.data("Data", 2, 0, 0) = "1"

        ' Field 10 carries the diary date. Sub-values of field 9 get today's date (only when
        ' Filters field 2 is "1") and copies of Filters fields 3 and 5.
        dms.data("Data", 10, 0, 0) = dms.data("DiaryDate", 1)

        If dms.data("Filters", 2) = "1" Then
            dms.data("Data", 9, 2, 0) = clsDmsData.Date()
        End If

        dms.data("Data", 9, 3, 0) = dms.data("Filters", 3)
        dms.data("Data", 9, 4, 0) = dms.data("Filters", 5)

        rptReception.SuspendLayout()
        Me.DoubleBuffered = True

        dms.createrecord("TimeAwarePrm", "PARAMETERS", "WORKSHOP.TIME.AWARE", clsDmsData.ReadAction.WithLock)
        ' Time-aware colouring comes from a parameter but is forced off in due-out mode.
        rptReception.TimeAwareColouring = (dms.data("TimeAwarePrm", 1) = "1")
        If dms.data("Filters", 5) = "1" Then rptReception.TimeAwareColouring = False
        Await rptReception.PopulateCallAsync("WIN.WORKS.RECEPTION.SCREEN", dms.record("Data"), False)

        Try
            ' If the StatusCode column is missing, or this block throws outside the inner Try, the
            ' grid is refreshed and its layout resumed, and the method returns without applying
            ' row filters or column changes.
            If rptReception.SourceDataView.Table.Columns.Contains("StatusCode") Then
                rptReception.SourceDataView.Sort = "StatusCode,Date"
                Try
                    rptReception.TcardView.SortInfo.Clear()
                    If dms.data("Filters", 5) = "1" Then
                        PopulateDueOutColumns()
                        ' Due-out mode sorts by Status and then DueOutSort, whose values
                        ' PopulateDueOutColumns fills first.
                        rptReception.TcardView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(rptReception.TcardView.Columns("Status"), DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(rptReception.TcardView.Columns("DueOutSort"), DevExpress.Data.ColumnSortOrder.Ascending)})
                    Else
                        rptReception.TcardView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(rptReception.TcardView.Columns("Status"), DevExpress.Data.ColumnSortOrder.Ascending)})
                    End If
                Catch ex As Exception
                    WriteDiagnostics("frmWorkshopReception.vb_PopulateTableAsync - TcardView.SortInfo - Error: " & ex.Message, Nothing)
                End Try
            Else

                rptReception.Refreshdata()
                rptReception.ResumeLayout()
                Exit Function

            End If

        Catch

            rptReception.Refreshdata()
            rptReception.ResumeLayout()
            Exit Function

        End Try

        If chkFilterToday.Checked Then

            ' The today filter replaces any existing RowFilter, and later conditions are appended
            ' with AND only when a filter already exists. Today plus my-jobs yields "InternalDate
            ' = '<today>' AND Rpt ='<staff no>'".
            rptReception.SourceDataView.RowFilter = "InternalDate = '" + clsDmsData.Date().ToString() + "'"

        End If

        If dms.data("JobWorkType", 1) <> "" Then

            If rptReception.SourceDataView.RowFilter <> "" Then
                rptReception.SourceDataView.RowFilter = rptReception.SourceDataView.RowFilter + " AND Category ='" + dms.data("JobWorkType", 1) + "'"

            Else
                ' With no prior filter, the leading space before Category is the only prefix.
                rptReception.SourceDataView.RowFilter = rptReception.SourceDataView.RowFilter + " Category ='" + dms.data("JobWorkType", 1) + "'"

            End If

        End If

        If chkMyJobsOnly.Checked Then
            If rptReception.SourceDataView.RowFilter <> "" Then
                rptReception.SourceDataView.RowFilter = rptReception.SourceDataView.RowFilter + " AND Rpt ='" + dmsuser.StaffNo + "'"

            Else
                rptReception.SourceDataView.RowFilter = rptReception.SourceDataView.RowFilter + " Rpt ='" + dmsuser.StaffNo + "'"

            End If

        End If

        Try
            With rptReception.Splits(0)
                ' MOT mode hides display columns 17 to 22 and moves the MOT view to the diary
                ' date. Otherwise columns 17 to 20 are shown, and 21 and 22 stay hidden in both
                ' cases. Any error here, such as a missing column index, is silently ignored.
                If dms.datanumeric("Filters", 4) = "1" Then

                    rptReception.Splits(0).DisplayColumns(17).Visible = False
                    rptReception.Splits(0).DisplayColumns(18).Visible = False
                    rptReception.Splits(0).DisplayColumns(19).Visible = False
                    rptReception.Splits(0).DisplayColumns(20).Visible = False
                    rptReception.Splits(0).DisplayColumns(21).Visible = False
                    rptReception.Splits(0).DisplayColumns(22).Visible = False
                    _frmMot.RefreshDate(dms.data("DiaryDate", 1))

                Else
                    rptReception.Splits(0).DisplayColumns(17).Visible = True
                    rptReception.Splits(0).DisplayColumns(18).Visible = True
                    rptReception.Splits(0).DisplayColumns(19).Visible = True
                    rptReception.Splits(0).DisplayColumns(20).Visible = True
                    rptReception.Splits(0).DisplayColumns(21).Visible = False
                    rptReception.Splits(0).DisplayColumns(22).Visible = False

                End If
                .DisplayColumns(9).Merge = True
            End With

        Catch

        End Try

        ' This is the normal exit, matching the SuspendLayout above.
        rptReception.Refreshdata()
        rptReception.ResumeLayout()

    End Function

    Private Async Sub PostSubContractAsync()
        ' Posting completes before the table is reloaded.
        DmsPurchaseOrder.PurchaseOrder.PostSubContract()
        Await PopulateTableAsync()

    End Sub
#End Region

    Private Async Sub MnuRefresh_Click(sender As Object, e As EventArgs)
        ' Passing refresh:=True is what sets the manual-refresh flag in Data field 2.
        Await PopulateTableAsync(refresh:=True)
    End Sub

End Class
