' Lets a user build a purchase ledger payment run by choosing supplier accounts, marking which
' transactions to pay, and posting everything to a server routine. Choosing an account fills the
' transaction grid. The row, Pay All, Pay Selected, part payment, unallocated and discount
' handlers all keep a running total in field 3 of the shared "Account" record, in hundredths, in
' step with grid column 9. btnPostorFinish either appends the current account to the "Payment"
' record or posts that record, after which remittances and an optional BACS file are produced and
' the form closes. The parameterised constructor starts an automatic payment for a fixed amount,
' and Load can preselect the account from a bank reference.
Imports TalvoTia.frmDmsBase

Public Class frmPurchaseLedgerPayments

    ''' <summary>
    ''' Set only by the parameterised constructor. It makes Load preset the Payment record, and it
    ''' makes btnPostorFinish demand an exact total and post straight after the first account.
    ''' </summary>
    Private _autopayment As Boolean = False
    Private _BankId As String
    Private _postingdate, _ref As String, _bankaccount As String
    ''' <summary>
    ''' Held as text in hundredths, the same scale as the running total it is compared against in
    ''' btnPostorFinish.
    ''' </summary>
    Private _amount As String
    ''' <summary>
    ''' Running sum, in hundredths, of unallocated amounts added for the current account;
    ''' populateAccount resets it to zero.
    ''' </summary>
    Private unallocated As Integer
    ''' <summary>
    ''' Last discount taken off the running total, kept so that a changed discount can be added back
    ''' before the new one is subtracted.
    ''' </summary>
    Private _discount As Decimal = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property BankId As String
        Get
            Return _BankId
        End Get
        Set(ByVal value As String)
            _BankId = value
        End Set
    End Property

    Public Sub New(ByVal PostingDate As String,
                   ByVal amount As String, ByVal ref As String, ByVal bankaccount As Integer)
        ' Me.New must run first so the controls exist before the cash book fields are made
        ' visible; bankaccount is stored as text and Load writes it to Payment field 12.
        Me.New()
        _postingdate = PostingDate
        _ref = ref
        _bankaccount = bankaccount
        _amount = amount
        _autopayment = True
        ' The "CB" record holds the expected amount; btnUnallocated reads it back to seed the
        ' unallocated amount dialog.
        dms.CreateRecordOnly("CB")
        dms.set_datanumeric("CB", 1, 0, 0, amount)
        lblCashBookAmount.Visible = True
        txtCashBookAmount.Visible = True

    End Sub

    Private Sub rptTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rptTransactions.Click

        ' Part payment acts on the grid's current row, so it becomes available once a row has been
        ' clicked.
        btnPartPayment.Enabled = True
    End Sub

    Private Sub rptTransactions_RowClicked(ByVal rowno As Integer) Handles rptTransactions.RowClicked
        btnPartPayment.Enabled = True
    End Sub

    ''' <summary>
    ''' Toggles whether a row is paid in full. Example: an unpaid row with 45.67 outstanding gets
    ''' 45.67 in column 9 and 4567 added to the total; selecting it again subtracts 4567 and sets
    ''' column 9 to 0.
    ''' </summary>
    Private Sub rptTransactions_RowSelected(ByVal RowNo As Integer) Handles rptTransactions.RowSelected
        'Row selected / checked
        Dim drv As DataView
        drv = rptTransactions.DataSource
        ' Column 8 holds the invoice status; answering No to the held prompt leaves the row and
        ' the total unchanged.
        If drv.Table.Rows(RowNo)(8) = "HELD" Then
            If dms.DmsMsgbox("This Invoice is HELD, Pay anyway?",
                                MsgBoxStyle.YesNo, "Held Invoice") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        ' Any exception during the toggle is caught and ignored, so a row with a bad value does
        ' not stop the handler.
        Try
            If IsNumeric(drv.Table.Rows(RowNo)(9)) _
                AndAlso drv.Table.Rows(RowNo)(9) <> "0" Then
                dms.set_datanumeric("Account", 3, 0, 0,
                    dms.get_datanumeric("Account", 3, 0, 0) -
                    (CDec(drv.Table.Rows(RowNo)(9)) * 100))
                drv.Table.Rows(RowNo)(9) = 0
            Else
                drv.Table.Rows(RowNo)(9) = drv.Table.Rows(RowNo)(6)
                dms.set_datanumeric("Account", 3, 0, 0,
                    dms.get_datanumeric("Account", 3, 0, 0) +
                    (CDec(drv.Table.Rows(RowNo)(6)) * 100))
            End If
        Catch
        End Try
        drv.Table.AcceptChanges()
    End Sub
    Private Sub btnPostorFinish_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnPostorFinish.Click

        ' Checked before the account is added, while the Account total still reflects the grid.
        ' Example: _amount "12550" against a total of 12000 is rejected with "Payment must be
        ' 125.5".
        If _autopayment And CDec(_amount) <>
            dms.get_datanumeric("Account", 3, 0, 0) Then
            dms.DmsMsgbox("Payment must be " & CInt(_amount) / 100)
            Exit Sub
        End If
        btnPostorFinish.Enabled = False
        ' An empty account code means no account is in progress, so the click posts what has been
        ' collected. Otherwise the current account is validated, appended and cleared, and an
        ' automatic payment is posted at once.
        If dms.get_data("Account", 1, 0, 0) = "" Then ' Save
            PostPayments()
        Else
            If PaymentOk() = False Then Exit Sub
            addPayment()
            ' Clearing the code makes the next click take the posting branch, which the "Complete"
            ' caption shows.
            dms.set_data("Account", 1, 0, 0, "")
            rptTransactions.DataSource = Nothing
            DmsAccountList1.Enabled = True
            btnPostorFinish.Text = "Complete"
            btnPayAll.Enabled = False
            If _autopayment Then
                PostPayments()
            End If
        End If
        btnPostorFinish.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends the Payment record to WIN.PL.PAYMENTS and reads the reply from "Result". Field 1 "0"
    ''' flags failure, with the message in field 2. On success, field 2 is the reference used for
    ''' advices and the BACS list, field 3 holds per-account email addresses, and field 4 becomes
    ''' BankId.
    ''' </summary>
    Private Sub PostPayments()
        btnPostorFinish.Enabled = False
        dms.PleaseWait("Posting Payments")
        dms.set_data("Payment", 2, 1, 0, dmsuser.StaffNo)
        dms.set_data("Payment", 2, 2, 0, dmsuser.BranchNo)
        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("WIN.PL.PAYMENTS",
                                              dms.get_record("Payment")))
        BankId = dms.get_data("Result", 4, 0, 0)
        ' On failure the Payment record is kept and the form stays open with the button
        ' re-enabled, so the user can post again.
        If dms.get_data("Result", 1, 0, 0) = "0" Then
            dms.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0))
            dms.PleaseWaitClear()
            btnPostorFinish.Enabled = True
            Exit Sub
        End If
        ' AUTOEMAILREMITTANCE 
        dms.createrecord("PlEmail", "PARAMETERS", "EMAIL.REMITTANCE." & dmsuser.CompanyNo)
        ' Payment fields 20 and 21 are "1" when remittances are to be printed and emailed
        ' respectively.
        Dim pr As Boolean = (dms.get_datanumeric("Payment", 20, 0, 0) = "1")
        Dim ep As Boolean = (dms.get_datanumeric("Payment", 21, 0, 0) = "1")
        If pr Or ep Then
            If Not dms.get_data("Result", 2, 0, 0) = "" Then
                Dim gd As New DmsObjects.Functions
                ' One advice is made per account value in Payment field 5, in the order addPayment
                ' appended them. Value i of Result field 3 belongs to the same account, and an
                ' empty value skips the email.
                For i = 1 To dms.get_Dcount("Payment", 5, 0)
                    dms.set_data("Advice", 1, 0, 0, dms.get_data("Payment", 5, i, 0))
                    dms.set_data("Advice", 1, 2, 0, dms.get_data("Result", 2, 0, 0))

                    If pr Then
                        gd.GetDocument("PLREMITTANCE",
                                   dms.get_record("Advice").StringVal, False, dmsuser.BranchNo, False, 5, 1, True)
                    End If
                    If ep AndAlso dms.get_data("Result", 3, i, 0) <> "" Then
                        gd.EmailDocument("PLREMITTANCE",
                           dms.get_record("Advice").StringVal, dmsuser.BranchNo,
                           dms.get_data("Result", 3, i, 0), dms.get_data("PlEmail", 1, 0, 0),
                           dms.get_data("PlEmail", 2, 0, 0), True, "")

                    End If
                Next
            End If
        End If
        ' Only payment type "3" offers the BACS file, and only when the user agrees.
        If dms.get_data("Payment", 3, 0, 0) = "3" AndAlso
            dms.DmsMsgbox("Download BACS file ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            dms.CreateRecordOnly("Bacs")
            dms.set_data("Bacs", 1, 0, 0, dms.get_data("Result", 2, 0, 0))
            dms.set_record("Bacs", dms.CallProg("WIN.PL.PAYMENTS.BACS.LIST",
                                                dms.get_record("Bacs")))
            Dim bf As New SaveFileDialog
            bf.DefaultExt = ".csv"
            bf.Filter = "CSV File|*.csv"
            bf.Title = "Bacs File Name"
            If bf.ShowDialog = DialogResult.OK Then
                Dim fn As String = bf.FileName
                If System.IO.File.Exists(fn) Then
                    System.IO.File.Delete(fn)
                End If
                Dim sw As IO.TextWriter = System.IO.File.CreateText(fn)
                ' Each field of the returned Bacs record becomes one CSV line, taken from its
                ' first value.
                For i = 1 To dms.get_Dcount("Bacs", 0, 0)
                    sw.WriteLine(dms.get_data("Bacs", i, 1, 0))
                Next
                sw.Close()
            End If
        End If
        dms.PleaseWaitClear()
        ' Payment is cleared before closing so the posted lines do not stay in the shared record.
        dms.set_record("Payment", Nothing)
        Me.Close()
    End Sub

    Private Function PaymentOk() As Boolean
        ' Payment type "4" cannot proceed without a cheque number or payment reference in Account
        ' field 2.
        If dms.get_data("Payment", 3, 0, 0) = "4" And dms.get_data("Account", 2, 0, 0) = "" Then
            dms.DmsMsgbox("Error: Must enter Cheque No/Payment reference!", MsgBoxStyle.Exclamation, "Cheque Payment")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Appends the current account as the next value of Payment's multivalued fields. With two
    ''' accounts already added, dvc is 3. Each row with a nonzero column 9 becomes subvalue curs,
    ''' counting from 1. Field 7 holds the transaction id, or "-1" for unallocated lines. Field 8
    ''' holds the outstanding amount, field 9 holds column 10, field 10 holds the paid amount, and
    ''' field 11 holds an unallocated line's reference.
    ''' </summary>
    Private Sub addPayment()
        Dim curs As Integer
        Dim dvc As Integer
        dvc = dms.get_Dcount("Payment", 5, 0) + 1
        Dim drv As DataView = rptTransactions.DataSource
        dms.set_data("Payment", 5, dvc, 0, dmsuser.CompanyNo & dms.get_data("Account", 1, 0, 0))
        dms.set_data("Payment", 6, dvc, 0, dms.get_data("Account", 2, 0, 0))
        curs = 0
        For Each dr As DataRow In drv.Table.Rows
            If IsNumeric(dr(9)) AndAlso
                dr(9) <> "0" Then
                curs = curs + 1
                If dr(10) = "Unallocated" Then
                    dms.set_data("Payment", 7, dvc, curs, "-1")
                    dms.set_data("Payment", 11, dvc, curs, dr(1))
                Else
                    dms.set_data("Payment", 7, dvc, curs, dr(0))
                    dms.set_datamr2("Payment", 8, dvc, curs, dr(6))
                    dms.set_data("Payment", 9, dvc, curs, dr(10))
                End If
                dms.set_datamr2("Payment", 10, dvc, curs, dr(9))
            End If
        Next dr
        ' The discount is stored in field 13 and also subtracted from the first paid line's
        ' amount, so subvalue 1 of field 10 carries the net figure.
        dms.set_data("Payment", 13, dvc, 0, dms.get_data("Account", 6, 0, 0))
        dms.set_datanumeric("Payment", 10, dvc, 1, dms.get_datanumeric("Payment", 10, dvc, 1) - dms.get_datanumeric("Account",
                                                                                                                    6, 0, 0))
        ' Account is recreated empty and _discount zeroed, so the next account starts with no
        ' total and no discount to add back.
        dms.set_record("Account", Nothing)
        dms.CreateRecordOnly("Account")
        _discount = 0
    End Sub

    Private Sub btnUnallocated_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnallocated.Click
        Dim ua As New frmPurchaseLedgerAddUnallocatedPayment
        ua.Amount = dms.get_datamr2("CB", 1, 0, 0)
        ' Cancelling leaves the grid and totals untouched.
        If ua.ShowDialog() = DialogResult.Cancel Then
            ua.Dispose()
            ua = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            Exit Sub
        End If
        Dim drv As DataView = rptTransactions.DataSource
        Dim dr As DataRow
        dr = drv.Table.NewRow
        Try
            dr(10) = "Unallocated"
            dr(1) = ua.Reference
            dr(9) = ua.Amount
            ' The amount goes into both unallocated and the running total. Column 9 on the new row
            ' lets addPayment pick it up, and later toggles subtract it.
            unallocated = unallocated + (CDec(ua.Amount) * 100)
            dms.set_datanumeric("Account", 3, 0, 0,
                dms.get_datanumeric("Account", 3, 0, 0) + (CDec(ua.Amount
                                                                 ) * 100))

        Catch
        End Try
        drv.Table.Rows.Add(dr)
        drv.Table.AcceptChanges()
    End Sub

    Private Sub btnPartPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnPartPayment.Click
        ' RowBookmark converts the grid's current row into the index used on the table rows.
        Dim rowno As Integer = rptTransactions.RowBookmark(rptTransactions.Row)
        Dim drv As DataView = rptTransactions.DataSource
        Dim ans As String = dms.InputBox("Amount", "Payment Amount", "")
        If Not IsNumeric(ans) Then Exit Sub
        ' The entry must lie between zero and the outstanding amount, on the same side.
        ' Outstanding 80 accepts 0 to 80. Outstanding -20 accepts -20 to 0 and rejects -25 or 3.
        ' Zero outstanding accepts only 0.
        If CDec(drv.Table.Rows(rowno)(6)) > 0 Then
            If CDec(ans) > CDec(drv.Table.Rows(rowno)(6)) Or CDec(ans) < 0 Then
                Exit Sub
            End If
        Else
            If CDec(ans) < CDec(drv.Table.Rows(rowno)(6)) Or CDec(ans) > 0 Then
                Exit Sub
            End If
        End If
        If drv.Table.Rows(rowno)(8) = "HELD" Then
            If dms.DmsMsgbox("This Invoice is HELD, Pay anyway?",
                                MsgBoxStyle.YesNo, "Held Invoice") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Dim old As Decimal = 0
        If IsNumeric(drv.Table.Rows(rowno)(9)) Then old = CDec(drv.Table.Rows(rowno)(9))
        drv.Table.Rows(rowno)(9) = ans
        ' Only the change from the previous amount is applied. Example: 30 already entered and 10
        ' typed gives d = -20, taking 2000 off the total.
        Dim d As Decimal = CDec(ans) - old
        dms.set_datanumeric("Account", 3, 0, 0,
            dms.get_datanumeric("Account", 3, 0, 0) + (d * 100))
        drv.Table.AcceptChanges()

    End Sub

    Private Sub btnPayAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPayAll.Click
        Dim drv As DataView = rptTransactions.DataSource
        ' Applies the row-selection toggle to every row, so rows already being paid are set back
        ' to zero rather than left alone. A held row the user declines is skipped.
        For i = 0 To drv.Table.Rows.Count - 1
            Try
                If drv.Table.Rows(i)(8) = "HELD" AndAlso dms.DmsMsgbox("This Invoice is HELD, Pay anyway?",
                                MsgBoxStyle.YesNo, "Held Invoice") = MsgBoxResult.No Then
                    Continue For
                End If
                If IsNumeric(drv.Table.Rows(i)(9)) _
                  AndAlso drv.Table.Rows(i)(9) <> "0" Then
                    dms.set_datanumeric("Account", 3, 0, 0,
                        dms.get_datanumeric("Account", 3, 0, 0) -
                        (CDec(drv.Table.Rows(i)(9)) * 100))
                    drv.Table.Rows(i)(9) = 0
                Else
                    drv.Table.Rows(i)(9) = drv.Table.Rows(i)(6)
                    dms.set_datanumeric("Account", 3, 0, 0,
                        dms.get_datanumeric("Account", 3, 0, 0) +
                        (CDec(drv.Table.Rows(i)(6)) * 100))
                End If
            Catch
            End Try
        Next
        drv.Table.AcceptChanges()


    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub btnPaySelected_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPaySelected.Click
        Dim rowno As Integer
        Dim drv As DataView = rptTransactions.DataSource
        ' Same toggle over the selected rows; SelectedRows is zero-based, hence x - 1, and each
        ' entry goes through RowBookmark.
        For x = 1 To rptTransactions.SelectedRowsCount
            rowno = rptTransactions.RowBookmark(rptTransactions.SelectedRows(x - 1))
            Try
                If drv.Table.Rows(rowno)(8) = "HELD" AndAlso dms.DmsMsgbox("This Invoice is HELD, Pay anyway?",
                                MsgBoxStyle.YesNo, "Held Invoice") = MsgBoxResult.No Then
                    Continue For
                End If
                If IsNumeric(drv.Table.Rows(rowno)(9)) _
                  AndAlso drv.Table.Rows(rowno)(9) <> "0" Then
                    dms.set_datanumeric("Account", 3, 0, 0, dms.get_datanumeric("Account", 3, 0, 0) - (CDec(drv.Table.Rows(rowno)(9)) * 100))
                    drv.Table.Rows(rowno)(9) = 0
                Else
                    drv.Table.Rows(rowno)(9) = drv.Table.Rows(rowno)(6)
                    dms.set_datanumeric("Account", 3, 0, 0,
                        dms.get_datanumeric("Account", 3, 0, 0) +
                        (CDec(drv.Table.Rows(rowno)(6)) * 100))
                End If
            Catch
            End Try
        Next
        drv.Table.AcceptChanges()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        ' Example: a total of 10000 with no discount and a discount of 500 gives 9500; changing it
        ' to 300 gives 9500 + 500 - 300 = 9700.
        Dim disc As Decimal = CDec(dms.get_datanumeric("Account", 6, 0, 0))
        dms.set_datanumeric("Account", 3, 0, 0,
                  dms.get_datanumeric("Account", 3, 0, 0) + _discount -
                  disc)
        _discount = disc
    End Sub

    Private Sub DmsAccountList1_AutoSizeChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles DmsAccountList1.AutoSizeChanged
    End Sub

    Private Sub GroupBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox2.Paint

    End Sub

    Private Async Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Await populateAccount()
    End Sub

    Private Async Function populateAccount() As Task
        dms.CreateRecordOnly("tmp")
        ' The account code from Account field 1, prefixed with the company number, selects the
        ' transactions listed by WIN.PL.PAYMENT.LIST.
        dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo & dms.get_data("Account", 1, 0, 0))
        Await rptTransactions.PopulateCallAsync("WIN.PL.PAYMENT.LIST", dms.get_record("tmp"), False)
        ' Column 10 stays in the table for addPayment and the "Unallocated" marker but is not
        ' displayed; the "Next" caption means the next click appends this account.
        rptTransactions.Splits(0).DisplayColumns(10).Visible = False
        btnPayAll.Enabled = True
        btnPostorFinish.Text = "Next"
        unallocated = 0
    End Function

    Private Async Sub frmPurchaseLedgerPayments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _autopayment Then
            ' The bank reference is looked up in BANK.INVOICE.INDEX, and only a "PL" entry selects
            ' an account, with the first two characters of its key removed to give the account
            ' code.
            If _ref <> "" Then
                dms.createrecord("Index", "BANK.INVOICE.INDEX", _ref)
                If dms.get_data("Index", 1, 0, 0) <> "" And dms.get_data("Index", 2, 0, 0) = "PL" Then
                    dms.set_data("Account", 1, 0, 0, dms.get_data("Index", 1, 0, 0).Remove(0, 2))
                    Await populateAccount()
                End If
            End If
            dms.CreateRecordOnly("Payment")
            dms.set_data("Payment", 1, 0, 0, _postingdate)
            dms.set_data("Payment", 12, 0, 0, _bankaccount)
            ' The reference also goes into Account field 2, which PaymentOk and addPayment read.
            dms.set_data("Account", 2, 0, 0, _ref)
            dms.set_data("Payment", 3, 0, 0, "1")
            dms.set_data("Payment", 14, 0, 0, "1")
        End If
        ' The bank account picker is hidden when the MULTIPLE.BANKS parameter has nothing in field
        ' 2.
        txtBankAccount.LookupItemName = "MULTIPLE.BANKS." & dmsuser.CompanyNo
        dms.createrecord("BankAccounts", "PARAMETERS", "MULTIPLE.BANKS." & dmsuser.CompanyNo)
        If dms.get_data("BankAccounts", 2, 0, 0) = "" Then
            Label7.Visible = False
            txtBankAccount.Visible = False
        End If
        dms.createrecord("PlEmail", "PARAMETERS", "EMAIL.REMITTANCE." & dmsuser.CompanyNo)
        ' Email remittance is disabled when the EMAIL.REMITTANCE parameter has no field 1, which
        ' PostPayments passes to EmailDocument.
        If dms.get_data("PlEmail", 1, 0, 0) = "" Then
            chkEmailRemittance.enabled = False
        End If

    End Sub

End Class
