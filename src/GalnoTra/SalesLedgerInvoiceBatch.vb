' Collects the sales ledger invoice, journal or cash entries for one batch and posts them all in a
' single CallProg call. getbatch must run first: it reads the posting date and reference from a
' dialog and creates the empty "Batch" record. ShowInvoicePosting or ShowCashPosting then opens
' the entry form with this batch and calls PostBatch once the form closes. The nested invoice and
' Cash classes hold the entries, and the post methods flatten them into numbered fields, values
' and subvalues of the "Batch" record on solrifen. Documents returned by the posting are fetched
' afterwards, and the batch report only when PrintBatch is set.
Imports System.ComponentModel
Public Class SalesLedgerInvoiceBatch


    ''' <summary>
    ''' Shared by every method here: getbatch creates "Batch" on it, the post methods fill that
    ''' record, and the records returned by the posting are read back from it.
    ''' </summary>
    Dim solrifen As New DorleVo.clsDmsData
    Dim BatchNo As String
    ''' <summary>
    ''' BatchDate stays 0 until getbatch returns from its dialog without a cancel, and 0 stops both
    ''' Show methods from opening a form.
    ''' </summary>
    Dim BatchDate As Integer, BatchRef As String
    Dim _PrintBatch As Boolean
    Dim dmsuser As New DmsObjects.User(False)
    ''' <summary>
    ''' Both arrays start as Nothing and grow by one slot per add call, so they are either Nothing
    ''' or fully filled.
    ''' </summary>
    Dim Invoices() As invoice
    Dim CashPostings() As Cash
    Public BatchType As typeofbatch
    Public Property BankId As String
        Get
            Return _BankId
        End Get
        Set(value As String)
            _BankId = value
        End Set
    End Property
    Private _BankId As String
    Private _CashBookPost As Boolean

    Public Sub New()
        CashBookPost = False
    End Sub

    Public Enum typeofbatch
        Invoice = 1
        Cash = 2
        Journal = 3
    End Enum

    Public Property CashBookPost As Boolean
        Get
            Return _CashBookPost
        End Get
        Set(value As Boolean)
            _CashBookPost = value
        End Set
    End Property

    Public Property PrintBatch() As Boolean
        Get
            Return _PrintBatch
        End Get
        Set(value As Boolean)
            _PrintBatch = value
        End Set
    End Property
    Public Property PostingDate() As Integer
        Get
            Return BatchDate
        End Get
        Set(ByVal value As Integer)
            BatchDate = value
        End Set
    End Property
    Public Property ref() As String
        Get
            Return BatchRef
        End Get
        Set(ByVal value As String)
            BatchRef = value
        End Set
    End Property
    ''' <summary>
    ''' On cancel the dialog is disposed and BatchDate keeps its old value, so a first-time cancel
    ''' leaves 0 and the Show methods do nothing. The "Batch" record must exist before either post
    ''' method writes into it.
    ''' </summary>
    Public Sub getbatch()
        Dim nominaldateform As New frmSlBatchDetails
        nominaldateform.ShowDialog()
        If nominaldateform.DialogResult = DialogResult.Cancel Then nominaldateform.Dispose() : Exit Sub
        BatchDate = nominaldateform.NominalDate
        BatchRef = nominaldateform.BatchRef
        nominaldateform.Dispose()
        solrifen.createrecord("Batch", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Create)
    End Sub
    ''' <summary>
    ''' BatchType is set before the form opens, so PostBatch afterwards takes the invoice path. The
    ''' form is given this batch instance.
    ''' </summary>
    Public Sub ShowInvoicePosting()
        If BatchDate = 0 Then Exit Sub
        BatchType = typeofbatch.Invoice
        Dim invoicebatchform As New frmSalesLedgerInvoice(Me)
        invoicebatchform.ShowDialog()
        invoicebatchform.Dispose()
        PostBatch()
    End Sub
    Public Sub ShowCashPosting()
        If BatchDate = 0 Then Exit Sub
        BatchType = typeofbatch.Cash
        Dim cashbatchform As New frmSalesLedgerCash(Me)
        cashbatchform.ShowDialog()
        cashbatchform.Dispose()
        PostBatch()
    End Sub
    ''' <summary>
    ''' Journal batches reuse the invoice posting, and postInvoice tells them apart only through
    ''' field 18 of the record. A BatchType that matches no case posts nothing.
    ''' </summary>
    Public Sub PostBatch()
        Select Case BatchType
            Case typeofbatch.Invoice
                postInvoice()
            Case typeofbatch.Cash
                postCash()
            Case typeofbatch.Journal
                postInvoice()
        End Select
    End Sub
    Private Sub postInvoice()
        Dim inv As invoice
        Dim Nominal As invoice.NominalEntry
        solrifen.PleaseWait("Posting Batch")
        If BatchType <> 1 AndAlso BatchType <> 3 Then Err.Raise(10001, "Sales Ledger Batch", "Not an invoice batch")

        ' With no invoices added, the wait message is cleared and nothing is sent.
        If IsNothing(Invoices) Then solrifen.PleaseWaitClear() : Exit Sub
        Dim i, j As Integer
        solrifen.data("Batch", 1) = Me.PostingDate
        solrifen.data("Batch", 2) = Me.ref
        ' i numbers the invoices that are not Nothing from 1, so skipped slots leave no gaps in
        ' the record's values. j numbers the nominal lines of each invoice from 1 as subvalues of
        ' fields 10 to 13.
        For Each inv In Invoices
            If IsNothing(inv) Then Continue For
            i = i + 1
            j = 0
            solrifen.data("Batch", 3, i) = inv.AccountNo


            solrifen.dataDate("Batch", 4, i) = inv.InvoiceDate
            solrifen.datamr2("Batch", 5, i) = inv.InvoiceValue
            solrifen.datamr2("Batch", 6, i) = inv.Discount
            solrifen.datamr2("Batch", 7, i) = inv.Vat
            solrifen.data("Batch", 8, i) = inv.InvoiceRef
            solrifen.data("Batch", 9, i) = inv.OrderNo
            j = 0
            For Each Nominal In inv.Nominal
                j = j + 1
                solrifen.data("Batch", 10, i, j) = Nominal.code
                solrifen.datamr2("Batch", 11, i, j) = Nominal.amount
                solrifen.data("Batch", 12, i, j) = Nominal.quantity
                solrifen.data("Batch", 13, i, j) = Nominal.text

            Next

            solrifen.data("Batch", 14, i, 0) = inv.InvoiceText
            If (inv.PrintInvoice) Then
                solrifen.data("Batch", 15, i, 0) = "1"
            Else
                solrifen.data("Batch", 15, i, 0) = "0"
            End If
            ' Staff and branch sit at value 0 and are rewritten for each invoice with the same
            ' user data.
            solrifen.data("Batch", 16, 0, 0) = dmsuser.StaffNo
            solrifen.data("Batch", 17, 0, 0) = dmsuser.BranchNo
            solrifen.data("Batch", 19, i, 0) = inv.AlternativeName
            solrifen.data("Batch", 20, i, 0) = inv.AlternativeAddress
            solrifen.data("Batch", 21, i, 0) = inv.CreditAgainstLine

        Next
        ' Field 18 is the only part of the record that differs between a journal and an invoice
        ' batch.
        If BatchType = typeofbatch.Journal Then
            solrifen.data("Batch", 18, 0, 0) = "1"
        Else
            solrifen.data("Batch", 18, 0, 0) = "0"
        End If
        solrifen.createrecord("InvoicePrintList", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Create)
        ' The reply replaces "InvoicePrintList": attribute 1 is the batch report reference and the
        ' rest are invoice references.
        solrifen.record("InvoicePrintList") = solrifen.CallProg("WIN.SL.INV.BATCH", solrifen.record("Batch"))
        Dim Pfn As New DmsObjects.Functions
        Dim BatchReport As String = solrifen.data("InvoicePrintList", 1)
        ' Deleting attribute 1 shifts the invoice references down to 1..k. For example, a reply of
        ' report, A, B becomes A, B with k = 2, and both invoices are fetched.
        solrifen.Delete("InvoicePrintList", 1)
        Dim k As Integer = solrifen.Dcount("InvoicePrintList")
        i = 1
        Do While i <= k

            Pfn.GetDocument("INVOICE", solrifen.data("InvoicePrintList", i), False, dmsuser.BranchNo, False, 5, 1, True)
            i = i + 1
        Loop
        If _PrintBatch Then
            Pfn.GetDocument("BATCH", BatchReport, False, dmsuser.BranchNo, True, 5, 1, True)
        End If
        solrifen.PleaseWaitClear()
    End Sub
    Private Sub postCash()
        Dim Cash As Cash
        Dim Allocation As Cash.CashAllocation
        ' Error 10002 is raised for any batch that is not a cash batch, and the Exit Sub after it
        ' runs only if that error is handled and execution resumes.
        If BatchType <> 2 Then Err.Raise(10002, "Sales Ledger Batch", "This is not a cash posting") : Exit Sub
        If IsNothing(CashPostings) Then Exit Sub
        Dim i, j As Integer
        solrifen.data("Batch", 1) = Me.PostingDate
        solrifen.data("Batch", 2) = Me.ref
        ' Postings here are not checked for Nothing, unlike invoices, and their counter i numbers
        ' them from 1.
        For Each Cash In CashPostings
            i = i + 1

            solrifen.data("Batch", 3, i) = Cash.AccountNo
            solrifen.data("Batch", 4, i) = Cash.CashAmount
            solrifen.data("Batch", 5, i) = Cash.DiscountAmount
            solrifen.data("Batch", 6, i) = Cash.PaymentType
            solrifen.data("Batch", 7, i) = Cash.PaymentReference
            j = 0
            If Not IsNothing(Cash.CashAllocationAnalysis) Then
                For Each Allocation In Cash.CashAllocationAnalysis
                    j = j + 1
                    solrifen.data("Batch", 8, i, j) = Allocation.Ref ' expects a invoice ref
                    solrifen.data("Batch", 9, i, j) = Allocation.Amount
                Next
            End If
            ' Field 13 is at value 0, so each posting overwrites it and the last posting's
            ' transaction id is the one sent.
            solrifen.data("Batch", 13, 0, 0) = Cash.PaymentSenseTransactionId
        Next
        solrifen.data("Batch", 10, 0, 0) = dmsuser.StaffNo
        solrifen.data("Batch", 11, 0, 0) = dmsuser.BranchNo
        ' Cash still refers to the last posting after the loop, so the bank account comes from
        ' that posting only.
        solrifen.data("Batch", 12, 0, 0) = Cash.BankAccountNo
        solrifen.createrecord("BatchDetails", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Create)
        ' In the reply, attribute 1 is the batch report reference and attribute 2 becomes BankId.
        solrifen.record("BatchDetails") = solrifen.CallProg("WIN.SL.POST.CASH", solrifen.record("Batch"))
        BankId = solrifen.data("BatchDetails", 2)
        If _PrintBatch Then
            Dim Pfn As New DmsObjects.Functions
            Pfn.GetDocument("BATCH", solrifen.data("BatchDetails", 1), False, dmsuser.BranchNo, True, 5, 1, True)
        End If

    End Sub
    ''' <summary>
    ''' Each call copies the array into one more slot. With 3 invoices already held, c = 3, the
    ''' array is resized to indices 0..3 and the new invoice goes into index 3.
    ''' </summary>
    Friend Sub addInvoicetoBatch(ByVal inv As invoice)
        Dim c As Integer
        If IsNothing(Invoices) Then c = 0 Else c = Invoices.Length
        ReDim Preserve Invoices(c)
        Invoices(c) = inv

    End Sub
    Friend Sub addCashtoBatch(ByVal csh As Cash)
        Dim c As Integer
        If IsNothing(CashPostings) Then c = 0 Else c = CashPostings.Length
        ReDim Preserve CashPostings(c)
        CashPostings(c) = csh
    End Sub
    Public Function PaymentExists(ByVal AccountNo As String, ByVal lineno As Integer) As Boolean
        Try
            ' With no cash postings the exception is caught and False is returned. Postings with
            ' no allocations and refs that are not numbers are skipped.
            For Each Cash As Cash In CashPostings
                If Cash.AccountNo = AccountNo AndAlso Not IsNothing(Cash.CashAllocationAnalysis) Then
                    For Each Allocation As Cash.CashAllocation In Cash.CashAllocationAnalysis
                        If IsNumeric(Allocation.Ref) AndAlso CDbl(Allocation.Ref) = lineno Then
                            Return True
                        End If
                    Next
                End If
            Next
            Return False
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Holds one invoice or journal entry as strings, which postInvoice copies straight into the
    ''' batch record.
    ''' </summary>
    Public Class invoice
        Private batch As SalesLedgerInvoiceBatch
        Private m_AccountNo, m_InvoiceRef, m_Date, m_InvoiceValue, m_Discount, _
        m_Vat, m_OrderNo As String
        Private m_Nominal() As NominalEntry
        Private m_invoicetext As String
        Private m_PrintInvoice As Boolean = False
        Public Property CreditAgainstLine As String
            Get
                Return _CreditAgainstLine
            End Get
            Set(value As String)
                _CreditAgainstLine = value
            End Set
        End Property
        Private _CreditAgainstLine As String

        Public Sub New(ByRef InvoiceBatch As SalesLedgerInvoiceBatch)
            batch = InvoiceBatch
        End Sub
        Public Property AlternativeName As String
            Get
                Return _altName
            End Get
            Set(value As String)
                _altName = value
            End Set
        End Property
        Private _altName As String = String.Empty
        Public Property AlternativeAddress As String
            Get
                Return _altAdd
            End Get
            Set(value As String)
                _altAdd = value
            End Set
        End Property
        Private _altAdd As String = String.Empty
        Public Property AccountNo() As String
            Get
                Return m_AccountNo
            End Get
            Set(ByVal Value As String)
                m_AccountNo = Value
            End Set
        End Property
        Public Property InvoiceDate() As String
            Get
                Return m_Date
            End Get
            Set(ByVal value As String)
                m_Date = value
            End Set
        End Property
        Public Property InvoiceValue() As String
            Get
                Return m_InvoiceValue
            End Get
            Set(ByVal value As String)
                m_InvoiceValue = value
            End Set
        End Property
        Public Property Discount() As String
            Get
                Return m_Discount
            End Get
            Set(ByVal value As String)
                m_Discount = value
            End Set
        End Property
        Public Property Vat() As String
            Get
                Return m_Vat
            End Get
            Set(ByVal value As String)
                m_Vat = value
            End Set
        End Property
        Public Property InvoiceRef() As String
            Get
                Return m_InvoiceRef
            End Get
            Set(ByVal value As String)
                m_InvoiceRef = value
            End Set
        End Property
        Public Property OrderNo() As String
            Get
                Return m_OrderNo
            End Get
            Set(ByVal value As String)
                m_OrderNo = value
            End Set
        End Property
        ''' <summary>
        ''' The internal array is returned as it is, and it stays Nothing until AddNominalEntry is
        ''' first called.
        ''' </summary>
        Public ReadOnly Property Nominal() As NominalEntry()
            Get
                Return m_Nominal
            End Get
        End Property
        Public Property InvoiceText() As String
            Get
                Return m_invoicetext
            End Get
            Set(ByVal value As String)
                m_invoicetext = value
            End Set
        End Property
        Public Structure NominalEntry
            Dim code As String
            Dim amount As String
            Dim quantity As String
            Dim text As String
        End Structure
        ''' <summary>
        ''' Grows m_Nominal by one and fills the new slot in place; each slot becomes one j subvalue
        ''' when the batch is posted.
        ''' </summary>
        Public Sub AddNominalEntry(ByVal nominalcode As String, ByVal value As String, ByVal quantity As String, ByVal text As String)
            Dim i As Int32
            If IsNothing(m_Nominal) Then i = 0 Else i = m_Nominal.Length
            ReDim Preserve m_Nominal(i)
            m_Nominal(i).code = nominalcode
            m_Nominal(i).amount = value
            m_Nominal(i).quantity = quantity
            m_Nominal(i).text = text
        End Sub
        Public Property PrintInvoice() As Boolean
            Get
                Return m_PrintInvoice
            End Get
            Set(ByVal Value As Boolean)
                m_PrintInvoice = Value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds one cash receipt with its allocations against account transactions. Amounts are
    ''' Integers, which m_tbl_Populated fills in hundredths.
    ''' </summary>
    Public Class Cash

        Private m_AccountNo As String
        Private batch As SalesLedgerInvoiceBatch
        Private m_CashAmount, m_DiscountAmount, m_UnallocatedAmount, m_AllocatedAmount As Integer
        Private WithEvents m_tbl As DorleVo.DmsTable
        Dim dmsuser As New DmsObjects.User(False)
        Public Event UnallocatedUpdated()
        Public Property BankAccountNo As String
            Get
                Return _BankAccountNo
            End Get
            Set(value As String)
                _BankAccountNo = value
            End Set
        End Property
        ''' <summary>
        ''' The Integer 0 is converted to the String "0", so a posting with no bank account set
        ''' sends "0".
        ''' </summary>
        Private _BankAccountNo As String = 0
        Public Sub New(ByRef InvoiceBatch As SalesLedgerInvoiceBatch)
            batch = InvoiceBatch
        End Sub
        ''' <summary>
        ''' Non-numeric input raises error 2 and leaves the stored number unchanged. Otherwise CInt
        ''' rounds the value and pads it to four digits after the company number: "42" becomes the
        ''' company number followed by "0042".
        ''' </summary>
        Public Property AccountNo() As String
            Get
                Return m_AccountNo
            End Get
            Set(ByVal Value As String)
                If Not IsNumeric(Value) Then
                    Err.Raise(2, "Sales Ledger Cash", "Invalid Account No")
                    Exit Property
                End If
                m_AccountNo = dmsuser.CompanyNo & Format(CInt(Value), "0000")
            End Set
        End Property
        Public Property CashAmount() As Integer
            Get
                Dim amount As Integer = m_CashAmount
                Return amount
            End Get
            Set(ByVal Value As Integer)
                m_CashAmount = Value
            End Set
        End Property
        Public Property DiscountAmount() As Integer
            Get
                Return m_DiscountAmount
            End Get
            Set(ByVal Value As Integer)
                m_DiscountAmount = Value
            End Set
        End Property
        Public Enum EnumPaymentType
            CreditCard = 1
            Cash = 2
            Cheque = 3
            DirectToBank = 4
        End Enum
        Public Property PaymentType() As EnumPaymentType
            Get
                Return m_PaymentType
            End Get
            Set(ByVal Value As EnumPaymentType)
                m_PaymentType = Value
            End Set
        End Property
        Public Property PaymentReference() As String
            Get
                Return m_PaymentRef
            End Get
            Set(ByVal Value As String)
                m_PaymentRef = Value
            End Set
        End Property
        Public ReadOnly Property AllocatedAmount() As Integer
            Get
                Return m_AllocatedAmount

            End Get
        End Property
        Public Structure CashAllocation
            Dim Ref, Amount As String
        End Structure
        Public ReadOnly Property UnAllocatedAmount() As Integer
            Get
                Return m_UnallocatedAmount
            End Get
        End Property
        Friend ReadOnly Property CashAllocationAnalysis() As CashAllocation()
            Get
                Return m_Allocation
            End Get
        End Property
        Private m_PaymentType As EnumPaymentType
        Private m_PaymentRef As String
        Private m_Allocation() As CashAllocation
        ''' <summary>
        ''' AccountNo must be set first, because m_AccountNo is passed as attribute 1 of the
        ''' populate call. Keeping tbl in m_tbl lets the Populated event reach m_tbl_Populated.
        ''' </summary>
        <Description("Gets table populated for cash allocation, " _
            + "and sets unallocated amount")>
        Public Sub GetAccount(ByRef tbl As DorleVo.DmsTable)
            m_tbl = tbl

            Dim PopArray As New PrideRel.DynamicArray
            PopArray.Replace(1, m_AccountNo) 'account number
            PopArray.Replace(2, "1")
            tbl.PopulateCall("WIN.SL.TRANSACTION.LIST", PopArray)
        End Sub
        ''' <summary>
        ''' The Integer amount is kept as a string in the allocation, and m_AllocatedAmount grows by
        ''' it. The Function has no return type and returns nothing.
        ''' </summary>
        Public Function AllocatePaymentLine(ByVal Ref As String, ByVal Amount As Integer)
            Dim i As Integer
            ' Length on a Nothing array throws, so the first allocation starts at index 0.
            Try
                i = m_Allocation.Length
            Catch
                i = 0
            End Try

            ReDim Preserve m_Allocation(i)
            Dim Alloc As New CashAllocation
            Alloc.Ref = Ref
            Alloc.Amount = Amount
            m_Allocation(i) = Alloc

            m_AllocatedAmount = m_AllocatedAmount + Amount
            RaiseEvent UnallocatedUpdated()
        End Function
        ''' <summary>
        ''' Only the first allocation whose Ref matches is cleared, and its amount is taken off
        ''' m_AllocatedAmount. The slot is reset to default values rather than removed, so the array
        ''' length is unchanged.
        ''' </summary>
        Public Sub UnallocatedPaymentLine(ByVal ref As String)
            Dim i As Integer
            For Each Alloc As CashAllocation In m_Allocation
                If Alloc.Ref = ref Then
                    m_AllocatedAmount = m_AllocatedAmount - Alloc.Amount
                    Alloc = Nothing
                    m_Allocation(i) = Alloc
                    RaiseEvent UnallocatedUpdated()
                    Exit Sub
                End If
                i = i + 1
            Next
        End Sub
        ''' <summary>
        ''' The last row of the populated table holds the total. Its column 2 value is read as the
        ''' unallocated amount in hundredths, so "12.34" becomes 1234, and that row is then deleted
        ''' so only transactions remain. Any failure to read or convert the value sets the amount to
        ''' 0.
        ''' </summary>
        Private Sub m_tbl_Populated() Handles m_tbl.Populated
            Try
                m_UnallocatedAmount = Convert.ToInt32(CDec(m_tbl.data(m_tbl.RowCount, 2, 1)) * 100) 'multiplication to solve precision problems eg 0.1 + 0.2 = 0.30000000004 by multiplying up
            Catch
                m_UnallocatedAmount = 0

            End Try
            'remove the total
            With m_tbl
                .DeleteRow(m_tbl.RowCount)
                .ColJustification(7) = HorizontalAlignment.Right
                .ColJustification(8) = HorizontalAlignment.Right
                .ColJustification(9) = HorizontalAlignment.Right
                .ColJustification(10) = HorizontalAlignment.Right
            End With

            RaiseEvent UnallocatedUpdated()
        End Sub
        Public Property PaymentSenseTransactionId As String
            Get
                Return _paymentSenseTransactionId
            End Get
            Set(value As String)
                _paymentSenseTransactionId = value
            End Set
        End Property
        Private _paymentSenseTransactionId As String
    End Class
End Class
