''' <summary>
''' Hosts a ribbon of buttons that open workshop and sales management screens, most of them inside
''' this form as maximised MDI children. Most buttons call a private launcher that keeps one cached
''' screen in a Static local. The launcher rebuilds that screen when it is missing or disposed, and
''' otherwise re-shows the existing one, so repeated clicks re-use one window per launcher instead
''' of opening copies. Most launchers, if preparing the screen fails, clear the cache and call
''' themselves once, using the shared launcherRetrying flag to block a second retry; a failure that
''' remains is written through WriteDiagnostics and is not raised. A few buttons instead open a new
''' modal dialog and dispose it afterwards, and the branch button closes every child when the
''' company changes.
''' </summary>
Public Class frmManagersToolkit

    ' Set while a launcher calls itself once after clearing its cached form.
    Private launcherRetrying As Boolean

    ''' <summary>
    ''' Only the designer-built controls and ribbon are set up here; the licence-dependent button
    ''' state is applied later, in the Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Private Methods "

#End Region

    ''' <summary>
    ''' Opens on the first ribbon page. The workshop controller button is switched on only when
    ''' Dms.hasLicence reports the WSCONTROLLER licence; nothing here switches it off, so without
    ''' the licence it keeps the state the designer gave it.
    ''' </summary>
    Private Sub frmManagersToolkit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RibbonControl1.SelectedPage = Me.RibbonPage1
        If Dms.hasLicence("WSCONTROLLER") Then
            Me.WorkshopController.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the clock card screen as a maximised MDI child, keeping one instance per toolkit form.
    ''' On the first call the Static initializer builds the screen. Later calls find it alive and
    ''' re-show it. After the user has closed it (closing a non-modal child disposes it), a call
    ''' sees IsDisposed and builds a new one. The launchers below follow this same shape and differ
    ''' mainly in the screen type and in whether layout is suspended.
    ''' </summary>
    Private Sub ClockCard()
        Try

            ' A Static local in an instance method keeps its value between calls, separately for
            ' each toolkit form. This declaration sits outside the inner Try, so if the
            ' initializer throws on first use, the outer handler logs the error and there is no
            ' retry.
            Static frmClockCard As New frmClockCard

            Try
                ' The Nothing test is needed after the retry catch has cleared the cache; the
                ' IsDisposed test catches a screen that the user, or the branch change handler,
                ' has already closed.
                If IsNothing(frmClockCard) OrElse frmClockCard.IsDisposed Then
                    frmClockCard = New frmClockCard
                End If
                With frmClockCard
                    ' Layout is suspended while the screen is parented and maximised, so that it
                    ' lays out once at ResumeLayout. If a step in between throws, ResumeLayout is
                    ' skipped, but that instance is dropped by the catch in any case.
                    .SuspendLayout()

                    ' Windows Forms throws when MdiParent is set to a form that is not an MDI
                    ' container. Such a failure would recur on the retry as well, so it would end
                    ' up logged by the outer handler.
                    .MdiParent = Me
                    ' The screen is hidden first so that an already visible window can be
                    ' maximised and then brought forward and shown again, rather than left behind
                    ' other children.
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                ' Any failure while preparing or showing the form throws away the cached instance.
                ' The method then calls itself once so that a fresh form is built and shown.
                frmClockCard = Nothing
                ' How a failure is handled: the first attempt throws, the filter sees
                ' launcherRetrying as False, and control enters here. The cache is cleared and the
                ' flag is set, so the nested call builds a new screen. If that attempt throws too,
                ' the filter is now False, the inner handler is skipped, and the nested call's
                ' outer handler logs the error and returns normally.
                launcherRetrying = True
                ClockCard()
                ' The flag is reset after the nested call returns, which re-arms the single retry
                ' for the next click. All launchers share this one field, and the calls are
                ' synchronous, so a retry in one launcher never overlaps another launcher.
                launcherRetrying = False
            End Try

        Catch ex As Exception
            ' Reached when the Static initializer throws on first use, or, inside the nested retry
            ' call, when the rebuilt screen fails as well. The error is logged and not rethrown,
            ' so the click handler never sees the exception.
            WriteDiagnostics("frmManagersToolkit.vb_ClockCard - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the technicians report through the same cache-and-retry steps as ClockCard. Its Static
    ''' cache is separate, so this screen and the clock card can be open side by side.
    ''' </summary>
    Private Sub TechsReport()
        Try

            Static frmTechReport As New frmTechniciansReport

            Try
                ' A screen that fails IsDisposed is replaced by a newly constructed instance, so
                ' nothing held by the closed instance carries over.
                If IsNothing(frmTechReport) OrElse frmTechReport.IsDisposed Then
                    frmTechReport = New frmTechniciansReport
                End If
                With frmTechReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmTechReport = Nothing
                launcherRetrying = True
                ' This nested call runs with launcherRetrying set to True, so a second failure is
                ' logged by that call and is not retried again.
                TechsReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_TechsReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the WIP report. BarButtonItem1 and the mnuDmsTest handler both call this method, so
    ''' both reach the same cached instance.
    ''' </summary>
    Private Sub WipReport()
        Try

            Static frmWIPReport As New frmWIPReport

            Try
                If IsNothing(frmWIPReport) OrElse frmWIPReport.IsDisposed Then
                    frmWIPReport = New frmWIPReport
                End If
                With frmWIPReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                ' Only the reference held by the cache is cleared here; the retry that follows
                ' starts from a new instance.
                frmWIPReport = Nothing
                launcherRetrying = True
                WipReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_WipReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the till reconciliation screen from the GalnoTra library. Its constructor takes the
    ''' string "20", and the same value is passed both in the Static initializer and on rebuild, so
    ''' a rebuilt screen is created with the same argument as the first.
    ''' </summary>
    Private Sub TillRec()
        Try

            Static frmTillRec As New GalnoTra.frmTillReconciliation("20")

            Try
                If IsNothing(frmTillRec) OrElse frmTillRec.IsDisposed Then
                    frmTillRec = New GalnoTra.frmTillReconciliation("20")
                End If
                With frmTillRec
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                ' Clearing the cache makes the IsNothing test in the nested call true, which
                ' forces a new screen built with the same "20" argument.
                frmTillRec = Nothing
                launcherRetrying = True
                TillRec()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_TillRec - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both btnInvoiceReport and mnuInvReport call this launcher, so either path shows the same
    ''' cached invoice report.
    ''' </summary>
    Private Sub InvoiceReport()
        Try

            Static frmInvoiceReport As New frmInvoiceReport

            Try
                ' After the branch button has closed all children, this check finds the disposed
                ' screen and builds a new one on the next click.
                If IsNothing(frmInvoiceReport) OrElse frmInvoiceReport.IsDisposed Then
                    frmInvoiceReport = New frmInvoiceReport
                End If
                With frmInvoiceReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmInvoiceReport = Nothing
                launcherRetrying = True
                InvoiceReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_InvoiceReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Job usage report launcher; btnJobUsageReport and mnuJobUsageReport both call it and share
    ''' its cached screen.
    ''' </summary>
    Private Sub UsageReport()
        Try

            Static frmUsageReport As New frmUsageReport

            Try
                If IsNothing(frmUsageReport) OrElse frmUsageReport.IsDisposed Then
                    frmUsageReport = New frmUsageReport
                End If
                With frmUsageReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                ' The cache is cleared before the flag is set, so the nested call can never re-use
                ' the instance that just failed.
                frmUsageReport = Nothing
                launcherRetrying = True
                UsageReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_UsageReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the frmServiceStaffSales screen for the sales summary button, with the same caching
    ''' and single retry as the launchers above.
    ''' </summary>
    Private Sub StaffSalesReport()
        Try

            Static frmSalesReport As New frmServiceStaffSales

            Try
                If IsNothing(frmSalesReport) OrElse frmSalesReport.IsDisposed Then
                    ' Each launcher owns its Static local, so rebuilding this screen leaves the
                    ' other cached screens untouched.
                    frmSalesReport = New frmServiceStaffSales
                End If
                With frmSalesReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmSalesReport = Nothing
                launcherRetrying = True
                StaffSalesReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_StaffSalesReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' btnAddTechnician calls this launcher, which shows the frmUpdateTechnician screen as a
    ''' cached, maximised MDI child.
    ''' </summary>
    Private Sub UpdateTechnician()
        Try

            Static frmUpdateTechnician As New frmUpdateTechnician

            Try
                If IsNothing(frmUpdateTechnician) OrElse frmUpdateTechnician.IsDisposed Then
                    frmUpdateTechnician = New frmUpdateTechnician
                End If
                With frmUpdateTechnician
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmUpdateTechnician = Nothing
                launcherRetrying = True
                UpdateTechnician()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_UpdateTechnician - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Booking report launcher for btnBookingReport. A second click while the report is open brings
    ''' the existing window forward instead of creating another.
    ''' </summary>
    Private Sub BookingReport()
        Try

            Static frmBookingReport As New frmBookingReport

            Try
                If IsNothing(frmBookingReport) OrElse frmBookingReport.IsDisposed Then
                    frmBookingReport = New frmBookingReport
                End If
                With frmBookingReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmBookingReport = Nothing
                launcherRetrying = True
                BookingReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_BookingReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' BarButtonItem2 and mnuParcAnalysis both call this launcher and share its cached
    ''' frmParcAnalysis screen.
    ''' </summary>
    Private Sub ParcAnalysis()
        Try

            Static frmParcAnalysis As New frmParcAnalysis

            Try
                If IsNothing(frmParcAnalysis) OrElse frmParcAnalysis.IsDisposed Then
                    frmParcAnalysis = New frmParcAnalysis
                End If
                With frmParcAnalysis
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmParcAnalysis = Nothing
                launcherRetrying = True
                ParcAnalysis()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_ParcAnalysis - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Contact log launcher for btnContactLog, using the same suspend, maximise, show and single
    ''' retry steps as ClockCard.
    ''' </summary>
    Private Sub ContactLog()
        Try

            Static frmContactLog As New frmContactLog

            Try
                If IsNothing(frmContactLog) OrElse frmContactLog.IsDisposed Then
                    frmContactLog = New frmContactLog
                End If
                With frmContactLog
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmContactLog = Nothing
                launcherRetrying = True
                ContactLog()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_ContactLog - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows frmTechsTimeAnalysis for btnTechsTimeAnalysis. Its cache is separate from the one
    ''' TechsJobReport keeps, so both screens can be open at once.
    ''' </summary>
    Private Sub TechsTimeAnalysis()
        Try

            Static frmTechsTimeAnalysis As New frmTechsTimeAnalysis

            Try
                If IsNothing(frmTechsTimeAnalysis) OrElse frmTechsTimeAnalysis.IsDisposed Then
                    frmTechsTimeAnalysis = New frmTechsTimeAnalysis
                End If
                With frmTechsTimeAnalysis
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmTechsTimeAnalysis = Nothing
                launcherRetrying = True
                TechsTimeAnalysis()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_TechsTimeAnalysis - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' btnTechsJobReport calls this launcher, which shows frmTechsTimeReport with the same caching
    ''' and single retry.
    ''' </summary>
    Private Sub TechsJobReport()
        Try

            Static frmTechsTimeReport As New frmTechsTimeReport

            Try
                If IsNothing(frmTechsTimeReport) OrElse frmTechsTimeReport.IsDisposed Then
                    frmTechsTimeReport = New frmTechsTimeReport
                End If
                With frmTechsTimeReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmTechsTimeReport = Nothing
                launcherRetrying = True
                TechsJobReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_TechsTimeAnalysis - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Works invoice analysis launcher for btnWorksInvAnalysis, following the ClockCard pattern.
    ''' </summary>
    Private Sub InvoiceAnalysis()
        Try

            Static frmWorksInvoiceAnalysis As New frmWorksInvoiceAnalysis

            Try
                If IsNothing(frmWorksInvoiceAnalysis) OrElse frmWorksInvoiceAnalysis.IsDisposed Then
                    frmWorksInvoiceAnalysis = New frmWorksInvoiceAnalysis
                End If
                With frmWorksInvoiceAnalysis
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmWorksInvoiceAnalysis = Nothing
                launcherRetrying = True
                InvoiceAnalysis()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_InvoiceAnalysis - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Second launcher style. The Static local is declared without New, so it starts as Nothing and
    ''' the first call builds the screen inside the inner Try. A failure while constructing it is
    ''' therefore retried, not only logged. Layout is not suspended around the show steps.
    ''' </summary>
    Private Sub AuthoriseInternal()
        Try
            ' A declaration without an initializer cannot throw, so the outer handler is left for
            ' failures reported by the nested retry call.
            Static frmInternal As GalnoTra.frmSalesLedgerAuthoriseInternal
            Try

                If IsNothing(frmInternal) OrElse frmInternal.IsDisposed Then
                    frmInternal = New GalnoTra.frmSalesLedgerAuthoriseInternal
                End If
                With frmInternal
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                ' The catch names the exception but keeps the same filter, so it behaves like the
                ' untyped catches in the first style.
                frmInternal = Nothing
                launcherRetrying = True
                AuthoriseInternal()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_AuthoriseInternal - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Clock card report launcher for btnClockCardReport, in the second style: the screen is built
    ''' lazily inside the retry-protected block.
    ''' </summary>
    Private Sub ClockCardReport()
        Try
            Static frmClockCardReport As frmClockCardReport
            Try
                If IsNothing(frmClockCardReport) OrElse frmClockCardReport.IsDisposed Then
                    frmClockCardReport = New frmClockCardReport
                End If
                With frmClockCardReport
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                ' Once the cache is cleared, the nested call's IsNothing test succeeds and it
                ' constructs a new report screen.
                frmClockCardReport = Nothing
                launcherRetrying = True
                ClockCardReport()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_ClockCardReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Courtesy cars launcher for btnCourtesyCars, in the same lazily built, single-retry style.
    ''' </summary>
    Private Sub CourtesyCars()
        Try
            Static frmCourtesyCars As frmCourtesyCars
            Try
                If IsNothing(frmCourtesyCars) OrElse frmCourtesyCars.IsDisposed Then
                    frmCourtesyCars = New frmCourtesyCars
                End If
                With frmCourtesyCars
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmCourtesyCars = Nothing
                launcherRetrying = True
                CourtesyCars()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_CourtesyCars - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' btnCloseClock calls this launcher, which shows frmTechniciansSignOffClockCard. Its cache is
    ''' separate from the clock card screen kept by ClockCard.
    ''' </summary>
    Private Sub SignOffClockCard()
        Try
            Static frmSignOffClockCard As frmTechniciansSignOffClockCard
            Try
                If IsNothing(frmSignOffClockCard) OrElse frmSignOffClockCard.IsDisposed Then
                    frmSignOffClockCard = New frmTechniciansSignOffClockCard
                End If
                With frmSignOffClockCard
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmSignOffClockCard = Nothing
                launcherRetrying = True
                SignOffClockCard()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_SignOffClockCard - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' btnGoodsInReport calls this launcher, which shows frmWorkshopGoodsInReport as a cached MDI
    ''' child.
    ''' </summary>
    Private Sub GoodsInHistory()
        Try
            Static frmGoodsInHistory As frmWorkshopGoodsInReport
            Try
                If IsNothing(frmGoodsInHistory) OrElse frmGoodsInHistory.IsDisposed Then
                    frmGoodsInHistory = New frmWorkshopGoodsInReport
                End If
                With frmGoodsInHistory
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmGoodsInHistory = Nothing
                launcherRetrying = True
                GoodsInHistory()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_GoodsInHistory - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Loan car history launcher for btnLoanCarHistReport; it keeps its own cache, separate from
    ''' the loan car report's.
    ''' </summary>
    Private Sub LoanCarHistory()
        Try
            Static frmLoanCarHistory As frmLoanCarHistory
            Try
                If IsNothing(frmLoanCarHistory) OrElse frmLoanCarHistory.IsDisposed Then
                    frmLoanCarHistory = New frmLoanCarHistory
                End If
                With frmLoanCarHistory
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmLoanCarHistory = Nothing
                launcherRetrying = True
                LoanCarHistory()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_LoanCarHistory - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Loan car report launcher for btnLoanCarReport, in the lazily built, single-retry style.
    ''' </summary>
    Private Sub LoanCarReport()
        Try
            Static frmLoanCarReport As frmLoanCarReport
            Try
                If IsNothing(frmLoanCarReport) OrElse frmLoanCarReport.IsDisposed Then
                    frmLoanCarReport = New frmLoanCarReport
                End If
                With frmLoanCarReport
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmLoanCarReport = Nothing
                launcherRetrying = True
                LoanCarReport()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_LoanCarReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the CSI report screen from the JalriTo library for bbtnCsi, cached and retried once in
    ''' the same way as the other second-style launchers.
    ''' </summary>
    Private Sub CsiReport()
        Try
            Static frmCsiReport As JalriTo.frmCsiReport
            Try
                If IsNothing(frmCsiReport) OrElse frmCsiReport.IsDisposed Then
                    frmCsiReport = New JalriTo.frmCsiReport
                End If
                With frmCsiReport
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmCsiReport = Nothing
                launcherRetrying = True
                CsiReport()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_CsiReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Online bookings launcher for btnOnlineBookingsReport, in the second style.
    ''' </summary>
    Private Sub OnlineBookings()
        Try
            Static frmOnlineBookings As frmOnlineBookingReport
            Try
                If IsNothing(frmOnlineBookings) OrElse frmOnlineBookings.IsDisposed Then
                    frmOnlineBookings = New frmOnlineBookingReport
                End If
                With frmOnlineBookings
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With
            Catch ex As Exception When Not launcherRetrying
                frmOnlineBookings = Nothing
                launcherRetrying = True
                OnlineBookings()
                launcherRetrying = False
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_OnlineBookings - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Cancelled jobs launcher without a retry. It neither reads nor sets launcherRetrying, so a
    ''' failure here cannot affect the retry state that the other launchers share.
    ''' </summary>
    Private Sub ShowCancelledJobs()
        Try
            Static frmGetCancelledJobs As FrmWorksCancelledJobs
            Try

                If IsNothing(frmGetCancelledJobs) OrElse frmGetCancelledJobs.IsDisposed Then
                    frmGetCancelledJobs = New FrmWorksCancelledJobs
                End If
                With frmGetCancelledJobs
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                End With

            Catch ex As Exception
                ' On failure the cached form is cleared and the error is logged. Nothing is shown
                ' until the button is clicked again, which then builds a new form.
                frmGetCancelledJobs = Nothing
                WriteDiagnostics("frmManagersToolkit.vb_ShowCancelledJobs - Error: " + ex.Message, Nothing)
            End Try
        Catch ex As Exception
            ' The inner handler catches every exception from the show steps, and the Static
            ' declaration has no initializer, so this handler is reached only if the inner
            ' handler's own logging throws.
            WriteDiagnostics("frmManagersToolkit.vb_OnlineBookings - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' BarButtonItem6 calls this launcher, which shows frmPartsWIPReport. Its cache is separate
    ''' from WipReport's, so both WIP screens can be open at once.
    ''' </summary>
    Private Sub PartsWipReport()
        Try

            Static frmPartsWIPReport As New frmPartsWIPReport

            Try
                If IsNothing(frmPartsWIPReport) OrElse frmPartsWIPReport.IsDisposed Then
                    frmPartsWIPReport = New frmPartsWIPReport
                End If
                With frmPartsWIPReport
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmPartsWIPReport = Nothing
                launcherRetrying = True
                PartsWipReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_WipReport - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Upcoming appointments launcher, following the first style with a Static initializer and
    ''' suspended layout.
    ''' </summary>
    Private Sub UpcomingAppointmentsReport()
        Try

            Static frmUpcomingAppointments As New frmUpcomingAppointments

            Try
                If IsNothing(frmUpcomingAppointments) OrElse frmUpcomingAppointments.IsDisposed Then
                    frmUpcomingAppointments = New frmUpcomingAppointments
                End If
                With frmUpcomingAppointments
                    .SuspendLayout()

                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch When Not launcherRetrying
                frmUpcomingAppointments = Nothing
                launcherRetrying = True
                UpcomingAppointmentsReport()
                launcherRetrying = False
            End Try

        Catch ex As Exception
            WriteDiagnostics("frmManagersToolkit.vb_TechsTimeAnalysis - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' These mnu handlers call the same launchers as the matching ribbon buttons, so each pair
    ''' shares one cached screen.
    ''' </summary>
    Private Sub mnuInvReport_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.InvoiceReport()
    End Sub

    Private Sub mnuTechReport_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.TechsReport()
    End Sub

    Private Sub mnuJobUsageReport_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.UsageReport()
    End Sub

    Private Sub mnuParcAnalysis_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ParcAnalysis()
    End Sub

    Private Sub mnuDmsTest_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.WipReport()
    End Sub

    Private Sub btnSalesSummary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesSummary.ItemClick
        Me.StaffSalesReport()
    End Sub

    Private Sub btnTillRec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        Me.TillRec()
    End Sub

    Private Sub btnContactLog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContactLog.ItemClick
        Me.ContactLog()
    End Sub

    Private Sub btnAddTechnician_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddTechnician.ItemClick
        Me.UpdateTechnician()
    End Sub

    Private Sub btnClockCard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockCard.ItemClick
        Me.ClockCard()
    End Sub

    ''' <summary>
    ''' Closing the toolkit also closes its MDI children, as Windows Forms does for an MDI parent.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnInvoiceReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoiceReport.ItemClick
        Me.InvoiceReport()
    End Sub

    Private Sub btnTechniciansReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTechniciansReport.ItemClick
        Me.TechsReport()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Me.WipReport()
    End Sub

    Private Sub btnJobUsageReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnJobUsageReport.ItemClick
        Me.UsageReport()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.ParcAnalysis()
    End Sub

    Private Sub btnTechsTimeAnalysis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTechsTimeAnalysis.ItemClick
        Me.TechsTimeAnalysis()
    End Sub

    Private Sub btnWorksInvAnalysis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWorksInvAnalysis.ItemClick
        Me.InvoiceAnalysis()
    End Sub

    Private Sub btnInternalAuthorise_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInternalAuthorise.ItemClick
        Me.AuthoriseInternal()
    End Sub

    Private Sub btnClockCardReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockCardReport.ItemClick
        Me.ClockCardReport()
    End Sub

    Private Sub btnCourtesyCars_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCourtesyCars.ItemClick
        Me.CourtesyCars()
    End Sub

    Private Sub btnCloseClock_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseClock.ItemClick
        Me.SignOffClockCard()
    End Sub

    ''' <summary>
    ''' The MIMETO report is modal and is built fresh on every click.
    ''' </summary>
    Private Sub bbiMimetoReps_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbiMimetoReps.ItemClick
        Dim mimetoReports As New JalriTo.frmMimetoReports

        ' ShowDialog blocks until the dialog closes. A form shown modally is not disposed when it
        ' closes, which is why it is disposed explicitly next.
        mimetoReports.ShowDialog()
        Try
            ' Any exception from disposing is swallowed, so a failure while cleaning up the report
            ' does not reach the ribbon.
            mimetoReports.Dispose()
            mimetoReports = Nothing
        Catch
        End Try
    End Sub

    Private Sub btnGoodsInReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoodsInReport.ItemClick
        Me.GoodsInHistory()
    End Sub

    Private Sub btnOnlineBookingsReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOnlineBookingsReport.ItemClick
        Me.OnlineBookings()
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnLoanCarReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoanCarReport.ItemClick
        Me.LoanCarReport()
    End Sub

    Private Sub btnLoanCarHistReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoanCarHistReport.ItemClick
        Me.LoanCarHistory()
    End Sub

    Private Sub bbtnCsi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnCsi.ItemClick
        Me.CsiReport()
    End Sub

    ''' <summary>
    ''' Switches branch. The company number is captured before ChangeBranch so the handler can tell
    ''' afterwards whether the company actually changed; the status bar is refreshed in either case.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim currentCompanyNo As String = dmsuser.CompanyNo


        dmsuser.ChangeBranch()

        PopulateStatusBar()


        ' Child screens are closed only on a real company change; if CompanyNo is unchanged, every
        ' open screen stays as it is. Closing disposes each non-modal child, so on next use the
        ' launchers' IsDisposed checks build new screens for the new company.
        If dmsuser.CompanyNo <> currentCompanyNo Then

            ' MdiChildren returns an array copy, so closing children inside the loop does not
            ' disturb the iteration.
            For Each frmChild As Form In MdiChildren
                frmChild.Close()
            Next

        End If

    End Sub

    Private Sub BtnCancelledJobs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCancelledJobs.ItemClick

        Me.ShowCancelledJobs()

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        ' Using disposes the modal refund report as soon as ShowDialog returns, and also when
        ' ShowDialog throws.
        Using frmRep As New DorleVo.frmPayLinkRefundReport(DorleVo.frmPayLinkRefundReport.ReportType.PayLinkRefunds)

            frmRep.ShowDialog()

        End Using

    End Sub

    Private Sub WorkshopController_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles WorkshopController.ItemClick
        ' The workshop controller opens as a new modal dialog on each click and is disposed after
        ' it closes. The button can only be clicked when it is enabled, either by the Load
        ' handler's licence check or by the designer.
        Dim wscFrm As New PrilaTec.frmWorkshopController

        wscFrm.ShowDialog()
        wscFrm.Dispose()
    End Sub

    Private Sub btnBookingReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBookingReport.ItemClick
        Me.BookingReport()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens the general reporting dialog with the "WORKSHOP" argument and disposes it once the
        ' dialog closes.
        Dim freport As New DorleVo.frmReporting("WORKSHOP")
        freport.ShowDialog()
        freport.Dispose()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Me.PartsWipReport()
    End Sub

    Private Sub btnTechsJobReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTechsJobReport.ItemClick
        ' Calls the time report launcher, which handles and logs its own failures.
        TechsJobReport()
    End Sub

    Private Sub btnUpcomingAppointments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpcomingAppointments.ItemClick
        ' The launcher already logs its own failures; this empty catch also swallows anything that
        ' escapes it, so the click never raises an exception.
        Try
            UpcomingAppointmentsReport()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Timeframe configuration is launched inline rather than through a private launcher. It uses
    ''' the same cache checks and show steps but has no retry.
    ''' </summary>
    Private Sub btnConfigureTimeframes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConfigureTimeframes.ItemClick
        Try
            Try

                ' This Static initializer runs inside the middle Try, so if building the first
                ' screen throws, the middle handler logs the error.
                Static frmTimeConfig As New frmTimeFrameConfig

                Try
                    If IsNothing(frmTimeConfig) OrElse frmTimeConfig.IsDisposed Then
                        frmTimeConfig = New frmTimeFrameConfig
                    End If
                    With frmTimeConfig
                        .SuspendLayout()

                        .MdiParent = Me
                        .Hide()
                        .WindowState = FormWindowState.Maximized
                        .BringToFront()
                        .Show()
                        .ResumeLayout()
                    End With
                Catch ex As Exception
                    ' Unlike the launchers, a failure clears the cached form and logs the error but
                    ' does not retry. The next click builds a new one.
                    frmTimeConfig = Nothing
                    WriteDiagnostics("frmManagersToolkit.vb_btnConfigureTimeframes_ItemClick - Error: " + ex.Message, Nothing)

                End Try

            Catch ex As Exception
                ' Reached when the Static initializer fails on first use, or when the inner
                ' handler's own logging throws.
                WriteDiagnostics("frmManagersToolkit.vb_btnConfigureTimeframes_ItemClick - Error: " + ex.Message, Nothing)
            End Try
        Catch ex As Exception
            ' Outermost guard. Since the middle handler catches every exception, this one is
            ' reached only if that handler's own logging throws.
            WriteDiagnostics("frmManagersToolkit.vb_btnConfigureTimeframes_ItemClick - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
