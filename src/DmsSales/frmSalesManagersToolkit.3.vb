' Event handlers for the sales manager toolkit form. Selecting a row in today's enquiries grid
' either opens an enquiry or acts on a diary activity read into the shared "Activity" record.
' Ribbon buttons open modal dialogs. LoadData fills the enquiry log or today's grid once per tab,
' guarded by the _allLoaded and _todaysLoaded flags. BarButtonItem1 clears both flags before
' creating an enquiry, so the EnquiryClosed event reloads fresh data. CRM statistics are requested
' with the ReportStyle index and dates held in the "CrmStats" record, and the date range controls
' appear only for style index 4.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia
Imports DmsObjects
Imports GalnoTra

Partial Public Class frmSalesManagersToolkit

    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The first character of the Type column decides the action. For A, E and B it opens the
    ''' enquiry whose id is in column 0, as a manager. For T the rest of Type is a MESSAGES key, so
    ''' "T4711" gives key "4711". Any other first letter does nothing, and every exception is only
    ''' logged to diagnostics.
    ''' </summary>
    Private Sub rptTodaysEnquiries_RowSelected(RowNo As Integer) Handles rptTodaysEnquiries.RowSelected

        Try

            Dim clsenq As JalriTo.Enquiry
            Dim clscust As JalriTo.Customer
            Dim clsMessage As DmsDiary.Message
            Dim strValuationPx As String
            Dim strEnquiryType As String


            ' An empty Type value makes Substring throw, and the outer Catch logs it.
            strEnquiryType = rptTodaysEnquiries(RowNo, "Type").ToString.Substring(0, 1)
            Select Case strEnquiryType
                Case "A"
                    clsenq = New JalriTo.Enquiry
                    clsenq.RetrieveEnquiryAsManager(CInt(rptTodaysEnquiries(RowNo, 0)))
                Case "E"
                    clsenq = New JalriTo.Enquiry
                    clsenq.RetrieveEnquiryAsManager(CInt(rptTodaysEnquiries(RowNo, 0)))
                Case "B"
                    clsenq = New JalriTo.Enquiry
                    clsenq.RetrieveEnquiryAsManager(CInt(rptTodaysEnquiries(RowNo, 0)))

                Case "T"
                    'a todo item 

                    clsMessage = New DmsDiary.Message
                    clscust = New JalriTo.Customer

                    Dim strKey As String
                    Dim strMthCode As String

                    ' Remove(0, 1) drops the leading "T" marker and keeps the rest as the activity
                    ' key. MustExist requires that record to be present.
                    strKey = New String(rptTodaysEnquiries(RowNo, "Type").ToString.Remove(0, 1))
                    dms.createrecord("Activity", "MESSAGES", strKey, clsDmsData.ReadAction.MustExist)
                    ' Field 1 of the activity is a method code that selects the handling below.
                    strMthCode = dms.data("Activity", 1)

                    Select Case strMthCode
                        Case "11"
                            clsMessage.ViewTask(strKey)

                        Case "20" 'change order

                            ' When field 14 is empty there is no linked order. The activity is
                            ' deleted, and then the customer in field 7, value 1, is displayed
                            ' instead.
                            If dms.data("Activity", 14) = "" Then
                                strValuationPx = dms.data("Activity", 7, 1)
                                If IsNothing(clscust) Then
                                    clscust = New JalriTo.Customer
                                End If
                                DeleteActivity(strKey)
                                clscust.DisplayCustomer(strValuationPx)
                                Exit Select
                            End If

                            ' DmsSalesOrder.SalesOrder is loaded by name and called late-bound.
                            ' Because the Catch does not exit, the activity is deleted even when
                            ' loading or approval display fails.
                            Try
                                Dim ofunc As New Functions
                                Dim otype As Object
                                otype = ofunc.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder")
                                otype.retrieveapproval(dms.data("Activity", 14))
                            Catch ex As Exception
                                DmsMsgbox("Error : " & Err.Description)
                            End Try
                            DeleteActivity(strKey)

                        Case "21" 'workshop job
                            ' Answering No leaves the reminder untouched and does nothing else.
                            If DmsMsgbox("Display Job (and clear reminder)?", MsgBoxStyle.YesNo, "Display Workshop Job") = MsgBoxResult.No Then
                                Exit Select
                            End If

                            ' Field 16 holds the workshop job reference. When it is empty, the
                            ' handler falls back to showing the customer and clearing the
                            ' activity, as code 20 does.
                            If dms.data("Activity", 16) = "" Then
                                strValuationPx = dms.data("Activity", 7, 1)
                                If IsNothing(clscust) Then
                                    clscust = New JalriTo.Customer
                                End If
                                DeleteActivity(strKey)
                                clscust.DisplayCustomer(strValuationPx)
                                Exit Select
                            End If

                            ' Any failure loading or displaying the job is reported to the user,
                            ' and the reminder is then kept.
                            Try
                                Dim ofunc As New Functions
                                Dim otype As Object
                                otype = ofunc.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard")
                                otype.DisplayJobProgress(dms.data("Activity", 16))
                            Catch ex As Exception
                                DmsMsgbox("Error : " & ex.Message)
                                Exit Select
                            End Try

                            DeleteActivity(strKey)

                        Case Else
                            ' When field 17 holds an enquiry id, the enquiry is opened and the
                            ' activity is kept. Otherwise a contact is created for the customer in
                            ' field 7, and the activity is deleted only when CreateContact returns
                            ' True.
                            If dms.data("Activity", 17) <> "" Then
                                Dim clsEnquiry As New JalriTo.Enquiry
                                clsEnquiry.RetrieveEnquiry(dms.data("Activity", 17))
                            Else
                                strValuationPx = dms.data("Activity", 7, 1)
                                If IsNothing(clscust) Then
                                    clscust = New JalriTo.Customer
                                End If
                                clscust.CustomerId = strValuationPx
                                If clscust.CreateContact(strValuationPx) Then
                                    DeleteActivity(strKey)
                                End If
                            End If
                    End Select
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_rptTodaysEnquiries_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After the branch changes, only this form's status bar is refreshed, and the user is warned
    ''' that other open windows keep the old branch.
    ''' </summary>
    Private Sub btnChangeBranch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        dmsuser.ChangeBranch()
        PopulateStatusBar()
        DmsMsgbox("All open windows will not reflect the change in branch unless closed and reopened", MsgBoxStyle.Information, "Branch Change")
    End Sub

    Private Sub btnAuthoriseInternal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuthoriseInternal.ItemClick
        Try
            Using oFrmAuth As New frmSalesLedgerAuthoriseInternal(True)
                oFrmAuth.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_btnAuthoriseInternal_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPerformanceBoard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerformanceBoard.ItemClick
        Try
            Using oFrmPerformanceBoard As New JalriTo.frmEnquiryPerformanceBoard
                oFrmPerformanceBoard.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_btnPerformanceBoard_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAppraisalSearch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAppraisalSearch.ItemClick
        Try
            Using clsVehicle As New QualaVel.Vehicle
                clsVehicle.ShowAppraisalSearch()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_btnAppraisalSearch_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            ' This dialog is not wrapped in Using. It is disposed explicitly after ShowDialog
            ' returns.
            Dim frmEnquiryFollowUp As New QualaVel.frmPxEnquiryReport
            frmEnquiryFollowUp.ShowDialog()
            frmEnquiryFollowUp.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_BarButtonItem3_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnTestDriveLog_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTestDriveLog.ItemClick
        Try
            Using oFrm As New frmSalesTestDriveLog
                oFrm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_btnTestDriveLog_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEmailTemplates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailTemplates.ItemClick
        Try
            showTemplateEmailEditor()
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_btnEmailTemplates_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub bntViewSalesmanCalendar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bntViewSalesmanCalendar.ItemClick
        Try
            Using oForm As New frmSalesManagerViewSalesmanCalendar
                oForm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_bntViewSalesmanCalendar_ItemClick - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Unlike its neighbours, this handler has no Try, so exceptions from the editor are not
    ''' written to diagnostics here.
    ''' </summary>
    Private Sub btnSmsTemplates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSmsTemplates.ItemClick
        Using oFrm As New frmSalesSmsTemplateEditor
            oFrm.ShowDialog()
        End Using
    End Sub

    Private Sub ReportStyle_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ReportStyle.SelectedIndexChanged
        Try

            ' Style index 4 shows the date range inputs and waits for btnCrmReport before loading.
            ' Every other index hides them and loads the statistics at once.
            If ReportStyle.SelectedIndex = 4 Then
                lblCrmDateFrom.Visible = True
                lblDateTo.Visible = True
                txtCrmDateFrom.Visible = True
                txtCrmDateTo.Visible = True
                btnCrmReport.Visible = True
            Else
                lblCrmDateFrom.Visible = False
                lblDateTo.Visible = False
                txtCrmDateFrom.Visible = False
                txtCrmDateTo.Visible = False
                btnCrmReport.Visible = False
                PopulateCrmStats()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_ReportStyle_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub


    ''--------------------------------------------------------------------------------------------
    ''   Populate Crm stats
    ''--------------------------------------------------------------------------------------------
    Private Sub btnCrmReport_Click(sender As System.Object, e As System.EventArgs) Handles btnCrmReport.Click
        PopulateCrmStats()
    End Sub


    Private Sub BarButtonItem4_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        Using OFrm As New frmPayLinkRefundReport(frmPayLinkRefundReport.ReportType.Sales)


            OFrm.ShowDialog()

        End Using
    End Sub


    Private Sub BtnForce24UpdateResults_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnForce24UpdateResults.ItemClick

        Using Oform As New FrmForce24UpdateResults


            Oform.ShowDialog()
        End Using


    End Sub

    ''' <summary>
    ''' The button is only ever made visible, and only when the FORCE24 licence is present.
    ''' Otherwise it keeps whatever visibility it already had.
    ''' </summary>
    Private Sub SetForce24ReportButtonVisibility()

        If dms.hasLicence("FORCE24") Then
            BtnForce24UpdateResults.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If

    End Sub

    Private Sub btnsetupIncomingMail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnsetupIncomingMail.ItemClick
        Using oform As New frmsetupIncomingMail
            oform.ShowDialog()
        End Using
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Using Oform As New frmSalesTriggerSetup
            Oform.ShowDialog()
        End Using
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Using og As New frmSalesManagerAppraisalConfigure
            og.ShowDialog()
        End Using
    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnKpi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKpi.ItemClick
        Using Oform As New frmSalesKpis
            Oform.ShowDialog()
        End Using
    End Sub

    Private Sub btnVehPriceAuditReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVehPriceAuditReport.ItemClick
        Try
            ' The report object is typed as Object, so this call is late-bound, and any failure is
            ' reported to the user and written to diagnostics.
            _vehicleReports.DisplayPriceAuditReport()
        Catch ex As Exception
            DmsMsgbox("Error : " & ex.Message)
            WriteDiagnostics("frmSalesManagersToolkit_btnVehPriceAuditReport_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The selected tab's Name chooses which grid to fill. Each grid is loaded at most once until
    ''' its flag is cleared. A parameter record "tmp" is built with the staff number in field 2 and
    ''' "1" in field 5. Because this is Async Sub, callers do not wait for the grid to finish.
    ''' </summary>
    Public Async Sub LoadData()
        Try
            Select Case TabControl2.SelectedTabPage.Name
                Case "tabEnquiryManager"
                    If _allLoaded Then
                        Exit Sub
                    End If
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
                    dms.data("tmp", 5, 0, 0) = "1"
                    ' For the full log, the current-only filter goes in field 4. For today's list,
                    ' field 4 carries the date, so the filter moves to field 6.
                    If chkCurrentOnly.Checked Then
                        dms.data("tmp", 4, 0, 0) = "1"
                    End If
                    Await rptEnquiryLog.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", dms.get_record("tmp"), False)
                    ApplyFormatting(1)
                    ' The flag is set only after population and formatting succeed. An exception
                    ' leaves it False, so the next call tries again.
                    _allLoaded = True

                Case "tabToday"
                    If _todaysLoaded Then
                        Exit Sub
                    End If
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
                    dms.data("tmp", 4, 0, 0) = _currentdate
                    dms.data("tmp", 5, 0, 0) = "1"
                    If chkCurrentOnly.Checked Then
                        dms.data("tmp", 6, 0, 0) = "1"
                    End If
                    Await rptTodaysEnquiries.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG.TODAY", dms.get_record("tmp"), False)
                    ApplyFormatting(2)
                    _todaysLoaded = True

                Case "tabCRM"
                    ' Assigning the index raises SelectedIndexChanged when the value actually
                    ' changes, and index 0 then loads the CRM statistics through PopulateCrmStats.
                    ReportStyle.SelectedIndex = 0
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmSalesManagersToolkit_loaddata - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A parameter record is built without reading storage. It holds the staff number, the
    ''' ReportStyle index as text, and the from/to values copied from fields 1 and 2 of "CrmStats".
    ''' This record feeds WIN.CRM.SALESMAN.STATS. For example, index 2 sends "2" in field 2.
    ''' </summary>
    Private Async Sub PopulateCrmStats()
        dms.createrecord("Temp", "PARAMETERS", "JUNK", clsDmsData.ReadAction.NoRead)
        dms.data("Temp", 1, 0, 0) = dmsuser.StaffNo
        dms.data("Temp", 2, 0, 0) = CStr(ReportStyle.SelectedIndex)
        dms.data("Temp", 3, 0, 0) = dms.data("CrmStats", 1, 0, 0)
        dms.data("Temp", 4, 0, 0) = dms.data("CrmStats", 2, 0, 0)
        Await rptCrmStats.PopulateCallAsync("WIN.CRM.SALESMAN.STATS", dms.get_record("Temp"), False)
    End Sub

    ''' <summary>
    ''' Both load flags are cleared before the enquiry is created. When EnquiryClosed then calls
    ''' LoadData, the selected tab is queried again instead of being skipped.
    ''' </summary>
    Private Async Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Using clsEnquiry As New JalriTo.Enquiry
            _allLoaded = False
            _todaysLoaded = False
            AddHandler clsEnquiry.EnquiryClosed, AddressOf LoadData
            Await clsEnquiry.CreateEnquiryAsManagerAsync()
        End Using
    End Sub


End Class
