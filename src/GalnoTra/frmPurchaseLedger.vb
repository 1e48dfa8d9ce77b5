' Acts as the purchase ledger's MDI container. On load it enables each toolbar button from the
' current user's privilege codes, then opens the account enquiry window if that button is enabled.
' Each button calls a launcher that keeps one instance of its child form in a field or Static
' local, creates it only when absent or disposed, shows it maximized inside this parent and brings
' it to the front. Most launchers share the retrying flag, so a failed launch clears the cached
' form and tries at most once more. Close shuts every child, branch change shuts them only when
' the company number changes, and BACS rebuild opens as a modal dialog.
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData
Public Class frmPurchaseLedger
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' One flag shared by every launcher with a retry path. It is True only during the single
    ''' nested retry, so a second failure inside that retry stops instead of recursing.
    ''' </summary>
    Private retrying As Boolean

    ''' <summary>
    ''' Cached child windows, one per screen. Each launcher reuses its field while the form is open
    ''' and replaces it once the form has been closed and disposed.
    ''' </summary>
    Private m_pwrfrmPurchaseLedgerAccounts As frmPurchaseLedgerAccount
    Private m_pwrfrmPurchaseInvoicePost As frmPurchaseLedgerInvoicePost
    Private m_pwrfrmPurchaseLedgerPoPost As frmPurchaseLedgerPoPost
    Private m_pwrfrmPurchaseLedgerPayments As frmPurchaseLedgerPayments
    Private m_pwrfrmPurchaseLedgerCreditors As frmPurchaseLedgerCreditors

    ''' <summary>
    ''' Sets button availability first and only then opens account enquiry, because the auto-open
    ''' depends on the enabled state just computed.
    ''' </summary>
    Private Sub frmPurchaseLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' When no user is set, every button keeps its designer state, and account enquiry
            ' still opens if its designer state is enabled.
            If Not IsNothing(dmsuser) Then
                btnAccountEnquiry.Enabled = dmsuser.HasPrivilege("14101")
                btnCreditors.Enabled = dmsuser.HasPrivilege("14104")
                ' Several buttons share one privilege code, so they are enabled or disabled
                ' together. For example, creditors, detailed creditors, held invoices, supplier
                ' list, turnover and the Cyronia report all follow "14104".
                btnDetailedCreditors.Enabled = dmsuser.HasPrivilege("14104")
                btnHeldInvoiceReport.Enabled = dmsuser.HasPrivilege("14104")
                btnPoPost.Enabled = dmsuser.HasPrivilege("14102")
                btnPostInvoice.Enabled = dmsuser.HasPrivilege("14102")
                btnSetup.Enabled = dmsuser.HasPrivilege("14105")
                btnSuggestedPayments.Enabled = dmsuser.HasPrivilege("14103")
                btnSupplierList.Enabled = dmsuser.HasPrivilege("14104")
                btnTurnoverReport.Enabled = dmsuser.HasPrivilege("14104")
                btnPostPayment.Enabled = dmsuser.HasPrivilege("14103")
                btnCyroniaReport.Enabled = dmsuser.HasPrivilege("14104")
                btnImportFromFile.Enabled = dmsuser.HasPrivilege("14102")
                btnImportInvoice.Enabled = dmsuser.HasPrivilege("14102")
            End If

            ' Opens account enquiry as the default screen so a user with that privilege lands on
            ' it straight away.
            If btnAccountEnquiry.Enabled Then AccountEnquiry()
        Catch ex As Exception
            ' Load errors are only logged, so the container still opens with whatever buttons were
            ' already enabled.
            WriteDiagnostics("GalnoTra.frmPurchaseLedger_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the account enquiry child. Unlike the other launchers, it also re-applies parent,
    ''' maximized state and Show on every call, not only when it creates the form.
    ''' </summary>
    Private Sub AccountEnquiry()
        Dim ld_ChildForm As Form

        ' Closes any child whose Name matches before the enquiry is shown. MdiChildren returns an
        ' array, so closing windows during the loop does not disturb the iteration.
        For Each ld_ChildForm In Me.MdiChildren
            If ld_ChildForm.Name = "frmPurchaseLedgerCreditors" Then ld_ChildForm.Close()
        Next

        Try

            ' IsDisposed catches a form the user has already closed, so a closed window is rebuilt
            ' rather than shown again.
            If IsNothing(m_pwrfrmPurchaseLedgerAccounts) OrElse m_pwrfrmPurchaseLedgerAccounts.IsDisposed Then
                m_pwrfrmPurchaseLedgerAccounts = New frmPurchaseLedgerAccount
            End If
            With m_pwrfrmPurchaseLedgerAccounts
                ' Layout is suspended while parent, state and z-order change, then resumed so the
                ' window lays out once.
                .SuspendLayout()
                .MdiParent = Me
                ' Hides the window before setting Maximized so that its state is already set when
                ' Show makes it visible.
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedger.AccountEnquiry() - Error: " & ex.Message, Nothing)

            ' Clears the cache so the retry below constructs a fresh instance instead of reusing
            ' the one that failed.
            m_pwrfrmPurchaseLedgerAccounts = Nothing

            'try again
            If Not retrying Then retrying = True : AccountEnquiry() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Creates, parents and shows the invoice-post child only on first use. Later calls only bring
    ''' the existing window to the front, so its window state is left as the user set it.
    ''' </summary>
    Private Sub PostInvoice()
        Try
            If IsNothing(m_pwrfrmPurchaseInvoicePost) OrElse m_pwrfrmPurchaseInvoicePost.IsDisposed Then
                m_pwrfrmPurchaseInvoicePost = New frmPurchaseLedgerInvoicePost
                With m_pwrfrmPurchaseInvoicePost
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseInvoicePost.BringToFront()
        Catch
            ' Any failure discards the instance and retries once through the shared flag. The
            ' error is not logged here.
            m_pwrfrmPurchaseInvoicePost = Nothing

            'try again
            If Not retrying Then retrying = True : PostInvoice() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Same lazy create-and-front pattern as PostInvoice, for the purchase-order post screen.
    ''' </summary>
    Private Sub PostPoInvoice()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerPoPost) OrElse m_pwrfrmPurchaseLedgerPoPost.IsDisposed Then
                m_pwrfrmPurchaseLedgerPoPost = New frmPurchaseLedgerPoPost
                With m_pwrfrmPurchaseLedgerPoPost
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerPoPost.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerPoPost = Nothing

            'try again
            If Not retrying Then retrying = True : PostPoInvoice() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Same lazy pattern for the payment posting screen, reached from btnPostPayment.
    ''' </summary>
    Private Sub Payments()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerPayments) OrElse m_pwrfrmPurchaseLedgerPayments.IsDisposed Then
                m_pwrfrmPurchaseLedgerPayments = New frmPurchaseLedgerPayments
                With m_pwrfrmPurchaseLedgerPayments
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerPayments.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerPayments = Nothing

            'try again
            If Not retrying Then retrying = True : Payments() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Same lazy pattern for the creditors screen. This instance is kept apart from the detailed
    ''' creditors one.
    ''' </summary>
    Private Sub Creditors()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerCreditors) OrElse m_pwrfrmPurchaseLedgerCreditors.IsDisposed Then
                m_pwrfrmPurchaseLedgerCreditors = New frmPurchaseLedgerCreditors
                With m_pwrfrmPurchaseLedgerCreditors
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerCreditors.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerCreditors = Nothing

            'try again
            If Not retrying Then retrying = True : Creditors() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Holds the report in a Static local, which lives as long as this container like a field.
    ''' WindowState and Show run on every call, so a minimized report comes back maximized.
    ''' </summary>
    Private Sub Cyronia()
        Static ls_CyroniaReport As frmPurchaseLedgerCyroniaReport
        Try
            If IsNothing(ls_CyroniaReport) OrElse ls_CyroniaReport.IsDisposed Then
                ls_CyroniaReport = New frmPurchaseLedgerCyroniaReport
                ls_CyroniaReport.MdiParent = Me
                ls_CyroniaReport.Hide()
            End If
            ls_CyroniaReport.WindowState = FormWindowState.Maximized
            ls_CyroniaReport.Show()
            ls_CyroniaReport.BringToFront()
        Catch
            ' Clearing the Static local makes the retry build a new report form.
            ls_CyroniaReport = Nothing

            'try again
            If Not retrying Then retrying = True : Cyronia() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Same Static-local pattern as Cyronia: an existing supplier list is re-maximized and shown
    ''' each time.
    ''' </summary>
    Private Sub SupplierList()
        Static ls_SupplierlstFrm As frmPurchaseLedgerSupplierList
        Try
            If IsNothing(ls_SupplierlstFrm) OrElse ls_SupplierlstFrm.IsDisposed Then
                ls_SupplierlstFrm = New frmPurchaseLedgerSupplierList
                ls_SupplierlstFrm.MdiParent = Me
                ls_SupplierlstFrm.Hide()
            End If
            ls_SupplierlstFrm.WindowState = FormWindowState.Maximized
            ls_SupplierlstFrm.Show()
            ls_SupplierlstFrm.BringToFront()
        Catch
            ls_SupplierlstFrm = Nothing
            'try again
            If Not retrying Then retrying = True : SupplierList() : retrying = False
        End Try
    End Sub

    ''' <summary>
    ''' Separate from m_pwrfrmPurchaseLedgerCreditors, so the plain and detailed creditors windows
    ''' can be open at once even though both use the same form class.
    ''' </summary>
    Private m_pwrfrmPurchaseLedgerDetailedCreditors As frmPurchaseLedgerCreditors
    Private Sub DetailedCreditors()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerDetailedCreditors) OrElse m_pwrfrmPurchaseLedgerDetailedCreditors.IsDisposed Then
                m_pwrfrmPurchaseLedgerDetailedCreditors = New frmPurchaseLedgerCreditors
                With m_pwrfrmPurchaseLedgerDetailedCreditors
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    ' DetailedCreditors is set before Show, so the form has it before it first
                    ' becomes visible.
                    .DetailedCreditors = True
                    .Show()
                End With
            End If

            m_pwrfrmPurchaseLedgerDetailedCreditors.BringToFront()
        Catch ex As Exception
            m_pwrfrmPurchaseLedgerDetailedCreditors = Nothing

            'try again
            If Not retrying Then retrying = True : DetailedCreditors() : retrying = False
        End Try
    End Sub
    Private m_pwrfrmPurchaseLedgerHeldInv As frmPurchaseLedgerHeldInv
    ''' <summary>
    ''' Same lazy create-and-front pattern, for the held invoice report.
    ''' </summary>
    Private Sub HeldInvoiceRpt()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerHeldInv) OrElse m_pwrfrmPurchaseLedgerHeldInv.IsDisposed Then
                m_pwrfrmPurchaseLedgerHeldInv = New frmPurchaseLedgerHeldInv
                With m_pwrfrmPurchaseLedgerHeldInv
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerHeldInv.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerHeldInv = Nothing

            'try again
            If Not retrying Then retrying = True : HeldInvoiceRpt() : retrying = False
        End Try
    End Sub
    Private m_pwrfrmPurchaseLedgerTurnoverReport As frmPurchaseLedgerTurnoverReport
    ''' <summary>
    ''' Same lazy create-and-front pattern, for the turnover report.
    ''' </summary>
    Private Sub TurnoverReport()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerTurnoverReport) OrElse m_pwrfrmPurchaseLedgerTurnoverReport.IsDisposed Then
                m_pwrfrmPurchaseLedgerTurnoverReport = New frmPurchaseLedgerTurnoverReport
                With m_pwrfrmPurchaseLedgerTurnoverReport
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerTurnoverReport.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerTurnoverReport = Nothing

            'try again
            If Not retrying Then retrying = True : TurnoverReport() : retrying = False
        End Try
    End Sub

    Private m_pwrfrmSuggestedPayments As frmSuggestedPayments
    ''' <summary>
    ''' Same lazy create-and-front pattern, for suggested payments.
    ''' </summary>
    Private Sub SuggestedPayments()
        Try
            If IsNothing(m_pwrfrmSuggestedPayments) OrElse m_pwrfrmSuggestedPayments.IsDisposed Then
                m_pwrfrmSuggestedPayments = New frmSuggestedPayments
                With m_pwrfrmSuggestedPayments
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmSuggestedPayments.BringToFront()
        Catch
            m_pwrfrmSuggestedPayments = Nothing

            'try again
            If Not retrying Then retrying = True : SuggestedPayments() : retrying = False
        End Try
    End Sub

    Private m_pwrfrmPurchaseLedgerSetup As frmPurchaseLedgerSetup
    ''' <summary>
    ''' Same lazy create-and-front pattern, for ledger setup.
    ''' </summary>
    Private Sub Setup()
        Try
            If IsNothing(m_pwrfrmPurchaseLedgerSetup) OrElse m_pwrfrmPurchaseLedgerSetup.IsDisposed Then
                m_pwrfrmPurchaseLedgerSetup = New frmPurchaseLedgerSetup
                With m_pwrfrmPurchaseLedgerSetup
                    .MdiParent = Me
                    .Hide()
                    .WindowState = FormWindowState.Maximized
                    .Show()
                End With
            End If
            m_pwrfrmPurchaseLedgerSetup.BringToFront()
        Catch
            m_pwrfrmPurchaseLedgerSetup = Nothing

            'try again
            If Not retrying Then retrying = True : Setup() : retrying = False
        End Try
    End Sub

    Private Sub btnAccountEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAccountEnquiry.ItemClick
        AccountEnquiry()
    End Sub

    Private Sub btnPostInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostInvoice.ItemClick
        PostInvoice()
    End Sub

    ''' <summary>
    ''' Handles btnPostPayment despite its generic name.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostPayment.ItemClick
        Payments()
    End Sub

    Private Sub btnCreditors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreditors.ItemClick
        Creditors()
    End Sub

    ''' <summary>
    ''' Closes every child before this container. A child that cancels its own close remains in
    ''' MdiChildren, so the count check then leaves the container open.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Dim ldfrm_Child As Form
        For Each ldfrm_Child In Me.MdiChildren
            ldfrm_Child.Close()
        Next
        If Me.MdiChildren.GetLength(0) = 0 Then Me.Close()
    End Sub

    ''' <summary>
    ''' Handles btnCyroniaReport despite its generic name.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCyroniaReport.ItemClick
        Cyronia()
    End Sub

    Private Sub btnPoPost_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPoPost.ItemClick
        PostPoInvoice()
    End Sub

    Private Sub btnSupplierList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSupplierList.ItemClick
        SupplierList()
    End Sub

    Private Sub btnDetailedCreditors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetailedCreditors.ItemClick
        DetailedCreditors()
    End Sub

    ''' <summary>
    ''' Asks before switching branch because open screens are closed without saving. The status bar
    ''' is refreshed even if the same branch is picked again.
    ''' </summary>
    Private Sub btnChangeBranch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        Dim ls_PrevNo As String

        If DmsMsgbox("Changing Branch will close all Purchase Ledger Screens without saving any changes, continue?", MsgBoxStyle.YesNo, "Change Branch") = MsgBoxResult.Yes Then
            ' Records the company number before ChangeBranch, so the comparison below can tell
            ' whether the branch actually changed.
            ls_PrevNo = dmsuser.CompanyNo()
            dmsuser.ChangeBranch()
            PopulateStatusBar()

            'close all open windows if branch changed
            If dmsuser.CompanyNo() <> ls_PrevNo Then
                ' Closing disposes each child, so every launcher rebuilds its window on next use.
                For Each lo_Screen As Form In Me.MdiChildren
                    lo_Screen.Close()
                Next
            End If
        End If
    End Sub

    Private Sub btnHeldInvoiceReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHeldInvoiceReport.ItemClick
        HeldInvoiceRpt()
    End Sub

    Private Sub btnTurnoverReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTurnoverReport.ItemClick
        TurnoverReport()
    End Sub

    Private Sub btnSuggestedPayments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSuggestedPayments.ItemClick
        SuggestedPayments()
    End Sub

    Private Sub btnSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetup.ItemClick
        Setup()
    End Sub
    Private m_pwrfrmPurchaseLedgerDocumentPost As frmPurchaseLedgerDocumentPost
    ''' <summary>
    ''' Same reuse pattern as the other launchers, but without the retrying path.
    ''' </summary>
    Private Sub ImportInvoices()
        If IsNothing(m_pwrfrmPurchaseLedgerDocumentPost) OrElse m_pwrfrmPurchaseLedgerDocumentPost.IsDisposed Then
            m_pwrfrmPurchaseLedgerDocumentPost = New frmPurchaseLedgerDocumentPost
            With m_pwrfrmPurchaseLedgerDocumentPost
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .Show()
            End With

        End If
        m_pwrfrmPurchaseLedgerDocumentPost.BringToFront()
    End Sub


    Private Sub btnImportInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportInvoice.ItemClick
        ImportInvoices()
    End Sub
    Private m_pwrfrmPurchaseLedgerImportInvoices As frmPurchaseLedgerImportInvoices

    ''' <summary>
    ''' Handles btnImportFromFile: the same lazy create-and-front pattern, kept in
    ''' m_pwrfrmPurchaseLedgerImportInvoices, with no retry.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportFromFile.ItemClick
        If IsNothing(m_pwrfrmPurchaseLedgerImportInvoices) OrElse m_pwrfrmPurchaseLedgerImportInvoices.IsDisposed Then
            m_pwrfrmPurchaseLedgerImportInvoices = New frmPurchaseLedgerImportInvoices
            With m_pwrfrmPurchaseLedgerImportInvoices
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .Show()
            End With

        End If
        m_pwrfrmPurchaseLedgerImportInvoices.BringToFront()
    End Sub

    ''' <summary>
    ''' Creates a new rebuild screen on every click and shows it modally, outside the MDI children.
    ''' ShowDialog blocks until the user closes it.
    ''' </summary>
    Private Sub btnRebuildBACS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRebuildBACS.ItemClick
        Try
            Dim ld_Screen As Form = New frmPurchaseLedgerRebuildBacs
            ld_Screen.WindowState = FormWindowState.Maximized
            ld_Screen.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub
End Class
