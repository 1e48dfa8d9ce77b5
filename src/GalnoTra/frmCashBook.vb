' Acts as the cash-book hub for one bank account, held in BankAccount, and opens the related child
' forms inside itself as maximised MDI children. Reconcile picks the classic or the newer
' reconciliation screen. It keeps the chosen screen in a field so a later click reuses it unless
' it has been disposed. Print, Reconcile and ReconcileNew share the reconcileRetrying flag, so a
' failed show is retried only once. The other toolbar handlers hold their forms in Static locals
' and give up after one failure. They clear the cached reference so the next click builds a new
' form.
Imports DorleVo.clsDmsData
Imports DmsObjects.clsFunctions
Imports System.Windows.Forms
Imports DorleVo
Imports DmsObjects
Imports TalvoTia.BaseFunctions

Public Class frmCashBook


    Dim frmCashBookReconciliation As frmCashBookReconciliation
    Dim frmCashBookNewReconciliation As frmCashBookNewReconciliation
    ''' <summary>
    ''' Set only while a one-time retry is running. Reconcile, ReconcileNew and Print all read it,
    ''' so a failure inside a retry is not retried again.
    ''' </summary>
    Private reconcileRetrying As Boolean
    Private Sub Reconcile()
        ' Loads the import parameter record keyed by account and company number, for example
        ' BANK.STATEMENT.IMPORT.<account>.<company>. With getnullifnotexists a missing record does
        ' not stop the method. The field check below then decides the route.
        dms.createrecord("Import", "PARAMETERS", "BANK.STATEMENT.IMPORT." & BankAccount & "." & dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.getnullifnotexists)
        ' Either the OpenBanking licence or a stored value of "1" sends the user to the new
        ' reconciliation screen. Otherwise the classic screen is used.
        If dmsuser.HasLicence("OpenBanking") Or dms.data("Import", 1, 0, 0) = "1" Then
            ReconcileNew()
            Exit Sub
        End If
        Try
            ' The same instance is reused across clicks. A new one is built only if none was made
            ' yet or the user closed it, which disposes it.
            If IsNothing(frmCashBookReconciliation) OrElse frmCashBookReconciliation.IsDisposed Then
                frmCashBookReconciliation = New frmCashBookReconciliation
            End If
            ' The account is copied only into a form that has none yet. A reused form keeps the
            ' account it was first given.
            If frmCashBookReconciliation.BankAccount = "" Then
                frmCashBookReconciliation.BankAccount = BankAccount
            End If
            With frmCashBookReconciliation
                ' Each child is shown the same way: it is attached to this form as its MDI parent,
                ' hidden, maximised and then shown again. This brings an existing window to the
                ' front at full size, and layout is suspended while this happens.
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ' Any failure, such as the cached child being in a bad state, drops the cached form
            ' and calls Reconcile once more. The retry builds a fresh instance and also re-reads the
            ' import parameter.
            frmCashBookReconciliation = Nothing
            If Not reconcileRetrying Then
                reconcileRetrying = True
                Reconcile()
                reconcileRetrying = False
            End If
        End Try
    End Sub
    Private Sub ReconcileNew()
        Try
            If IsNothing(frmCashBookNewReconciliation) OrElse frmCashBookNewReconciliation.IsDisposed Then
                frmCashBookNewReconciliation = New frmCashBookNewReconciliation
            End If
            If frmCashBookNewReconciliation.BankAccount = "" Then
                frmCashBookNewReconciliation.BankAccount = BankAccount
            End If
            With frmCashBookNewReconciliation

                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ' This works the same way as the classic path. The child is discarded and ReconcileNew
            ' retries once with a new instance.
            frmCashBookNewReconciliation = Nothing
            If Not reconcileRetrying Then
                reconcileRetrying = True
                ReconcileNew()
                reconcileRetrying = False
            End If
        End Try
    End Sub

    Public Property BankAccount As String
    Public Sub Print()


        ' A Static local keeps this form across calls to Print, much like the fields used for the
        ' reconciliation forms.
        Static cl As New frmCashBookPrintReconciliation
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New frmCashBookPrintReconciliation
            End If
            With cl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            cl = Nothing
            ' Shares the retry flag with Reconcile, so there is at most one extra attempt.
            If Not reconcileRetrying Then
                reconcileRetrying = True
                Print()
                reconcileRetrying = False
            End If
        End Try
    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Reconcile()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Print()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            ' Loads the report class by assembly and type name at run time and calls
            ' DisplayDebtorsList on it late-bound. A missing DLL or method ends in the message
            ' below.
            DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.VehicleReports", Nothing).DisplayDebtorsList()
        Catch ex As Exception
            DmsMsgbox("There was an error obtaining the Vehicle Receipt: " & ex.Message, MsgBoxStyle.Exclamation, "Vehicle Receipt")
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Static cl As New frmSalesLedgerCash
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New frmSalesLedgerCash
            End If
            With cl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ' There is no retry here. Clearing the cached form only means the next click
            ' constructs a fresh one.
            cl = Nothing
        End Try


    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Static cl As New frmPurchaseLedgerPayments
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New frmPurchaseLedgerPayments
            End If
            With cl
                ' The same show sequence as the other children, but without suspending and
                ' resuming layout.
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()

            End With
        Catch
            cl = Nothing
        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Static cl As New FrmNominalLedgerJournal
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New FrmNominalLedgerJournal
            End If
            With cl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            cl = Nothing
        End Try

    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Static cl As New frmCashBookPayment
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New frmCashBookPayment
            End If
            ' Unlike the reconciliation forms, the payment form is given the current account on
            ' every click.
            cl.BankAccount = BankAccount
            ' Only the classic reconciliation field is checked, and only for a reference. A closed
            ' classic form that is still cached still supplies its StartDate. The new
            ' reconciliation form is never consulted.
            If IsNothing(Me.frmCashBookReconciliation) = True Then
                ' With no reconciliation form, the start date is today's day count from 31
                ' December 1967. TimeSpan.Days keeps whole days only, so 1 January 1968 gives 1
                ' and 2 January 1968 gives 2.
                cl.StartDate = Now.Subtract(New DateTime(1967, 12, 31)).Days
            Else
                cl.StartDate = Me.frmCashBookReconciliation.StartDate
            End If
            With cl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            cl = Nothing
        End Try

    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Me.Close()
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

        'Fena
        Dim f As New frmCashBookConnectFena(BankAccount)
        ' Shown modally with the current account, then disposed at once because the form is not
        ' cached.
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub frmCashBook_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The merchant services button appears only when the adyen licence is present. Its state
        ' is set once when this form loads.
        If dms.hasLicence("adyen") Then
            btnMerchantServices.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnMerchantServices.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    Private Sub btnMerchantServices_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMerchantServices.ItemClick
        ' This uses the same cached, maximised-child pattern, and a failure only clears the
        ' reference for the next click.
        Static cl As New frmMerchantServices
        Try
            If IsNothing(cl) OrElse cl.IsDisposed Then
                cl = New frmMerchantServices
            End If
            With cl
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            cl = Nothing
        End Try
    End Sub
End Class
