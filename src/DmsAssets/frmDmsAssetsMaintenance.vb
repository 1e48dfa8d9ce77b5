' Serves as a window container whose toolbar buttons open child windows maximized inside it. Most
' openers build a new child on every call, while ShowOutstandingPO, showMonthlyAccruals and
' showPostMaintenanceInvoice keep one window in a Static local and reuse it until it is disposed.
' DisplayAsset, ShowVehicleMaintAuthorisation, ShowVehicleMaintInvoicePosting and ShowRflAuthorise
' hand an asset number to the child; the last three first get that number from a modal asset
' search and open nothing when it comes back empty. The New and Search buttons raise a wait
' message through dms.PleaseWait, which DisplayAsset clears on both its success and failure paths.
' The shared retrying flag lets the search-first openers retry at most once after an exception.
Imports TalvoTia
Imports DorleVo
Imports PrilaTec

Public Class frmDmsAssetsMaintenance
#Region "Declarations"

    ''' <summary>
    ''' Shared by ShowVehicleMaintAuthorisation, ShowVehicleMaintInvoicePosting and
    ''' ShowRflAuthorise. It is True only while one of them is running its single retry, so an
    ''' exception inside that retry is logged without starting another one.
    ''' </summary>
    Private retrying As Boolean
    ''' <summary>
    ''' Set to True by the New button at the same time as _assetNo is set to "NEW".
    ''' </summary>
    Dim _isNew As Boolean = False
    ''' <summary>
    ''' Holds the last value the New button passed to DisplayAsset, which is the literal "NEW"
    ''' rather than a real asset number.
    ''' </summary>
    Dim _assetNo As String = String.Empty
#End Region

#Region "Form Display"
    ''' <summary>
    ''' InitializeComponent builds the designer controls, including the toolbar items whose
    ''' ItemClick events are wired to the handlers below through Handles clauses.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until this form closes, so the WindowState assignment on the next line
    ''' runs only after the dialog has returned.
    ''' </summary>
    Public Sub DmsShowDialog()
        Me.ShowDialog()
        Me.WindowState = Windows.Forms.FormWindowState.Maximized

    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each ItemClick handler below only forwards to an opener method, so any change to what a
    ''' button does belongs in that method.
    ''' </summary>
    Private Sub barbtnRflReps_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnRflReps.ItemClick
        ShowRflExpiries()
    End Sub

    Private Sub bbtnPostRfl_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnPostRfl.ItemClick
        ShowRflAuthorise()
    End Sub

    Private Sub bbtnYearReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnYearReport.ItemClick
        ShowYearReport()

    End Sub

    Private Sub barbtnTerminations_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnTerminations.ItemClick
        ShowTerminations()
    End Sub

    Private Sub btnPoReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPoReport.ItemClick
        ShowOutstandingPO()
    End Sub

    Private Sub btnPostMaintenanceInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostMaintenanceInvoice.ItemClick
        showPostMaintenanceInvoice()
    End Sub

    Private Sub barbtnPost_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPost.ItemClick
        showMonthlyAccruals()
    End Sub

    Private Sub btnAssetLocation_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAssetLocation.ItemClick
        AssetLocation()
    End Sub

    Private Sub btnSchedulesReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSchedulesReport.ItemClick
        SchedulesReport()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        MaintenanceReport()
    End Sub

    Private Sub btnSalesReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesReport.ItemClick
        SalesReport()
    End Sub


    ''' <summary>
    ''' Creates a new asset window on every call, so the same asset can be open in more than one
    ''' child at once. On an exception the error is logged, the failed window is disposed and the
    ''' wait message is cleared.
    ''' </summary>
    Private Sub DisplayAsset(AssNo As String)
        Dim frmPart As New frmDmsAssetsMaintainAsset
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmDmsAssetsMaintainAsset
            End If
            ' Setting MdiParent before Show makes the child open inside this form instead of as a
            ' separate top-level window.
            frmPart.MdiParent = Me
            frmPart.Hide()
            ' AssetNo is assigned while the window is still hidden, so the value is in place
            ' before the window first appears.
            frmPart.AssetNo = AssNo
            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            ' The wait message was raised by the caller (barBtnNew or barBtnSearch). Clearing it
            ' here, before Show, removes it before the asset window appears, and the Catch clears
            ' it again so a failure does not leave it on screen.
            dms.PleaseWaitClear()
            frmPart.Show()
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart.Dispose()
            frmPart = Nothing
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Sub barBtnNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNew.ItemClick
        _isNew = True
        ' The asset window receives the text "NEW" in place of an existing asset number.
        _assetNo = "NEW"
        ' This message stays up until DisplayAsset clears it on either its success or its failure
        ' path.
        dms.PleaseWait("Obtaining new asset number...")
        DisplayAsset(_assetNo)
    End Sub

    Private Sub barBtnSearch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSearch.ItemClick
        Dim frmSearch As New frmAssetSearch
        frmSearch.ShowDialog()
        ' Visual Basic string comparison treats Nothing the same as "", so an empty or unset
        ' AssetNo from the search skips both the wait message and the asset window.
        If frmSearch.AssetNo <> "" Then
            dms.PleaseWait("Reading asset from database...")
            DisplayAsset(frmSearch.AssetNo)
        End If

    End Sub

    Sub ShowOutstandingPO()
        ' A Static local in an instance method keeps its value across calls on this form, and its
        ' initializer runs only on the first call. Later calls therefore get the same window until
        ' it is replaced.
        Static frmPart As New frmAssetSearchPoReport
        Try
            ' Once the user closes a window opened with Show, that window reports IsDisposed, so
            ' the next call builds a new one. A window that is still open is reused and brought to
            ' the front instead.
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetSearchPoReport
            End If
            frmPart.MdiParent = Me
            ' Hiding and then showing a reused window displays it again even if it was already
            ' open.
            frmPart.Hide()
            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            ' Clearing the Static local makes the next call build a fresh instance instead of
            ' reusing the one that failed.
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub

    ''' <summary>
    ''' Same single-window pattern as ShowOutstandingPO: the form is reused until closed, and
    ''' cleared after an exception so that the next call rebuilds it.
    ''' </summary>
    Sub showMonthlyAccruals()
        Static frmPart As New frmAssetMonthlyAccrual
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetMonthlyAccrual
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()
            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub

    ''' <summary>
    ''' Same single-window pattern as ShowOutstandingPO: the form is reused until closed, and
    ''' cleared after an exception so that the next call rebuilds it.
    ''' </summary>
    Sub showPostMaintenanceInvoice()
        Static frmPart As New frmAssetPostMaintenananceInvoice
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetPostMaintenananceInvoice
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()
            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub

    Sub ShowVehicleMaintAuthorisation()
        ' The asset search is modal, so execution stops here until the user closes it. An empty
        ' AssetNo ends the method without opening anything.
        Dim frmSearch As New frmAssetSearch
        frmSearch.ShowDialog()
        If frmSearch.AssetNo <> "" Then
            Dim frmPart As New frmDmsAssetsVehMaintAuth
            Try
                ' frmPart was created just above, so a new authorisation window is opened on every
                ' call that gets an asset number.
                If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                    frmPart = New frmDmsAssetsVehMaintAuth
                End If
                frmPart.MdiParent = Me
                frmPart.Hide()
                frmPart.AssetNo = frmSearch.AssetNo
                frmPart.WindowState = FormWindowState.Maximized
                frmPart.BringToFront()
                dms.PleaseWaitClear()
                frmPart.Show()

            Catch ex As Exception
                WriteDiagnostics("Error: " & ex.Message, Nothing)
                frmPart = Nothing
                ' In a single-line If, every statement joined by a colon belongs to the Then
                ' branch, so retrying is reset only when a retry was actually made. The retry runs
                ' the whole method again, including the search dialog, so the user chooses the
                ' asset a second time. This Catch does not call PleaseWaitClear.
                If Not retrying Then retrying = True : ShowVehicleMaintAuthorisation() : retrying = False

            End Try


        End If

    End Sub

    Sub ShowVehicleMaintInvoicePosting()
        ' Follows the same search-then-open sequence as ShowVehicleMaintAuthorisation, but passes
        ' the chosen asset number to the invoice posting window.
        Dim frmSearch As New frmAssetSearch
        frmSearch.ShowDialog()
        If frmSearch.AssetNo <> "" Then
            Dim frmPart As New frmDmsAssetsVehMaintInvoicePosting
            Try
                If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                    frmPart = New frmDmsAssetsVehMaintInvoicePosting
                End If
                frmPart.MdiParent = Me
                frmPart.Hide()
                frmPart.AssetNo = frmSearch.AssetNo
                frmPart.WindowState = FormWindowState.Maximized
                frmPart.BringToFront()
                dms.PleaseWaitClear()
                frmPart.Show()

            Catch ex As Exception
                WriteDiagnostics("Error: " & ex.Message, Nothing)
                frmPart = Nothing
                ' Uses the same retrying field as the other two search-first openers, so only one
                ' nested retry can run at a time across all three. The retry shows the search
                ' dialog again.
                If Not retrying Then retrying = True : ShowVehicleMaintInvoicePosting() : retrying = False

            End Try


        End If
    End Sub

    Private Sub barbtnAuth_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnAuth.ItemClick
        ShowVehicleMaintAuthorisation()
    End Sub

    Private Sub btnSearchOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearchOrder.ItemClick
        ShowPurchaseOrderDetails()
    End Sub

    ''' <summary>
    ''' Unlike the other openers, this one does not clear the wait message. An exception is only
    ''' logged.
    ''' </summary>
    Sub ShowPurchaseOrderDetails()
        ' Each call opens a separate search window, and no asset number is passed to it.
        Dim frmPart As New frmAssetPoSearch
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetPoSearch
            End If

            frmPart.MdiParent = Me
            frmPart.Hide()
            frmPart.WindowState = FormWindowState.Maximized

            frmPart.BringToFront()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing

        End Try


    End Sub

    Private Sub barbtnPostInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnPostInvoice.ItemClick
        ShowVehicleMaintInvoicePosting()
    End Sub
    ''' <summary>
    ''' Each call opens a new window. On an exception the error is logged and the wait message is
    ''' cleared.
    ''' </summary>
    Sub ShowRflExpiries()
        Dim frmPart As New frmDmsAssetsRflExpiries
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmDmsAssetsRflExpiries
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try

    End Sub
    Private Sub ShowRflAuthorise()
        ' Follows the same search-then-open sequence as ShowVehicleMaintAuthorisation, but passes
        ' the chosen asset number to the posting window opened by the barbtnRflReps/bbtnPostRfl
        ' toolbar.
        Dim frmSearch As New frmAssetSearch
        frmSearch.ShowDialog()
        If frmSearch.AssetNo <> "" Then
            Dim frmPart As New frmDmsAssetsPostRfl
            Try
                If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                    frmPart = New frmDmsAssetsPostRfl
                End If
                frmPart.MdiParent = Me
                frmPart.Hide()
                frmPart.AssetNo = frmSearch.AssetNo
                frmPart.WindowState = FormWindowState.Maximized
                frmPart.BringToFront()
                dms.PleaseWaitClear()
                frmPart.Show()

            Catch ex As Exception
                WriteDiagnostics("Error: " & ex.Message, Nothing)
                frmPart = Nothing
                ' A failure while opening the window logs the error and reruns the method once,
                ' including the search dialog. If the retry also fails, the error is only logged.
                If Not retrying Then retrying = True : ShowRflAuthorise() : retrying = False

            End Try


        End If

    End Sub
    ''' <summary>
    ''' Each call opens a new window. On an exception the error is logged and the wait message is
    ''' cleared.
    ''' </summary>
    Sub ShowTerminations()
        Dim frmPart As New frmDmsAssetsTerminationReport
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmDmsAssetsTerminationReport
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try

    End Sub
    ''' <summary>
    ''' Each call opens a new window. On an exception the error is logged and the wait message is
    ''' cleared.
    ''' </summary>
    Private Sub ShowYearReport()
        Dim frmPart As New frmYearEndreport
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmYearEndreport
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try

    End Sub
    ''' <summary>
    ''' Opens a new location window on every call without passing an asset number. The wait message
    ''' is cleared both before Show and after a failure.
    ''' </summary>
    Sub AssetLocation()
        Dim frmPart As New frmAssetLocation
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetLocation
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub
    ''' <summary>
    ''' Opens a new schedules report window on every call. Like the other report openers, it clears
    ''' the wait message before Show and again after an exception.
    ''' </summary>
    Sub SchedulesReport()
        Dim frmPart As New frmAssetSchedulesReport
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetSchedulesReport
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub
    ''' <summary>
    ''' Opens a new maintenance report window on every call, which is the window behind the
    ''' BarButtonItem2 toolbar item. Failures are logged and the wait message is cleared.
    ''' </summary>
    Sub MaintenanceReport()
        Dim frmPart As New frmAssetMaintenanceReport
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetMaintenanceReport
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new sales report window on every call. An exception is logged, the reference is
    ''' dropped and the wait message is cleared, with no retry.
    ''' </summary>
    Sub SalesReport()
        Dim frmPart As New frmAssetSalesReport
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmAssetSalesReport
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try

    End Sub

    ''' <summary>
    ''' BarButtonItem1 leads to CreateWorkshopJob, which opens a new workshop order window each time
    ''' it is clicked.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        CreateWorkshopJob()
    End Sub
    ''' <summary>
    ''' Each call opens a new workshop request window. On an exception the error is logged and the
    ''' wait message is cleared.
    ''' </summary>
    Private Sub CreateWorkshopJob()
        Dim frmPart As New frmCreateWorkshopOrder
        Try
            If IsNothing(frmPart) OrElse frmPart.IsDisposed Then
                frmPart = New frmCreateWorkshopOrder
            End If
            frmPart.MdiParent = Me
            frmPart.Hide()

            frmPart.WindowState = FormWindowState.Maximized
            frmPart.BringToFront()
            dms.PleaseWaitClear()
            frmPart.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frmPart = Nothing
            dms.PleaseWaitClear()

        End Try
    End Sub
#End Region

End Class
