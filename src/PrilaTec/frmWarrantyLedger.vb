''' <summary>
''' Hosts three child windows (warranty claims, payment posting and a payment report) as maximized
''' MDI children, each opened from its own toolbar button. Each opener keeps its form in a Static
''' local, so repeat clicks reuse one instance. If showing it throws, the opener drops that instance
''' and calls itself once to build a fresh one. The shared retrying flag stops any further
''' recursion.
''' </summary>
Public Class frmWarrantyLedger
    ''' <summary>
    ''' Shared by all three openers and True only during a retry call, so a failure inside that call
    ''' is swallowed instead of recursing again.
    ''' </summary>
    Private retrying As Boolean

    Private Sub viewWarranty()
        ' The Static instance is created on the first call and kept between calls, so later clicks
        ' show the same form again.
        Static wct As frmWarrantyView = New frmWarrantyView
        Try
            If IsNothing(wct) Then
                wct = New frmWarrantyView
            End If
            With wct
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ' Clearing the instance makes the retry construct a new form, for example after the
            ' old one was closed and disposed. The flag is reset once the retry returns.
            wct = Nothing
            If Not retrying Then retrying = True : viewWarranty() : retrying = False
        End Try
    End Sub

    Private Sub PostPayment()
        Static ppu As frmWarrantyPayment = New frmWarrantyPayment
        Try
            If IsNothing(ppu) Then
                ppu = New frmWarrantyPayment
            End If
            With ppu
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ppu = Nothing
            If Not retrying Then retrying = True : PostPayment() : retrying = False
        End Try
    End Sub

    Private Sub PaymentsReport()
        Static ppr As frmWarrantyPaymentReport = New frmWarrantyPaymentReport
        Try
            If IsNothing(ppr) Then
                ppr = New frmWarrantyPaymentReport
            End If
            With ppr
                .SuspendLayout()
                .MdiParent = Me
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch
            ppr = Nothing
            If Not retrying Then retrying = True : PaymentsReport() : retrying = False
        End Try
    End Sub

    Private Sub btnWarrantyClaims_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnWarrantyClaims.ItemClick
        Call viewWarranty()
    End Sub

    ''' <summary>
    ''' Closing this parent also closes any open MDI child forms.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnPostPayment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPostPayment.ItemClick
        Call PostPayment()
    End Sub

    Private Sub btnPaymentReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPaymentReport.ItemClick
        Call PaymentsReport()
    End Sub

End Class
