''' <summary>
''' An MDI container for the hire system where each toolbar click opens a child window. Most openers
''' share one pattern: suspend layout, attach the form as an MDI child, hide it, maximise it, bring
''' it to front, show it, and on any exception drop the instance and retry once. The openers up to
''' TillRec keep their form in a Static local, so a repeat click reuses the live window and builds a
''' new one only after the old one is disposed. The openers from AssetLocation onward build a new
''' form on every call. The retrying field is shared by all of them and caps each failure at one
''' retry. On load, the hire-rates button is gated by a privilege check and the agreement search
''' opens straight away.
''' </summary>
Public Class frmHireSystemMain
    ''' <summary>
    ''' Set to True only while a retry call is running, so a second failure inside that call goes to
    ''' its catch without recursing again. It is cleared once the retry returns, so the next click
    ''' gets a fresh single retry.
    ''' </summary>
    Private retrying As Boolean

    ''' <summary>
    ''' Any exception here is swallowed. If the privilege check throws, the button keeps its current
    ''' Enabled state and the agreement search is not opened.
    ''' </summary>
    Private Sub frmHireSystemMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The hire-rates button is enabled only when dmsuser reports privilege 13201. Its
            ' click handler calls maintainHireRates without checking again.
            btnHireRates.Enabled = dmsuser.HasPrivilege("13201")
            searchAgreement()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnLicenceUpdate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLicenceUpdate.ItemClick
        LicenceUpdate()
    End Sub

    Private Sub LicenceUpdate()
        ' A Static local in an instance method lives as long as this form instance, and its
        ' initializer runs only on the first call. Later calls therefore see the same licence
        ' window until it is replaced.
        Static hirelicenceupdate As frmHireLicenceUpdate = New frmHireLicenceUpdate
        Try
            ' A form shown non-modally is disposed when the user closes it. This check replaces a
            ' closed window with a new instance instead of showing a disposed one.
            If IsNothing(hirelicenceupdate) OrElse hirelicenceupdate.IsDisposed Then
                hirelicenceupdate = New frmHireLicenceUpdate
            End If
            With hirelicenceupdate
                ' Layout is suspended while the form is re-parented and maximised, so it lays out
                ' once on ResumeLayout. Hiding first and showing last makes an already open window
                ' reappear maximised and in front.
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()

            End With
        Catch ex As Exception
            ' On any failure the instance is dropped and the method calls itself once to start
            ' again with a new form.
            hirelicenceupdate = Nothing
            ' The retry runs with the Static variable set to Nothing, so the IsNothing check above
            ' forces a new instance.
            If Not retrying Then retrying = True : LicenceUpdate() : retrying = False
        End Try
    End Sub

    Private Sub InsuranceUpdate()
        ' This follows the same reuse-or-rebuild and retry-once steps as LicenceUpdate, for the
        ' insurance window.
        Static hireinsuranceupdate As frmHireInsuranceUpdate = New frmHireInsuranceUpdate
        Try
            If IsNothing(hireinsuranceupdate) OrElse hireinsuranceupdate.IsDisposed Then
                hireinsuranceupdate = New frmHireInsuranceUpdate
            End If
            With hireinsuranceupdate
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()

            End With
        Catch ex As Exception
            hireinsuranceupdate = Nothing
            If Not retrying Then retrying = True : InsuranceUpdate() : retrying = False
        End Try
    End Sub

    Private Sub searchAgreement()
        ' Also called from the form's Load handler, so the agreement search is the first child
        ' window shown.
        Static agreementFind As frmHireAgreementFind = New frmHireAgreementFind
        Try
            If IsNothing(agreementFind) OrElse agreementFind.IsDisposed Then
                agreementFind = New frmHireAgreementFind
            End If
            With agreementFind
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            agreementFind = Nothing
            If Not retrying Then retrying = True : searchAgreement() : retrying = False
        End Try
    End Sub

    Private Sub maintainHireRates()
        ' This window is reachable only through btnHireRates, which Load enables or disables by
        ' privilege.
        Static hireRateMaintenance As frmMaintainHireRates = New frmMaintainHireRates
        Try
            If IsNothing(hireRateMaintenance) OrElse hireRateMaintenance.IsDisposed Then
                hireRateMaintenance = New frmMaintainHireRates
            End If
            With hireRateMaintenance
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            hireRateMaintenance = Nothing
            If Not retrying Then retrying = True : maintainHireRates() : retrying = False
        End Try
    End Sub

    Private Sub viewDiary()
        Static hireDiary As frmHireViewDiary = New frmHireViewDiary
        Try
            If IsNothing(hireDiary) OrElse hireDiary.IsDisposed Then
                hireDiary = New frmHireViewDiary
            End If
            With hireDiary
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                ' populate runs before Show on every call, including when an existing diary window
                ' is reused, so each click reloads its contents.
                .populate()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            hireDiary = Nothing
            If Not retrying Then retrying = True : viewDiary() : retrying = False
        End Try
    End Sub

    Private Sub LoanVehicle()
        ' This uses the same reuse-or-rebuild pattern as the other Static-based openers, for the
        ' loan vehicle window.
        Static hireLoan As frmHireLoanVehicle = New frmHireLoanVehicle
        Try
            If IsNothing(hireLoan) OrElse hireLoan.IsDisposed Then
                hireLoan = New frmHireLoanVehicle
            End If
            With hireLoan
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            hireLoan = Nothing
            If Not retrying Then retrying = True : LoanVehicle() : retrying = False
        End Try
    End Sub

    Private Sub LoanVehicleReport()
        Static loanVehicleReportForm As frmHireLoanVehicleReport = New frmHireLoanVehicleReport
        Try
            If IsNothing(loanVehicleReportForm) OrElse loanVehicleReportForm.IsDisposed Then
                loanVehicleReportForm = New frmHireLoanVehicleReport
            End If
            With loanVehicleReportForm
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                ' As with the diary, populate runs on every open, so a reused report window is
                ' refreshed rather than left showing earlier data.
                .populate()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            loanVehicleReportForm = Nothing
            If Not retrying Then retrying = True : LoanVehicleReport() : retrying = False
        End Try
    End Sub

    Private Sub TillRec()
        ' The till reconciliation window is the last opener that keeps its form in a Static local
        ' and reuses it.
        Static hireTillRec As frmHireTillRec = New frmHireTillRec
        Try
            If IsNothing(hireTillRec) OrElse hireTillRec.IsDisposed Then
                hireTillRec = New frmHireTillRec
            End If
            With hireTillRec
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            hireTillRec = Nothing
            If Not retrying Then retrying = True : TillRec() : retrying = False
        End Try
    End Sub

    Private Sub AgreementCreate()
        ' A new form is made on each click and shown non-modally with no MdiParent. It opens as a
        ' separate top-level window, and several can be open at once.
        Dim newAgreement As New frmNewHireAgreement
        newAgreement.Show()
    End Sub

    Private Sub btnInsurance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInsurance.ItemClick
        InsuranceUpdate()
    End Sub

    Private Sub btnCreateAgreement_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateAgreement.ItemClick
        AgreementCreate()
    End Sub

    Private Sub btnSearch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearch.ItemClick
        searchAgreement()
    End Sub

    Private Sub btnHireRates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHireRates.ItemClick
        maintainHireRates()
    End Sub

    Private Sub btnViewDiary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewDiary.ItemClick
        viewDiary()
    End Sub

    Private Sub btnFutureBookingsReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFutureBookingsReport.ItemClick
        Dim futureBookingsReport As New frmHireBookingsReport
        ' A new report form is shown modally, so the main window is blocked until it is closed.
        futureBookingsReport.ShowDialog()
    End Sub

    Private Sub btnLoanVehicle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoanVehicle.ItemClick
        LoanVehicle()
    End Sub

    Private Sub btnLoanVehicleReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoanVehicleReport.ItemClick
        LoanVehicleReport()
    End Sub

    Private Sub btnChangerBranch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnChangerBranch.ItemClick
        ' The status bar is refreshed after the branch change so it reflects the new branch. Every
        ' child window is then closed, which disposes the forms held in Static locals, so the next
        ' open builds them afresh.
        dmsuser.ChangeBranch()
        PopulateStatusBar()
        ' MdiChildren returns an array snapshot, so closing forms inside the loop does not change
        ' the sequence being iterated.
        For Each frm As Form In MdiChildren
            frm.Close()
        Next
    End Sub

    Private Sub btnTillRec_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTillRec.ItemClick
        TillRec()
    End Sub

    Private Sub btnLocateVehicle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocateVehicle.ItemClick
        AssetLocation()
    End Sub


    Public Sub AssetLocation()
        ' frm is a new local on each call, so every click opens another asset location window
        ' instead of reusing one.
        Dim frm As New frmAssetLocation
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then
                frm = New frmAssetLocation
            End If

            frm.MdiParent = Me
            frm.Hide()
            frm.WindowState = FormWindowState.Maximized
            frm.BringToFront()
            dms.PleaseWaitClear()
            frm.Show()

        Catch ex As Exception
            ' Unlike the Static-based openers, these report openers write the exception message to
            ' diagnostics, prefixed with "Error: ", before their single retry.
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frm = Nothing
            If Not retrying Then retrying = True : AssetLocation() : retrying = False
        End Try
    End Sub ' AssetLocation

    Public Sub UtilisationReport()
        ' This uses the same new-form-per-call steps as AssetLocation, including the diagnostics
        ' log and single retry.
        Dim frm As New frmHireUtilisationReport
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then
                frm = New frmHireUtilisationReport
            End If

            frm.MdiParent = Me
            frm.Hide()
            frm.WindowState = FormWindowState.Maximized
            frm.BringToFront()
            dms.PleaseWaitClear()
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frm = Nothing
            If Not retrying Then retrying = True : UtilisationReport() : retrying = False
        End Try
    End Sub ' UtilisationReport

    Public Sub InvoiceReport()
        ' This is the same pattern as UtilisationReport, for the invoice report window.
        Dim frm As New frmHireInvoiceReport
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then
                frm = New frmHireInvoiceReport
            End If

            frm.MdiParent = Me
            frm.Hide()
            frm.WindowState = FormWindowState.Maximized
            frm.BringToFront()
            dms.PleaseWaitClear()
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frm = Nothing
            If Not retrying Then retrying = True : InvoiceReport() : retrying = False
        End Try
    End Sub ' InvoiceReport


    Public Sub SalesReport()
        ' This is the same pattern as InvoiceReport, for the asset sales report window.
        Dim frm As New frmAssetSalesReport
        Try
            If IsNothing(frm) OrElse frm.IsDisposed Then
                frm = New frmAssetSalesReport
            End If

            frm.MdiParent = Me
            frm.Hide()
            frm.WindowState = FormWindowState.Maximized
            frm.BringToFront()
            dms.PleaseWaitClear()
            frm.Show()

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            frm = Nothing
            If Not retrying Then retrying = True : SalesReport() : retrying = False
        End Try
    End Sub ' SalesReport


    Public Sub SubContractCreate()
        Dim frm As New frmHireSubContractCreate
        ' The subcontract form is opened modally with a new instance each time, and it has no
        ' retry or logging.
        frm.ShowDialog()
    End Sub ' SubContractCreate

    ''' <summary>
    ''' These report handlers only delegate to the public openers above, which other code can also
    ''' call directly on this form.
    ''' </summary>
    Private Sub btnUtilisationReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUtilisationReport.ItemClick
        UtilisationReport()
    End Sub

    Private Sub btnInvoiceReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInvoiceReport.ItemClick
        InvoiceReport()
    End Sub

    Private Sub btnSalesReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesReport.ItemClick
        SalesReport()
    End Sub

    Private Sub btnSubContractCreate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubContractCreate.ItemClick
        SubContractCreate()
    End Sub

End Class
