' Shows the branch's auctions in DmsReport1 by putting the user's branch number in field 1 of a
' scratch "tmp" record and passing it to WIN.VEHICLE.AUCTIONS.LIST. Picking a row opens
' frmAuctionUpdate for that row's column 3 value. When that dialog returns OK, the list reloads
' through refreshAuctions, which simply repeats populate.
Imports DorleVo

Public Class frmAuctionListAuctions

    Private Sub frmAuctionListAuctions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionListAuctionse_Load. Error :" & ex.Message)
        End Try
    End Sub
    Private Sub populate()
        Try
            ' The "tmp" record is recreated on every load and refresh.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsUser.BranchNo)
            DmsReport1.PopulateCallAsync("WIN.VEHICLE.AUCTIONS.LIST", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionListAuctions_populate. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        'This should bring up a popup screen of options for this auction
        Try
            ' Column 3 of the chosen row identifies the auction handed to the update form.
            Dim frm As New frmAuctionUpdate(DmsReport1(RowNo, 3))
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                refreshAuctions()
            End If
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here after
            ' its result has been read.
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionListAuctions_DmsReport1_RowSelected. Error :" & ex.Message)
        End Try

    End Sub
    Public Sub refreshAuctions()
        Try
            ' populate already catches and logs its own errors, so this handler is reached only by
            ' failures outside it.
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionListAuctions_refreshAuctions. Error :" & ex.Message)
        End Try
    End Sub
End Class
