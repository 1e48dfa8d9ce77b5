''' <summary>
''' Shows one vehicle's audit log report: the stock number given to the constructor is placed in a
''' record on load and sent to an asynchronous report call.
''' </summary>
Public Class frmVehicleAudit
    Dim _StockNo As String = ""

    Public Sub New(ByVal StockNo As String)

        InitializeComponent()
        _StockNo = StockNo
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The record is created before set_data fills it.
        dms.CreateRecordOnly("Data")
        dms.set_data("Data", 1, 0, 0, _StockNo)
        DmsReport1.PopulateCallAsync("WIN.VEHICLES.AUDIT.LOG", dms.get_record("Data"), False)
    End Sub

    Private Sub DmsReport1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsReport1.Load
    End Sub

End Class
