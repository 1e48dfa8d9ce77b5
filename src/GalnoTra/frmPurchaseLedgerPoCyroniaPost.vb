' Shows the product lines of one goods-received note against its purchase order in a grid. The
' constructor keeps the passed record as "Cyronia" and saves the order and note references. Load
' then fetches the order header and calls PopulateGoodsIn, which fetches the goods-in note and
' fills the table. Each fetch first builds a scratch "tmp" record to pass to a server program.
' Errors in either step are written to diagnostics and not rethrown, so the form still opens.
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports PrideRel

Public Class frmPurchaseLedgerPoCyroniaPost

    Private _OrderRef, _GoodsInNo, _CyroniaVmc As String

    ''' <summary>
    ''' Keeps the passed goods-received record under "Cyronia" and stores the order and note references
    ''' for Load and PopulateGoodsIn to use.
    ''' </summary>
    Public Sub New(ByVal OrderRef As String, ByVal GoodsInNo As String, ByVal Cyronia As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Cyronia")

        dms.record("Cyronia") = Cyronia

        _GoodsInNo = GoodsInNo
        _OrderRef = OrderRef

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmPurchaseLedgerPoCyroniaPost_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Order")
            dms.CreateRecordOnly("tmp")
            ' Attribute 1 of tmp carries the order reference and attribute 2 the signed-in user's
            ' branch.
            dms.data("tmp", 1, 0, 0) = _OrderRef
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo

            ' PopulateGoodsIn shares this Try, so it runs only if the header call returns without
            ' throwing.
            dms.record("Order") = dms.CallProg("WIN.PARTS.STOCK.ORDER.HEADER", dms.record("tmp"))
            PopulateGoodsIn()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerPoCyroniaPost_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateGoodsIn()
        Try
            dms.CreateRecordOnly("GoodsIn")

            ' tmp is created again here and only attribute 1 is set, with the note number, before
            ' calling the goods-in program.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _GoodsInNo
            dms.record("GoodsIn") = dms.CallProg("WIN.PL.GOODS.IN.NOTE.GET", dms.record("tmp"))


            With tblProducts
                ' Clearing first means a repeat call rebuilds the grid rather than appending to
                ' earlier rows.
                .ClearTable()
                .Cols = 8

                .ColHeaderDesc(1) = "Product Code"
                .ColWidth(1) = 90
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 90
                .ColHeaderDesc(3) = "Qty Ordered"
                .ColWidth(3) = 50
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Cost on Order"
                .ColWidth(4) = 50
                .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Qty Received"
                .ColWidth(5) = 50
                .ColJustification(5) = HorizontalAlignment.Right
                .ColHeaderDesc(6) = "Cost Received"
                .ColWidth(6) = 50
                .ColJustification(6) = HorizontalAlignment.Right
                .ColHeaderDesc(7) = "Invoiced Qty"
                .ColWidth(7) = 50
                .ColJustification(7) = HorizontalAlignment.Right
                .ColHeaderDesc(8) = "Invoiced Cost"
                .ColWidth(8) = 50
                .ColJustification(8) = HorizontalAlignment.Right

                ' The value count of attribute 10 sets the number of lines. Each row takes the
                ' matching value position from attributes 10 to 15. For example, a count of 3 adds
                ' rows from positions 1, 2 and 3, and a count of 0 adds no rows.
                Dim Count As Integer = dms.Dcount("GoodsIn", 10, 0)
                For loopCount As Integer = 1 To Count
                    .AddRow(New String() {dms.data("GoodsIn", 10, loopCount, 0), _
                                          dms.data("GoodsIn", 11, loopCount, 0), _
                                          dms.datanumeric("GoodsIn", 12, loopCount, 0), _
                                          dms.datamr2("GoodsIn", 13, loopCount, 0), _
                                          dms.datanumeric("GoodsIn", 14, loopCount, 0), _
                                          dms.datamr2("GoodsIn", 15, loopCount, 0)}, False, False)
                Next
                ' Resizing runs once, after every row is added.
                .resizeTable()
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerPoCyroniaPost.PopulateGoodsIn() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tabProducts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabProducts.Click

    End Sub
End Class
