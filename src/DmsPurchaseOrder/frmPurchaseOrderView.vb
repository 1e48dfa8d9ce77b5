' Shows a single purchase order, identified by the order number passed in. The constructor creates
' the header and detail records. On load, a temporary record holding the order number and the
' user's branch is sent to server programs, which fill the header and the product list.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports DorleVo

Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Public Class frmPurchaseOrderView
    Inherits TalvoTia.frmDmsBase

    Dim _OrderNo As String

    Public Sub New(ByVal OrderNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _OrderNo = OrderNo

        ' These are created in the constructor so they exist before the Load handler assigns to
        ' them.
        dms.CreateRecordOnly("OrderHeader")
        dms.CreateRecordOnly("OrderDetail")

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frmPurchaseOrderView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' Field 1 holds the order number and field 2 the user's branch as text; both calls
            ' below receive this same record.
            dms.data("tmp", 1, 0, 0) = _OrderNo
            dms.data("tmp", 2, 0, 0) = CStr(dmsuser.BranchNo)
            dms.record("OrderHeader") = dms.CallProg("WIN.PARTS.STOCK.ORDER.HEADER", dms.record("tmp"))
            ' The list is populated asynchronously, so it may still be filling after Load returns.
            rptProductList.PopulateCallAsync("WIN.RETAIL.ORDER.FULL.DETAIL", dms.record("tmp"), False)
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmPurchaseOrderView_frmPurchaseOrderView_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
