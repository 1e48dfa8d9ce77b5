''' <summary>
''' Shows a vehicle's service history: on load it builds a lookup key from the stock number and
''' fills the report through an async server call, and selecting a row opens a document of type
''' INVOICE for that row.
''' </summary>
Public Class frmVehicleServiceHistory

    Dim _StockNo As String

    Sub New(ByVal StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Text = "Service History for Stock No " & StockNo
        _StockNo = StockNo

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Hide()
        Close()
    End Sub

    Private Sub rptServiceHistory_RowSelected2(ByVal rowNo As Integer) Handles rptServiceHistory.RowSelected2
        Dim frm As Object
        Dim fn As New DmsObjects.Functions
        ' The value in column 0 of the selected row is passed as the key of the INVOICE document.
        frm = fn.GetDocument("INVOICE", rptServiceHistory.Item(rowNo, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Async Sub frmVehicleServiceHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Await PopulateServiceHistory()
    End Sub

    Private Async Function PopulateServiceHistory() As Task(Of Task())
        dms.CreateRecordOnly("tmp")
        ' Only the part before the first dot is used, so stock number 1234.2 gives the key
        ' VL.1234.
        dms.data("tmp", 1, 0, 0) = "VL." & _StockNo.Split("."c)(0)

        Await rptServiceHistory.PopulateCallAsync("WIN.GET.SERVICE.HISTORY", dms.record("tmp"), False)
    End Function

End Class
