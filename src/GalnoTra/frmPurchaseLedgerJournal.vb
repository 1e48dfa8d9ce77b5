' Runs a purchase-ledger journal entry form that keeps one in-memory Invoice record and a scratch
' Nominal record, and splits the invoice amount across nominal lines. The nominal lines are held
' as parallel multi-value fields 11 to 14 on Invoice and mirrored in tableNominal. UpdateNomAmount
' recomputes the unallocated remainder after every change and switches the main button between
' Post and Finish. Posting sends the whole Invoice record to WIN.PL.POST.INVOICE, then clears the
' invoice-specific fields so the next invoice can go into the same batch.
Imports DorleVo.clsDmsData

Public Class frmPurchaseLedgerJournal
    ''' <summary>
    ''' Set from the posting result and used by the Finish path to preview the batch document.
    ''' </summary>
    Dim _BatchNo As String
    Private Sub frmPurchaseLedgerInvoicePost_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        txtNominalDate.Focus()
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Invoice")
        ' Field 2 is the nominal date; it starts at today and later also seeds the invoice date,
        ' field 7.
        dms.data("Invoice", 2) = dms.Date()
        dms.CreateRecordOnly("Nominal")
        ' Fields 11 to 14 are still empty here, so this only sets up the headers.
        ResetNominalTable()
    End Sub
    Private Sub grpInvoice_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpInvoice.Enter

    End Sub


    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        'Nom Amount
        UpdateNomAmount()
    End Sub
    Private Sub UpdateNomAmount()
        ' Nominal amount = invoice field 8 minus field 9 minus the sum of existing line amounts;
        ' e.g. 120 - 20 - 70 leaves 30 for the next line.
        dms.datanumeric("Nominal", 2) = dms.datanumeric("Invoice", 8) - dms.datanumeric("Invoice", 9) - dms.sumdata("Invoice", 12)
        dms.RefreshControls()

        ' Post is offered only when the lines sum exactly to field 8 minus field 9 and fields 4,
        ' 5, 7 and 8 are filled; otherwise Enter adds another line.
        If dms.sumdata("Invoice", 12) = dms.datanumeric("Invoice", 8) - dms.datanumeric("Invoice", 9) And dms.data("Invoice", 4) <> "" And dms.data("Invoice", 5) <> "" And dms.data("Invoice", 7) <> "" And dms.data("Invoice", 8) <> "" Then

            Me.AcceptButton = btnPost
            btnPost.Text = "Post"

        Else
            Me.AcceptButton = btnAdd
            btnPost.Text = "Finish"
        End If
    End Sub

    Private Sub DmsTextBox8_DmsUpdated()
        UpdateNomAmount()
    End Sub


    Private Sub DmsTextBox9_DmsUpdated() Handles txtNomCode.DmsUpdated

        Me.AcceptButton = btnAdd

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If dms.data("Nominal", 1) <> "" Then
            tableNominal.AddRow(New String() {dms.data("Nominal", 1), dms.datamr2("Nominal", 2), dms.data("Nominal", 3)}, False, False)

            Dim n As Integer
            ' Appends at count + 1, so fields 11 to 14 stay aligned by position.
            n = dms.Dcount("Invoice", 11) + 1
            dms.data("Invoice", 11, n) = dms.data("Nominal", 1)
            dms.data("Invoice", 12, n) = dms.data("Nominal", 2)
            dms.data("Invoice", 13, n) = "1"
            dms.data("Invoice", 14, n) = dms.data("Nominal", 3)
            ' Code and reference are cleared, but the amount is left to UpdateNomAmount to
            ' recompute as the new remainder.
            dms.data("Nominal", 1) = "" 'code
            dms.data("Nominal", 3) = "" ' reference
            UpdateNomAmount()
            ' Focus goes to Post once fully allocated, otherwise back to code entry.
            If dms.sumdata("Invoice", 12) = dms.datanumeric("Invoice", 8) - dms.datanumeric("Invoice", 9) Then btnPost.Focus() Else txtNomCode.Focus()


        End If
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles txtNominalDate.DmsUpdated
        ' Keeps the invoice date in step with the nominal date.
        dms.data("Invoice", 7) = dms.data("Invoice", 2)
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        ' Stays disabled while posting runs; every path that keeps the form open re-enables it.
        btnPost.Enabled = False
        If dms.sumdata("Invoice", 12) = dms.datanumeric("Invoice", 8) - dms.datanumeric("Invoice", 9) And dms.data("Invoice", 4) <> "" And dms.data("Invoice", 5) <> "" And dms.data("Invoice", 7) <> "" And dms.data("Invoice", 8) <> "" Then
            'OK

        Else
            'try to complete batch

            If DmsMsgbox("Complete Batch?", vbYesNo, "Purchase Ledger Invoice") = MsgBoxResult.Yes Then
                ' The batch document is previewed only when Batch field 1 is non-zero and at least
                ' one invoice has been posted in this session.
                If dms.datanumeric("Batch", 1) AndAlso _BatchNo <> "" Then
                    Dim f2 As New DmsObjects.Functions()

                    f2.Printer = DmsObjects.Functions.PrintType.Preview
                    f2.GetDocument("BATCH", _BatchNo, False, dmsuser.BranchNo, False, 5, 1, True)
                End If
                Me.Close()
                Exit Sub
            Else
                btnPost.Enabled = True
                Exit Sub
            End If

        End If


        ' send invoice
        dms.CreateRecordOnly("Result")


        dms.data("Invoice", 19) = dmsuser.BranchNo
        dms.data("Invoice", 20) = dmsuser.StaffNo
        dms.data("Invoice", 26) = "1"

        ' The reply comes back as the Result record: field 1 = "0" means failure with the message
        ' in field 2, otherwise field 2 holds the batch number.
        dms.record("Result") = dms.CallProg("WIN.PL.POST.INVOICE", dms.record("Invoice"))

        If dms.data("Result", 1) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Information, "Purchase Invoice Posting")
        Else
            'OK - cleanup invoice
            _BatchNo = dms.data("Result", 2)
            dms.data("Invoice", 1) = dms.data("Result", 2)

            dms.NoEvents = True
            ' Running total of posted invoice amounts for the batch.
            dms.datanumeric("BatchTot", 1) += dms.datanumeric("Invoice", 8)

            ' The clearing runs with NoEvents set, and the controls are refreshed once afterwards.
            ' Fields 2 to 4 and 19 to 20 survive, so branch, staff and batch details carry over.
            For a = 5 To 18
                dms.data("Invoice", a) = ""
            Next

            dms.data("Invoice", 25) = "" 'order/requisition no - not used
            dms.NoEvents = False
            dms.RefreshControls()
            ResetNominalTable()

            ' Date and reference are locked after the first post, so later invoices share them.
            txtNominalDate.Enabled = False
            txtReference.Enabled = False
            dms.data("Invoice", 7) = dms.data("Invoice", 2) 'invoice date = nominal date
            btnPost.Text = "Finish"

            DmsAccountList1.Focus()
        End If

        btnPost.Enabled = True


    End Sub
    Private Sub ResetNominalTable()
        With tableNominal
            .ClearTable()
            .Cols = 3 : .set_ColHeaderDesc(1, "Nominal Code") : .set_ColWidth(1, 100) : .set_ColHeaderDesc(2, "Amount") : .set_ColWidth(2, 80) : .set_ColJustification(2, HorizontalAlignment.Right) : .set_ColHeaderDesc(3, "Reference") : .set_ColWidth(3, 100)
            Dim a As Integer
            ' Rebuilds the grid from the Invoice line fields, so it always reflects fields 11 to
            ' 14.
            For a = 1 To dms.Dcount("Invoice", 11)
                tableNominal.AddRow(New String() {dms.data("Invoice", 11, a), dms.datamr2("Invoice", 12, a), dms.data("Invoice", 14, a)}, False, False)
            Next
        End With


    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        ' Dates are compared as day numbers. The invoice date is reset to the nominal date when
        ' the user answers No.
        If dms.datanumeric("Invoice", 7) > dms.datanumeric("Invoice", 2) Then
            If DmsMsgbox("Invoice Date is after Nominal Date, Continue?", vbYesNo, "Invoice Date") = MsgBoxResult.No Then
                dms.data("Invoice", 7) = dms.data("Invoice", 2)
                Exit Sub
            End If
        End If
        ' E.g. today 1000 and invoice date 905 gives 95, which prompts.
        If dms.Date() - dms.datanumeric("Invoice", 7) > 90 Then
            If DmsMsgbox("Invoice Date is more than 90 days ago! Continue?", vbYesNo, "Invoice Date") = MsgBoxResult.No Then
                dms.data("Invoice", 7) = dms.data("Invoice", 2)
                Exit Sub
            End If

        End If
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected

        ' Takes the next number from the PURCHASE.LEDGER.OUR.NUMBER sequence, then reads the
        ' supplier record keyed by company number followed by the account in field 4.
        dms.data("Invoice", 6) = dms.GetNextNumber("PURCHASE.LEDGER.OUR.NUMBER")
        dms.createrecord("Account", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.data("Invoice", 4), DorleVo.clsDmsData.ReadAction.Read)
        txtNomCode.Visible = True
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
    End Sub

    Private Sub tableNominal_RowSelected(ByVal RowNo As Integer) Handles tableNominal.RowSelected
        If DmsMsgbox("Remove Nominal Ledger Entry", vbYesNo, "Purchase Ledger Invoice") = MsgBoxResult.Yes Then
            ' Each of the four parallel fields loses the same position, so the remaining lines
            ' stay aligned with the grid rows.
            dms.Delete("Invoice", 11, RowNo, 0)
            dms.Delete("Invoice", 12, RowNo, 0)
            dms.Delete("Invoice", 13, RowNo, 0)
            dms.Delete("Invoice", 14, RowNo, 0)
            tableNominal.DeleteRow(RowNo)
            UpdateNomAmount()
        End If

    End Sub

    Private Sub txtShortCut_DmsChanged()
        ' Builds the nominal code as company number, a dot, then the Account field 6 value at the
        ' position given by ShortCut field 1.
        dms.data("Nominal", 1) = dmsuser.CompanyNo & "." & dms.data("Account", 6, dms.datanumeric("ShortCut", 1))
        btnAdd.Enabled = True
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles btnReject.Click
        If DmsMsgbox("Reject Posting?", vbYesNo, "Reject Posting") = MsgBoxResult.Yes Then
            'Try delete invoice? actually in a memory record - no need
            For a As Short = 5 To 18
                dms.data("Invoice", a) = ""
            Next

            dms.data("Invoice", 25) = "" 'order/requisition no - not used
            dms.NoEvents = False
            dms.RefreshControls()
            ResetNominalTable()
            DmsAccountList1.Focus()
        End If
    End Sub
End Class
