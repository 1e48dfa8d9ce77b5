' Serves as a parameters hub whose ribbon buttons each open one child maintenance form, either
' auction houses or standard descriptions. Each child is kept in its own field, so repeated clicks
' reuse the open instance and only a missing or disposed one is rebuilt. Exceptions are caught and
' passed to WriteDiagnostics with a label naming the failing routine.
Imports TalvoTia
Imports DorleVo
Imports DevExpress.XtraBars


Public Class frmAuctionParameters
    Inherits TalvoTia.frmDmsBase

    Private Sub frmAuctionParameters_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The button handler only delegates; its own catch covers failures outside
    ''' maintainAuctionHouses.
    ''' </summary>
    Private Sub btnAuctionHouses_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAuctionHouses.ItemClick
        Try
            maintainAuctionHouses()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionParameters_btnAuctionHouses_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the single auction-house form for this parameters form; it stays set after that form
    ''' closes, so the disposed check below decides reuse.
    ''' </summary>
    Private frmAuctionMaintainAuctionHouses As frmAuctionMaintainAuctionHouses
    Private Sub maintainAuctionHouses()
        Try
            ' OrElse keeps IsDisposed from being read on Nothing. First click creates the form; a
            ' click while it is open brings it to the front; a click after it was closed finds it
            ' disposed and builds a new one.
            If IsNothing(frmAuctionMaintainAuctionHouses) OrElse frmAuctionMaintainAuctionHouses.IsDisposed Then
                frmAuctionMaintainAuctionHouses = New frmAuctionMaintainAuctionHouses
                frmAuctionMaintainAuctionHouses.MakeContained(Me)
                frmAuctionMaintainAuctionHouses.Show()
            Else
                frmAuctionMaintainAuctionHouses.BringToFront()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionParameters_maintainAuctionHouses. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same single-instance rule as the auction-house form, tracked separately, so both children
    ''' can be open at once.
    ''' </summary>
    Private frmAuctionMaintainAuctionDescriptions As frmAuctionMaintainAuctionDescriptions
    Private Sub maintainDescriptions()
        Try
            If IsNothing(frmAuctionMaintainAuctionDescriptions) OrElse frmAuctionMaintainAuctionDescriptions.IsDisposed Then
                frmAuctionMaintainAuctionDescriptions = New frmAuctionMaintainAuctionDescriptions
                frmAuctionMaintainAuctionDescriptions.MakeContained(Me)
                frmAuctionMaintainAuctionDescriptions.Show()
            Else
                frmAuctionMaintainAuctionDescriptions.BringToFront()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionParameters_maintainDescriptions. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnStandardDescriptions_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnStandardDescriptions.ItemClick
        Try
            maintainDescriptions()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionParameters_btnStandardDescriptions_ItemClick. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
