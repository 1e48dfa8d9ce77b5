' Hosts the auction module's toolbar and opens its child screens in response to DevExpress
' bar-button clicks. The list, auction-house, description and all-vehicles screens are non-modal,
' and each is kept in a field so that a repeated click reuses the open instance instead of
' stacking duplicates. Create-auction and parameters are modal dialogs that are created fresh on
' each click. Creating an auction with an OK result refreshes the auction list by re-raising the
' list button's click. Every handler and helper catches its own exceptions and reports them
' through WriteDiagnostics, with a tag naming the method, rather than letting them propagate.
Partial Public Class frmAuctionSystem
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Each field holds at most one live instance of its child screen and is replaced only when it
    ''' is Nothing or has been disposed.
    ''' </summary>
    Private frmListAuctions As frmAuctionListAuctions
    Private frmMaintainAuctionHouses As frmAuctionMaintainAuctionHouses
    Private frmMaintainAuctionDescriptions As frmAuctionMaintainAuctionDescriptions
    Private frmAllVehicles As frmAuctionAllVehicles

    Private Sub frmAuctionSystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Each click handler delegates to a helper that already logs its own errors, so this outer Try
    ''' only catches failures that escape that helper.
    ''' </summary>
    Private Sub btnListAuctions_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListAuctions.ItemClick
        Try
            ListAuctions()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnListAuctions_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ListAuctions()
        Try
            ' A modeless form is disposed when the user closes it, so the IsDisposed test rebuilds
            ' the screen after a close. OrElse skips reading IsDisposed while the field is still
            ' Nothing.
            If IsNothing(frmListAuctions) OrElse frmListAuctions.IsDisposed Then
                frmListAuctions = New frmAuctionListAuctions
                frmListAuctions.MakeContained(Me)
                frmListAuctions.Show()
            End If
            frmListAuctions.BringToFront()
            ' This refresh runs on every call, whether the form was just created or was already
            ' open, so the list reloads each time. The other child screens are only brought to
            ' front.
            frmListAuctions.refreshAuctions()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_ListAuctions. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CreateAuction()
        Try
            Dim frm As Form
            frm = New frmAuctionCreate
            ' ShowDialog blocks until the dialog closes, so DialogResult is final when it is read
            ' below.
            frm.ShowDialog()
            If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                ' PerformClick raises btnListAuctions.ItemClick, which routes through
                ' ListAuctions, so the list screen is opened if needed and then refreshed. A
                ' Cancel result leaves the list untouched.
                btnListAuctions.PerformClick()
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it has to be
            ' released here.
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_CreateAuction. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub maintainAuctionHouses()
        Try
            ' This uses the same reuse-or-recreate rule as ListAuctions, but without a refresh.
            If IsNothing(frmMaintainAuctionHouses) OrElse frmMaintainAuctionHouses.IsDisposed Then
                frmMaintainAuctionHouses = New frmAuctionMaintainAuctionHouses
                frmMaintainAuctionHouses.MakeContained(Me)
                frmMaintainAuctionHouses.Show()
            End If
            frmMaintainAuctionHouses.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_maintainAuctionHouses. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub maintainDescriptions()
        Try
            If IsNothing(frmMaintainAuctionDescriptions) OrElse frmMaintainAuctionDescriptions.IsDisposed Then
                frmMaintainAuctionDescriptions = New frmAuctionMaintainAuctionDescriptions
                frmMaintainAuctionDescriptions.MakeContained(Me)
                frmMaintainAuctionDescriptions.Show()
            End If
            frmMaintainAuctionDescriptions.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_maintainDescriptions. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ListAllVehicles()
        Try
            If IsNothing(frmAllVehicles) OrElse frmAllVehicles.IsDisposed Then
                frmAllVehicles = New frmAuctionAllVehicles
                frmAllVehicles.MakeContained(Me)
                frmAllVehicles.Show()
            End If
            frmAllVehicles.BringToFront()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_listAllVehicles. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCreateAuction_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateAuction.ItemClick
        Try
            CreateAuction()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnCreateAuction_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnClose_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAuctionHouses_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuctionHouses.ItemClick
        Try
            maintainAuctionHouses()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnAuctionHouses_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStdDescriptions_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStdDescriptions.ItemClick
        Try
            maintainDescriptions()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnStdDescriptions_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnParameters_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParameters.ItemClick
        Try
            ' Using disposes the modal form once ShowDialog returns, and its dialog result is not
            ' examined.
            Using frm As New frmAuctionParameters
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnParameters_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnListAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListAll.ItemClick
        Try
            ListAllVehicles()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionSystem_btnListAll_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
