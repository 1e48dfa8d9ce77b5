' Handlers on the asset maintenance form that work on the shared dms "asset" record, addressed by
' attribute number. Changes to the purchase proposed-sale fields trigger a server-side
' payment-profile recalculation, whose result refills five month/amount grids. The button handlers
' call UpdateData, open a modal sub-form for the asset number, dispose it, and then refresh with
' DisplayVehicleAsset, LoadUp or populateRecharges. History rows open either an invoice or an
' order, and an MOT expiry date is turned into a next-due date.
Imports Navigator.Core.Common
Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    Private Sub PurchaseProposedSaleDetailsChanged() Handles txtPurchEndDate.DmsUpdated, txtPurchStartDate.DmsUpdated, txtPurchResidual.DmsUpdated, txtPurchAssetValue.DmsUpdated
        ' An empty attribute 70 is filled from attribute 42 before the recalculation.
        If dms.data("asset", 70) = "" Then dms.data("asset", 70) = dms.data("asset", 42)
        CalcPaymentProfile()
    End Sub
    ''' <summary>
    ''' Checks attributes 43, 44 and 62 in that order. The first empty one shows its message, clears
    ''' the asset field at amc/vmc, and returns False. True comes back only when all three are
    ''' filled.
    ''' </summary>
    Private Function checkFinanceDetailInserted(amc As Integer, vmc As Integer) As Boolean
        If dms.data("asset", 43) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Purchase Proposed Sale Start Date not insterted!", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Missing Details - Cannot Continue")
            dms.set_data("asset", amc, vmc, 0, "")
            Return False
        ElseIf dms.data("asset", 44) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Purchase Proposed Sale End Date not insterted!", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Missing Details - Cannot Continue")
            dms.set_data("asset", amc, vmc, 0, "")
            Return False
        ElseIf dms.data("asset", 62) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Date on service(Accounting Start) not insterted!", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Missing Details - Cannot Continue")
            dms.set_data("asset", amc, vmc, 0, "")
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub CalcPaymentProfile()
        ' The whole record goes to WIN.ASSETS.CALC.PAYMENT.PROFILE and is replaced by the reply,
        ' so the grids must be filled afterwards. Each grid reads one attribute pair as
        ' Month/Amount: 145/146, 151/152, 157/158, 163/164 and 169/170.
        dms.record("asset") = dms.callprog("WIN.ASSETS.CALC.PAYMENT.PROFILE", dms.record("asset"))
        rptMaintenanceBudget.PopulateToDynArray(dms.record("asset"), {145, 146}, {"Month", "Amount"}, {"String", "String"})
        DmsRptRfl.PopulateToDynArray(dms.record("asset"), {151, 152}, {"Month", "Amount"}, {"String", "String"})
        rptInterest.PopulateToDynArray(dms.record("asset"), {157, 158}, {"Month", "Amount"}, {"String", "String"})
        rptDepreciation.PopulateToDynArray(dms.record("asset"), {163, 164}, {"Month", "Amount"}, {"String", "String"})
        rptFin.PopulateToDynArray(dms.record("asset"), {169, 170}, {"Month", "Amount"}, {"String", "String"})
    End Sub
    Private Sub btnCopyInvoice_Click(sender As Object, e As EventArgs) Handles btnCopyInvoice.Click
        ' A copy invoice is fetched only when attribute 48 holds an invoice number.
        If dms.data("asset", 48) <> "" Then
            Dim inv As New DmsObjects.Functions
            inv.GetDocument("INVOICE", dms.data("asset", 48), True, dmsuser.BranchNo, False, 5, 1, True)
        End If
    End Sub

    Private Sub btnTerminate_Click(sender As Object, e As EventArgs) Handles btnTerminate.Click
        ' Termination runs only while attribute 48 is empty, which is the opposite state from the
        ' copy-invoice button. The record is saved before the dialog opens and redisplayed after
        ' it closes.
        If dms.data("asset", 48) = "" Then
            Me.UpdateData()
            Dim termform As New frmAssetTerminate(_AssetNo)
            termform.ShowDialog()
            termform.Dispose()
            DisplayVehicleAsset(_AssetNo)
        End If
    End Sub

    Private Sub rptFin_RowSelected(RowNo As Integer) Handles rptFin.RowSelected

    End Sub

    Private Sub DmsTextBox9_DmsUpdated_1() Handles DmsTextBox9.DmsUpdated

    End Sub

    Private Sub DmsAccountList2_AccountSelected() Handles DmsAccountList2.AccountSelected

    End Sub

    Private Sub txtFulleOwned_CheckedChanged(sender As Object, e As EventArgs) Handles txtFulleOwned.CheckedChanged

    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub


    Private Sub btnPurchase_Click(sender As Object, e As EventArgs) Handles btnPurchase.Click
        Me.UpdateData()
        Dim pf As New frmAssetPurchaseInvoice(Me.AssetNo)
        pf.ShowDialog()
        pf.Dispose()
        Me.LoadUp()
        ' After LoadUp, the finance-company invoice button is shown only when attribute 42 is set
        ' and attribute 166 is numerically zero.
        If dms.data("Asset", 42) <> "" AndAlso dms.datanumeric("Asset", 166) = 0 Then
            btnInvoiceToFinanceCompany.Visible = True
        Else
            btnInvoiceToFinanceCompany.Visible = False
        End If
    End Sub

    Private Sub DmsTextBox44_DmsUpdated() Handles DmsTextBox44.DmsUpdated

    End Sub

    Private Sub btnInvoiceToFinanceCompany_Click(sender As Object, e As EventArgs) Handles btnInvoiceToFinanceCompany.Click
        Me.UpdateData()
        Dim sf As New frmAssetSalesInvoice(_AssetNo)
        sf.ShowDialog()
        sf.Dispose()
        LoadUp()
    End Sub

    Private Sub rptHistory_RowSelected(RowNo As Integer) Handles rptHistory.RowSelected
        ' A row whose column 3 is "WORKSHOP" has its column 1 treated as an invoice number. Any
        ' other row has column 1 treated as an order number.
        If rptHistory.Item(RowNo, 3) = "WORKSHOP" Then
            Dim funcs As New DmsObjects.Functions
            Dim invno = rptHistory.Item(RowNo, 1)
            funcs.GetDocument("INVOICE", invno, True, dmsuser.BranchNo, False, 5, 1, True)
        Else
            DisplayOrderNo(rptHistory.Item(RowNo, 1))
        End If
    End Sub

    ''' <summary>
    ''' Written here (called by rptHistory_RowSelected, defined nowhere): shows a non-workshop history
    ''' row's order in frmAssetDisplayOrder, the part's order details form that takes an order number.
    ''' </summary>
    Private Sub DisplayOrderNo(ByVal OrderNo As String)
        Dim frm As New frmAssetDisplayOrder(OrderNo)
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected

    End Sub

    Private Sub btnManualRecharge_Click(sender As Object, e As EventArgs) Handles btnManualRecharge.Click
        Me.UpdateData()
        Dim rechargeForm As New frmAssetManualRecharge(_AssetNo)
        rechargeForm.ShowDialog()
        rechargeForm.Dispose()
        ' Only the recharge list is refreshed, not the whole form.
        populateRecharges()
    End Sub

    Private Sub DmsTextBox50_DmsUpdated() Handles DmsTextBox50.DmsUpdated
        CalcNextMotDate()
    End Sub
    Private Sub CalcNextMotDate()
        ' Runs only when attribute 26 value 2 is still empty and attribute 31 has a date. The CInt
        ' additions below work on attribute 31's stored day number.
        If dms.get_data("asset", 26, 2, 0) = "" And dms.get_data("asset", 31, 0, 0) <> "" Then
            Dim expiredate As Date = dms.oconv(dms.get_data("asset", 31, 0, 0), "D4/")
            ' Expiry in the current year adds 1095 days, the previous year adds 730, and two years
            ' back adds 365. For example, if the expiry falls in the year before the current one,
            ' the due date is 730 days after it.
            If expiredate.Year = Now.Year Then
                dms.set_data("asset", 26, 2, 0, CInt(dms.get_data("asset", 31, 0, 0)) + (365 * 3))
            ElseIf expiredate.Year = Now.Year - 1 Then
                dms.set_data("asset", 26, 2, 0, CInt(dms.get_data("asset", 31, 0, 0)) + (365 * 2))
            ElseIf expiredate.Year = Now.Year - 2 Then
                dms.set_data("asset", 26, 2, 0, CInt(dms.get_data("asset", 31, 0, 0)) + (365 * 1))
            Else
                ' Older expiries keep their day and month but take the current year. The result
                ' goes back through iconv "D" into stored form, so 14/3 in an older year becomes
                ' 14/3 of the current year.
                dms.set_data("asset", 26, 2, 0, dms.iconv(expiredate.Day & "/" & expiredate.Month & "/" & Now.Year, "D"))
            End If
        End If
    End Sub

    Private Sub rptHistory_Load(sender As Object, e As EventArgs) Handles rptHistory.Load

    End Sub
End Class
