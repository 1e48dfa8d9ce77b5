''' <summary>
''' Records sales ledger cash receipts into a batch and posts the batch when the user completes it.
''' Each receipt's account, cash, discount, payment type and reference sit in the "SlCash" record
''' and are allocated against the account's lines in tblCashAlloc. The receipt is then added to
''' SlBatch, while batch-level values sit in the "Batch" record. Allocate must build the SlCash
''' object before row selection, part payment, discount or Post use it. Allocation changes raise
''' UnallocatedUpdated, which refreshes the totals and decides whether Post is enabled. When built
''' with a posting date, amount, reference and bank account, the form prefills one receipt, then
''' completes the batch without prompting once that receipt posts.
''' </summary>
Friend Class frmSalesLedgerCash
    ''' <summary>
    ''' Set only by the prefill constructor; it makes Load prefill the receipt, skips the completion
    ''' prompt, sets CashBookPost and completes the batch automatically after a post.
    ''' </summary>
    Private _autopayment As Boolean = False
    ''' <summary>
    ''' Copied from SlBatch.BankId after PostBatch, so a caller can read it once the form has
    ''' closed.
    ''' </summary>
    Property BankId As String
    Private _postingdate As String
    Private _ref As String
    Private _bankaccount As String
    Private _amount As String
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Batch")
        ' Batch field 1 is the posting date; txtNominalDate's handler reads it back into
        ' SlBatch.PostingDate.
        dms.set_data("Batch", 1, 0, 0, DorleVo.clsDmsData.Date)

        dms.createrecord("SlCash", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Rewind)

        SlBatch = New SalesLedgerInvoiceBatch
        SlBatch.BatchType = SalesLedgerInvoiceBatch.typeofbatch.Cash
        SlBatch.PostingDate = DorleVo.clsDmsData.Date
    End Sub
    'Sub to allow for auto Cash 16.5.18
    Public Sub New(ByVal PostingDate As String, ByVal amount As String, ByVal ref As String, ByVal bankaccount As Integer)
        ' Runs the default constructor first so the records and batch exist; the stored values are
        ' only written into the records in Load.
        Me.New()
        _postingdate = PostingDate
        _ref = ref
        _bankaccount = CStr(bankaccount)
        _amount = amount
        _autopayment = True
    End Sub
    ''' <summary>
    ''' Reuses an existing batch and does not create the Batch or SlCash records here, so dms must
    ''' already hold them.
    ''' </summary>
    Public Sub New(xSlBatch As SalesLedgerInvoiceBatch)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        SlBatch = xSlBatch

    End Sub

#End Region


#Region " Private Vars "

    Private SlBatch As SalesLedgerInvoiceBatch
    Private WithEvents SlCash As SalesLedgerInvoiceBatch.Cash

#End Region

    Private Sub frmSalesLedgerCash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Prefills one receipt and locks the cash box; the account is filled only when the
        ' reference is found in the index and index field 2 is "SL", otherwise the user picks it.
        If _autopayment = True Then
            dms.set_data("Batch", 1, 0, 0, _postingdate)
            dms.set_data("Batch", 20, 0, 0, _bankaccount)
            dms.set_data("SlCash", 2, 1, 0, _amount)
            dms.set_data("SlCash", 4, 1, 0, "4")
            dms.set_data("SlCash", 5, 1, 0, _ref)
            txtCash.Enabled = False
            If _ref <> "" Then
                dms.createrecord("Index", "BANK.INVOICE.INDEX", _ref, DorleVo.clsDmsData.ReadAction.Fast)
                If dms.get_data("Index", 1, 0, 0) <> "" And dms.get_data("Index", 2, 0, 0) = "SL" Then
                    dms.set_data("SlCash", 1, 1, 0, dms.get_data("Index", 1, 0, 0))
                End If
            End If

        End If
        txtBankAccount.LookupItemName = "MULTIPLE.BANKS." & dmsuser.CompanyNo

        dms.createrecord("BankAccounts", "PARAMETERS", "MULTIPLE.BANKS." & dmsuser.CompanyNo, DorleVo.clsDmsData.ReadAction.Fast)
        ' An empty bank list for the company hides the bank selector and fixes the batch bank
        ' account at 1.
        If dms.get_data("BankAccounts", 2, 0, 0) = "" Then
            lblBank.Visible = False
            txtBankAccount.Visible = False
            dms.set_data("Batch", 20, 0, 0, 1)
        End If
        tblCashAlloc.CreateMenu(New String() {"Part Payment"})
    End Sub

    Private Sub btnAllocate_Click(sender As Object, e As EventArgs) Handles btnAllocate.Click
        Panel1.Enabled = False
        ' Panel1 stays disabled until the receipt is posted or cancelled, because this cash object
        ' is built once from the entry fields and resetScreen re-enables the panel.
        SlCash = New SalesLedgerInvoiceBatch.Cash(SlBatch)
        SlCash.AccountNo = dms.get_data("SlCash", 1, 0, 0)
        SlCash.CashAmount = dms.get_datanumeric("SlCash", 2, 0, 0)
        SlCash.DiscountAmount = dms.get_datanumeric("SlCash", 3, 0, 0)
        SlCash.PaymentType = dms.get_data("SlCash", 4, 0, 0)
        SlCash.PaymentReference = dms.get_data("SlCash", 5, 0, 0)
        SlCash.GetAccount(tblCashAlloc)
        Me.AcceptButton = btnPost
    End Sub

#Region " Post Transaction "
    Private Sub SlCash_UnallocatedUpdated() Handles SlCash.UnallocatedUpdated
        populateUnallocated()
    End Sub
    ''' <summary>
    ''' Amounts are whole hundredths; to allocate = cash + unallocated - allocated + discount.
    ''' Example: 10000 + 0 - 12000 + 1500 = -500, shown as -5.00, which disables Post; zero or more
    ''' enables it.
    ''' </summary>
    Private Sub populateUnallocated()
        txtCash.Text = Format(SlCash.CashAmount / 100, "#,##0.00;-#,##0.00")
        txtUnAllocated.Text = Format(SlCash.UnAllocatedAmount / 100, "#,##0.00;-#,##0.00")
        txtAllocated.Text = Format(SlCash.AllocatedAmount / 100, "#,##0.00;-#,##0.00")
        txtToAllocate.Text = Format((SlCash.CashAmount + SlCash.UnAllocatedAmount - SlCash.AllocatedAmount + SlCash.DiscountAmount) / 100, "#,##0.00;-#,##0.00")
        If (SlCash.CashAmount + SlCash.UnAllocatedAmount - SlCash.AllocatedAmount + SlCash.DiscountAmount) >= 0 Then
            btnPost.Enabled = True
        Else
            btnPost.Enabled = False
        End If
    End Sub

    Private Sub tblCashAlloc_RowSelected(ByVal RowNo As Integer) Handles tblCashAlloc.RowSelected
        ' Column 11 holds the row's allocated amount, so a click on a row that already has one
        ' removes the allocation, and a click on an empty row allocates it.
        If tblCashAlloc.get_data(RowNo, 11, 1) <> "" Then
            'remove allocation
            SlCash.UnallocatedPaymentLine(tblCashAlloc.get_data(RowNo, 1, 1))
            tblCashAlloc.set_data(RowNo, 11, 1, "")
        Else
            'allocate 
            If SlBatch.PaymentExists(SlCash.AccountNo, CInt(tblCashAlloc.get_data(RowNo, 1, 1))) Then
                DorleVo.clsDmsData.DmsMsgbox("Payment already allocated to this line within this batch!", MsgBoxStyle.Exclamation, "Sales Ledger Cash Payment")
                Exit Sub
            End If

            ' Allocates the full column 9 amount in hundredths, e.g. "125.50" gives 12550.
            Dim amount As Integer = Convert.ToInt32(CDec(tblCashAlloc.get_data(RowNo, 9, 1)) * 100)
            tblCashAlloc.set_data(RowNo, 11, 1, Format(amount / 100, "0.00"))
            SlCash.AllocatePaymentLine(tblCashAlloc.get_data(RowNo, 1, 1), amount)
        End If
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        ProcessTransaction()
    End Sub


    Private _paymentType As String
    ''' <summary>
    ''' Prepares the form for the next receipt in the same batch; the payment type is read before
    ''' resetrecord so it carries over.
    ''' </summary>
    Private Sub resetScreen()
        'reset cash account
        SlCash = New SalesLedgerInvoiceBatch.Cash(SlBatch)
        'reset cash entry
        _paymentType = dms.get_data("SlCash", 4, 0, 0)
        dms.resetrecord("SlCash")
        Panel1.Enabled = True
        dms.set_data("SlCash", 1, 0, 0, "")       'Account Number
        dms.set_data("SlCash", 2, 0, 0, "")     'Cash Amount
        dms.set_data("SlCash", 3, 0, 0, "")    'Discount Amount
        dms.set_data("SlCash", 4, 0, 0, _paymentType)    'Payment Type
        dms.set_data("SlCash", 5, 0, 0, "") 'Payment Reference

        'clear rows
        tblCashAlloc.ClearTable()

        txtCash.Text = ""
        txtUnAllocated.Text = ""
        txtAllocated.Text = ""
        txtToAllocate.Text = ""
        txtAccount.Focus()

        ' Enter now completes the batch until an account or entry change points it back to
        ' Allocate.
        Me.AcceptButton = btnCompleteBatch
        btnCancel.Enabled = True
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If DorleVo.clsDmsData.DmsMsgbox("Cancel this Cash Posting?", MsgBoxStyle.YesNo, "Cancel") = MsgBoxResult.Yes Then
            resetScreen()
        End If
    End Sub

    Private Sub btnCompleteBatch_Click(sender As Object, e As EventArgs) Handles btnCompleteBatch.Click
        ' Any answer other than No proceeds; the batch prints only when BatchPrint field 1 is 1.
        If _autopayment = True OrElse DorleVo.clsDmsData.DmsMsgbox("Complete Cash Posting Batch", _
                        MsgBoxStyle.YesNo, "SL Cash Posting") <> MsgBoxResult.No Then
            If dms.get_datanumeric("BatchPrint", 1, 0, 0) = 1 Then SlBatch.PrintBatch = True

            SlBatch.CashBookPost = _autopayment
            SlBatch.PostBatch()
            BankId = SlBatch.BankId
            Me.Close()
        End If
    End Sub

    Private Sub tblCashAlloc_MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer) Handles tblCashAlloc.MenuClick
        Select Case MenuNo
            Case 0 'Part Payment
                ' Part payment applies only to rows not yet allocated.
                If tblCashAlloc.get_data(RowNo, 11, 1) <> "" Then Exit Sub
                Dim cashamount As String = "0"
                cashamount = InputBox("Amount to Part Pay", "Part Payment")
                If Not IsNumeric(cashamount) Then DorleVo.clsDmsData.DmsMsgbox("Error : must be numeric", MsgBoxStyle.Exclamation, Nothing) : Exit Sub
                ' Example: entering 60 gives 6000; if column 8 holds 50.00 then 6000 > 5000 and
                ' the entry is refused. The cap is skipped when column 8 is zero or negative.
                Dim amount As Integer = CInt(CDbl(cashamount) * 100)
                If (CDbl(tblCashAlloc.get_data(RowNo, 8, 1)) * 100) > 0 Then
                    If amount > (CDbl(tblCashAlloc.get_data(RowNo, 8, 1)) * 100) Then DorleVo.clsDmsData.DmsMsgbox("Error: Payment Amount must be less than outstanding invoice amount", MsgBoxStyle.Exclamation, Nothing) : Exit Sub
                End If
                tblCashAlloc.set_data(RowNo, 11, 1, Format(amount / 100, "0.00"))
                SlCash.AllocatePaymentLine(tblCashAlloc.get_data(RowNo, 1, 1), amount)
        End Select
    End Sub
#End Region

    Private Sub txtNominalDate_DmsUpdated() Handles txtNominalDate.DmsUpdated
        SlBatch.PostingDate = dms.get_data("Batch", 1, 0, 0)
    End Sub
    Private Sub txtBatchRef_DmsUpdated()
        SlBatch.ref = dms.get_data("Batch", 2, 0, 0)
    End Sub
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Me.AcceptButton = btnAllocate
    End Sub
    Private Sub txtAccount_AccountSelected() Handles txtAccount.AccountSelected
        Me.AcceptButton = btnAllocate
    End Sub

    Private Sub txtNominalDate_Leave(sender As Object, e As EventArgs) Handles txtNominalDate.Leave
        txtAccount.Focus()
    End Sub

    Private Sub btnMakeDisc_Click(sender As Object, e As EventArgs) Handles btnMakeDisc.Click
        ' Subtracts the to-allocate figure from the discount so the remainder becomes zero.
        ' Example: discount 1500, to allocate -5.00 gives 1500 - (-500) = 2000, and the new total
        ' is -500 + 500 = 0.
        dms.set_datanumeric("SlCash", 3, 0, 0, CLng(CDec(dms.get_datanumeric("SlCash", 3, 0, 0)) - (CDec(txtToAllocate.Text) * 100)))
        SlCash.DiscountAmount = dms.get_datanumeric("SlCash", 3, 0, 0)
        populateUnallocated()
    End Sub

    ''' <summary>
    ''' Async Sub, so the card call is awaited without blocking the form, and exceptions are handled
    ''' locally by the Try block.
    ''' </summary>
    Private Async Sub ProcessTransaction()
        Try
            SlCash.BankAccountNo = dms.get_data("Batch", 20, 0, 0)
            ' Payment type "1" with a nonzero cash amount goes through card processing; Cancel and
            ' Post stay disabled while it runs.
            If dms.get_data("SlCash", 4, 0, 0) = "1" And dms.get_datanumeric("SlCash", 2, 0, 0) <> 0 Then
                btnCancel.Enabled = False
                btnPost.Enabled = False
                Dim result As Object
                result = Await New DorleVo.CardPayment(dmsuser.BranchNo).ProcessCreditCardTransaction(CInt(dms.get_data("SlCash", 2, 0, 0)))
                btnPost.Enabled = True
                ' result(0) is the success flag and result(1) is the transaction id or an error
                ' text; "NoSetUp" lets the receipt post without a card id.
                If result(0) Then
                    SlCash.PaymentSenseTransactionId = result(1)
                ElseIf Not result(1) = "NoSetUp" Then
                    DorleVo.clsDmsData.DmsMsgbox("Card payments error: " & result(1), MsgBoxStyle.OkOnly, Nothing)
                    btnCancel.Enabled = True
                    Exit Sub
                End If
            End If
            ' After the first receipt the date and bank account are locked, so every receipt in
            ' the batch shares them.
            txtNominalDate.Enabled = False
            SlBatch.addCashtoBatch(SlCash)
            ' Batch field 10 keeps the running cash total of the receipts added.
            dms.set_datanumeric("Batch", 10, 0, 0, dms.get_datanumeric("Batch", 10, 0, 0) + SlCash.CashAmount)
            txtBankAccount.Enabled = False
            resetScreen()
        Catch ex As Exception
            btnCancel.Enabled = True
            btnPost.Enabled = True
            WriteDiagnostics("frmSalesLedgerCash.vb_ProcessTransaction - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Cash entry was not added: " & ex.Message, MsgBoxStyle.Exclamation, "Sales Ledger Cash Payment")
            Exit Sub
        End Try
        ' Reached only when the receipt was added; an error or a card failure exits earlier.
        If _autopayment = True Then
            btnCompleteBatch.PerformClick()
        End If
    End Sub

End Class
