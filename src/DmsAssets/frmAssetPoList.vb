''' <summary>
''' Shows search results for the order number given to the constructor and lets the user pick one
''' row, by selecting it directly or by clicking it and pressing the first button. The pick's first
''' column is exposed through OrderId with DialogResult OK; the second button closes without setting
''' either.
''' </summary>
Public Class frmAssetPoList
    Private _orderNo As String

    Public Sub New(ByVal orderNo As String)
        InitializeComponent()
        ' The number is kept in a record so it can be passed as the search argument when the form
        ' loads.
        dms.CreateRecordOnly("orderNo")
        dms.Data("orderNo", 1, 0, 0) = orderNo
    End Sub
    Public ReadOnly Property OrderId As Object
        Get
            Return _orderNo
        End Get
    End Property

    Private Sub frmAssetPoList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim OrderNums() = dms.Record("orderNo").StringVal.Split(CChar(DorleVo.clsDmsData.AM))
        DmsReport1.PopulateCallAsync("WIN.ASSET.PO.SEARCH", dms.Record("orderNo"), False)
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        _orderNo = DmsReport1.Item(RowNo, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' _CurrentRow starts at 0, so without a prior row click the first row is returned.
        _orderNo = DmsReport1.Item(_CurrentRow, 0)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub
    Private _CurrentRow As Integer
    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _CurrentRow = rowno
    End Sub
End Class
