' Opens the sales ledger screens inside this MDI parent, each one reached from a bar button, and
' enables each button only when the current user holds the matching privilege. Each screen method
' keeps one child form per parent in a Static local and recreates it once the old one is disposed.
' It shows the form maximised and hooks its Closed event to FormClosed, so closing that screen
' brings the account enquiry back. The shared retrying flag lets each method retry once with a new
' form before it reports the error. Till reconciliation is instead shown as a modal dialog and
' disposed straight after.
Imports DorleVo.clsDmsData

Public Class frmSalesLedger
    ''' <summary>
    ''' Shared by every screen method. It is True only while one retry is running, so a second
    ''' failure shows a message instead of recursing without end.
    ''' </summary>
    Private retrying As Boolean

    Private Sub frmSalesLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each button is enabled from a privilege check. Several buttons share one code, so
        ' granting that code enables all of them together. Import, change branch, close and
        ' BarButtonItem1 are not changed here.
        btnEnquiry.Enabled = dmsuser.HasPrivilege("2401")
        btnCustomerList.Enabled = dmsuser.HasPrivilege("2405")
        btnDebtors.Enabled = dmsuser.HasPrivilege("2405")
        btnJournal.Enabled = dmsuser.HasPrivilege("2404")
        btnPostReceipt.Enabled = dmsuser.HasPrivilege("2403")
        btnPrintStatements.Enabled = dmsuser.HasPrivilege("2406")
        btnSetup.Enabled = dmsuser.HasPrivilege("2407")
        btnSlDetailedDebtors.Enabled = dmsuser.HasPrivilege("2405")
        btnTillRec.Enabled = dmsuser.HasPrivilege("290")
        btnTurnoverReport.Enabled = dmsuser.HasPrivilege("2405")
        btPostInvoice.Enabled = dmsuser.HasPrivilege("2402")
        btnBatchReport.Enabled = dmsuser.HasPrivilege("2405")
        btnConsolidatedInvoices.Enabled = dmsuser.HasPrivilege("2407")
        ' The enquiry opens automatically on load, but only for users allowed to use it. Otherwise
        ' the parent starts with no child form.
        If btnEnquiry.Enabled Then AccountEnquiry()

    End Sub

    ''' <summary>
    ''' Static frm lives as long as this parent instance and starts with one form built on the first
    ''' call. Later calls reuse that form until it is disposed. The same pattern is repeated in each
    ''' screen method below.
    ''' </summary>
    Private Sub AccountEnquiry()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerAccount = New frmSalesLedgerAccount
        Try
            ' A form that was closed is disposed, and a form dropped after a failure is Nothing.
            ' Either way a new instance is built here, so Show is never called on a dead form.
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerAccount
            ' Removing the handler before adding it keeps exactly one subscription on a reused
            ' form. Without this, each reopen would add another handler, and one close would run
            ' FormClosed several times. Removing a handler that is not attached does nothing.
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                ' Layout is paused while the MDI parent, maximised state and z-order change, then
                ' resumed once after Show, so the form is not laid out again for each property.
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception

            ' Dropping the form reference makes the retry build a new form instead of reusing one
            ' that may be broken.
            frm = Nothing
            ' First failure: retrying is set, the method calls itself once with frm Nothing, then
            ' clears the flag. If that second attempt also throws, its own Catch sees retrying
            ' True and shows the message. So the user sees at most one error per click.
            If Not retrying Then retrying = True : AccountEnquiry() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Account Enquiry")
        End Try
    End Sub

    ''' <summary>
    ''' Same single instance, retry and Closed wiring as AccountEnquiry. Closing this form therefore
    ''' returns the user to the enquiry.
    ''' </summary>
    Private Sub InvoicePosting()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerInvoice = New frmSalesLedgerInvoice
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerInvoice
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : InvoicePosting() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Invoice Posting")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the cash form behind the receipt button. Its static instance is separate
    ''' from the other screens, so several screens can be open together as MDI children.
    ''' </summary>
    Private Sub ReceiptPosting()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerCash = New frmSalesLedgerCash

        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerCash
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : ReceiptPosting() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Receipt Posting")
        End Try
    End Sub

    ''' <summary>
    ''' Runs for every child form that had Closed wired, including the enquiry itself. Closing any
    ''' of them calls AccountEnquiry, which brings back the existing enquiry or builds a new one if
    ''' it was disposed.
    ''' </summary>
    Private Sub FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AccountEnquiry()
    End Sub

    ''' <summary>
    ''' Shares its privilege code with the customer list, detailed debtors, turnover and batch
    ''' report buttons. The open pattern matches AccountEnquiry.
    ''' </summary>
    Private Sub DebtorsList()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerDebtors = New frmSalesLedgerDebtors

        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerDebtors
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : DebtorsList() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Debtors List")
        End Try
    End Sub

    ''' <summary>
    ''' Opens a nominal ledger batch report form, yet uses the same per-parent static instance,
    ''' retry and Closed handling as the sales ledger screens.
    ''' </summary>
    Private Sub BatchReport()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmNominalLedgerBatchReport = New frmNominalLedgerBatchReport
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmNominalLedgerBatchReport
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : BatchReport() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Batch Report")
        End Try
    End Sub

    ''' <summary>
    ''' Statements screen, opened with the same reuse and retry steps. Closing it triggers
    ''' FormClosed and the enquiry returns.
    ''' </summary>
    Private Sub Statements()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerStatements = New frmSalesLedgerStatements
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerStatements
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : Statements() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Statements")
        End Try
    End Sub

    ''' <summary>
    ''' Customer list screen. A failure here sets the shared retrying flag, so it cannot overlap a
    ''' retry running in another method on the same call stack.
    ''' </summary>
    Private Sub CustomerList()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerCustomerList = New frmSalesLedgerCustomerList

        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerCustomerList
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : CustomerList() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Customer List")
        End Try
    End Sub

    ''' <summary>
    ''' Setup screen. Its button shares a privilege code with consolidated invoices.
    ''' </summary>
    Private Sub Setup()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerSetup = New frmSalesLedgerSetup
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerSetup
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception

            frm = Nothing
            If Not retrying Then retrying = True : Setup() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Setup")
        End Try
    End Sub

    ''' <summary>
    ''' Journal screen, opened and wired in the same way as the other ledger screens.
    ''' </summary>
    Private Sub Journal()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerJournal = New frmSalesLedgerJournal
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerJournal
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception

            frm = Nothing
            If Not retrying Then retrying = True : Journal() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Journal")
        End Try
    End Sub

    ''' <summary>
    ''' Turnover report screen, following the same single instance and one-retry rule.
    ''' </summary>
    Private Sub TurnoverReport()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerTurnoverReport = New frmSalesLedgerTurnoverReport
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerTurnoverReport
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : TurnoverReport() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Turnover Report")
        End Try

    End Sub
    ''' <summary>
    ''' Detailed debtors screen. Its error caption is the only thing that differs from the other
    ''' methods.
    ''' </summary>
    Private Sub DetailedDebtors()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerDetailedDebtors = New frmSalesLedgerDetailedDebtors
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerDetailedDebtors
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : DetailedDebtors() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Detailed Debtors")
        End Try

    End Sub
    Private Sub mnuTillRec_Click(sender As Object, e As EventArgs) Handles mnuTillRec.Click

        ' Shown as a modal dialog, not an MDI child. Each click builds a new instance with the
        ' argument 40, and the form is disposed as soon as the dialog returns.
        Dim f As New frmTillReconciliation(40)
        f.ShowDialog()
        f.Dispose()
        ' Collecting twice with finalizers in between also reclaims objects that the first pass
        ' queued for finalization. Without this, memory held by the disposed dialog stays until a
        ' later collection.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()


    End Sub

    ''' <summary>
    ''' The bar button handlers below only forward to the screen methods. Privilege checks are
    ''' enforced by the Enabled states set on load, not here.
    ''' </summary>
    Private Sub btnEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnquiry.ItemClick
        AccountEnquiry()
    End Sub

    Private Sub btPostInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btPostInvoice.ItemClick
        InvoicePosting()
    End Sub

    Private Sub btnPostReceipt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostReceipt.ItemClick
        ReceiptPosting()
    End Sub

    Private Sub btnDebtors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDebtors.ItemClick
        DebtorsList()
    End Sub

    Private Sub btnPrintStatements_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintStatements.ItemClick
        Statements()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBatchReport.ItemClick
        BatchReport()
    End Sub

    ''' <summary>
    ''' Same sequence as the till reconciliation menu item, so both entry points open a fresh modal
    ''' dialog and force collection afterwards.
    ''' </summary>
    Private Sub btnTillRec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        Dim f As New frmTillReconciliation(40)
        f.ShowDialog()
        f.Dispose()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Closing the parent also closes its MDI children.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnCustomerList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomerList.ItemClick
        CustomerList()
    End Sub

    Private Sub btnSetup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSetup.ItemClick
        Setup()
    End Sub

    Private Sub btnChangeBranch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangeBranch.ItemClick
        ' Nothing changes unless the user answers Yes. Unsaved changes in open screens are then
        ' discarded, as the prompt warns.
        If DmsMsgbox("Changing Branch will close all Sales Ledger Screens without saving any changes, continue?", MsgBoxStyle.YesNo, "Change Branch") = MsgBoxResult.Yes Then
            ' The company number is saved before ChangeBranch so the code can tell afterwards
            ' whether the company really changed.
            Dim c As String = dmsuser.CompanyNo
            dmsuser.ChangeBranch()
            ' The status bar is refreshed even when the company stays the same, because
            ' ChangeBranch may have altered other user state.
            PopulateStatusBar()
            ' Child forms are closed only when the company number differs. Each close that carries
            ' the Closed handler also calls AccountEnquiry. If the user keeps the same company,
            ' the open screens stay as they are.
            If dmsuser.CompanyNo <> c Then
                For Each f As Form In Me.MdiChildren
                    f.Close()
                Next
            End If
            ' Runs in both cases, so after a branch change the enquiry is either reused and
            ' brought to the front, or rebuilt if the close loop disposed it.
            AccountEnquiry()
        End If
    End Sub


    ''' <summary>
    ''' Consolidated invoices screen, using the same pattern and sharing setup's privilege code.
    ''' </summary>
    Private Sub ConsolidatedInvoices()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerConsolidatedInvoices = New frmSalesLedgerConsolidatedInvoices
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerConsolidatedInvoices
            RemoveHandler frm.Closed, AddressOf FormClosed
            AddHandler frm.Closed, AddressOf FormClosed
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            If Not retrying Then retrying = True : ConsolidatedInvoices() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Consolidated Invoices")
        End Try
    End Sub


    Private Sub btnJournal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnJournal.ItemClick
        Journal()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTurnoverReport.ItemClick
        TurnoverReport()
    End Sub

    Private Sub btnSlDetailedDebtors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSlDetailedDebtors.ItemClick
        DetailedDebtors()
    End Sub

    Private Sub BarButtonItem1_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

    End Sub

    Private Sub btnConsolidatedInvoices_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConsolidatedInvoices.ItemClick
        ConsolidatedInvoices()
    End Sub

    Private Sub btnImportInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportInvoice.ItemClick
        ImportInvoices()
    End Sub

    ''' <summary>
    ''' Same reuse and retry logic, but no Closed handler is attached. Closing this form does not
    ''' reopen the account enquiry. Its button's Enabled state is also not set on load.
    ''' </summary>
    Private Sub ImportInvoices()
        'If this is the First time in or the form no longer exists, create it
        Static frm As frmSalesLedgerImportInvoices = New frmSalesLedgerImportInvoices

        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then frm = New frmSalesLedgerImportInvoices
            With frm
                .SuspendLayout()
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception


            frm = Nothing
            ' The retry recurses through ImportInvoices with frm set to Nothing. A second failure
            ' shows the message captioned Import Invoices.
            If Not retrying Then retrying = True : ImportInvoices() : retrying = False Else DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Import Invoices")
        End Try
    End Sub

End Class
