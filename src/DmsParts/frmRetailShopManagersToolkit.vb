' Hosts a retail shop manager's tools as child windows inside this ribbon form. Each ribbon button
' handler calls one opener method, which keeps its window in a Static local and either shows that
' same instance again or builds a new one once the old one is disposed or cleared. When showing
' fails, the opener logs the error (DetailedInvoiceReport does not), drops its reference and calls
' RetryOnce. RetryOnce uses the shared _retrying flag to allow at most one more attempt. The three
' order and mail-order handlers instead create a new form each time, show it modally and dispose
' it. Loading selects the first ribbon page and opens the KPI report.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports DorleVo
Imports PrideRel

Public Class frmRetailShopManagersToolkit

    ' Set while a failed open is tried once more, so that a second failure ends there instead
    ' of recursing until the stack overflows.
    Private _retrying As Boolean

    ''' <summary>
    ''' Opens a form once more after its first open failed; a failure during that retry ends there.
    ''' </summary>
    Private Sub RetryOnce(open As Action)
        ' A nested call gets here from the retried opener's own catch block while the first retry
        ' is still running. It returns at once, so a second failure stops once that catch block
        ' has run.
        If _retrying Then Exit Sub
        _retrying = True
        open()
        ' Clearing the flag after the attempt gives the next failing click its own retry. Example:
        ' a click fails and its catch calls RetryOnce, which sets the flag to True. The retry
        ' fails too, and that catch's call to RetryOnce exits at the check. The flag then returns
        ' to False.
        _retrying = False
    End Sub

    Private Sub frmRetailShopManagersToolkit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The page is selected before the report opens, so the ribbon starts on RibbonPage1.
            RibbonControl1.SelectedPage = RibbonPage1

            ' The KPI report is the first child window opened on load. KPIReport catches its own
            ' exceptions, so this catch mainly guards the page selection.
            Call KPIReport()

        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_frmRetailShopManagersToolkit_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub InvoiceReport()
        ' The initializer runs only on the first call for this toolkit instance. Later calls reuse
        ' the same form until it is disposed or the reference is cleared in the catch below.
        Static inv_report As frmInvoiceReport = New frmInvoiceReport

        Try
            ' When the user closes a child, the form is disposed, but the Static still holds that
            ' dead form. The IsDisposed test detects this, because calling Show on a disposed form
            ' raises ObjectDisposedException.
            If IsNothing(inv_report) OrElse inv_report.IsDisposed Then
                inv_report = New frmInvoiceReport
            End If

            ' Setting MdiParent keeps the window inside this form. Hiding, maximizing and showing
            ' again brings an already open instance back maximized and in front, so a second click
            ' never opens a second copy.
            With inv_report
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_InvoiceReport - Error: " & ex.Message, Nothing)
            ' Clearing the reference makes the retry build a new form instead of reusing the one
            ' that just failed.
            inv_report = Nothing
            RetryOnce(AddressOf InvoiceReport)
        End Try
    End Sub

    Private Sub DetailedInvoiceReport()

        ' As in InvoiceReport, the initializer runs once per toolkit instance, outside the Try.
        ' Any later recreation happens inside the Try below.
        Static inv_detailed As frmPartsDetailedInvoiceReport = New frmPartsDetailedInvoiceReport

        Try
            If IsNothing(inv_detailed) OrElse inv_detailed.IsDisposed Then
                inv_detailed = New frmPartsDetailedInvoiceReport
            End If

            With inv_detailed
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            ' The reference is cleared so that the single retry through RetryOnce starts from a
            ' new instance.
            inv_detailed = Nothing
            RetryOnce(AddressOf DetailedInvoiceReport)
        End Try
    End Sub

    Private Sub DisplayTillRec()
        ' The initializer and the recreation below both pass the same "10" argument, so a rebuilt
        ' window is constructed exactly like the first one.
        Static tillrec As GalnoTra.frmTillReconciliation = New GalnoTra.frmTillReconciliation("10")

        Try
            If IsNothing(tillrec) OrElse tillrec.IsDisposed Then
                tillrec = New GalnoTra.frmTillReconciliation("10")
            End If

            With tillrec
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_DisplayTillRec - Error: " & ex.Message, Nothing)
            tillrec = Nothing
            RetryOnce(AddressOf DisplayTillRec)
        End Try
    End Sub

    Private Sub ProductMaintenance()

        ' With no initializer, the Static starts as Nothing. The first call therefore takes the
        ' IsNothing branch, and the form is constructed inside the Try, where a constructor
        ' failure is logged and retried.
        Static product_maintenance As frmRetailShopProductMaintenance

        Try
            If IsNothing(product_maintenance) OrElse product_maintenance.IsDisposed Then
                product_maintenance = New frmRetailShopProductMaintenance
            End If

            With product_maintenance
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_ProductMaintenance - Error: " & ex.Message, Nothing)
            product_maintenance = Nothing
            RetryOnce(AddressOf ProductMaintenance)
        End Try
    End Sub

    Private Sub StockList()
        Static stock_list As frmRetailStockList

        Try
            ' Example: the first click builds the stock list and shows it. A second click while it
            ' is open shows that same form again. After the user closes it, IsDisposed is True and
            ' the next click builds a new list.
            If IsNothing(stock_list) OrElse stock_list.IsDisposed Then
                stock_list = New frmRetailStockList
            End If

            With stock_list
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_StockList - Error: " & ex.Message, Nothing)
            stock_list = Nothing
            RetryOnce(AddressOf StockList)
        End Try
    End Sub

    Private Sub GoodsIn()
        ' Like every opener here, this Static belongs to its own method only. Reopening goods in
        ' never affects another opener's window.
        Static goods_in As frmPartsGoodsIn

        Try
            If IsNothing(goods_in) OrElse goods_in.IsDisposed Then
                goods_in = New frmPartsGoodsIn
            End If

            With goods_in
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_GoodsIn - Error: " & ex.Message, Nothing)
            ' After a failed retry the reference stays Nothing. The next click therefore starts
            ' again from a new form and gets its own single retry.
            goods_in = Nothing
            RetryOnce(AddressOf GoodsIn)
        End Try
    End Sub

    Private Sub SalesAnalysis()
        Static sales_analysis As frmRetailSalesAnalysis

        Try
            If IsNothing(sales_analysis) OrElse sales_analysis.IsDisposed Then
                sales_analysis = New frmRetailSalesAnalysis
            End If

            With sales_analysis
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_SalesAnalysis - Error: " & ex.Message, Nothing)
            sales_analysis = Nothing
            RetryOnce(AddressOf SalesAnalysis)
        End Try
    End Sub

    Private Sub KPIReport()
        ' The Load handler calls this opener, so once loading succeeds this Static already holds
        ' the form. btnKPI then brings that same report back rather than creating another.
        Static kpi_report As frmKpiReport

        Try
            If IsNothing(kpi_report) OrElse kpi_report.IsDisposed Then
                kpi_report = New frmKpiReport
            End If

            With kpi_report
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_KPIReport - Error: " & ex.Message, Nothing)
            kpi_report = Nothing
            RetryOnce(AddressOf KPIReport)
        End Try
    End Sub

    Private Sub PartsTransferReport()
        ' Despite its name, this kpi_report is separate from the one in KPIReport. Static locals
        ' are scoped to their method, so the two openers never share a form.
        Static kpi_report As frmPartsTransferReport

        Try
            If IsNothing(kpi_report) OrElse kpi_report.IsDisposed Then
                kpi_report = New frmPartsTransferReport
            End If

            With kpi_report
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_PartsTransferReport - Error: " & ex.Message, Nothing)
            kpi_report = Nothing
            RetryOnce(AddressOf PartsTransferReport)
        End Try
    End Sub
    Private Sub Transfers()
        ' Several openers name their Static dm, but each is a different variable scoped to its own
        ' method.
        Static dm As frmPartsTransfers

        Try
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmPartsTransfers
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_Transfers - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf Transfers)
        End Try
    End Sub

    Private Sub MailorderKPIReport()
        ' This local has the same name as the KPIReport method. Within this method every KPIReport
        ' refers to the mail-order form variable, not to the opener.
        Static KPIReport As frmRetailMailOrderKpiReport

        Try
            If IsNothing(KPIReport) OrElse KPIReport.IsDisposed Then
                KPIReport = New frmRetailMailOrderKpiReport
            End If

            With KPIReport
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_MailorderKPIReport - Error: " & ex.Message, Nothing)
            KPIReport = Nothing
            RetryOnce(AddressOf MailorderKPIReport)
        End Try
    End Sub

    Private Sub GoodsInReport()
        Static dm As frmRetailGoodsInReport

        Try
            ' The same reuse test as the other openers: build a report only when none exists or
            ' the last one was closed.
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmRetailGoodsInReport
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_GoodsInReport - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf GoodsInReport)
        End Try
    End Sub

    Private Sub NegativeStockReport()
        Static dm As frmRetailNegativeStockReport

        Try
            ' A negative stock report that is still open is reused, and reshowing it does not
            ' build a new instance.
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmRetailNegativeStockReport
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_NegativeStockReport - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf NegativeStockReport)
        End Try
    End Sub

    Private Sub PriceChangeReport()
        Static dm As frmRetailPriceChangeReport

        Try
            ' Reuse or rebuild follows the same null-or-disposed rule as the other openers.
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmRetailPriceChangeReport
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_PriceChangeReport - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf PriceChangeReport)
        End Try
    End Sub

    Private Sub AuthoriseInternal()
        ' The form type comes from the GalnoTra namespace, like the till reconciliation window,
        ' but it is hosted with the same reuse and retry pattern.
        Static dm As GalnoTra.frmSalesLedgerAuthoriseInternal

        Try
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New GalnoTra.frmSalesLedgerAuthoriseInternal
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_AuthoriseInternal - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf AuthoriseInternal)
        End Try
    End Sub

    Private Sub CreditsRequired()
        Static dm As frmRetailCreditsOutstandingReport

        Try
            ' A closed credits report is disposed, so this branch replaces it with a new one on
            ' the next click.
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmRetailCreditsOutstandingReport
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_CreditsRequired - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf CreditsRequired)
        End Try
    End Sub

    Private Sub ReplenReport()
        Static dm As frmRetailReplenReport

        Try
            ' The same null-or-disposed rule decides whether the existing report is reused.
            If IsNothing(dm) OrElse dm.IsDisposed Then
                dm = New frmRetailReplenReport
            End If

            With dm
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_ReplenReport - Error: " & ex.Message, Nothing)
            dm = Nothing
            RetryOnce(AddressOf ReplenReport)
        End Try
    End Sub

    Private Sub btnProducts_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProducts.ItemClick
        ProductMaintenance()
    End Sub

    Private Sub btnTillRec_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        DisplayTillRec()
    End Sub

    Private Sub btnInvReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvReport.ItemClick
        InvoiceReport()
    End Sub

    Private Sub btnStockList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        StockList()
    End Sub

    Private Sub btnSalesAnalysis_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesAnalysis.ItemClick
        SalesAnalysis()
    End Sub

    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Closing the parent also closes its child windows. Those closes dispose the forms held in
        ' the Statics along with this toolkit.
        Me.Close()
    End Sub

    Private Sub btnKPI_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKPI.ItemClick
        KPIReport()
    End Sub

    Private Sub btnOrder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOrder.ItemClick
        CreateOrder()
    End Sub

    Private Sub CreateOrder()
        Try
            ' A new instance is built on every call. HeadOffice is set to False before ShowDialog,
            ' so the value is already in place when the form loads.
            Dim dm As New frmRetailHeadOfficeOrder
            dm.HeadOffice = False
            dm.ShowDialog()
            ' ShowDialog does not dispose a form when it closes, so the modal form is disposed
            ' here once the user closes it.
            dm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_CreateOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCreateOrder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateOrder.ItemClick
        Try
            ' Unlike the report windows, this order form is not kept between clicks. Each click
            ' builds one, shows it modally and disposes it.
            Dim dm As New frmRetailShopOrder
            dm.ShowDialog()
            dm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_btnCreateOrder_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPartsTransferReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartsTransferReport.ItemClick
        PartsTransferReport()
    End Sub

    Private Sub btnMailOrderKPIReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMailOrderKPIReport.ItemClick
        MailorderKPIReport()
    End Sub

    Private Sub btnMailOrderProcessing_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMailOrderProcessing.ItemClick
        Try
            ' Like CreateOrder, this creates a new modal form on each click and disposes it after
            ' the dialog closes.
            Dim dm As New frmRetailMailOrderProcessing
            dm.ShowDialog()
            dm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopManagersToolkit_btnMailOrderProcessing_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnGoodsInHistory_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoodsInHistory.ItemClick
        GoodsInReport()
    End Sub

    Private Sub btnNegativeStock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNegativeStock.ItemClick
        NegativeStockReport()
    End Sub

    Private Sub btnPriceChangeReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPriceChangeReport.ItemClick
        PriceChangeReport()
    End Sub

    Private Sub btnTransfers_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransfers.ItemClick
        Transfers()
    End Sub

    Private Sub btnAuthoriseInternal_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuthoriseInternal.ItemClick
        AuthoriseInternal()
    End Sub

    Private Sub btnCreditsRequired_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreditsRequired.ItemClick
        CreditsRequired()
    End Sub

    Private Sub btnDetailedInvoiceReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDetailedInvoiceReport.ItemClick
        ' Unlike the other openers, DetailedInvoiceReport retries after a failure without first
        ' writing a diagnostics entry.
        DetailedInvoiceReport()
    End Sub

    Private Sub btnReplenReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReplenReport.ItemClick
        ReplenReport()
    End Sub

End Class
