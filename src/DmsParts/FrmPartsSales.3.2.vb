' Runs the form's start-up sequence. It shows quotation buttons when the user has that licence,
' clears the screen, runs the daily stock check, and then recalls either an order or a workshop
' quote. Errors are logged instead of being raised. After that it builds a job list on the job
' card tab and starts the pick-list timer. With a VHC licence, it also creates the vhc records and
' loads the VHC jobs waiting to be priced asynchronously.
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Public Class FrmPartsSales

    ''' <summary>
    ''' Being Async Sub, the handler returns to the form at the final Await, and the VHC job list
    ''' fills in afterwards.
    ''' </summary>
    Private Async Sub frmPartsSales_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Const MEMBER_NAME As String = "_Load"

        Dim extra As String = "Enter " & MEMBER_NAME & "()"

        If dmsuser.HasLicence("QUOTATION") Then
            RetWSQ.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            CompliteWS.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        Try

            ' The screen is reset before any retrieval, so a recalled order or quote loads into
            ' empty fields. An order number takes precedence over a workshop quote id.
            ResetScreen()
            RibbonControl1.SelectedPage = RibbonPage1

            Parts.CheckDailyStockCheck()

            If _orderNo <> "" Then
                ' Retrieve order
                RetrieveOrder(Me.OrderNo, 0)
            Else
                If Not String.IsNullOrEmpty(_workshopQuoteId) Then
                    ' Retrieve quote
                    Me.RetrieveQuotation(_workshopQuoteId)
                End If
            End If

        Catch ex As Exception
            ' The message is appended with the AM delimiter, so the Split in Finally logs it as a
            ' separate entry after the entry text.
            extra &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
        Finally
            LogMemberEvents(CLSID, MEMBER_NAME, extra.Split(AM))
            WriteDiagnostics("in " & MEMBER_NAME & "() event", Nothing)
        End Try

        ' This setup sits outside the Try, so it runs even when loading the order or quote failed.
        _jl = New PrilaTec.DmsJobList
        _jl.DmsDataControl = dms
        _jl.Top = 80
        _jl.Height = TabJobcard.Height - 130
        _jl.Width = TabJobcard.Width - 50
        _jl.Left = 25
        _jl.TechniciansOnly = True
        _jl.Anchor = AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Left
        _jl.RecordName = "JobCard"
        TabJobcard.Controls.Add(_jl)
        ShowPickListCount()
        TmrPickListItems.Enabled = True
        SetupPickListTable()

        Await SetupAutoVhc()
    End Sub


    Private Async Function SetupAutoVhc() As Task
        ' Either licence enables the VHC pricing buttons and the records that
        ' AddCarpataPartToVhcItem writes into.
        If dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC") Then
            'This should be created in the form load method
            dms.CreateRecordOnly("vhc")
            dms.CreateRecordOnly("vhcSaveResult")
            BtnSelectVhcJob.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BtnCompleteVhcJob.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Await PopulateVhcsToBePriced()
        End If
    End Function
    Private Async Function PopulateVhcsToBePriced() As Task
        dms.CreateRecordOnly("listJobsParams")
        ' The parameters are the user's branch, today's date and the flag "1". The totals are
        ' recalculated only after the list has been populated.
        dms.data("listJobsParams", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.data("listJobsParams", 2, 0, 0) = clsDmsData.Date()
        dms.data("listJobsParams", 3, 0, 0) = "1"
        Await RptVhcJobs.PopulateCallAsync("WIN.WORKS.LIST.VHC.JOBS", dms.record("listJobsParams"), False)
        CalculateTotVhcToBePriced()
    End Function

    Private Async Function PopulateServiceHistory() As Task
        If Not _jobNo Is String.Empty Then
            dms.CreateRecordOnly("serviceHistoryParams")
            ' Reads the job record by _jobNo and passes its field 1 (first value) and field 2 as
            ' the service history query parameters.
            dms.CreateRecord("FL20", "WORKS.DATA", _jobNo, clsDmsData.ReadAction.jDefault)
            dms.data("serviceHistoryParams", 1, 0, 0) = dms.data("FL20", 1, 1, 0)
            dms.data("serviceHistoryParams", 2, 0, 0) = dms.data("FL20", 2, 0, 0)
            Await rptServiceHistory.PopulateCallAsync("WIN.GET.SERVICE.HISTORY", dms.record("serviceHistoryParams"), False)
        End If

    End Function

End Class
