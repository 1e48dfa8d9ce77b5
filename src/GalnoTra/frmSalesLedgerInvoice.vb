' A form for keying a batch of sales ledger invoices, holding each invoice's account, date, value,
' discount, VAT and nominal analysis lines in the dms "Invoice" record and mirroring those lines
' in tableNominal. Editing the value, discount or VAT fields calls CalcNomTots, which works out
' how much of the invoice is still unanalysed and picks the default button. The post button checks
' the current invoice, copies it into _batch, adds its value to the batch total and resets
' "Invoice" for the next entry. The batch complete button then posts the whole batch and closes
' the form.
Imports DevExpress.XtraEditors
Imports DorleVo

Friend Class frmSalesLedgerInvoice
    Inherits TalvoTia.frmDmsBase
    Private _batch As SalesLedgerInvoiceBatch
    Private _vat As New VatRates
    ''' <summary>
    ''' Invoice value minus discount minus VAT minus the sum of the nominal amounts (field 11); zero
    ''' means the analysis balances. Only CalcNomTots sets it.
    ''' </summary>
    Private _nominalOutstanding As Integer
    ''' <summary>
    ''' Status taken from Account field 9 subfield 1 when an account is picked, read by
    ''' IsAccountClosedSuspendedOrDeleted.
    ''' </summary>
    Private _accountStatus As SalesLedgerAccountStatus

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        _batch = New SalesLedgerInvoiceBatch
        ' A new invoice batch gets its own "Batch" record with the date set from clsDmsData.Date,
        ' plus an empty "Invoice" record ready for the first entry.
        _batch.BatchType = SalesLedgerInvoiceBatch.typeofbatch.Invoice
        dms.CreateRecordOnly("Batch")
        dms.set_data("Batch", 1, 0, 0, clsDmsData.Date)
        dms.createrecord("Invoice", "PARAMETERS", "JUNK")
    End Sub

    Public Sub New(ByRef xBatch As SalesLedgerInvoiceBatch)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Only the supplied batch is kept; none of the dms records that the other constructor
        ' creates are set up here.
        _batch = xBatch
    End Sub

    Private Sub BtnNominal_Click(sender As Object, e As EventArgs) Handles btnNominal.Click
        If dms.get_data("Nominal", 1, 0, 0) <> "" Then
            ' Refuses codes whose fifth dot-separated part is 3 or 4, the codes the message calls
            ' VAT nominal accounts; for example a.b.c.d.3 is rejected.
            If dms.get_data("Nominal", 1, 0, 0).Split(".")(4) = "3" Or dms.get_data("Nominal", 1, 0, 0).Split(".")(4) = "4" Then
                clsDmsData.DmsMsgbox("Cannot post directly to the VAT nominal accounts from the Sales Ledger", MsgBoxStyle.Exclamation, "VAT posting!")
                Exit Sub
            End If
            ' Nominal lines live in Invoice fields 10 to 13 under a shared 1-based row number, so
            ' the new line goes one past the current count of field 10.
            Dim rowNo As Integer = dms.get_Dcount("Invoice", 10) + 1
            dms.set_data("Invoice", 10, rowNo, 0, dms.get_data("Nominal", 1, 0, 0))
            dms.set_datamr2("Invoice", 11, rowNo, 0, dms.get_datamr2("Nominal", 2, 0, 0))
            dms.set_data("Invoice", 12, rowNo, 0, dms.get_data("Nominal", 3, 0, 0))
            dms.set_data("Invoice", 13, rowNo, 0, dms.get_data("Nominal", 4, 0, 0))
            tableNominal.AddRow(New String() _
             {dms.get_data("Nominal", 1, 0, 0), dms.get_datamr2("Nominal", 2, 0, 0), dms.get_data("Nominal", 3, 0, 0), dms.get_data("Nominal", 4, 0, 0)}, False, False)
            CalcNomTots()
            If _nominalOutstanding = 0 Then
                DmsButton1.Focus()
            Else
                txtNomCode.Focus()
            End If
        End If
    End Sub

    Private Sub CalcNomTots()
        'calculate the total nominal entered
        _nominalOutstanding = dms.get_datanumeric("Invoice", 3) - dms.get_datanumeric("Invoice", 4) - dms.get_datanumeric("Invoice", 5) - dms.get_sumdata("Invoice", 11)
        ' The remainder is prefilled as the next line's amount, and code, quantity and note are
        ' cleared, so accepting it balances the invoice.
        dms.set_data("Nominal", 2, 0, 0, _nominalOutstanding)
        dms.set_data("Nominal", 1, 0, 0, "")
        dms.set_data("Nominal", 3, 0, 0, "")
        dms.set_data("Nominal", 4, 0, 0, "")
        ' Enter posts the invoice only when it balances and a value exists; otherwise Enter
        ' completes the batch.
        If _nominalOutstanding = 0 And dms.get_data("Invoice", 3) <> "" Then
            Me.AcceptButton = DmsButton1
        Else
            Me.AcceptButton = btnBatchComplete
        End If
    End Sub

    Private Sub FrmSalesLedgerInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With tableNominal
            .Cols = 4
            .ColHeaderDesc(1) = "Code"
            .ColHeaderDesc(2) = "Amount"
            .ColHeaderDesc(3) = "Qty"
            .ColHeaderDesc(4) = "Note"
            .ColJustification(2) = HorizontalAlignment.Right
            .ColJustification(3) = HorizontalAlignment.Right
            .ColWidth(1) = 50
            .ColWidth(2) = 50
            .ColWidth(3) = 25
            .ColWidth(4) = 80
            .resizeTable()
        End With
    End Sub

    Private Sub BtnPost_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        'Set the batch posting date and batch reference
        Dim tmp As String = ""
        Dim invoice As SalesLedgerInvoiceBatch.invoice
        _batch.PostingDate = dms.get_data("Batch", 1)
        _batch.ref = dms.get_data("Batch", 2)
        ' These controls are locked before validation, so even a rejected first post fixes the
        ' batch date and reference for all later invoices.
        txtBatchRef.Enabled = False
        txtNominalDate.Enabled = False
        If dms.get_data("Invoice", 1) = "" Then tmp &= "- No Account Selected" & vbCrLf
        If dms.get_data("Invoice", 2) = "" Then tmp &= "- No Date Selected" & vbCrLf
        If dms.get_datanumeric("Invoice", 2) > _batch.PostingDate Then tmp &= "- Invoice date cannot be after Nominal Date" & vbCrLf
        ' The same balance rule that CalcNomTots uses; every failed check is added to one message
        ' and shown together.
        If dms.get_sumdata("Invoice", 11) <> dms.get_datanumeric("Invoice", 3) - dms.get_datanumeric("Invoice", 4) - dms.get_datanumeric("Invoice", 5) Then tmp &= "- Nominal Analysis doesn't balance to invoice total!" & vbCrLf
        If tmp <> "" Then clsDmsData.DmsMsgbox(tmp, MsgBoxStyle.Exclamation, "Error") : Exit Sub
        'Invoice details OK so add to batch
        invoice = New SalesLedgerInvoiceBatch.invoice(_batch)
        Dim xnNominalEntries As Integer = dms.get_Dcount("Invoice", 10)
        invoice.AccountNo = dms.get_data("Invoice", 1)
        invoice.InvoiceDate = dms.get_dataDate("Invoice", 2)
        invoice.InvoiceValue = dms.get_datamr2("Invoice", 3)
        invoice.Discount = dms.get_datamr2("Invoice", 4)
        invoice.Vat = dms.get_datamr2("Invoice", 5)
        invoice.InvoiceRef = dms.get_data("Invoice", 6)
        invoice.OrderNo = dms.get_data("Invoice", 7)
        invoice.InvoiceText = dms.get_data("Invoice", 8)
        invoice.PrintInvoice = InvoicePrint.Checked
        invoice.CreditAgainstLine = dms.get_data("Invoice", 14)
        If dms.RecordExists("altdets") Then
            invoice.AlternativeAddress = dms.get_data("altdets", 2)
            invoice.AlternativeName = dms.get_data("altdets", 1)
        End If
        ' Copies the nominal rows 1 to n in order, using the same row numbers that
        ' BtnNominal_Click assigned.
        For n = 1 To xnNominalEntries
            invoice.AddNominalEntry(dms.get_data("Invoice", 10, n), dms.get_datamr2("Invoice", 11, n), dms.get_data("Invoice", 12, n), dms.get_data("Invoice", 13, n))
        Next
        _batch.addInvoicetoBatch(invoice)
        With dms
            ' The batch total is kept as an integer scaled by 100, so an invoice of 123.45 adds
            ' 12345.
            .set_datanumeric("BatchTot", 1, 0, 0, .get_datanumeric("BatchTot", 1, 0, 0) + CInt(invoice.InvoiceValue * 100))
        End With
        ' The Invoice and altdets records are reset so no account, lines or alternative address
        ' carry over, and the new invoice's date defaults to the batch date.
        dms.createrecord("Invoice", "PARAMETERS", "JUNK")
        dms.resetrecord("Invoice")
        dms.resetrecord("altdets")
        dms.set_data("Invoice", 2, 0, 0, dms.get_data("Batch", 1))
        Me.tableNominal.ClearTable()
        Me.AcceptButton = Me.btnBatchComplete
        DmsAccountList1.Focus()
    End Sub

    Private Sub BtnBatchComplete_Click(sender As Object, e As EventArgs) Handles btnBatchComplete.Click
        If clsDmsData.DmsMsgbox("Complete Batch?", MsgBoxStyle.YesNo, "Sales Ledger Invoice Batch") = vbNo Then Exit Sub
        ' Any non-zero value in Batch field 16 asks for the batch to be printed when it is posted.
        _batch.PrintBatch = (dms.get_datanumeric("Batch", 16) <> 0)
        _batch.PostBatch()
        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs)
        dms.resetrecord("Invoice")
        Me.tableNominal.ClearTable()
        DmsAccountList1.Focus()
    End Sub

    Private Sub MnuPostBatch_Click(sender As Object, e As EventArgs)
        btnBatchComplete.PerformClick()
    End Sub

    Private Sub MnuAccountDetails_Click(sender As Object, e As EventArgs)
        With New SalesLedgerCustomer
            .AccountNo = DmsAccountList1.Text
            .DisplayAccount()
        End With
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        'if the invoice value has changed then sort out the VAT amount and the nominal totals
        If txtVat.Enabled Then
            ' When VAT is editable, VAT is recomputed by treating the invoice value as
            ' VAT-inclusive, passing rate index 1 to VatRates.
            dms.set_datamr2("Invoice", 5, 0, 0, _vat.VatAmountFromGoodIncVat(dms.get_datamr2("Invoice", 3), 1))
        End If
        CalcNomTots()
        'if the invoice is negtive then can credit to another invoice
        If dms.get_datanumeric("Invoice", 3) < 0 Then
            btnMatchCredit.Visible = True
        Else
            btnMatchCredit.Visible = False
        End If
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        CalcNomTots()
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles txtVat.DmsUpdated
        CalcNomTots()
    End Sub

    Private Sub DmsTextBox11_DmsUpdated() Handles txtNomCode.DmsUpdated
        ' After a nominal code is typed, Enter adds the nominal line instead of posting.
        Me.AcceptButton = btnNominal
    End Sub

    Private Sub DmsTextBox7_Leave(sender As Object, e As EventArgs) Handles DmsTextBox7.Leave
        DmsButton1.Focus()
    End Sub

    Private Sub TableNominal_RowSelected(RowNo As Integer) Handles tableNominal.RowSelected
        ' The same row is removed from all four nominal fields so they stay aligned.
        dms.Delete("Invoice", 10, RowNo, 0)
        dms.Delete("Invoice", 11, RowNo, 0)
        dms.Delete("Invoice", 12, RowNo, 0)
        dms.Delete("Invoice", 13, RowNo, 0)
        tableNominal.DeleteRow(RowNo)
        CalcNomTots()
        If _nominalOutstanding = 0 Then
            DmsButton1.Focus()
        Else
            txtNomCode.Focus()
        End If
        Dim nonoms As Integer = dms.get_Dcount("Invoice", 10)
        ' The grid is rebuilt from what is left in the dms fields, so its row numbers match the
        ' ones used on the next click.
        tableNominal.ClearTable()
        For i = 1 To nonoms
            tableNominal.AddRow(New String() _
             {dms.get_data("Invoice", 10, i), dms.get_datamr2("Invoice", 11, i), dms.get_data("Invoice", 12, i), dms.get_data("Invoice", 13, i)}, False, False)
        Next
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        dms.CreateRecordOnly("Account")
        dms.set_record("Account", DmsAccountList1.AccountRecord)
        ' A blank status is stored as "0" so that the conversion to SalesLedgerAccountStatus has a
        ' value.
        If String.IsNullOrEmpty(dms.get_data("Account", 9, 1, 0)) Then dms.set_data("Account", 9, 1, 0, "0")
        _accountStatus = CType(dms.get_data("Account", 9, 1, 0), SalesLedgerAccountStatus)
        If IsAccountClosedSuspendedOrDeleted() Then
            ' A blocked account is cleared from the invoice and from the Account record, and focus
            ' returns to the list for another choice.
            dms.set_data("Invoice", 1, 0, 0, String.Empty)
            dms.get_record("Account").StringVal = String.Empty
            DmsAccountList1.Focus()
            Exit Sub
        End If
        ' The account's default nominal code (field 9 subfield 8) is prefilled for the first
        ' nominal line.
        dms.set_data("Nominal", 1, 0, 0, dms.get_data("Account", 9, 8, 0))
        ' Accounts with "2" in field 9 subfield 2 carry no VAT, so VAT is forced to zero and its
        ' box disabled, which also stops DmsTextBox2_DmsUpdated recalculating it.
        If dms.get_data("Account", 9, 2) = "2" Then
            dms.set_data("Invoice", 5, 0, 0, 0)
            txtVat.Enabled = False
        Else
            txtVat.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order (closed, then suspended or auto-suspended, then the deleted flag in
    ''' Account field 27 set to "1"). The first match shows its message and returns True.
    ''' </summary>
    Private Function IsAccountClosedSuspendedOrDeleted() As Boolean
        If _accountStatus = SalesLedgerAccountStatus.Closed Then
            XtraMessageBox.Show($"Account #{dms.get_data("Invoice", 1)} ({dms.get_data("Account", 1)}) is closed!", "Unable to invoice!", MessageBoxButtons.OK)
            Return True
        ElseIf _accountStatus = SalesLedgerAccountStatus.Suspended OrElse _accountStatus = SalesLedgerAccountStatus.AutoSuspended Then
            XtraMessageBox.Show($"Account #{dms.get_data("Invoice", 1)} ({dms.get_data("Account", 1)}) is suspended!", "Unable to invoice!", MessageBoxButtons.OK)
            Return True
        ElseIf dms.get_data("Account", 27, 1, 0) = "1" Then
            XtraMessageBox.Show($"Account #{dms.get_data("Invoice", 1)} ({dms.get_data("Account", 1)}) is deleted!", "Unable to invoice!", MessageBoxButtons.OK)
            Return True
        End If
        Return False
    End Function

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        'Check that the date isn't after the nominal date
        If dms.get_datanumeric("Invoice", 2, 0, 0) > dms.get_datanumeric("Batch", 1) Then
            clsDmsData.DmsMsgbox("Invoice date can not be after the nominal date!", MsgBoxStyle.Exclamation, "Invoice date")
            dms.set_data("Invoice", 2, 0, 0, dms.get_data("Batch", 1))
        End If
    End Sub

    Private Sub TxtNominalDate_DmsUpdated() Handles txtNominalDate.DmsUpdated
        ' Changing the nominal date moves the current invoice's date to match it.
        dms.set_data("Invoice", 2, 0, 0, dms.get_data("Batch", 1))
    End Sub

    Private Sub DmsButton2_Click_1(sender As Object, e As EventArgs) Handles DmsButton2.Click
        ' The alternative name and address record is created only when first needed; the dialog's
        ' edits are kept only if it was not cancelled.
        If Not dms.RecordExists("altdets") Then
            dms.CreateRecordOnly("altdets")
        End If
        Using tmpfrm As New frmInvNameAddChange
            tmpfrm.AltRec = dms.get_record("altdets")
            tmpfrm.ShowDialog()
            If Not tmpfrm.cancelled Then dms.set_record("altdets", tmpfrm.AltRec)
        End Using
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub BtnMatchCredit_Click(sender As Object, e As EventArgs) Handles btnMatchCredit.Click
        ' The match dialog gets the account and the credit value. The line chosen is stored in
        ' Invoice field 14, which BtnPost_Click passes on as CreditAgainstLine.
        Using tmp As New frmSalesLedgerMatchCredit(dms.get_data("Invoice", 1), dms.get_data("Invoice", 3))
            If tmp.ShowDialog = DialogResult.OK Then
                dms.set_data("Invoice", 14, 0, 0, tmp.LineNo)
            End If
        End Using
    End Sub

End Class
