' Loads a purchase order into a shared "Invoice" record through a server program, checks the
' supplier, amount, date and VAT fields, then posts the record through a second server program.
' The constructor or the search button fills the record, and RetrievePurchaseOrder enables the
' entry group only when the lookup succeeds. btnPost_Click stamps the staff number before sending.
' If posting returns a document reference, it is opened, and the form then closes.
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Public Class frmAssetPostMaintenananceInvoice
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal PurchaseOrderNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record must exist before field 1 can hold the purchase order number that the lookup
        ' reads.
        dms.CreateRecordOnly("Invoice")
        dms.data("Invoice", 1) = PurchaseOrderNo
        RetrievePurchaseOrder()
    End Sub

    Private Sub btnSearchPurchaseOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchPurchaseOrder.Click

        RetrievePurchaseOrder()
    End Sub

    Private Sub RetrievePurchaseOrder()
        dms.record("Invoice") = dms.CallProg("WIN.ASSETS.RETRIEVE.PURCHASE.ORDER", dms.record("Invoice"))
        ' "X" in field 13 marks a failed lookup, so the record is reset and the entry group is
        ' disabled to block posting.
        If dms.data("Invoice", 13) = "X" Then
            DmsMsgbox("Invalid Purchase Order No", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
            dms.resetrecord("Invoice")
            grpINvoice.Enabled = False
        Else
            grpINvoice.Enabled = True
            ' Pressing Enter then posts.
            AcceptButton = btnPost
        End If

    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        If dms.data("Invoice", 2) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Invalid invoice supplier", MsgBoxStyle.Exclamation, "Post Maintenance Invoice")
            Exit Sub
        ElseIf dms.data("Invoice", 5) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Invalid invoice amount", MsgBoxStyle.Exclamation, "Post Maintenance Invoice")
            Exit Sub
        ElseIf dms.data("Invoice", 4) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Invalid invoice date", MsgBoxStyle.Exclamation, "Post Maintenance Invoice")
            Exit Sub
        ElseIf dms.data("Invoice", 18) = "" AndAlso dms.data("Invoice", 9, 1) <> "1" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: Invalid invoice VAT", MsgBoxStyle.Exclamation, "Post Maintenance Invoice")
            Exit Sub
        End If
        dms.CreateRecordOnly("Result")
        dms.data("Invoice", 17) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.record("Result") = dms.CallProg("WIN.ASSETS.POST.MAINTENANCE.INVOICE", dms.record("Invoice"))
        ' "0" in field 1 means failure, with field 2 as the reason. Otherwise a non-empty field 2
        ' is opened as an invoice document for the user's branch.
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Unable to post maintenance invoice, " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Post Maintenance Invoice")
            Exit Sub
        ElseIf dms.data("Result", 2) <> "" Then
            Dim objFunctions As New DmsObjects.Functions
            objFunctions.GetDocument("INVOICE", dms.data("Result", 2), False, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo), False, 5, 1, True)
        End If

        Me.Close()
    End Sub

End Class
