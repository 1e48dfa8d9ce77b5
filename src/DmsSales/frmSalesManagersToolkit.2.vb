' Drives a sales manager's toolkit form: toolbar buttons open reports and dialogs, and enquiry
' grids are coloured and reloaded. The Shown handler sets `_currentdate`, ticks the current-only
' filter, creates the shared `_vehicleReports` instance and sets the Force24 button's visibility.
' Several report buttons call into `_vehicleReports`, so they rely on Shown having run first.
' Refresh actions clear the `_allLoaded` and `_todaysLoaded` flags before calling `LoadData`, so
' both enquiry tabs are fetched again. Most launchers catch exceptions and write them to
' diagnostics rather than letting them reach the user.
Imports DmsNavigator.Common
Imports Navigator.Core.Common
Imports Navigator.Toolkit.Common

Partial Public Class frmSalesManagersToolkit
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Does nothing; all start-up work happens in the Shown handler instead.
    ''' </summary>
    Private Sub frmSalesManagersToolkit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' A `reportIndex` of 1 formats `rptEnquiryLog`; any other value formats `rptTodaysEnquiries`.
    ''' Each rule colours the named column when its criteria expression is true, with foreground
    ''' colour first and background colour second.
    ''' </summary>
    Private Sub ApplyFormatting(reportIndex As Integer)
        Dim nDate As String
        Dim NowDate As Date
        If reportIndex = 1 Then
            NowDate = DateAndTime.Now
            ' '#' and '-' are not date specifiers, so they are copied as literal text. The result
            ' has the shape #MM-dd-yyyy#, with the '#' delimiters marking a date literal inside
            ' the criteria strings below.
            nDate = NowDate.ToString("#MM-dd-yyyy#")
            'Foreground And background
            rptEnquiryLog.SetConditionalFormatting("Type", "StartsWith([Type], 'E')", Color.White, Color.SteelBlue, True)
            ' Type cells are coloured by their first letter only, so any value starting with T
            ' gets this style whatever follows.
            rptEnquiryLog.SetConditionalFormatting("Type", "StartsWith([Type], 'T')", Color.Black, Color.LightSteelBlue, True)
            rptEnquiryLog.SetConditionalFormatting("Type", "StartsWith([Type], 'Z')", Color.Black, Color.LightGray, True)
            rptEnquiryLog.SetConditionalFormatting("Type", "StartsWith([Type], 'F')", Color.Black, Color.LightGreen, True)
            ' Next Contact values earlier than today's date, together with the first clause, show
            ' white on orange-red as overdue. The date is spliced directly into the expression
            ' text.
            rptEnquiryLog.SetConditionalFormatting("Next Contact", "[Next Contact] !=? And [Next Contact] <" & nDate & "", Color.White, Color.OrangeRed, True)
            ' A Next Contact equal to today's date shows white on forest green. The enquiry-log
            ' tab gets these two date rules; the today's-enquiries tab does not.
            rptEnquiryLog.SetConditionalFormatting("Next Contact", "[Next Contact] ==" & nDate & "", Color.White, Color.ForestGreen, True)
        Else
            rptTodaysEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'E')", Color.White, Color.SteelBlue, True)
            ' On the today's-enquiries tab, B-type rows share the E colours. The enquiry-log tab
            ' has no rule for B.
            rptTodaysEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'B')", Color.White, Color.SteelBlue, True)
            rptTodaysEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'T')", Color.Black, Color.LightSteelBlue, True)
            rptTodaysEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'Z')", Color.Black, Color.LightGray, True)
            rptTodaysEnquiries.SetConditionalFormatting("Type", "StartsWith([Type], 'F')", Color.Black, Color.LightGreen, True)
        End If
    End Sub

    ''' <summary>
    ''' Sends the signed-in staff number and the activity reference to the host program, which
    ''' removes the activity. Failures are only logged, so callers cannot tell whether the removal
    ''' happened.
    ''' </summary>
    Private Sub DeleteActivity(Ref As String)
        Try
            dms.CreateRecordOnly("tmp")
            ' Field 1 of the "tmp" record holds the staff number and field 2 holds the reference.
            ' `CallProg` receives the whole record built here.
            dms.data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("tmp", 2, 0, 0) = Ref
            dms.CallProg("WIN.STAFF.REMOVE.ACTIVITY", dms.record("tmp"))
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_DeleteActivity - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub showTemplateEmailEditor()
        ' The editor is modal. `Using` disposes it once the dialog closes.
        Using form As New frmSalesEmailTemplateEditor()
            form.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this has no Try, so an exception here propagates to the button
    ''' handler.
    ''' </summary>
    Private Sub DisplayStockList()
        _vehicleReports.DisplaySalesManagersStockAnalysis()
    End Sub

    Private Sub DisplayDebtorsList()
        Try
            _vehicleReports.DisplayDebtorsList()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_DisplayDebtorsList - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DisplayProfitReport()
        Try
            _vehicleReports.DisplayProfitReport()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_DisplayProfitReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DisplayPipelineProfitReport()
        Try
            _vehicleReports.DisplayPipelineProfitReport()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_DisplayPipelineProfitReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DisplayShowroomLog()
        Try
            Using ToolkitSales As New DmsSalesToolkit()
                ToolkitSales.DisplayShowroomLog()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_DisplayShowroomLog - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub EnquiryLog()
        ' Opens the manager's view of the enquiry log for the signed-in staff number. There is no
        ' Try around it.
        Using Enquiry As New JalriTo.Enquiry
            Enquiry.ShowManagersEnquiryLog(TalvoTia.frmDmsBase.dmsuser.StaffNo)
        End Using
    End Sub

    Private Sub ViewOutstandingOrders()
        Try
            ' Builds its own `VehicleReports` instead of using `_vehicleReports`, so these filters
            ' do not affect the shared instance. The three settings restrict the list to sold,
            ' not-closed orders for the current staff number.
            Dim VehicleInstance As New QualaVel.VehicleReports()
            VehicleInstance.Sold = True
            VehicleInstance.NotClosed = True
            VehicleInstance.SalesmanNo = TalvoTia.frmDmsBase.dmsuser.StaffNo
            VehicleInstance.DisplayManagersSalesOrders()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_ViewOutstandingOrders - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ShowKpis()
        Using Kpis As New frmSalesKpis
            Kpis.ShowDialog()
        End Using
    End Sub

    Private Sub PreApproveDeal()
        Try
            Using apprv As New DmsSalesOrder.Approval
                apprv.Display()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_PreApproveDeal - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PrepReport()
        Try
            _vehicleReports.DisplayPrepReport()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_PrepReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SalesOrder()
        Try
            ' Opens the sales-order approval display; the order object is disposed when it
            ' returns.
            Using Orders As New DmsSalesOrder.SalesOrder
                Orders.DisplayApproval()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_SalesOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Customer()
        Try
            Dim CustomerInstance As New JalriTo.Customer
            CustomerInstance.ViewCustomer()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_Customer - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmSalesManagersToolkit_Shown() Handles Me.Shown
        Try
            ' The DMS date is kept as a string in `_currentdate` for later use by the form.
            _currentdate = CStr(DorleVo.clsDmsData.Date())
            chkCurrentOnly.Checked = True
            ' The shared reports instance is created here. Before Shown runs, handlers that call
            ' `_vehicleReports` would have nothing to call.
            _vehicleReports = New QualaVel.VehicleReports()
            SetForce24ReportButtonVisibility()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_frmCrmStats_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every tab page change. The loaded flags are left as they are, unlike the two refresh
    ''' handlers, which clear both flags before loading.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedPageChanged
        LoadData()
    End Sub

    Private Sub chkCurrentOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkCurrentOnly.CheckedChanged
        ' Changing the filter clears both flags, so `LoadData` fetches both tabs again under the
        ' new setting.
        _allLoaded = False
        _todaysLoaded = False
        LoadData()
    End Sub

    Private Sub rptEnquiryLog_RowSelected(RowNo As Integer) Handles rptEnquiryLog.RowSelected
        Try
            Using Enquiries As New JalriTo.Enquiry()
                ' Column 0 holds the enquiry number; an empty cell means there is nothing to open.
                If rptEnquiryLog(RowNo, 0) <> "" Then
                    ' `CInt` followed by `CStr` normalises the number, so "0042" is passed as
                    ' "42". A non-numeric cell throws here and is caught and logged below.
                    Enquiries.RetrieveEnquiryAsManager(CStr(CInt(rptEnquiryLog(RowNo, 0))))
                End If
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_rptEnquiryLog_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStockList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        DisplayStockList()
    End Sub

    Private Sub btnDebtors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDebtors.ItemClick
        DisplayDebtorsList()
    End Sub

    Private Sub btnProfitReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProfitReport.ItemClick
        DisplayProfitReport()
    End Sub

    Private Sub btnOrderBook_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrderBook.ItemClick
        ViewOutstandingOrders()
    End Sub

    Private Sub btnQuotations_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnQuotations.ItemClick
        PreApproveDeal()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        EnquiryLog()
    End Sub

    Private Sub btnShowroomLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowroomLog.ItemClick
        DisplayShowroomLog()
    End Sub

    Private Sub btnCustomers_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomers.ItemClick
        Customer()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnCancelledOrders_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancelledOrders.ItemClick
        Try
            ' Uses the shared `_vehicleReports` instance created in Shown.
            _vehicleReports.DisplayCancelledOrderReport()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_btnCancelledOrders_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPreReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreReport.ItemClick
        PrepReport()
    End Sub

    Private Sub btnPipelineProfitReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPipelineProfitReport.ItemClick
        DisplayPipelineProfitReport()
    End Sub

    ''' <summary>
    ''' Behaves like toggling the filter: both flags are cleared, then data is loaded again.
    ''' </summary>
    Private Sub btnRefreshEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshEnquiry.ItemClick
        Try
            _allLoaded = False
            _todaysLoaded = False
            LoadData()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_btnRefreshEnquiry_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptEnqStats_Click(sender As Object, e As EventArgs) Handles rptEnqStats.Click
        Try
            ' The "EnqStats" record carries only the staff number, in field 1, to the host
            ' program.
            dms.data("EnqStats", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            ' The population is asynchronous, so the Try surrounds only starting the call, not the
            ' later arrival of data into `rptEnqStats2`.
            rptEnqStats2.PopulateCallAsync("WIN.ENQUIRY.STATS", dms.record("EnqStats"), False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_rptEnqStats_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnIncomingPXReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIncomingPXReport.ItemClick
        Try
            ' The incoming PX report opens modally and is disposed when closed.
            Using form As New QualaVel.frmIncomingPxReport
                form.ShowDialog()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_btnIncomingPXReport_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAgedStockList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgedStockList.ItemClick
        Try
            ' Also relies on `_vehicleReports` from Shown. A failure is logged instead of shown.
            _vehicleReports.DisplayAgedStockList()
        Catch ex As Exception
            Me.WriteDiagnostics("frmSalesManagersToolkit_btnAgedStockList_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnHandoverDiary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHandoverDiary.ItemClick
        ' The handover calendar opens modally with a False constructor argument. It has no Try, so
        ' exceptions propagate.
        Using form As New QualaVel.frmVehicleHandoverCalendar(False)
            form.ShowDialog()
        End Using
    End Sub
End Class
