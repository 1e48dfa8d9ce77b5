' Workshop reception screen behaviour: custom painting and tooltips for the tile cards, toolbar
' buttons that flip filter checkboxes, quotation dialogs, a text search over VHC jobs, warning
' panels that switch tabs, an on-demand controller tab, the preview setting, and the load and
' refresh sequence. Load creates the DiaryDate and Filters records in dms. It then awaits the
' follow-ups, the main table and the VHC setup in that order, and starts the timer last, whose
' ticks call PopulateTableAsync(False) again. _allVhcJobs holds the unfiltered VHC list, and
' ApplyVhcSearch narrows it into VhcKanbanReport1.ReportData.
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraScheduler
Imports JalriTo
Imports DmsHp.Models
Imports DmsObjects
Imports PrideRel

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

#Region "Grid Display Code"

    Private Sub ReportPaint(sender As Object, e As PaintEventArgs) Handles rptReception.Paint
        ' Group headings are repainted only when the main view is not GridView1 and TcardView has
        ' no active filter string.
        If Not (rptReception.MainView Is rptReception.GridView1 Or rptReception.TcardView.ActiveFilterString <> "") Then
            Dim gr As DevExpress.XtraGrid.Views.Tile.ViewInfo.TileViewInfo = DirectCast(rptReception.TcardView.GetViewInfo(), DevExpress.XtraGrid.Views.Tile.ViewInfo.TileViewInfo)
            For i As Integer = 0 To CType(gr, ITileControl).Groups.Count - 1
                If CType(gr, ITileControl).Groups(i).Visible AndAlso CType(gr, ITileControl).Groups(i) IsNot gr.DefaultGroup Then
                    Dim rect As Rectangle = CType(gr, ITileControl).Groups(i).GroupInfo.TextBounds
                    Dim bounds As Rectangle = CType(gr, ITileControl).Groups(i).GroupInfo.Bounds
                    ' Centres the heading across the whole group. For example, with rect.X 10,
                    ' group width 300 and text width 80, X becomes 10 + 150 - 40 = 120.
                    Dim X As Integer = rect.X + bounds.Width \ 2 - rect.Width \ 2
                    Dim center As New Point(X, rect.Y)
                    ' rect2 spans the full group width at text height and is filled with the
                    ' empty-space back colour, blanking the default heading before the centred
                    ' text is drawn over it.
                    Dim rect2 As New Rectangle(rect.X, rect.Y, bounds.Width, rect.Height)
                    Dim s As String = CType(gr, ITileControl).Groups(i).Text
                    Dim f As Font = CType(gr, ITileControl).Groups(i).GroupInfo.ControlInfo.AppearanceGroupText.Font
                    Dim forceBrush As New SolidBrush(CType(gr, ITileControl).Groups(i).GroupInfo.ControlInfo.AppearanceGroupText.ForeColor)
                    Dim backBrush As New SolidBrush(gr.DefaultGroup.ControlInfo.AppearanceEmptySpace.BackColor)
                    e.Graphics.FillRectangle(backBrush, rect2)
                    e.Graphics.DrawString(s, f, forceBrush, CType(center, PointF))
                    ' Both brushes are created for each group and disposed at the end of that same
                    ' iteration.
                    forceBrush.Dispose()
                    backBrush.Dispose()
                End If
            Next
        End If
    End Sub

    Private Sub TCardToolTip_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles TCardToolTip.GetActiveObjectInfo
        ' Only hovers over the grid control that land on a tile item produce a tooltip; anything
        ' else leaves e.Info unset.
        If e.SelectedControl IsNot rptReception.GridControl1 Then Exit Sub
        Dim htt = rptReception.TcardView.CalcHitInfo(e.ControlMousePosition)
        If htt.HitTest <> TileControlHitTest.Item Then Exit Sub
        Dim s As String = ""
        Dim js = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Job No")
        Dim nam = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Name")
        Dim reg = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "RegNo")
        Dim mod1 = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Model")
        Dim sts = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "StatusCode")
        Dim dts = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Date")
        Dim cmt = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Comment")
        Dim jd = rptReception.TcardView.GetRowCellValue(htt.RowHandle, "Job Description")
        s = "JobNo: " & js & vbCrLf & "Customer: " & nam & vbCrLf
        s &= "Reg: " & reg & " Vehicle: " & mod1 & vbCrLf
        ' Status codes up to 2 show the date as "Due In", and higher codes show it as "Due Out".
        ' For example, StatusCode 2 gives "Due In: " and 3 gives "Due Out: ".
        If sts <= 2 Then s &= "Due In: " Else s &= "Due Out: "
        s &= dts
        s &= vbCrLf & cmt
        s &= vbCrLf & jd
        e.Info = New DevExpress.Utils.ToolTipControlInfo(htt, s)
    End Sub
#End Region
    Private Sub FrmWorkshopReception_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub
    Private Sub BtnMyJobsOnly_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMyJobsOnly.ItemClick
        ' The button holds no state of its own; it only flips the checkbox, so the checkbox stays
        ' the single source of the filter setting.
        If chkMyJobsOnly.Checked = True Then
            chkMyJobsOnly.Checked = False
        Else
            chkMyJobsOnly.Checked = True
        End If
        Exit Sub
    End Sub

    Private Sub BtnTodaysJobsOnly_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTodaysJobsOnly.ItemClick
        If chkFilterToday.Checked = True Then
            chkFilterToday.Checked = False
        Else
            chkFilterToday.Checked = True
        End If
        Exit Sub
    End Sub

    Private Sub BtnFilterAwaitingParts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFilterAwaitingParts.ItemClick
        If chkFilterPartsOnly.Checked = True Then
            chkFilterPartsOnly.Checked = False
        Else
            chkFilterPartsOnly.Checked = True
        End If
        Exit Sub
    End Sub
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Using quote As New frmWorkshopQuotation
            ' A fresh Customer goes through SearchCustomer before being handed to the dialog,
            ' which then opens as a new quotation with the convert button shown.
            Dim QCustomer As Customer = New Customer()
            QCustomer.SearchCustomer("")

            quote.Customer = QCustomer
            quote.IsNewQuotation = True
            quote.btnConvert.Visible = True
            quote.ShowDialog()
        End Using
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Using quote As New frmWorkshopQuotation
            ' Opens the quotation dialog for an existing quotation, with no customer supplied and
            ' the convert button visible.
            quote.IsNewQuotation = False
            quote.btnConvert.Visible = True
            quote.ShowDialog()
        End Using
    End Sub

#Region "VHC Search"

    Private Sub InitVhcSearchBox()
        _vhcSearchBox.Properties.NullValuePrompt = "Search reg, customer, model..."
        _vhcSearchBox.Properties.NullValuePromptShowForEmptyValue = True
        ' The search box takes the top 30 pixels of the VHC tab, so the kanban report is moved to
        ' start at 30 and shortened to leave a 5-pixel bottom margin.
        _vhcSearchBox.Size = New Size(400, 30)
        _vhcSearchBox.Location = New Point(9, 0)
        TabVhcJobs.Controls.Add(_vhcSearchBox)

        VhcKanbanReport1.Top = 30
        VhcKanbanReport1.Height = TabVhcJobs.Height - 35

    End Sub

    Private Sub _vhcSearchBox_EditValueChanged(sender As Object, e As EventArgs) Handles _vhcSearchBox.EditValueChanged
        ApplyVhcSearch()
    End Sub

    Private Sub ApplyVhcSearch()
        ' Until the VHC jobs have been loaded, typing in the box changes nothing.
        If _allVhcJobs Is Nothing Then Exit Sub
        ' A Nothing text becomes an empty string, and trimming plus lowercasing make the match
        ' case-insensitive. For example, "  AB12 " becomes "ab12" and matches a RegNo of
        ' "AB12CDE".
        Dim q = If(_vhcSearchBox.Text, "").Trim().ToLower()
        If q = "" Then
            ' An empty query restores the full list.
            VhcKanbanReport1.ReportData = _allVhcJobs
        Else
            ' A job is kept when the query occurs in any of RegNo, CustomerName, Model or
            ' JobNumber. The result is a new list, and _allVhcJobs itself is never altered.
            VhcKanbanReport1.ReportData = (From i In _allVhcJobs Where i.RegNo.ToLower().Contains(q) OrElse i.CustomerName.ToLower().Contains(q) OrElse i.Model.ToLower().Contains(q) OrElse i.JobNumber.ToLower().Contains(q)).ToList()
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Clicking either the panel or its label jumps to the bookings-for-approval tab.
    ''' </summary>
    Private Sub pnlWarningsBookings_Click(sender As Object, e As EventArgs) Handles pnlWarningsBookings.Click, lblBookingsWarning.Click
        tabControl1.SelectedTabPage = tabBookingsforApproval
    End Sub
    Private Sub pnlWarningsVHC_Click(sender As Object, e As EventArgs) Handles pnlWarningsVHC.Click, lblVhcWarnings.Click
        tabControl1.SelectedTabPage = TabVhcJobs
    End Sub

    Private Sub pnlFollowups_Click(sender As Object, e As EventArgs) Handles pnlFollowups.Click
        tabControl1.SelectedTabPage = tabFollowUpsNew
    End Sub

    Private Sub pnlWarningsVHC_Paint(sender As Object, e As PaintEventArgs) Handles pnlWarningsVHC.Paint

    End Sub

    Private Sub btnWorkshopControl_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorkshopControl.ItemClick


        ' Disabling the button means the controller tab is added at most once per form instance.
        btnWorkshopControl.Enabled = False
        _WorkshopControl = New DevExpress.XtraTab.XtraTabPage

        ' Create the DmsReact screen
        _ControlScreen = New DorleVo.DmsReact()
        _ControlScreen.DmsDataControl = dms
        ' Set dock property to fill the tab page
        _ControlScreen.Dock = DockStyle.Fill
        _WorkshopControl.Text = "Controller"

        ' Add the DmsReact screen to the tab page
        _WorkshopControl.Controls.Add(_ControlScreen)


        ' Mode and Routing are set after the screen has been placed on the tab page and before
        ' that page is added to the tab control.
        _ControlScreen.Mode = "LOCAL"
        _ControlScreen.Routing = "workshopcontroller"

        ' Add the new WorkshopControl tab page to the tab control
        tabControl1.TabPages.Add(_WorkshopControl)

        ' Selects the newly added page by identity so the controller opens immediately.
        For Each page In tabControl1.TabPages
            If page Is _WorkshopControl Then
                tabControl1.SelectedTabPage = page
            End If
        Next

        dms.RefreshControls()

    End Sub


    Private Sub tabControl1_Click(sender As Object, e As EventArgs) Handles tabControl1.Click

    End Sub






    Private Sub lstCategory_DmsChanged()


    End Sub
    Private Sub cbEnablePreview_CheckedChanged(sender As Object, e As EventArgs) Handles cbEnablePreview.CheckedChanged
        savePreviewCheck()
    End Sub
    Private Sub savePreviewCheck()
        ' The preview setting applies to the sales work grid and is saved as "1" or "0" in the
        ' PreviewCheck record, which is written straight away.
        rptSalesWork.GridView1.OptionsView.ShowPreview = cbEnablePreview.Checked
        If cbEnablePreview.Checked Then
            dms.data("PreviewCheck", 1, 0, 0) = "1"
        Else
            dms.data("PreviewCheck", 1, 0, 0) = "0"
        End If
        dms.WriteRecord("PreviewCheck")

    End Sub

    ''' <summary>
    ''' Each tick awaits the same table reload that load performs, with False as the argument.
    ''' </summary>
    Private Async Sub AutoRefresh() Handles Timer.Tick
        Await OnTimedEvent()
    End Sub

    Async Function OnTimedEvent() As Task
        Await PopulateTableAsync(False)
    End Function
    Private Async Sub FrmWorkshopReception_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        QutationsWS.Visible = False
        ' Privilege 12003 decides whether appointment sales can be used; the button is explicitly
        ' disabled otherwise.
        If dmsuser.HasPrivilege("12003") Then
            btnAppointmentSales.Enabled = True
        Else
            btnAppointmentSales.Enabled = False
        End If

        If dmsuser.HasLicence("QUOTATION") Then
            QutationsWS.Visible = True
        End If

        If dmsuser.HasLicence("CONTROLLER_TEMP") Then
            btnWorkshopControl.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If

        rptReception.TcardView.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Center

        ' DiaryDate is set to the current date from clsDmsData, and Filters is created, before any
        ' of the populate calls run.
        dms.CreateRecordOnly("DiaryDate")
        dms.data("DiaryDate", 1, 0, 0) = DorleVo.clsDmsData.[Date]()
        dms.CreateRecordOnly("Filters")
        Await PopulateControlFollowUps()

        Await PopulateTableAsync(False)
        ' The toggle switch is clicked only after the first table load has finished.
        ToggleSwitch1.PerformClick()
        Await SetUpVhc()

        ' OpenOnVhcTab is honoured only if the VHC tab is visible.
        If OpenOnVhcTab AndAlso TabVhcJobs.PageVisible = True Then
            tabControl1.SelectedTabPage = TabVhcJobs
        End If
        ' The timer starts after every await above has completed, so no automatic refresh can
        ' begin before the initial load is done.
        Timer.Start()

    End Sub


    Private Async Function PopulateControlFollowUps() As Task(Of Task())
        Try
            dms.CreateRecordOnly("Tiles")
            ' The Tiles record is replaced by the result of WIN.WORKS.FOLLOWUP.REPORT, which is
            ' called with the enq record as input.
            dms.record("Tiles") = Await dms.CallProgAsync("WIN.WORKS.FOLLOWUP.REPORT", dms.record("enq"))

            Dim newtbl = dms.BuildDataSet("Tiles").Tables(0)
            Dim ta = newtbl.DefaultView
            TileView.DataSource = ta
            ' The label shows the Tiles count minus 2, and only when the count exceeds 2. For
            ' example, a count of 5 shows "Follow Ups: 3", while 2 or fewer leaves the label
            ' blank.
            If dms.Dcount("Tiles", 0, 0) > 2 Then
                lbFollowups.Text = "Follow Ups: " & dms.Dcount("Tiles", 0, 0) - 2
                lbFollowups.ForeColor = Color.White
            Else

                lbFollowups.Text = ""
            End If
            ' The panel turns red whenever the label has text and is transparent when the label is
            ' blank.
            If lbFollowups.Text <> "" Then
                pnlFollowups.BackColor = Color.Red
            Else
                pnlFollowups.BackColor = Color.Transparent
            End If
        Catch ex As Exception
            ' Shown on the label, not in a box: the auto-refresh timer reloads this every 90 seconds.
            WriteDiagnostics("frmWorkshopReception.vb_PopulateControlFollowUps - Error: " & ex.Message, Nothing)
            lbFollowups.Text = "Follow ups could not be loaded"
        End Try
    End Function





End Class
