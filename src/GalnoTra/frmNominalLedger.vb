' Hosts the nominal ledger screens as MDI children, with each ribbon button opening one screen
' maximized inside this form. Each opening procedure keeps its child form in a Static local, so
' repeated clicks reuse one instance, and a new one is built only when the old one is Nothing or
' disposed. On an exception the procedure logs through WriteDiagnostics, drops the instance and,
' in most cases, calls itself once, guarded by the shared retrying flag. Loading selects the first
' ribbon page and opens the transaction report. Changing branch closes every child so the screens
' are rebuilt on the next click.
Imports DorleVo

Public Class frmNominalLedger
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Shared by every procedure that retries. It is set to True just before the recursive call and
    ''' cleared after it returns. For example, if Show throws, the flag is False, so it becomes True
    ''' and the method runs again. If that second attempt also throws, its Catch sees True, logs and
    ''' returns without another call, and the outer Catch resets the flag to False.
    ''' </summary>
    Private retrying As Boolean

    Private Sub frmNominalLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Kept in its own Try so that a failure selecting the ribbon page is logged and does
            ' not stop the default screen from opening below.
            Me.RibbonControl1.SelectedPage = Me.RibbonPage1
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger_Load() - Error: " & ex.Message, Nothing)
        End Try
        ' The transaction report is the screen shown as soon as the ledger form loads. It goes
        ' through the same cached-instance path as its ribbon button.
        Call TransactionReport()
    End Sub

#Region " Private Procedures "


    ''' <summary>
    ''' Every opening procedure in this class follows this shape: reuse or rebuild the cached child,
    ''' parent it to this form, maximize it and show it.
    ''' </summary>
    Private Sub NominalJournal()
        ' A Static local in an instance method lives as long as this form instance, and its
        ' initializer runs only on the first call. Later clicks therefore see the same journal
        ' form.
        Static NomJournal As New FrmNominalLedgerJournal
        Try
            ' Closing a non-modal MDI child disposes it, so after the user closes the journal the
            ' next click builds a fresh instance here.
            If IsNothing(NomJournal) Or NomJournal.IsDisposed Then NomJournal = New FrmNominalLedgerJournal
            With NomJournal
                ' Layout is suspended while the parent, state and visibility change together, and
                ' it is resumed at the end. Hiding and then showing again makes an already open
                ' child active and in front, rather than opening a second copy.
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.NominalJournal() - Error: " & ex.Message, Nothing)
            ' Clearing the cached instance makes the retry below construct a new form instead of
            ' reusing the one that failed.
            NomJournal = Nothing
            ' Retries only when no retry is already running. The flag is cleared after the call
            ' returns, so later clicks can retry again.
            If Not retrying Then retrying = True : Call Me.NominalJournal() : retrying = False
        End Try


    End Sub
    ''' <summary>
    ''' Opens the trial balance screen from the ledger reports button, using the same cache, show
    ''' and retry-once pattern.
    ''' </summary>
    Private Sub TrialBalance()
        Static Trial As New frmNominalLedgerTrialBalance
        Try
            If IsNothing(Trial) Or Trial.IsDisposed Then Trial = New frmNominalLedgerTrialBalance
            With Trial
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.TrialBalance() - Error: " & ex.Message, Nothing)
            Trial = Nothing
            If Not retrying Then retrying = True : Call Me.TrialBalance() : retrying = False
        End Try

    End Sub

    ''' <summary>
    ''' Opens the transaction report. Load calls it as well as its ribbon button, so both share one
    ''' cached instance.
    ''' </summary>
    Private Sub TransactionReport()
        Static NomLedger As New frmNominalLedgerTransactionReport
        Try
            If IsNothing(NomLedger) Or NomLedger.IsDisposed Then NomLedger = New frmNominalLedgerTransactionReport
            With NomLedger
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.TransactionReport() - Error: " & ex.Message, Nothing)
            NomLedger = Nothing
            If Not retrying Then retrying = True : Call Me.TransactionReport() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the batch report screen. The btnCopyBatch button is what calls it.
    ''' </summary>
    Private Sub BatchReport()
        Static CopyBatch As New frmNominalLedgerBatchReport
        Try
            If IsNothing(CopyBatch) Or CopyBatch.IsDisposed Then CopyBatch = New frmNominalLedgerBatchReport
            With CopyBatch
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.BatchReport() - Error: " & ex.Message, Nothing)
            CopyBatch = Nothing
            If Not retrying Then retrying = True : Call Me.BatchReport() : retrying = False
        End Try

    End Sub
    ''' <summary>
    ''' Opens the setup screen. Its cached instance is also what DayBooks and ScheduleNominal fall
    ''' back to when they fail.
    ''' </summary>
    Private Sub Setup()
        Static NominalSet As New frmNominalLedgerSetup
        Try
            If IsNothing(NominalSet) Or NominalSet.IsDisposed Then NominalSet = New frmNominalLedgerSetup
            With NominalSet
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.Setup() - Error: " & ex.Message, Nothing)
            NominalSet = Nothing
            If Not retrying Then retrying = True : Call Me.Setup() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the day books screen. On an exception it does not retry itself and does not use the
    ''' retrying flag.
    ''' </summary>
    Private Sub DayBooks()
        Static NomlDayBooks As New frmNominalLedgerDayBooks
        Try
            If IsNothing(NomlDayBooks) Or NomlDayBooks.IsDisposed Then NomlDayBooks = New frmNominalLedgerDayBooks
            With NomlDayBooks
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.DayBooks - Error: " & ex.Message, Nothing)
            NomlDayBooks = Nothing
            ' After a failure the setup screen is opened in place of the day books screen.
            Call Me.Setup()
        End Try
    End Sub

    ''' <summary>
    ''' The Static name NominalSet is scoped to this method, so it is a separate instance from the
    ''' one in Setup, despite the shared name.
    ''' </summary>
    Private Sub ScheduleNominal()
        Static NominalSet As New frmNominalScheduleReport
        Try
            If IsNothing(NominalSet) Or NominalSet.IsDisposed Then NominalSet = New frmNominalScheduleReport
            With NominalSet
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ScheduleNominal() - Error: " & ex.Message, Nothing)
            NominalSet = Nothing
            ' As in DayBooks, a failure here opens the setup screen rather than trying this screen
            ' again.
            Call Me.Setup()
        End Try
    End Sub
    ''' <summary>
    ''' Opens the view account screen, using the cached instance and the retry-once pattern.
    ''' </summary>
    Private Sub ViewAccount()
        Static ViewAcc As New frmNominalLedgerViewAccount
        Try
            If IsNothing(ViewAcc) Or ViewAcc.IsDisposed Then ViewAcc = New frmNominalLedgerViewAccount
            With ViewAcc
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ViewAccount() - Error: " & ex.Message, Nothing)
            ViewAcc = Nothing
            If Not retrying Then retrying = True : Call Me.ViewAccount() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Opens the balance sheet reconciliation screen from btnReconcileBalanceSheet, with the same
    ''' pattern.
    ''' </summary>
    Private Sub ReconcileNominal()
        Static ReconcileAcc As New frmNominalLedgerReconcile
        Try
            If IsNothing(ReconcileAcc) Or ReconcileAcc.IsDisposed Then ReconcileAcc = New frmNominalLedgerReconcile
            With ReconcileAcc
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ReconcileNominal() - Error: " & ex.Message, Nothing)
            ReconcileAcc = Nothing
            If Not retrying Then retrying = True : Call Me.ReconcileNominal() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other screens, nothing is cached here. Both forms are created on each click and
    ''' shown modally, so the user picks a journal and then works on it before returning to the
    ''' ledger.
    ''' </summary>
    Private Sub ReverseJournal()
        Dim ReverseDialog As frmNominalReverseJournal
        Dim MyJournal As FrmNominalLedgerJournal

        Dim Journal As String

        Try
            ReverseDialog = New frmNominalReverseJournal

            ' The journal screen opens only when the dialog returns OK. Any other result ends the
            ' method without opening it.
            If ReverseDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The chosen journal is read before the dialog is disposed, because it is needed
                ' after the dialog is gone.
                Journal = ReverseDialog.Journal
                ReverseDialog.Dispose()
                ' The journal form is built with the chosen journal passed to its constructor. The
                ' parameterless constructor used by NominalJournal is not used here.
                MyJournal = New FrmNominalLedgerJournal(Journal)
                ' ScreenScale is set before ShowDialog so that the value is in place when the form
                ' is displayed.
                MyJournal.ScreenScale = 90
                ' This form is shown modally and is not an MDI child. It is not in MdiChildren, so
                ' a branch change does not close it.
                MyJournal.ShowDialog()
            End If
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ReverseJournal() - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region

#Region " Ribbon commands "

    Private Sub btnJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnJournal.ItemClick

        Call Me.NominalJournal()

    End Sub

    ''' <summary>
    ''' The ledger reports button leads to the trial balance screen.
    ''' </summary>
    Private Sub btnLedgerReports_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLedgerReports.ItemClick

        Call Me.TrialBalance()

    End Sub

    Private Sub btnTransactionRpt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransactionRpt.ItemClick
        Call Me.TransactionReport()
    End Sub

    ''' <summary>
    ''' The copy batch button opens the batch report screen.
    ''' </summary>
    Private Sub btnCopyBatch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyBatch.ItemClick

        Call Me.BatchReport()

    End Sub

    Private Sub btnDayBooks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDayBooks.ItemClick

        Call Me.DayBooks()

    End Sub

    Private Sub btnSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetup.ItemClick

        Call Me.Setup()

    End Sub

    ''' <summary>
    ''' Closing this MDI parent also closes the child screens it hosts.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnViewNominalAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewNominalAccount.ItemClick

        Call Me.ViewAccount()

    End Sub

    Private Sub btnScheduleAccount_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScheduleAccount.ItemClick

        Call Me.ScheduleNominal()

    End Sub

    Private Sub btnReconcileBalanceSheet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReconcileBalanceSheet.ItemClick

        Call Me.ReconcileNominal()

    End Sub

    Private Sub btnReverseJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReverseJournal.ItemClick

        Call Me.ReverseJournal()

    End Sub

#End Region

#Region " More private procedures "

    ''' <summary>
    ''' OrElse short-circuits, so IsDisposed is read only when the cached form exists. The remaining
    ''' procedures in this region use the same check.
    ''' </summary>
    Private Sub SalesJournal()
        Static salesJrnl As New frmSalesLedgerJournal
        Try
            If IsNothing(salesJrnl) OrElse salesJrnl.IsDisposed Then salesJrnl = New frmSalesLedgerJournal
            With salesJrnl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.SalesJournal() - Error: " & ex.Message, Nothing)
            salesJrnl = Nothing
            If Not retrying Then retrying = True : Call Me.SalesJournal() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the purchase ledger journal screen, caching it and retrying once through the shared
    ''' flag.
    ''' </summary>
    Private Sub PurchaseJournal()
        Static purchaseJrnl As New frmPurchaseLedgerJournal
        Try
            If IsNothing(purchaseJrnl) OrElse purchaseJrnl.IsDisposed Then purchaseJrnl = New frmPurchaseLedgerJournal
            With purchaseJrnl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.PurchaseJournal() - Error: " & ex.Message, Nothing)
            purchaseJrnl = Nothing
            If Not retrying Then retrying = True : Call Me.PurchaseJournal() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the combined sales and purchase journal screen. Its diagnostic text names
    ''' SalePurchaseJournal, so searches of the log should use that spelling.
    ''' </summary>
    Private Sub SaleSPurchaseJournal()
        Static SlPlJrnl As New frmSalesPurchaseJournal
        Try
            If IsNothing(SlPlJrnl) OrElse SlPlJrnl.IsDisposed Then SlPlJrnl = New frmSalesPurchaseJournal
            With SlPlJrnl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.SalePurchaseJournal() - Error: " & ex.Message, Nothing)
            SlPlJrnl = Nothing
            If Not retrying Then retrying = True : Call Me.SaleSPurchaseJournal() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the screen for creating a recurring journal, using the same cache and retry pattern.
    ''' </summary>
    Private Sub CreateRecurringJournal()
        Static CreateRecurringNtl As New frmNominalLedgerRecurringJournal
        Try
            If IsNothing(CreateRecurringNtl) OrElse CreateRecurringNtl.IsDisposed Then CreateRecurringNtl = New frmNominalLedgerRecurringJournal
            With CreateRecurringNtl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.CreateRecurringJournal() - Error: " & ex.Message, Nothing)
            CreateRecurringNtl = Nothing
            If Not retrying Then retrying = True : Call Me.CreateRecurringJournal() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the list of recurring journals. Its cached instance is independent of the create and
    ''' post screens.
    ''' </summary>
    Private Sub ListRecurringJournals()
        Static RecurringList As New frmNominalLedgerRecurringJournalList
        Try
            If IsNothing(RecurringList) OrElse RecurringList.IsDisposed Then RecurringList = New frmNominalLedgerRecurringJournalList
            With RecurringList
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ListRecurringJournals() - Error: " & ex.Message, Nothing)
            RecurringList = Nothing
            If Not retrying Then retrying = True : Call Me.ListRecurringJournals() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the recurring journal posting screen. Its diagnostic text names postRecurringJournal,
    ''' not the method's own name.
    ''' </summary>
    Private Sub PostRecurringJournals()
        Static RecurringPost As New frmNominalLedgerRecurringJournalPost
        Try
            If IsNothing(RecurringPost) OrElse RecurringPost.IsDisposed Then RecurringPost = New frmNominalLedgerRecurringJournalPost
            With RecurringPost
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.postRecurringJournal() - Error: " & ex.Message, Nothing)
            RecurringPost = Nothing
            If Not retrying Then retrying = True : Call Me.PostRecurringJournals() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the composite export screen, using the cache and retry-once pattern.
    ''' </summary>
    Private Sub ExportComposite()
        Static Composite As New frmNominalLedgerCompositeExport
        Try
            If IsNothing(Composite) OrElse Composite.IsDisposed Then Composite = New frmNominalLedgerCompositeExport
            With Composite
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ExportComposite() - Error:" & ex.Message, Nothing)
            Composite = Nothing
            If Not retrying Then retrying = True : Call Me.ExportComposite() : retrying = False
        End Try
    End Sub
    ''' <summary>
    ''' Opens the Manaccs export screen in the same way as the other cached screens.
    ''' </summary>
    Private Sub ExportManaccs()
        Static ManAccs As New frmNominalLedgerManaccsExport
        Try
            If IsNothing(ManAccs) OrElse ManAccs.IsDisposed Then ManAccs = New frmNominalLedgerManaccsExport
            With ManAccs
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmNominalLedger.ExportManaccs() - Error: " & ex.Message, Nothing)
            ManAccs = Nothing
            If Not retrying Then retrying = True : Call Me.ExportManaccs() : retrying = False
        End Try
    End Sub

#End Region

#Region " More ribbon commands "
    ''' <summary>
    ''' Switches the user's branch and, when it really changes, closes every open MDI child. Because
    ''' closed children are disposed, each screen's Static instance is rebuilt on the next click and
    ''' is not reused across branches.
    ''' </summary>
    Private Sub btnChangeBranch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        Dim previousCompanyNo As String
        Dim form As Form

        Try
            ' The user must confirm first, because the children are closed without saving.
            ' Answering No leaves everything unchanged.
            If clsDmsData.DmsMsgbox("Changing Branch will close all Nominal Ledger Screens without saving any changes, continue?", MsgBoxStyle.YesNo, "Change Branch") = MsgBoxResult.Yes Then
                ' The company number before the change is kept in previousCompanyNo so that screens are
                ' closed only when the branch actually changed. If the user backs out of
                ' ChangeBranch or picks the same branch, the open screens stay as they were.
                previousCompanyNo = dmsuser.CompanyNo
                dmsuser.ChangeBranch()
                ' The status bar is refreshed after ChangeBranch even when the branch stays the
                ' same.
                PopulateStatusBar()
                If (dmsuser.CompanyNo <> previousCompanyNo) Then
                    ' Only MDI children are closed. The modal forms from ReverseJournal are not in
                    ' this collection.
                    For Each form In Me.MdiChildren
                        form.Close()
                    Next
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedger.btnChangeBranch_ItemClick() - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnSalesJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesJournal.ItemClick
        Call Me.SalesJournal()
    End Sub

    Private Sub btnPurchaseJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPurchaseJournal.ItemClick
        Call Me.PurchaseJournal()
    End Sub

    Private Sub btnSlPlJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSlPlJournal.ItemClick
        Call Me.SaleSPurchaseJournal()
    End Sub
    Private Sub btnCreateRecurringJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateRecurringJournal.ItemClick
        Call Me.CreateRecurringJournal()
    End Sub

    Private Sub btnRecurringJournalList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecurringJournalList.ItemClick
        Call Me.ListRecurringJournals()
    End Sub
    Private Sub btnPostRecurringJournals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostRecurringJournals.ItemClick
        Call Me.PostRecurringJournals()
    End Sub

    Private Sub btnCompositeExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCompositeExport.ItemClick
        Call Me.ExportComposite()
    End Sub

    Private Sub btnExportManAccs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportManAccs.ItemClick
        Call Me.ExportManaccs()
    End Sub
    ''' <summary>
    ''' Opens the unlinked matching screen inline, retrying in a loop instead of through the
    ''' retrying flag.
    ''' </summary>
    Private Sub btnLinkNominal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLinkNominal.ItemClick
        ' As in the other procedures, this Static instance persists for the life of this form and
        ' is reused until it is cleared or disposed.
        Static NominalLinking As New frmNominalLedgerUnlinkedMatching
        Do
            Try
                ' With the instance set to Nothing by the Catch below, this line builds a new form
                ' on the next pass of the loop.
                If IsNothing(NominalLinking) OrElse NominalLinking.IsDisposed Then NominalLinking = New frmNominalLedgerUnlinkedMatching
                With NominalLinking
                    .SuspendLayout()
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .BringToFront()
                    .Show()
                    .ResumeLayout()
                End With
            Catch ex As Exception
                Me.WriteDiagnostics("GalnoTra.frmNominalLedger.btnLinkNominal_ItemClick() - Error: " & ex.Message, Nothing)
                NominalLinking = Nothing
                ' Continue Do returns to the top of the loop after the instance is cleared. Only a
                ' pass that completes without an exception reaches Exit Do.
                Continue Do
            End Try
            Exit Do
        Loop
    End Sub
#End Region
End Class
