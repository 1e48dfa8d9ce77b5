' Builds a journal-type sales ledger invoice batch one invoice at a time. Each invoice's header
' fields and its nominal analysis lines sit in the form's "Invoice" record, and the grid mirrors
' the repeating fields 10 to 13 row for row. CalcNomTots works out how much of the net total
' (value minus discount minus VAT) is still unallocated, and moves the default button to match.
' Posting an invoice validates it, copies it into the batch and clears the form for the next one.
' Completing the batch posts everything and closes the form.
Imports DorleVo

Friend Class frmSalesLedgerJournal : Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Receives every invoice posted from this form. The parameterless constructor creates it; the
    ''' other constructor takes the caller's batch as is.
    ''' </summary>
    Private Batch As SalesLedgerInvoiceBatch
    Dim Vat As New VatRates
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Marks the new batch as a journal, creates the Batch record with its date defaulting to
        ' clsDmsData.Date, then creates the Invoice record that each invoice is entered into.
        Batch = New SalesLedgerInvoiceBatch
        Batch.BatchType = SalesLedgerInvoiceBatch.typeofbatch.Journal
        dms.CreateRecordOnly("Batch")
        dms.data("Batch", 1) = clsDmsData.Date
        dms.createrecord("Invoice", "PARAMETERS", "JUNK")
    End Sub

    Public Sub New(ByRef xBatch As SalesLedgerInvoiceBatch)
        MyBase.New()
        InitializeComponent()
        Batch = xBatch
    End Sub

    ''' <summary>
    ''' Set only by CalcNomTots. Zero means the analysis lines add up exactly to the net total.
    ''' </summary>
    Dim _NominalOutstanding As Integer
    Private Sub btnNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNominal.Click
        If dms.data("Nominal", 1) <> "" Then
            ' Add To Table 
            Dim no As Integer = dms.Dcount("Invoice", 10) + 1
            dms.data("Invoice", 10, no) = dms.data("Nominal", 1) ' Code
            dms.datamr2("Invoice", 11, no) = dms.datamr2("Nominal", 2) ' Amount
            dms.data("Invoice", 12, no) = dms.data("Nominal", 3) ' Qty
            dms.data("Invoice", 13, no) = dms.data("Nominal", 4) ' Text

            tableNominal.AddRow(New String() {dms.data("Nominal", 1), dms.datamr2("Nominal", 2), dms.data("Nominal", 3), dms.data("Nominal", 4)})

            CalcNomTots()
            If _NominalOutstanding = 0 Then
                DmsButton1.Focus()
            Else
                txtNomCode.Focus()
            End If
        End If

    End Sub

    Private Sub CalcNomTots()
        ' Example: value 120, discount 0, VAT 20 and existing lines of 60 give 40. That remainder
        ' prefills the Nominal amount, so the next line defaults to it.
        _NominalOutstanding = dms.datanumeric("Invoice", 3) - dms.datanumeric("Invoice", 4) - dms.datanumeric("Invoice", 5) - dms.sumdata("Invoice", 11)
        dms.data("Nominal", 2) = _NominalOutstanding
        ' Clears code, qty and text for the next line but keeps the remainder in the amount.
        dms.data("Nominal", 1) = ""
        dms.data("Nominal", 3) = ""
        dms.data("Nominal", 4) = ""

        ' Enter posts the invoice only when it balances and a value is present; otherwise Enter
        ' completes the batch.
        If _NominalOutstanding = 0 And dms.data("Invoice", 3) <> "" Then
            Me.AcceptButton = DmsButton1
        Else
            Me.AcceptButton = btnBatchComplete
        End If
    End Sub

    ''' <summary>
    ''' The four columns match Invoice fields 10 to 13 in order.
    ''' </summary>
    Private Sub frmSalesLedgerInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me.tableNominal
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

    Private Sub btnPost_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Dim vErr As String = ""
        ' Batch date and ref are read on each post and the inputs are then locked, so every later
        ' invoice shares them.
        Batch.PostingDate = dms.data("Batch", 1)
        Batch.Ref = dms.data("Batch", 2)
        txtBatchRef.Enabled = False
        txtNominalDate.Enabled = False
        ' === VALIDATIONS ===
        If dms.data("Invoice", 1) = "" Then vErr = vErr & "- No Account Selected" & Chr(13) & Chr(10)
        If dms.data("Invoice", 2) = "" Then vErr = vErr & "- No Date Selected" & Chr(13) & Chr(10)
        If dms.datanumeric("Invoice", 2) > Batch.PostingDate Then vErr = vErr & "- Invoice date cannot be after Nominal Date" & Chr(13) & Chr(10)
        ' Same balance as CalcNomTots, so any unallocated remainder blocks posting.
        If dms.sumdata("Invoice", 11) <> dms.datanumeric("Invoice", 3) - dms.datanumeric("Invoice", 4) - dms.datanumeric("Invoice", 5) Then vErr = vErr & "- Nominal Analysis doesn't balance to invoice total!" & Chr(13) & Chr(10)

        ' Errors are collected so a single message shows all of them.
        If vErr <> "" Then
            clsDmsData.DmsMsgbox(vErr, MsgBoxStyle.Exclamation, "Error")
        Else
            ' create invoice
            Dim invoice As New SalesLedgerInvoiceBatch.invoice(Batch)
            Dim noNominals As Integer = dms.Dcount("Invoice", 10)
            ' invoice
            invoice.AccountNo = dms.data("Invoice", 1) 'e.g 1006
            invoice.InvoiceDate = dms.dataDate("Invoice", 2) ' e.g "19/01/2006"
            invoice.InvoiceValue = dms.datamr2("Invoice", 3) ' e.g 157.83
            invoice.Discount = dms.datamr2("Invoice", 4) ' e.g 0.00
            invoice.Vat = dms.datamr2("Invoice", 5) 'e.g 26.31
            invoice.InvoiceRef = dms.data("Invoice", 6) ' e.g. "10100009"
            invoice.OrderNo = dms.data("Invoice", 7) ' e.g. "456349"
            invoice.InvoiceText = dms.data("Invoice", 8) ' e.g. "Widgets etc.,"
            invoice.PrintInvoice = False

            ' Copies each analysis line in index order, 1 to the count.
            For i As Integer = 1 To noNominals
                invoice.AddNominalEntry(dms.data("Invoice", 10, i), dms.datamr2("Invoice", 11, i), dms.data("Invoice", 12, i), dms.data("Invoice", 13, i))
            Next

            Batch.addInvoicetoBatch(invoice) 'add invoice to batch

            ' Rebuilds and resets the Invoice record and clears the grid so the next invoice
            ' starts empty.
            dms.createrecord("Invoice", "PARAMETERS", "JUNK")
            dms.resetrecord("Invoice")
            Me.tableNominal.ClearTable()
            Me.AcceptButton = Me.btnBatchComplete
            Me.DmsAccountList1.Focus()
        End If
    End Sub

    Private Sub btnBatchComplete_Click(sender As System.Object, e As System.EventArgs) Handles btnBatchComplete.Click
        ' Answering No leaves the batch untouched.
        If clsDmsData.DmsMsgbox("Complete Batch?", MsgBoxStyle.YesNo, "Sales Ledger Invoice Batch") = MsgBoxResult.No Then Exit Sub
        ' Batch field 16 nonzero turns batch printing on.
        If dms.datanumeric("Batch", 16) = 0 Then
            Batch.PrintBatch = False
        Else
            Batch.PrintBatch = True

        End If

        ' The form closes straight after posting, so the batch is not added to again here.
        Batch.PostBatch()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Discards the current invoice without adding it to the batch.
    ''' </summary>
    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs)
        dms.resetrecord("Invoice")
        Me.tableNominal.ClearTable()
        Me.DmsAccountList1.Focus()
    End Sub

    Private Sub mnuPostBatch_Click(sender As System.Object, e As System.EventArgs)
        ' Goes through the same path as the button, confirmation included.
        btnBatchComplete.PerformClick()
    End Sub


    Private Sub mnuAccountDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As New SalesLedgerCustomer
        ' Opens the customer account for whatever account number the list shows.
        a.AccountNo = Me.DmsAccountList1.Text
        a.DisplayAccount()
    End Sub


    Private Sub frmSalesLedgerInvoice_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        ' Recomputes the remainder when this field changes.
        CalcNomTots()
    End Sub

    Private Sub DmsTextBox3_DmsUpdated()
        CalcNomTots()
    End Sub

    Private Sub DmsTextBox4_DmsUpdated()
        CalcNomTots()
    End Sub

    Private Sub DmsTextBox11_DmsUpdated() Handles txtNomCode.DmsUpdated
        ' Once a nominal code is typed, Enter adds the line instead of completing the batch.
        Me.AcceptButton = btnNominal
    End Sub

    Private Sub InvoicePrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DmsTextBox7_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        DmsButton1.Focus()
    End Sub

    ''' <summary>
    ''' Clicking a row deletes that line from all four fields and from the grid at the same index,
    ''' keeping them aligned, then recalculates.
    ''' </summary>
    Private Sub tableNominal_RowSelected(ByVal RowNo As Integer) Handles tableNominal.RowSelected
        ' DELETE NOMINAL ENTRY
        dms.Delete("Invoice", 10, RowNo)
        dms.Delete("Invoice", 11, RowNo)
        dms.Delete("Invoice", 12, RowNo)
        dms.Delete("Invoice", 13, RowNo)
        Me.tableNominal.DeleteRow(RowNo)
        CalcNomTots()
        If _NominalOutstanding = 0 Then
            Me.DmsButton1.Focus()
        Else
            Me.txtNomCode.Focus()
        End If
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        dms.CreateRecordOnly("Account")
        dms.record("Account") = DmsAccountList1.AccountRecord
        ' Prefills the nominal code from Account field 9 at index 8.
        dms.data("Nominal", 1) = dms.data("Account", 9, 8) ' so we can create a nominal analysis!
    End Sub
End Class
