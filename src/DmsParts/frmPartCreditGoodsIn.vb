''' <summary>
''' Lets the user pick a past goods-in line for a part and returns its price paid and order number.
''' On load it builds a temporary "tmp" record with the part number in field 1 and the user's branch
''' in field 2, then passes it to the WIN.PARTS.GOODS.IN.LIST call that fills rptGoodsIn
''' asynchronously. Selecting a row copies its "Price Paid" and "Order No" columns into Cost and
''' OrderNo, sets DialogResult to OK and closes. Cancel sets DialogResult to Cancel, so Cost and
''' OrderNo stay Nothing unless the result is OK.
''' </summary>
Public Class frmPartCreditGoodsIn
    Dim _Part As String
    Dim _Qty As Integer
    Private _Cost As String
    Private _OrderRef As String


    Sub New(ByVal PartNo As String, ByVal Qty As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Part = PartNo
        _Qty = Qty

    End Sub

    Public ReadOnly Property Cost() As String
        Get
            Return _Cost
        End Get
    End Property

    Public ReadOnly Property OrderNo() As String
        Get
            Return _OrderRef
        End Get
    End Property

    Private Sub frmPartCreditGoodsIn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _Part
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
            rptGoodsIn.PopulateCallAsync("WIN.PARTS.GOODS.IN.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPartCreditGoodsIn_frmPartCreditGoodsIn_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptGoodsIn_RowSelected(ByVal RowNo As Integer) Handles rptGoodsIn.RowSelected
        Try
            _Cost = rptGoodsIn.Columns("Price Paid", RowNo).Text
            _OrderRef = rptGoodsIn.Columns("Order No", RowNo).Text
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartCreditGoodsIn_rptGoodsIn_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
        Catch ex As Exception
            WriteDiagnostics("frmPartCreditGoodsIn_btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
