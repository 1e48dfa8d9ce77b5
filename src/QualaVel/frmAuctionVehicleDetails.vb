''' <summary>
''' Form whose constructor stores a stock number in a temporary "tmp" record, passes that record to
''' WIN.VEHICLE.AUCTION.DETAILS, and keeps the returned record as "Auction".
''' </summary>
Public Class frmAuctionVehicleDetails
    Inherits TalvoTia.frmDmsBase
    Private _StockNo As String
    Public Sub New(ByVal StockNo As String)
        InitializeComponent()
        _StockNo = StockNo
        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Auction")
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = _StockNo
        ' The program's result replaces the "Auction" record created above, using only the stock
        ' number set in "tmp".
        dms.Record("Auction") = dms.CallProg("WIN.VEHICLE.AUCTION.DETAILS", dms.Record("tmp"))
    End Sub

    Private Sub frmAuctionVehicleDetails_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
