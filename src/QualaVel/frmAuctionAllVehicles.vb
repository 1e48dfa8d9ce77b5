Imports DorleVo

''' <summary>
''' Every vehicle entered in the branch's auctions, opened from the auction system's List All button.
''' A row opens the vehicle's auction details. Column 0 holds the stock number without a branch,
''' as in the vehicle list of frmAuctionUpdate.
''' </summary>
Public Class frmAuctionAllVehicles

    Private Sub frmAuctionAllVehicles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionAllVehicles_Load. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub populate()
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsUser.BranchNo)
            DmsReport1.PopulateCallAsync("WIN.VEHICLE.AUCTIONS.ALL.VEHICLES", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionAllVehicles_populate. Error :" & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim frm As New frmAuctionVehicleDetails(CStr(DmsReport1.Item(RowNo, 0)) & "." & dmsUser.BranchNo)
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionAllVehicles_DmsReport1_RowSelected. Error :" & ex.Message)
        End Try
    End Sub
End Class
