''' <summary>
''' Shows the autotrader log report for the stock number given to the constructor.
''' </summary>
Public Class frmAutotraderlog
    Private _StockNo As String = ""
    Public Sub New(ByVal StockNo As String)
        InitializeComponent()
        _StockNo = StockNo
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Builds a "Data" record whose first field holds the stock number, then passes that record
        ' to the report call.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1, 0, 0) = _StockNo

        DmsReport1.PopulateCallAsync("WIN.VEHICLES.AUTOTRADER.LOG", dms.record("Data"), False)
    End Sub

    Private Sub DmsReport1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsReport1.Load

    End Sub
End Class
