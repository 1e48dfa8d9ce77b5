' Recalls a saved parts quotation through a back-end program and replays each of its lines into
' the sales screen. Each line is first staged in the "Part" and "PartDetail" buffers, then passed
' to AddPart for stock lines or OrderPart for order lines. Invoice-level options from the quote
' header are copied afterwards. The file also defines two helpers that produce documents through
' DmsObjects.Functions: one works on the calling thread, and the other copies its arguments into
' fields and prints on a new thread.
Imports TalvoTia
Imports DorleVo

Partial Public Class FrmPartsSales

    '20/04/2016
#Region "Retrieve Quotation from Quote file"

    Public Sub RetrieveQuotationPL(QuoteNo As String)
        Dim n As Integer

        IsQuotation = False

        dms.CreateRecordOnly("Quote")

        dms.data("Quote", 1, 0, 0) = QuoteNo
        dms.data("Quote", 2, 0, 0) = dmsuser.BranchNo
        ' The quote number and branch are sent to WIN.PARTS.RECALL.QUOTE, and the whole record is
        ' replaced by the reply. After the call, field 1 equal to "1" means success; otherwise
        ' field 2 holds the error text shown below.
        dms.record("Quote") = dms.CallProg("WIN.PARTS.RECALL.QUOTE", dms.record("Quote"))

        If dms.data("Quote", 1, 0, 0) = "1" Then

            'Load part lines into screen
            For n = 1 To dms.Dcount("Quote", 2, 0)
                ' Both buffers are cleared for every line, so no value from the previous quote
                ' line carries into the next AddPart call.
                dms.resetrecord("Part")
                dms.resetrecord("PartDetail")

                Dim tArrDelims As String = dms.record("Quote").StringVal
                Dim tArr = tArrDelims.Split(clsDmsData.AM)

                dms.data("Part", 1, 0, 0) = dms.data("Quote", 2, n, 0) 'Part Number
                dms.data("PartDetail", 3, 0, 0) = dms.data("Quote", 6, n, 0) 'Description
                dms.data("Part", 3, 0, 0) = dms.data("Quote", 3, n, 0) 'Quantity
                dms.data("PartDetail", 4, 0, 0) = dms.data("Quote", 8, n, 0) 'Sell Price
                dms.data("Part", 4, 0, 0) = dms.data("Quote", 4, n, 0) 'unit NET ex vat price
                dms.data("Part", 5, 0, 0) = dms.data("Quote", 5, n, 0)
                ' The VAT-inclusive price is the sell price times (1 + VAT%/100). For example, 50
                ' at 20 gives 50 * 1.2 = 60.
                dms.data("Part", 6, 0, 0) = dms.datanumeric("Quote", 8, n, 0) * ((dms.datanumeric("Quote", 9, n, 0) / 100) + 1)
                dms.data("PartDetail", 7, 0, 0) = dms.data("Quote", 7, n, 0) 'Unique stock flag
                dms.data("PartDetail", 6, 0, 0) = dms.data("Quote", 9, n, 0) 'Vat %
                dms.data("PartDetail", 1, 0, 0) = "1"
                dms.data("PartDetail", 20, 0, 0) = dms.data("Quote", 14, n, 0) 'Canonical Key
                dms.data("PartDetail", 11, 0, 0) = dms.data("Quote", 3, n, 0) 'Supplier ID
                ' Field 35 set to "1" marks a free-typed line. If the user declines to create the
                ' part, or closes the creation dialog without OK, that line is skipped entirely.
                If dms.data("Quote", 35, n, 0) = "1" Then
                    If clsDmsData.DmsMsgbox("Part " & dms.data("Part", 1, 0, 0) & " was free-typed and has no part record. Create it now?", MsgBoxStyle.YesNo, _
                                     "Create Free Type Part") <> MsgBoxResult.Yes Then Continue For
                    Dim newPart As New frmCreatePartShort
                    newPart.FreeTypePart = True
                    newPart.Prefill(dms.data("Part", 1, 0, 0), dms.data("PartDetail", 3, 0, 0), dms.data("Part", 4, 0, 0), "", "", "")
                    If newPart.ShowDialog <> Windows.Forms.DialogResult.OK Then
                        Continue For
                    End If
                End If
                ' Only lines with a quantity above zero are added to the sale. CDbl needs numeric
                ' text in field 3.
                If CDbl(dms.data("Part", 3, 0, 0)) > 0 Then AddPart()
            Next

            'Load order lines into screen
            Try
                ' The number of order lines comes from header field 26. If parsing fails, or
                ' anything in this loop throws, the empty Catch ends the order lines quietly and
                ' the recall carries on with the header fields.
                For n = 1 To Integer.Parse(dms.data("Quote", 26, 0, 0))


                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetail")
                    dms.data("Part", 1, 0, 0) = dms.data("Quote", 15, n, 0) 'Part Number
                    dms.data("PartDetail", 2, 0, 0) = dms.data("Quote", 15, n, 0) 'Part Number
                    dms.data("PartDetail", 3, 0, 0) = dms.data("Quote", 17, n, 0) 'Description
                    dms.data("Part", 3, 0, 0) = dms.data("Quote", 16, n, 0) 'Quantity
                    dms.data("PartDetail", 4, 0, 0) = dms.data("Quote", 18, n, 0) 'Sell Price
                    dms.data("Part", 4, 0, 0) = dms.data("Quote", 19, n, 0) 'unit NET ex vat price
                    dms.data("Part", 5, 0, 0) = dms.data("Quote", 20, n, 0)
                    dms.data("Part", 6, 0, 0) = dms.datanumeric("Quote", 18, n, 0) * ((dms.datanumeric("Quote", 23, n, 0) / 100) + 1)
                    dms.data("PartDetail", 7, 0, 0) = dms.data("Quote", 22, n, 0)
                    dms.data("PartDetail", 6, 0, 0) = dms.data("Quote", 23, n, 0)
                    dms.data("PartDetail", 1, 0, 0) = "1"
                    dms.data("PartDetail", 20, 0, 0) = dms.data("Quote", 24, n, 0) 'Canonical Key
                    dms.data("PartDetail", 11, 0, 0) = dms.data("Quote", 25, n, 0)

                    ' Every order line asks the user, and OrderPart runs only on Yes, using the
                    ' buffers just filled.
                    If clsDmsData.DmsMsgbox("Part " & dms.data("Part", 1, 0, 0) & " Not In Stock! Order Parts for Customer?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                        OrderPart()
                    End If

                Next
            Catch
            End Try

            ' Header settings are applied only after all lines are loaded, starting with the
            ' invoice type taken from field 10.
            setInvoiceType(dms.data("Quote", 10, 0, 0))
            dms.data("PartsInvoice", 25, 1, 0) = dms.data("Quote", 11, 1, 1) ' Customer Option = Email
            dms.data("PartsInvoice", 25, 2, 0) = dms.data("Quote", 11, 1, 2) ' Dealer Option = Email Invoice to Service Dept
            dms.data("PartsInvoice", 25, 3, 0) = dms.data("Quote", 11, 1, 3) ' Dealer Option = Email Invoice to Sales Dept
            dms.data("PartsInvoice", 26, 0, 0) = dms.data("Quote", 12, 0, 0) ' memorandum flag

            dms.data("PartsInvoice", 27, 0, 0) = dms.data("Quote", 13, 0, 0) ' memorandum note - relating to reason for the invoice

            dms.data("PartsInvoice", 30, 0, 0) = dms.data("Quote", 30, 0, 0) ' service table enum

            _QuoteRef = dms.data("Quote", 28, 0, 0) 'Job Card No

            ' The header value in field 15 is copied to PartsInvoice field 49 only when it is not
            ' empty.
            If dms.data("Quote", 15, 0, 0) <> "" Then dms.data("PartsInvoice", 49, -1, 0) = dms.data("Quote", 15, 0, 0) 'invoice ref for a sinfled part

        Else
            clsDmsData.DmsMsgbox("Error: " & dms.data("Quote", 2, 0, 0), MsgBoxStyle.Exclamation, "Recall Quote")
        End If

        ' Runs whether or not the recall succeeded, returning the ribbon to its first page.
        RibbonControl1.Pages(0).Ribbon.Select()

    End Sub

#End Region

    ''' <summary>
    ''' Holds an order number and branch. Print requests the LOCALORDER document on the calling
    ''' thread, so the caller waits until the request completes.
    ''' </summary>
    Private Class PrintLocalOrder
        Private Const CLSID As String = "DmsParts.PrintLocalOrder"
        Private _OrderNo As String
        Private _Branch As String

        Public Sub New()
        End Sub

        Public Property OrderNo As String
            Get
                Return _OrderNo
            End Get
            Set(value As String)
                _OrderNo = value
            End Set
        End Property

        Public Property Branch As String
            Get
                Return _Branch
            End Get
            Set(value As String)
                _Branch = value
            End Set
        End Property

        Public Sub Print()
            Dim [of] As New DmsObjects.Functions
            [of].GetDocument("LOCALORDER", OrderNo, False, Branch, False, 5, 1, True)
        End Sub
    End Class

    ''' <summary>
    ''' Each public method copies its arguments into the fields and then starts a new thread. The
    ''' thread's method reads those fields, so they are the only way the arguments reach it.
    ''' </summary>
    Private Class Print
        Private _invoiceNo As String
        Private _orderNo As String
        Private _emailAddress As String
        Private _printOut As Boolean

        ''' <summary>
        ''' Returns as soon as the thread starts; printing and emailing happen after the caller has
        ''' moved on.
        ''' </summary>
        Public Sub PrintInvoice(invoiceNo As String, localOrderNo As String, emailaddress As String, ByVal printOut As Boolean)
            _invoiceNo = invoiceNo
            _orderNo = localOrderNo
            _emailAddress = emailaddress
            _printOut = printOut
            Dim t As New System.Threading.Thread(AddressOf InvoicePrint)
            t.Start()
        End Sub

        Public Sub PrintPickNote(invoiceNo As String, localOrderNo As String)
            _invoiceNo = invoiceNo
            _orderNo = localOrderNo
            Dim t As New System.Threading.Thread(AddressOf PickNotePrint)
            t.Start()
        End Sub

        Private Sub PickNotePrint()
            Dim [of] As New DmsObjects.Functions
            [of].Printer = DmsObjects.Functions.PrintType.picknote
            [of].GetDocument("PICKNOTE", _invoiceNo, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo, 0, 5, 1, True)
            If _orderNo <> "" Then
                ' The local order is requested with the order number and the user's staff number
                ' joined by Chr(253).
                [of].GetDocument("LOCALORDER", _orderNo & Chr(253) & TalvoTia.frmDmsBase.dmsuser.StaffNo, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo, 0, 5, 1, True)
            End If
        End Sub

        Private Sub InvoicePrint()
            Dim [of] As New DmsObjects.Functions

            ' When _printOut is False, neither the invoice nor the local order is printed, but the
            ' invoice is still emailed if an address was given.
            If _printOut Then [of].GetDocument("INVOICE", _invoiceNo, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo, 0, 5, 1, True)
            If _orderNo <> "" AndAlso _printOut Then [of].GetDocument("LOCALORDER", _orderNo & Chr(253) & TalvoTia.frmDmsBase.dmsuser.StaffNo, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo, 0, 5, 1, True)
            If _emailAddress <> "" Then [of].EmailDocument("INVOICE", _invoiceNo, TalvoTia.frmDmsBase.dmsuser.BranchNo, _emailAddress, "Invoice No: " & _invoiceNo, "Please find invoice attached", True, "")
        End Sub

        ''' <summary>
        ''' Printing is on by default; PrintPickNote never changes this flag.
        ''' </summary>
        Public Sub New()
            _printOut = True
        End Sub
    End Class

End Class
