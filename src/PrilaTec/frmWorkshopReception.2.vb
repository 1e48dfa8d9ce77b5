' Handlers for a workshop reception form: ribbon buttons and menu items pass appointments, job
' search, parts orders and collection notes to JobCard, and selecting a row in a report grid opens
' job progress for that job number. The sales-work grid's filter and sort are held in the shared
' fields savedFilterString and savedSortState, so saveRptFiltersOrSort must run before the grid is
' reset and applyRptFiltersOrSort after it. T-card mode turns the reception report into a tile
' view driven by a separate vertical scrollbar. Its maximum is recomputed from the tile groups
' whenever the row count changes, and its value scrolls every visible group together. Many
' handlers catch exceptions and write them to diagnostics instead of showing them.
Imports System.Reflection
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.Extensions
Imports DmsObjects
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Tile

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

#Region "Declarations"

#End Region

    ''' <summary>
    ''' Draws the row's "Preview" field text into the preview area itself; setting Handled stops the
    ''' grid drawing its default preview over it. PreviewIndent is reassigned to 50 on every draw.
    ''' </summary>
    Private Sub GridView_CustomDrawRowPreview(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowHandle As Integer = e.RowHandle
        Dim previewText As String = CStr(view.GetRowCellValue(rowHandle, "Preview"))
        e.Cache.DrawString(previewText, e.Appearance.Font, e.Appearance.GetForeBrush(e.Cache), e.Bounds)
        view.PreviewIndent = 50
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Restores the state captured by saveRptFiltersOrSort. The saved filter and sorting are
    ''' cleared first so the restored state replaces the current one instead of merging with it.
    ''' Errors are swallowed silently; if assigning the filter fails, the grid is left with its
    ''' sorting cleared and no saved sort applied.
    ''' </summary>
    Private Sub applyRptFiltersOrSort()

        Try
            '  Set sort and filter
            rptSalesWork.ClearSavedFilter()
            rptSalesWork.GridView1.ClearSorting()

            ' An empty saved filter leaves the grid unfiltered after the clear above.
            If Not String.IsNullOrEmpty(savedFilterString) Then
                rptSalesWork.GridView1.ActiveFilterString = savedFilterString
            End If
            'Apply the saved sort order (more stable than replacing the SortInfo)
            If savedSortState IsNot Nothing Then
                ' Columns are looked up by field name, and saved entries whose column no longer
                ' exists are skipped.
                For Each sortInfo In savedSortState
                    Dim column = rptSalesWork.GridView1.Columns(sortInfo.ColumnName)
                    If column IsNot Nothing Then
                        ' The sort order and the saved index are both restored, so secondary sorts
                        ' keep their rank: entries saved as Date index 0 and Customer index 1 are
                        ' sorted by Date first, then Customer.
                        column.SortOrder = sortInfo.SortOrder
                        column.SortIndex = sortInfo.SortIndex
                    End If
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only columns with a sort order are captured, each with its field name, direction and index.
    ''' For example, a grid sorted by Date ascending and then Customer descending yields two entries
    ''' with indices 0 and 1.
    ''' </summary>
    Private Sub saveRptFiltersOrSort()

        Try

            savedFilterString = rptSalesWork.GridView1.ActiveFilterString

            ' Capture the sort state more granularly
            savedSortState = (From c In rptSalesWork.GridView1.Columns
                              Where c.SortOrder <> DevExpress.Data.ColumnSortOrder.None
                              Select (c.FieldName, c.SortOrder, c.SortIndex)).ToList()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' After logging out, the calling thread polls every 250 ms until dmsuser.Login becomes true
    ''' again, and only then closes the form. Because this runs from a ribbon click, the form does
    ''' not repaint while it waits.
    ''' </summary>
    Private Sub LogoutWorkshopReception()

        dmsuser.Logout()
        Do
            System.Threading.Thread.Sleep(250)
        Loop While Not dmsuser.Login
        Me.Close()
    End Sub
    Private Sub MnuExit_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    Private Sub MnuViewDiary_Click(sender As Object, e As EventArgs)
        Try
            ViewDiary()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_mnuViewDiary_Click - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the diary read-only and modally; the Using block disposes the form once it closes.
    ''' </summary>
    Private Sub ViewDiary()
        Using Frm As New frmDiaryDisplay
            Frm.ViewOnly = True
            Frm.ShowDialog()
        End Using


    End Sub
    Private Sub mnuCreateAppointment_Click(sender As Object, e As EventArgs)
        CreateAppointment()
    End Sub
    ''' <summary>
    ''' Has no catch, so exceptions from JobCard reach the ribbon or menu handler that called it.
    ''' </summary>
    Private Sub CreateAppointment()
        JobCard.CreateAppointment()
    End Sub
    Private Sub CreateSalesAppointment()
        Try
            JobCard.CreateSalesAppointment()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_CreateSalesAppointment - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' DateDiff in seconds from Now to the cell's date is negative once that time has passed; an
    ''' appointment one hour ago gives -3600. Both BackColor and BackColor2 are set so a gradient
    ''' appearance is salmon at both ends.
    ''' </summary>
    Private Sub rptReception_FetchCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs, ByVal cellText As String) Handles rptReception.FetchCellStyle
        ' This event handler colours the cell salmon if the date in it has already passed.

        Try

            ' Only text that parses as a date is coloured; other cells keep their style.
            If IsDate(cellText) Then
                Dim appointmentDate As DateTime = CDate(cellText)
                If DateDiff(DateInterval.Second, Now, appointmentDate) < 0 Then
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.Salmon
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptReception_FetchCellStyle - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub ApplyFormatting()
        ' Adds a grid rule that gives Status Code 1 rows the same DarkSlateBlue colour that
        ' FetchRowStyle applies.
        rptReception.SetConditionalFormatting("Status Code", "[Status Code] == '1'", Color.DarkSlateBlue, Color.Black, True)
    End Sub
    Private Sub rptReception_FetchRowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles rptReception.FetchRowStyle
        Try
            If rptReception.Item(e.RowHandle, "Status Code") = "1" Then
                e.Appearance.ForeColor = Color.DarkSlateBlue
            End If
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptReception_FetchRowStyle - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Ignored while no user is logged in. The job key is column 1 plus "." and the branch number,
    ''' so job 1234 at branch 2 becomes "1234.2". The sales-work and approval grids pass column 0
    ''' without a branch suffix.
    ''' </summary>
    Private Sub rptReception_RowSelected(ByVal rowNo As Integer) Handles rptReception.RowSelected
        Try
            If dmsuser.Login = False Then
                Exit Sub
            End If
            JobCard.DisplayJobProgress(rptReception.Item(rowNo, 1) & "." & dmsuser.BranchNo, Me)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptReception_RowSelected - Error: " & ex.Message)
        End Try

    End Sub
    Public Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' The vehicle dashboard is loaded by name from QualaVel.dll and contained in its tab each time
    ''' that tab is selected.
    ''' </summary>
    Public Sub TabControl1_SelectedIndexChanged() Handles tabControl1.SelectedPageChanged
        If tabControl1.SelectedTabPage.Name = "tabvehicledashboard" Then
            Functions.LoadMeByName("QualaVel.dll", "QualaVel.frmVehicleStatusDashboard").makeContained(tabvehicledashboard)
        End If

    End Sub

    ''' <summary>
    ''' An empty result from JobCard.SearchJob means no job was chosen, so nothing opens. Errors are
    ''' both shown to the user and logged.
    ''' </summary>
    Private Sub SearchJob()

        Try

            Dim JobRow As String = JobCard.SearchJob
            If JobRow <> "" Then
                JobCard.DisplayJobProgress(JobRow)
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error Retrieving Job, please try again", MsgBoxStyle.Exclamation, "Search Job")
            WriteDiagnostics("frmWorkshopReception.vb_SearchJob - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub PrintCollectionNotes()
        JobCard.printCollectionNotes()
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Using Frm As New frmWIPReport

                Frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_MenuItem2_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub mnuPrePick_Click(sender As Object, e As EventArgs)
        Try
            Dim Func As New Functions
            ' Requests the PREPICK document with "1", leaves the third argument at its default and
            ' passes the branch number as text.
            Func.GetDocument("PREPICK", "1", , CStr(dmsuser.BranchNo))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_mnuPrePick_Click - Error: " & ex.Message)

        End Try

    End Sub
    Private Sub mnuPartsOrders_Click(sender As Object, e As EventArgs)
        JobCard.showPartsOrders()
    End Sub
    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles chkMotDiary.CheckedChanged
        Try
            ' Refreshes the MOT diary for clsDmsData.Date() on every toggle, whether the box is
            ' being checked or unchecked.
            RefrashMotDiary(clsDmsData.Date())
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_DmsCheckBox1_CheckedChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub MenuItem4_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' _followUpShow makes sure the activity list is loaded into tabFollowUps only once. The flag
    ''' is set before loading, so a load that throws is not tried again.
    ''' </summary>
    Private Sub ShowFollowUps()
        Try
            If _followUpShow Then
                Exit Sub
            End If
            _followUpShow = True
            With Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.frmDMSActivityList")
                .MakeContained(tabFollowUps)
                .hideCloseButton()
                .start()
                .show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_ShowFollowUps - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptSalesWork_RowSelected(rowNo As Integer) Handles rptSalesWork.RowSelected
        Try

            JobCard.DisplayJobProgress(rptSalesWork.Item(rowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptSalesWork_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With no T-card form nothing happens. The inner catch rethrows, so a failure in
    ''' filterbyReceptionist is still logged by the outer catch.
    ''' </summary>
    Private Sub mnuFilterReceptionist_Click(sender As Object, e As EventArgs)
        Try
            If IsNothing(_frmTCard) Then

                Exit Sub
            End If
            Try
                _frmTCard.filterbyReceptionist()
            Catch ex As Exception
                Throw
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_mnuFilterReceptionist_Click - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub mnuPrintMotDiary_Click(sender As Object, e As EventArgs)
        _frmMot.Print()
    End Sub

#Region "Ribbon Handlers"
    Private Sub btnAppointment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAppointment.ItemClick
        CreateAppointment()
    End Sub

    Private Sub btnSearchJob_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearchJob.ItemClick
        SearchJob()

    End Sub

    Private Sub btnSubContract_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubContract.ItemClick
        PostSubContractAsync()

    End Sub

    Private Sub btnViewCustomer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewCustomer.ItemClick
        Try
            ' ViewCustomer runs on its own STA thread, the apartment model that Windows Forms UI
            ' needs, so its window does not block this form. The apartment state must be set
            ' before Start, or the call throws.
            Dim c As New JalriTo.Customer

            ' Create a thread to run on a dedicated STA thread
            Dim viewCustomerThread As New System.Threading.Thread(AddressOf c.ViewCustomer)

            ' Set the thread to STA mode
            viewCustomerThread.SetApartmentState(Threading.ApartmentState.STA)

            viewCustomerThread.Start()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnViewCustomer_ItemClick - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub btnViewPrePick_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreCheck.ItemClick
        Try

            ' The pre-check report returns the chosen job; an empty string means none was picked.
            Dim JobRow As String = CStr(JobCard.showPreCheckReport)
            If JobRow <> "" Then
                JobCard.DisplayJobProgress(JobRow)
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error Retrieving Job, please try again", MsgBoxStyle.Exclamation, "Search Job")
            WriteDiagnostics("frmWorkshopReception.vb_SearchJob - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnViewDiary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewDiary.ItemClick
        Try
            ViewDiary()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnViewDiary_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnPartsOrderReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartsOrderReport.ItemClick
        JobCard.showPartsOrders()
    End Sub

    Private Sub btnViewMotDiary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewMotDiary.ItemClick
        Try
            ' Selects the reception tab first so the MOT diary is visible. Flipping the checkbox
            ' raises CheckedChanged, which refreshes the diary.
            tabControl1.SelectedTabPage = tabReception
            chkMotDiary.Checked = Not chkMotDiary.Checked
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnViewMotDiary_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        PrintCollectionNotes()

    End Sub

    Private Sub btnLogout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLogout.ItemClick
        LogoutWorkshopReception()

    End Sub

    Private Sub btnSelectReceptionist_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectReceptionist.ItemClick
        Try
            If IsNothing(_frmTCard) Then
                Exit Sub
            End If
            _frmTCard.filterbyReceptionist()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnSelectReceptionist_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub BtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
#End Region
    Private Sub tabTCard_Click(sender As Object, e As EventArgs) Handles tabTCard.Click

    End Sub

    Private Sub BtnAppointmentSales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAppointmentSales.ItemClick
        Try
            CreateSalesAppointment()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnAppointmentSales_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub BtnExportSalesJobs_Click(sender As Object, e As EventArgs) Handles btnExportSalesJobs.Click
        Try

            rptSalesWork.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_btnExportSalesJobs_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub RptBookingsforApproval_RowSelected(rowNo As Integer) Handles rptBookingsforApproval.RowSelected
        Try

            JobCard.DisplayJobProgress(rptBookingsforApproval.Item(rowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopReception.vb_rptBookingsforApproval_RowSelected - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Exposes the _CardView flag.
    ''' </summary>
    Public Property CardView As Boolean
        Get
            Return _CardView
        End Get
        Set(value As Boolean)
            _CardView = value
        End Set
    End Property

    Private Sub RptReception_RowClicked(rowno As Integer) Handles rptReception.RowClicked
        ' Records the last clicked reception row in _realRow.
        _realRow = rowno

    End Sub

    ''' <summary>
    ''' Switches the reception report to tiles, attaches the tooltip and paint handler, and wires
    ''' the external scrollbar. Each call adds the handlers again.
    ''' </summary>
    Private Sub SwitchToTcard()
        rptReception.SetTcardView()
        rptReception.GridControl1.ToolTipController = TCardToolTip
        AddHandler rptReception.GridControl1.Paint, AddressOf ReportPaint

        ' Sets the initial range from the tiles present now; TileView1_RowCountChanged keeps it
        ' current as rows change.
        VScrollBar1.Maximum = GetScrollMaxValue(rptReception.TcardView)
        AddHandler rptReception.TcardView.RowCountChanged, AddressOf TileView1_RowCountChanged
        AddHandler VScrollBar1.ValueChanged, AddressOf VScrollBar1_ValueChanged

        VScrollBar1.Visible = True
        rptReception.TcardView.OptionsFind.AlwaysVisible = True
        ToggleSwitch1.Caption = "Grid View"
    End Sub


    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs)
        ' The scrollbar's value becomes the scroll position of every visible tile group.
        ScrollAllGroups(rptReception.TcardView, TryCast(sender, DevExpress.XtraEditors.VScrollBar).Value)
    End Sub
    Private Sub TileView1_RowCountChanged(sender As Object, e As EventArgs)
        VScrollBar1.Maximum = GetScrollMaxValue(rptReception.TcardView)
    End Sub

    ''' <summary>
    ''' Casting the view info to ITileControl gives access to the tile groups. Hidden groups are
    ''' left at their current position.
    ''' </summary>
    Private Sub ScrollAllGroups(view As DevExpress.XtraGrid.Views.Tile.TileView, position As Integer)
        Dim viewInfo = view.GetViewInfo()

        For Each g As TileViewGroup In DirectCast(viewInfo, DevExpress.XtraEditors.ITileControl).Groups
            If g.Visible Then
                g.Position = position
            End If
        Next
    End Sub

    ' Adds 50 px so the user can scroll past the last tiles.
    Private Function GetScrollMaxValue(view As DevExpress.XtraGrid.Views.Tile.TileView) As Integer

        ' Each group's non-public MaxPosition is read through reflection, and the largest value
        ' wins; groups at 300 and 800 give 800 + 50 = 850. If that property is missing,
        ' GetProperty returns Nothing and the call throws.
        Dim maxValue As Integer = 0
        Dim viewInfo = view.GetViewInfo()

        For Each group As TileViewGroup In DirectCast(viewInfo, DevExpress.XtraEditors.ITileControl).Groups
            Dim maxPosition As Integer = CInt(group.GetType().GetProperty("MaxPosition",
        System.Reflection.BindingFlags.Instance Or
        System.Reflection.BindingFlags.NonPublic).GetValue(group, Nothing))
            maxValue = Math.Max(maxValue, maxPosition)
        Next

        Return maxValue + 50
    End Function
    ''' <summary>
    ''' Converts the current mouse position to grid coordinates and hit-tests it. Only a click on a
    ''' tile opens job progress, keyed as "Job No" plus "." and the branch number, the same as the
    ''' grid's row selection.
    ''' </summary>
    Private Sub RptReception_Click(sender As Object, e As EventArgs) Handles rptReception.TCardClicked

        Dim tcardView As DevExpress.XtraGrid.Views.Tile.TileView = TryCast(sender, DevExpress.XtraGrid.Views.Tile.TileView)
        Dim mousePos As Point = tcardView.GridControl.PointToClient(MousePosition)
        Dim hitInfo As DevExpress.XtraGrid.Views.Tile.ViewInfo.TileViewHitInfo = tcardView.CalcHitInfo(mousePos)
        If Not hitInfo.ItemInfo Is Nothing Then
            JobCard.DisplayJobProgress(CStr(rptReception.TcardView.GetRowCellValue(hitInfo.RowHandle, "Job No") &
                                                                        "." & dmsuser.BranchNo))
        End If
    End Sub
#Region "Methods"

#End Region

End Class
