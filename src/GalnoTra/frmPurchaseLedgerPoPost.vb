' Supports posting a purchase-ledger invoice against a purchase order. Entering an order number
' looks it up, copies one of its values into the invoice, and opens a sub-form inside grpOrders
' when the order appears in a goods-accepted-not-invoiced record. Updating the invoice value fills
' in a VAT amount only when none is set. Each handler logs its errors to diagnostics instead of
' raising them.
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer

Public Class frmPurchaseLedgerPoPost

Private Sub frmPurchaseLedgerPoPost_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

Private Sub DmsTextBox4_DmsUpdated() Handles txtInvoiceValue.DmsUpdated
    Try
        ' A VAT amount that is already present is never overwritten.
        If dms.data("PlInvoice", 4) = "" Then
            If dms.data("Account", 9, 12) <> "" Then
                dms.datanumeric("PlInvoice", 4) = 0
            Else
                Dim vatrate As Decimal = CDec(dmsuser.Parameter("StandardVatRate"))
                ' Takes the VAT share out of a gross amount and truncates it with Int. For
                ' example, 120 at rate 0.2 gives 24 / 1.2 = 20.
                dms.datanumeric("PlInvoice", 4) = Int((CDec(dms.datanumeric("PlInvoice", 3)) * vatrate) / (1 + vatrate))

            End If

        End If

    Catch ex As Exception
        WriteDiagnostics("GalnoTra.frmPurchaseLedgerPoPost.DmsTextBox4_DmsUpdated() - Error: " & ex.Message)

    End Try
    End Sub

Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
    Try
        dms.CreateRecordOnly("Account")
        dms.record("Account") = DmsAccountList1.AccountRecord
    Catch ex As Exception
        WriteDiagnostics("GalnoTra.frmPurchaseLedgerPoPost.DmsAccountList1_AccountSelected() - Error: " & ex.Message)

    End Try
End Sub

Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
    Try
        dms.CreateRecordOnly("PurchaseOrder")
        ' The lookup marks an unknown order with "0" in field 1.
        dms.record("PurchaseOrder") = dms.CallProg("WIN.PL.ORDER.LOOKUP", dms.record("PoNo"))
        If dms.data("PurchaseOrder", 1) = "0" Then
            dms.DmsMsgbox("Invalid Order No!", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Purchase Order Lookup")
            dms.data("PoNo", 1) = ""
        Else
                dms.data("PlInvoice", 1) = dms.data("PurchaseOrder", 2)

                ' The record is keyed by company number plus the invoice field set just above, so
                ' that order matters.
                dms.createrecord("Cyronia", "GOODS.ACCEPTED.NOT.INVOICED", dmsuser.CompanyNo & dms.data("PlInvoice", 1), DorleVo.clsDmsData.ReadAction.Read)
                ' A result above zero is the position of the order within Cyronia field 20. The
                ' same position then selects the value from field 11.
                Dim chk As Integer = dms.locate("Cyronia", dms.data("PurchaseOrder", 7), 20)
                If chk > 0 Then
                Dim newPl As New frmPurchaseLedgerPoCyroniaPost(dms.data("PurchaseOrder", 7), dms.data("Cyronia", 11, chk), dms.record("Cyronia"))
                newPl.MakeContained(grpOrders)
                newPl.Show()
            End If
                txtInvoiceDate.Focus()
            End If
    Catch ex As Exception
        WriteDiagnostics("GalnoTra.frmPurchaseLedgerPoPost.DmsTextBox2_DmsUpdated() - Error: " & ex.Message)

    End Try
End Sub

Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

End Sub


End Class
