''' <summary>
''' Loads one asset into a display record when the form opens, then lets the user raise a purchase
''' order for it, optionally going straight on to post an invoice against that order. The load
''' handler puts AssetNo into the "data" record, and Populate sends that record to WIN.ASSETS.GET,
''' keeping the reply in "temp". Populate then copies selected fields into "main" for the controls
''' and fills the purchase-order and history tables. CreatePurchaseOrder reads the asset identifier
''' from "temp" field 1, so it depends on Populate having filled "temp" first.
''' </summary>
Public Class frmDmsAssetsVehMaintAuth
    Public AssetNo As String

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub frmDmsAssetsVehMaintAuth_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.dms.CreateRecordOnly("data")

        ' AssetNo must be assigned before the form loads, because it becomes field 1 of the
        ' request sent to WIN.ASSETS.GET.
        Me.dms.set_data("data", 1, 0, 0, AssetNo)

        Populate()


    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles btnCreatePurchaseOrder.Click
        DorleVo.clsDmsData.DmsMsgbox("Purchase Order No: " + CreatePurchaseOrder(), MsgBoxStyle.Information, "Purchase Order")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the asset identifier and the user's branch and staff numbers into "Invoice" fields 5
    ''' to 7, sends that record to WIN.ASSETS.CREATE.PURCHASE.ORDER, and returns field 2 of the
    ''' reply as the order number.
    ''' </summary>
    Private Function CreatePurchaseOrder() As String
        dms.set_data("Invoice", 5, 0, 0, dms.get_data("temp", 1, 0, 0))
        dms.set_data("Invoice", 6, 0, 0, dmsuser.BranchNo)
        dms.set_data("Invoice", 7, 0, 0, dmsuser.StaffNo)
        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("WIN.ASSETS.CREATE.PURCHASE.ORDER", dms.get_record("Invoice")))
        CreatePurchaseOrder = dms.get_data("Result", 2, 0, 0)
    End Function

    Private Sub btnPostInvoice_Click(sender As Object, e As EventArgs) Handles btnPostInvoice.Click
        Dim PONo = CreatePurchaseOrder()
        ' The form is hidden rather than closed so it stays alive while the posting dialog runs
        ' modally with the new order number.
        Me.Hide()
        Dim frmP As New frmAssetPostMaintenananceInvoice(PONo)
        frmP.ShowDialog()
        frmP.Dispose()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Because this is an Async Sub, the load handler returns without waiting, so both tables fill
    ''' after the form is already showing.
    ''' </summary>
    Private Async Sub Populate()


        If Not dms.RecordExists("main") Then
            Me.dms.CreateRecordOnly("main")
        End If

        If Not dms.RecordExists("temp") Then
            Me.dms.CreateRecordOnly("temp")
        End If

        dms.set_record("temp", Me.dms.CallProg("WIN.ASSETS.GET", Me.dms.get_record("data")))

        Me.dms.set_data("main", 1, 0, 0, Me.dms.get_data("temp", 1, 0, 0))
        Me.dms.set_data("main", 2, 0, 0, Me.dms.get_data("temp", 3, 0, 0))
        Me.dms.set_data("main", 3, 0, 0, Me.dms.get_data("temp", 2, 0, 0))

        ' Each later check overrides the one before it: with field 137 set the result is "Hire",
        ' and if field 131 is also set it becomes "Contracts".
        Me.dms.set_data("main", 4, 0, 0, "Unallocated")
        If Me.dms.get_data("temp", 137, 0, 0) <> "" Then Me.dms.set_data("main", 4, 0, 0, "Hire")
        If Me.dms.get_data("temp", 131, 0, 0) <> "" Then Me.dms.set_data("main", 4, 0, 0, "Contracts")

        Me.dms.set_data("main", 5, 0, 0, Me.dms.get_data("temp", 4, 0, 0))
        Me.dms.set_data("main", 6, 0, 0, Me.dms.get_data("temp", 19, 0, 0))
        Me.dms.set_data("main", 7, 0, 0, Me.dms.get_data("temp", 18, 0, 0))

        Me.dms.set_data("main", 8, 0, 0, Me.dms.get_sumdata("temp", 93, 0, 0))
        Me.dms.set_data("main", 9, 0, 0, Me.dms.get_data("temp", 143, 0, 0))
        Me.dms.set_data("main", 10, 0, 0, Me.dms.get_data("temp", 144, 0, 0))
        Me.dms.set_data("main", 11, 0, 0, Me.dms.get_data("temp", 114, 0, 0))
        Me.dms.set_data("main", 12, 0, 0, Me.dms.get_data("temp", 44, 1, 0))
        Me.dms.set_data("main", 13, 0, 0, Me.dms.get_data("temp", 173, 0, 0))
        Me.dms.set_data("main", 14, 0, 0, Me.dms.get_data("temp", 26, 1, 0)) 'contracted as name and address....
        Me.dms.set_data("main", 15, 0, 0, Me.dms.get_data("temp", 26, 2, 0)) 'contracted as name and address....

        ' The header controls refresh before the awaited table loads, so the asset details appear
        ' first.
        Me.dms.RefreshControls()


        dms.CreateRecordOnly("tmp")

        'get the outstanding purchase orders for this vehicle

        dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
        dms.set_data("tmp", 2, 0, 0, Me.dms.get_data("temp", 1, 0, 0))
        Await Me.tblPurchaseOrder.PopulateCallAsync("WIN.ASSETS.OUTSTANDING.PURCHASE.ORDERS", Me.dms.get_record("tmp"), False)

        ' The record is rebuilt because the history call expects branch and asset in the opposite
        ' positions to the purchase-order call.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 2, 0, 0, dmsuser.BranchNo)
        dms.set_data("tmp", 1, 0, 0, Me.dms.get_data("temp", 1, 0, 0))
        Await Me.rptHistory.PopulateCallAsync("WIN.ASSET.MAINT.HIST", Me.dms.get_record("tmp"), False)

    End Sub
End Class
