''' <summary>
''' Hosts a set of parts screens as MDI children of a ribbon window. Most ribbon buttons and menu
''' items call one private method, which keeps its child form in a Static local, builds a fresh form
''' when that reference is Nothing or disposed, attaches it to this window, maximises it and shows
''' it in front. Reopening a screen that is still open reuses the same form, so its state survives,
''' while a closed child is disposed and the next click builds a new one. When opening throws, the
''' method clears its Static and calls itself once more through RetryOnce, and all these methods
''' share RetryOnce's _retrying flag. A few buttons instead show a new modal dialog on each click
''' and dispose it afterwards, and the branch button closes every child when the company number
''' changes.
''' </summary>
Public Class frmPartsManagersToolkit
    Inherits TalvoTia.frmDmsBase

    ' Set while a failed open is tried once more, so that a second failure ends there instead
    ' of recursing until the stack overflows.
    Private _retrying As Boolean

    ''' <summary>
    ''' Opens a form once more after its first open failed; a failure during that retry ends there.
    ''' </summary>
    Private Sub RetryOnce(open As Action)
        ' The open argument is always one of the Display methods below, and each catches its own
        ' exceptions, so open() returns normally even when the retry fails. Inside that nested
        ' call the catch comes back here, finds _retrying True and stops, which caps the attempts
        ' per click at two.
        If _retrying Then Exit Sub
        _retrying = True
        ' The open-or-reuse check in the called method sees the Static it just set to Nothing and
        ' builds a new form for this second attempt.
        open()
        _retrying = False
    End Sub

    ''' <summary>
    ''' Shows the toolkit modally, so the caller waits at this call until the toolkit window closes.
    ''' Its children live only inside this window.
    ''' </summary>
    Public Sub DmsShowDialog()
        Me.ShowDialog()
    End Sub

    Private Sub frmPartsManagersToolkit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ribbon starts on RibbonPage1, and staff sales is the child opened by default. It
        ' goes through the same method as btnSalesFigures, so later clicks on that button reuse
        ' this form.
        RibbonControl1.SelectedPage = RibbonPage1
        Me.DisplayStaffSales()
    End Sub

    ''' <summary>
    ''' The Static local lives as long as this toolkit instance and keeps its form between calls, so
    ''' a second click finds the same form and only brings it forward again. Its initializer runs
    ''' once, when the declaration is first reached.
    ''' </summary>
    Private Sub DisplayStaffSales()
        'Purpose : Display Staff Sales form
        Static staffSalesForm As DmsParts.frmPartsStaffSales = New DmsParts.frmPartsStaffSales()

        Try
            ' IsDisposed turns true once the user closes the child, because closing a non-modal
            ' form disposes it, and a disposed form can't be shown again. Example: open staff
            ' sales, close it, click again, and a new form is built here.
            If (IsNothing(staffSalesForm) OrElse staffSalesForm.IsDisposed) Then
                staffSalesForm = New DmsParts.frmPartsStaffSales()
            End If
            ' With this window as MDI parent, the maximised state fills the toolkit's client area
            ' rather than the screen.
            staffSalesForm.MdiParent = Me
            ' The steps run in this order on every call: hide, maximise, bring to front, show. For
            ' a form that is already open, this shows it again maximised on top of the other
            ' children without building a second one.
            staffSalesForm.Hide()
            'Set form to be maximised on opening
            staffSalesForm.WindowState = FormWindowState.Maximized
            staffSalesForm.BringToFront()
            staffSalesForm.Show()
        Catch ex As Exception
            ' The failure is logged before the retry. If the retry also fails, this line runs a
            ' second time and RetryOnce then stops, so one click writes at most two diagnostic
            ' lines.
            WriteDiagnostics("frmPartsManagersToolkit_DisplayStaffSales - Error: " & ex.Message, Nothing)
            ' Clearing the reference makes the retry construct a new form instead of reusing the
            ' one that failed.
            staffSalesForm = Nothing
            RetryOnce(AddressOf DisplayStaffSales)
        End Try

    End Sub
    ''' <summary>
    ''' Discount code maintenance child, used for parts invoicing. Its Static is created with an
    ''' initializer, so the first form exists from the first call. After that a Nothing or
    ''' disposed (closed) reference is replaced.
    ''' </summary>
    Private Sub DisplayDiscountCode()
        '.....determine discount codes to be used for parts invoicing
        Static discountCodeForm As DmsParts.frmPartsDiscountCodeUpdate = New DmsParts.frmPartsDiscountCodeUpdate()

        Try
            If (IsNothing(discountCodeForm) OrElse discountCodeForm.IsDisposed) Then
                discountCodeForm = New DmsParts.frmPartsDiscountCodeUpdate()
            End If
            discountCodeForm.MdiParent = Me
            discountCodeForm.Hide()
            'Set form to be maximised on opening
            discountCodeForm.WindowState = FormWindowState.Maximized
            discountCodeForm.BringToFront()
            discountCodeForm.Show()
        Catch exError As Exception
            'Use common class function to display system errors
            WriteDiagnostics("frmPartsManagersToolkit_DisplayDiscountCode - Error: " & exError.Message, Nothing)
            discountCodeForm = Nothing
            ' This follows the same one-retry path as staff sales. After a second failure the
            ' Static stays Nothing, and the next click builds a new form.
            RetryOnce(AddressOf DisplayDiscountCode)
        End Try
    End Sub

    ''' <summary>
    ''' The form type comes from GalnoTra and takes a string argument. The same argument is passed
    ''' by the Static initializer and on every replacement, so each till reconciliation window
    ''' opened here is built the same way.
    ''' </summary>
    Private Sub DisplayTillRec()
        'Purpose : Display till reconciliation form
        Static tillRecForm As GalnoTra.frmTillReconciliation = New GalnoTra.frmTillReconciliation("10")

        Try
            If (IsNothing(tillRecForm) OrElse tillRecForm.IsDisposed) Then
                tillRecForm = New GalnoTra.frmTillReconciliation("10")
            End If
            tillRecForm.MdiParent = Me
            tillRecForm.Hide()
            'Set form to be maximised on opening
            tillRecForm.WindowState = FormWindowState.Maximized

            tillRecForm.BringToFront()
            tillRecForm.Show()

        Catch exError As Exception
            ' Unlike the staff sales and discount code methods, this catch writes no diagnostic
            ' line, so the retry is the only trace of a failure. The report, stock, setup and
            ' transfer methods below catch the same way.
            tillRecForm = Nothing
            RetryOnce(AddressOf DisplayTillRec)
        End Try

    End Sub


    ''' <summary>
    ''' Uses the same open-or-reuse pattern, with a form built without arguments both by the
    ''' initializer and after a close.
    ''' </summary>
    Private Sub InvoiceReport()
        'Purpose : Display invoice report
        Static invoiceReportForm As DmsParts.frmInvoiceReport = New DmsParts.frmInvoiceReport

        Try
            If (IsNothing(invoiceReportForm) OrElse invoiceReportForm.IsDisposed) Then
                invoiceReportForm = New DmsParts.frmInvoiceReport
            End If
            invoiceReportForm.MdiParent = Me
            invoiceReportForm.Hide()
            'Set form to be maximised on opening
            invoiceReportForm.WindowState = FormWindowState.Maximized
            invoiceReportForm.BringToFront()
            invoiceReportForm.Show()

        Catch exError As Exception
            invoiceReportForm = Nothing
            RetryOnce(AddressOf InvoiceReport)

        End Try

    End Sub

    ''' <summary>
    ''' Cash accounts use the same pattern. A second click while the form is open brings the
    ''' existing form forward and keeps whatever it shows.
    ''' </summary>
    Private Sub CashAccounts()
        'Purpose : Display parts cash accounts
        Static cashAccountsForm As DmsParts.frmCashAccounts = New DmsParts.frmCashAccounts

        Try
            If (IsNothing(cashAccountsForm) OrElse cashAccountsForm.IsDisposed) Then
                cashAccountsForm = New DmsParts.frmCashAccounts
            End If
            cashAccountsForm.MdiParent = Me
            cashAccountsForm.Hide()
            'Set form to be maximised on opening
            cashAccountsForm.WindowState = FormWindowState.Maximized

            cashAccountsForm.BringToFront()
            cashAccountsForm.Show()

        Catch exError As Exception
            cashAccountsForm = Nothing
            RetryOnce(AddressOf CashAccounts)

        End Try

    End Sub


    ''' <summary>
    ''' Reached from two entry points, the mnuStockist menu item and btnStockList. Both share this
    ''' one Static, so either opens or brings forward the same stock list form.
    ''' </summary>
    Private Sub StockList()
        'Purpose : Display parts stock list
        Static stockListForm As DmsParts.frmPartsStockList = New DmsParts.frmPartsStockList

        Try
            If (IsNothing(stockListForm) OrElse stockListForm.IsDisposed) Then
                stockListForm = New DmsParts.frmPartsStockList
            End If
            stockListForm.MdiParent = Me
            stockListForm.Hide()
            'Set form to be maximised on opening
            stockListForm.WindowState = FormWindowState.Maximized

            stockListForm.BringToFront()
            stockListForm.Show()

        Catch exError As Exception
            stockListForm = Nothing
            RetryOnce(AddressOf StockList)

        End Try

    End Sub


    ''' <summary>
    ''' Reached from both mnuBinList and btnBinList through this one Static, so the two entry points
    ''' always show the same bin list form.
    ''' </summary>
    Private Sub BinList()
        'Purpose : Display parts bin list
        Static binListForm As DmsParts.frmPartsBinList = New DmsParts.frmPartsBinList

        Try
            If (IsNothing(binListForm) OrElse binListForm.IsDisposed) Then
                binListForm = New DmsParts.frmPartsBinList
            End If
            binListForm.MdiParent = Me
            binListForm.Hide()
            'Set form to be maximised on opening
            binListForm.WindowState = FormWindowState.Maximized

            binListForm.BringToFront()
            binListForm.Show()

        Catch exError As Exception
            binListForm = Nothing
            RetryOnce(AddressOf BinList)

        End Try

    End Sub
    ''' <summary>
    ''' Opens the user-defined setup screen as a child through the same open-or-reuse pattern.
    ''' </summary>
    Private Sub UserDefined()

        Static userDefinedForm As DmsParts.frmSetupUserDefined = New DmsParts.frmSetupUserDefined

        Try
            If (IsNothing(userDefinedForm) OrElse userDefinedForm.IsDisposed) Then
                userDefinedForm = New DmsParts.frmSetupUserDefined
            End If
            userDefinedForm.MdiParent = Me
            userDefinedForm.Hide()
            'Set form to be maximised on opening
            userDefinedForm.WindowState = FormWindowState.Maximized

            userDefinedForm.BringToFront()
            userDefinedForm.Show()
        Catch exError As Exception
            userDefinedForm = Nothing
            RetryOnce(AddressOf UserDefined)
        End Try

    End Sub

    ''' <summary>
    ''' The stock adjustment report follows the same pattern, with its form created by the
    ''' initializer on the first call.
    ''' </summary>
    Private Sub StockAdjustmentReport()
        'Purpose : Display Stock Adjustment form
        Static stockAdjReportForm As DmsParts.frmPartsStockAdjustmentReport = New DmsParts.frmPartsStockAdjustmentReport()

        Try
            If (IsNothing(stockAdjReportForm) OrElse stockAdjReportForm.IsDisposed) Then
                stockAdjReportForm = New DmsParts.frmPartsStockAdjustmentReport()
            End If
            stockAdjReportForm.MdiParent = Me
            stockAdjReportForm.Hide()
            'Set form to be maximised on opening
            stockAdjReportForm.WindowState = FormWindowState.Maximized
            stockAdjReportForm.BringToFront()
            stockAdjReportForm.Show()
        Catch exError As Exception
            stockAdjReportForm = Nothing
            RetryOnce(AddressOf StockAdjustmentReport)
        End Try
    End Sub

    ''' <summary>
    ''' This Static and all those below start as Nothing because they have no initializer. The first
    ''' call therefore builds the form inside the Try, and a constructor failure on that call also
    ''' goes through the retry.
    ''' </summary>
    Private Sub PartsTransferReport()
        'Purpose : Display Parts Transfer Report form
        Static transferReportForm As DmsParts.frmPartsTransferReport
        Try
            If (IsNothing(transferReportForm) OrElse transferReportForm.IsDisposed) Then
                transferReportForm = New DmsParts.frmPartsTransferReport()
            End If
            transferReportForm.MdiParent = Me
            transferReportForm.Hide()
            transferReportForm.WindowState = FormWindowState.Maximized
            transferReportForm.BringToFront()
            transferReportForm.Show()
        Catch exError As Exception
            transferReportForm = Nothing
            RetryOnce(AddressOf PartsTransferReport)
        End Try
    End Sub

    ''' <summary>
    ''' The form type comes from GalnoTra but is opened as a child of this window exactly like the
    ''' DmsParts screens.
    ''' </summary>
    Private Sub AuthoriseInternal()
        'Purpose : Authorise parts submitted for Internal Use
        Static authoriseInternalForm As GalnoTra.frmSalesLedgerAuthoriseInternal
        Try
            If (IsNothing(authoriseInternalForm) OrElse authoriseInternalForm.IsDisposed) Then
                authoriseInternalForm = New GalnoTra.frmSalesLedgerAuthoriseInternal()
            End If
            authoriseInternalForm.MdiParent = Me
            authoriseInternalForm.Hide()
            authoriseInternalForm.WindowState = FormWindowState.Maximized
            authoriseInternalForm.BringToFront()
            authoriseInternalForm.Show()
        Catch exError As Exception
            authoriseInternalForm = Nothing
            RetryOnce(AddressOf AuthoriseInternal)
        End Try
    End Sub

    ''' <summary>
    ''' Transfers use the same pattern, so an open transfers form is brought forward rather than
    ''' duplicated.
    ''' </summary>
    Private Sub Transfers()
        'Purpose : Authorise or complete parts transfers
        Static transfersForm As DmsParts.frmPartsTransfers
        Try
            If (IsNothing(transfersForm) OrElse transfersForm.IsDisposed) Then
                transfersForm = New DmsParts.frmPartsTransfers()
            End If
            transfersForm.MdiParent = Me
            transfersForm.Hide()
            transfersForm.WindowState = FormWindowState.Maximized
            transfersForm.BringToFront()
            transfersForm.Show()
        Catch exError As Exception
            transfersForm = Nothing
            RetryOnce(AddressOf Transfers)
        End Try
    End Sub

    ''' <summary>
    ''' Goods-in history uses the same pattern and builds its form on the first call.
    ''' </summary>
    Private Sub GoodsInReport()
        'Purpose : Display goods in history report
        Static goodsInReportForm As DmsParts.frmRetailGoodsInReport
        Try
            If (IsNothing(goodsInReportForm) OrElse goodsInReportForm.IsDisposed) Then
                goodsInReportForm = New DmsParts.frmRetailGoodsInReport()
            End If
            goodsInReportForm.MdiParent = Me
            goodsInReportForm.Hide()
            goodsInReportForm.WindowState = FormWindowState.Maximized
            goodsInReportForm.BringToFront()
            goodsInReportForm.Show()
        Catch exError As Exception
            goodsInReportForm = Nothing
            RetryOnce(AddressOf GoodsInReport)
        End Try
    End Sub

    ''' <summary>
    ''' The movement report uses the same pattern and builds its form on the first call.
    ''' </summary>
    Private Sub MovementReport()
        'Purpose : Display parts movement report
        Static movementReportForm As DmsParts.frmPartsMovementReport
        Try
            If (IsNothing(movementReportForm) OrElse movementReportForm.IsDisposed) Then
                movementReportForm = New DmsParts.frmPartsMovementReport()
            End If
            movementReportForm.MdiParent = Me
            movementReportForm.Hide()
            movementReportForm.WindowState = FormWindowState.Maximized
            movementReportForm.BringToFront()
            movementReportForm.Show()
        Catch exError As Exception
            movementReportForm = Nothing
            RetryOnce(AddressOf MovementReport)
        End Try
    End Sub


    ''' <summary>
    ''' Works like the other report methods up to the final call, where Show is queued instead of
    ''' called.
    ''' </summary>
    Private Sub NoStockReport()
        Static noStockReportForm As DmsParts.frmPartsNoStockReport
        Try
            If (IsNothing(noStockReportForm) OrElse noStockReportForm.IsDisposed) Then
                noStockReportForm = New DmsParts.frmPartsNoStockReport()
            End If
            noStockReportForm.MdiParent = Me
            noStockReportForm.Hide()
            noStockReportForm.WindowState = FormWindowState.Maximized
            noStockReportForm.BringToFront()
            ' Show is queued on the form's message loop through BeginInvoke rather than called
            ' directly, so it runs after this method and its click handler return. Anything thrown
            ' by Show then surfaces outside this Try and does not reach the retry.
            noStockReportForm.BeginInvoke(CType(AddressOf noStockReportForm.Show, MethodInvoker))
        Catch exError As Exception
            noStockReportForm = Nothing
            RetryOnce(AddressOf NoStockReport)
        End Try
    End Sub


    ''' <summary>
    ''' The stock turn report uses the same open-or-reuse pattern.
    ''' </summary>
    Private Sub rptStockTurn()
        'Purpose : Display stock turn report
        Static stockTurnForm As DmsParts.frmPartsStockTurnReport
        Try
            If (IsNothing(stockTurnForm) OrElse stockTurnForm.IsDisposed) Then
                stockTurnForm = New DmsParts.frmPartsStockTurnReport()
            End If
            stockTurnForm.MdiParent = Me
            stockTurnForm.Hide()
            stockTurnForm.WindowState = FormWindowState.Maximized
            stockTurnForm.BringToFront()
            stockTurnForm.Show()
        Catch exError As Exception
            stockTurnForm = Nothing
            RetryOnce(AddressOf rptStockTurn)
        End Try
    End Sub

    ''' <summary>
    ''' The sales-by-customer report uses the same open-or-reuse pattern.
    ''' </summary>
    Private Sub rptSalesbyCustomer()
        'Purpose : Display sales by customer report
        Static salesByCustomerForm As DmsParts.frmPartsSalesByCustomer
        Try
            If (IsNothing(salesByCustomerForm) OrElse salesByCustomerForm.IsDisposed) Then
                salesByCustomerForm = New DmsParts.frmPartsSalesByCustomer()
            End If
            salesByCustomerForm.MdiParent = Me
            salesByCustomerForm.Hide()
            salesByCustomerForm.WindowState = FormWindowState.Maximized
            salesByCustomerForm.BringToFront()
            salesByCustomerForm.Show()
        Catch exError As Exception
            salesByCustomerForm = Nothing
            RetryOnce(AddressOf rptSalesbyCustomer)
        End Try
    End Sub

    ''' <summary>
    ''' The aged stock list uses the same open-or-reuse pattern.
    ''' </summary>
    Private Sub rptAgedStockList()
        'Purpose : Display aged stock list
        Static agedStockListForm As DmsParts.frmPartsAgedStockList
        Try
            If (IsNothing(agedStockListForm) OrElse agedStockListForm.IsDisposed) Then
                agedStockListForm = New DmsParts.frmPartsAgedStockList()
            End If
            agedStockListForm.MdiParent = Me
            agedStockListForm.Hide()
            agedStockListForm.WindowState = FormWindowState.Maximized
            agedStockListForm.BringToFront()
            agedStockListForm.Show()
        Catch exError As Exception
            agedStockListForm = Nothing
            RetryOnce(AddressOf rptAgedStockList)
        End Try
    End Sub
    ''' <summary>
    ''' The detailed sales report uses the same open-or-reuse pattern.
    ''' </summary>
    Private Sub rptDetailedSales()
        'Purpose : Display detailed sales report
        Static detailedSalesForm As DmsParts.frmPartsDetailedSales
        Try
            If (IsNothing(detailedSalesForm) OrElse detailedSalesForm.IsDisposed) Then
                detailedSalesForm = New DmsParts.frmPartsDetailedSales()
            End If
            detailedSalesForm.MdiParent = Me
            detailedSalesForm.Hide()
            detailedSalesForm.WindowState = FormWindowState.Maximized
            detailedSalesForm.BringToFront()
            detailedSalesForm.Show()
        Catch exError As Exception
            detailedSalesForm = Nothing
            RetryOnce(AddressOf rptDetailedSales)
        End Try
    End Sub

    ''' <summary>
    ''' The three surcharge methods build the same form class with different SurchargeReportTypes
    ''' values, and each holds its form in its own Static. All three reports can therefore be open
    ''' at once as separate children. The report type is fixed when the form is built, and reusing a
    ''' form keeps that type.
    ''' </summary>
    Private Sub rptSurchargeCustUnreturned()
        'Purpose : Display surcharge units outstanding with customers
        Static surchargeRepForm As DmsParts.frmPartsSurchargeRep
        Try
            If (IsNothing(surchargeRepForm) OrElse surchargeRepForm.IsDisposed) Then
                surchargeRepForm = New DmsParts.frmPartsSurchargeRep(SurchargeReportTypes.CustomerUnreturned)
            End If
            surchargeRepForm.MdiParent = Me
            surchargeRepForm.Hide()
            surchargeRepForm.WindowState = FormWindowState.Maximized
            surchargeRepForm.BringToFront()
            surchargeRepForm.Show()
        Catch exError As Exception
            surchargeRepForm = Nothing
            RetryOnce(AddressOf rptSurchargeCustUnreturned)
        End Try
    End Sub
    ''' <summary>
    ''' Wired to bBtnSuppStock, and builds the SupplierStocked report type in its own Static.
    ''' </summary>
    Private Sub rptSurchargeReceived()
        Static surchargeReceivedForm As DmsParts.frmPartsSurchargeRep
        Try
            If (IsNothing(surchargeReceivedForm) OrElse surchargeReceivedForm.IsDisposed) Then
                surchargeReceivedForm = New DmsParts.frmPartsSurchargeRep(SurchargeReportTypes.SupplierStocked)
            End If
            surchargeReceivedForm.MdiParent = Me
            surchargeReceivedForm.Hide()
            surchargeReceivedForm.WindowState = FormWindowState.Maximized
            surchargeReceivedForm.BringToFront()
            surchargeReceivedForm.Show()
        Catch exError As Exception
            surchargeReceivedForm = Nothing
            RetryOnce(AddressOf rptSurchargeReceived)
        End Try
    End Sub
    ''' <summary>
    ''' Wired to bBtnReturned, and builds the SupplierReturned report type in its own Static.
    ''' </summary>
    Private Sub rptSurchargeReturned()
        Static surchargeReturnedForm As DmsParts.frmPartsSurchargeRep
        Try
            If (IsNothing(surchargeReturnedForm) OrElse surchargeReturnedForm.IsDisposed) Then
                surchargeReturnedForm = New DmsParts.frmPartsSurchargeRep(SurchargeReportTypes.SupplierReturned)
            End If
            surchargeReturnedForm.MdiParent = Me
            surchargeReturnedForm.Hide()
            surchargeReturnedForm.WindowState = FormWindowState.Maximized
            surchargeReturnedForm.BringToFront()
            surchargeReturnedForm.Show()
        Catch exError As Exception
            surchargeReturnedForm = Nothing
            RetryOnce(AddressOf rptSurchargeReturned)
        End Try
    End Sub


    ''' <summary>
    ''' The external discount table opens as a child through the same pattern.
    ''' </summary>
    Private Sub extDiscTable()
        'Purpose : Display external discount table
        Static extDiscTableForm As DmsParts.frmPartsExtDiscountTable
        Try
            If (IsNothing(extDiscTableForm) OrElse extDiscTableForm.IsDisposed) Then
                extDiscTableForm = New DmsParts.frmPartsExtDiscountTable()
            End If
            extDiscTableForm.MdiParent = Me
            extDiscTableForm.Hide()
            extDiscTableForm.WindowState = FormWindowState.Maximized
            extDiscTableForm.BringToFront()
            extDiscTableForm.Show()
        Catch exError As Exception
            extDiscTableForm = Nothing
            RetryOnce(AddressOf extDiscTable)
        End Try

    End Sub

    ''' <summary>
    ''' The sales-by-discount-code report uses the same pattern.
    ''' </summary>
    Private Sub SalesByDcode()
        'Purpose : Display sales by discount code report
        Static salesByDcodeForm As DmsParts.frmPartsReportSalesbyDCode
        Try
            If (IsNothing(salesByDcodeForm) OrElse salesByDcodeForm.IsDisposed) Then
                salesByDcodeForm = New DmsParts.frmPartsReportSalesbyDCode()
            End If
            salesByDcodeForm.MdiParent = Me
            salesByDcodeForm.Hide()
            salesByDcodeForm.WindowState = FormWindowState.Maximized
            salesByDcodeForm.BringToFront()
            salesByDcodeForm.Show()
        Catch exError As Exception
            salesByDcodeForm = Nothing
            RetryOnce(AddressOf SalesByDcode)
        End Try

    End Sub


    ''' <summary>
    ''' The Static is declared with the DormeRo form type. Like the no-stock report, its Show is
    ''' queued through BeginInvoke rather than called directly.
    ''' </summary>
    Private Sub HistoryReport()
        'Purpose : Display Parts History Report
        Static historyReportForm As DormeRo.frmPartHistoryReport
        Try
            If (IsNothing(historyReportForm) OrElse historyReportForm.IsDisposed) Then
                historyReportForm = New frmPartHistoryReport()
            End If
            historyReportForm.MdiParent = Me
            historyReportForm.Hide()
            historyReportForm.WindowState = FormWindowState.Maximized
            historyReportForm.BringToFront()
            historyReportForm.BeginInvoke(CType(AddressOf historyReportForm.Show, MethodInvoker))
        Catch exError As Exception
            historyReportForm = Nothing
            RetryOnce(AddressOf HistoryReport)
        End Try
        ' This line runs whether opening succeeded or failed. After a failure it also runs inside
        ' the nested retry call, so it can run twice for one click. Because Show is queued, the
        ' form has not yet been shown when this line runs.
        dms.PleaseWaitClear()
    End Sub


    Private Sub mnuStockist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStockist.Click
        StockList()
    End Sub

    Private Sub mnuBinList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBinList.Click
        BinList()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Closing the toolkit also closes the MDI children it holds.
        Me.Close()
    End Sub
    Private Sub btnSalesFigures_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesFigures.ItemClick
        DisplayStaffSales()
    End Sub

    Private Sub btnInvoiceReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoiceReport.ItemClick
        InvoiceReport()
    End Sub

    Private Sub btnTillRec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        DisplayTillRec()
    End Sub

    Private Sub btnStockList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockList.ItemClick
        StockList()
    End Sub

    Private Sub btnBinList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBinList.ItemClick
        BinList()
    End Sub

    Private Sub btnDiscountCodes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiscountCodes.ItemClick
        DisplayDiscountCode()
    End Sub

    Private Sub btnUserDefined_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUserDefined.ItemClick
        UserDefined()
    End Sub

    Private Sub btnCashAccounts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashAccounts.ItemClick
        CashAccounts()
    End Sub

    Private Sub btnStockAdjReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockAdjReport.ItemClick
        StockAdjustmentReport()
    End Sub

    Private Sub btnTransferLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransferLog.ItemClick
        PartsTransferReport()
    End Sub

    Private Sub btnInternalAuthorise_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInternalAuthorise.ItemClick
        AuthoriseInternal()
    End Sub

    Private Sub btnTransfers_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransfers.ItemClick
        Transfers()
    End Sub

    Private Sub btnGoodsInHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoodsInHistory.ItemClick
        GoodsInReport()
    End Sub

    Private Sub btnMovementReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMovementReport.ItemClick
        MovementReport()
    End Sub

    Private Sub btnNoStock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoStock.ItemClick
        NoStockReport()
    End Sub

    Private Sub btnStockTurn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockTurn.ItemClick
        rptStockTurn()
    End Sub

    Private Sub btnSalesByCustomer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesByCustomer.ItemClick
        rptSalesbyCustomer()
    End Sub

    Private Sub btnAgedStockList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAgedStockList.ItemClick
        rptAgedStockList()
    End Sub

    Private Sub btnDetailedReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetailedReport.ItemClick
        rptDetailedSales()
    End Sub

    ''' <summary>
    ''' bBtnExpiry opens the customer-unreturned surcharge report.
    ''' </summary>
    Private Sub bBtnExpiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bBtnExpiry.ItemClick
        rptSurchargeCustUnreturned()
    End Sub

    Private Sub bBtnReturned_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bBtnReturned.ItemClick
        rptSurchargeReturned()
    End Sub

    Private Sub bBtnSuppStock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bBtnSuppStock.ItemClick
        rptSurchargeReceived()
    End Sub

    Private Sub bbtnSetupSurchPars_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnSetupSurchPars.ItemClick
        ' A new parameter dialog is built on each click and shown modally. ShowDialog leaves the
        ' form undisposed when it closes, so Dispose releases it here.
        Dim frmPop As DmsParts.frmPartsSurchargeParams
        frmPop = New DmsParts.frmPartsSurchargeParams
        frmPop.ShowDialog()
        frmPop.Dispose()
    End Sub

    Private Sub btnItmBinLocationsChange_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnItmBinLocationsChange.ItemClick
        ' Same modal pattern for renaming bin locations. Open children stay behind the dialog
        ' until it closes.
        Dim frmPop As DmsParts.frmPartsRenameBinLocs
        frmPop = New DmsParts.frmPartsRenameBinLocs
        frmPop.ShowDialog()
        frmPop.Dispose()
    End Sub
    Private Sub btnExtDiscountTable_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExtDiscountTable.ItemClick
        extDiscTable()
    End Sub

    Private Sub btnPartsSalesbyDcode_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartsSalesbyDcode.ItemClick
        SalesByDcode()
    End Sub

    Private Sub btnHistoryReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHistoryReport.ItemClick
        HistoryReport()
    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' The company number is read before the branch change so it can be compared afterwards.
        Dim strCompOrig As String = TalvoTia.frmDmsBase.dmsuser.CompanyNo()
        'Change branch code
        Call TalvoTia.frmDmsBase.dmsuser.ChangeBranch()

        ' Runs after ChangeBranch, so the status bar reads the user's values as they now stand.
        MyBase.PopulateStatusBar()
        ' Only a change of company closes children, while a new branch in the same company keeps
        ' them open. Example: company 01 before and 02 after closes every child. Each Static then
        ' holds a disposed form, so the next click builds one under the new company.
        If (TalvoTia.frmDmsBase.dmsuser.CompanyNo() <> strCompOrig) Then
            Dim f As Form
            ' MdiChildren returns an array copy, so closing forms inside the loop doesn't change
            ' what is being iterated.
            For Each f In Me.MdiChildren
                f.Close()
            Next
        End If
    End Sub

    Private Sub btneCommerceImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btneCommerceImport.ItemClick
        eCommerceImport()
    End Sub
    ''' <summary>
    ''' Uses the same open-or-reuse pattern for the import child. The Static starts as Nothing, and
    ''' the retry goes through Me.eCommerceImport, which is this method.
    ''' </summary>
    Private Sub eCommerceImport()
        Static importForm As DmsParts.frmeBayImport
        Try
            If (IsNothing(importForm) OrElse importForm.IsDisposed) Then
                importForm = New frmeBayImport()
            End If
            importForm.MdiParent = Me
            importForm.Hide()
            importForm.WindowState = FormWindowState.Maximized
            importForm.BringToFront()
            importForm.Show()
        Catch exError As System.Exception
            importForm = Nothing
            RetryOnce(AddressOf Me.eCommerceImport)
        End Try


    End Sub

    Private Sub btnCustomiseReceipts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomiseReceipts.ItemClick
        Try
            ' A new receipts dialog is built with the Boolean argument False on each click and
            ' shown modally. A failure is logged under the dialog's name, and the toolkit stays
            ' open with no retry.
            Dim frm = New DmsParts.frmCustomiseReceipts(False)
            frm.ShowDialog()
            frm.Dispose()
        Catch exError As Exception
            WriteDiagnostics("frmCustomiseReceipts - Error: " & exError.Message, Nothing)
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Opens the reporting dialog with the string PARTS. Unlike the neighbouring dialog
        ' handlers, this one has no Try of its own.
        Dim frm As New DorleVo.frmReporting("PARTS")
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnPartsPriceImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPartsPriceImport.ItemClick
        ' The price-import dialog is built new on each click and shown modally. A failure is
        ' logged under this handler's name, with no retry.
        Try
            Dim frm = New DmsParts.frmPartPriceFileImport
            frm.ShowDialog()
            frm.Dispose()
        Catch exError As Exception
            WriteDiagnostics("btnPartsPriceImport_ItemClick - Error: " & exError.Message, Nothing)
        End Try
    End Sub
End Class
