' Dialog that finds the original sale behind a parts credit note and hands its details back to the
' caller. The constructor loads the given part into the shared dms "Part" record. Load builds a
' "CreditDetails" record from it. The search posts CreditDetails to the
' WIN.PARTS.CREDITNOTE.LOOKUP program, copies non-empty result fields into the read-only
' properties and closes with OK. Entering a part number fetches "PartDetail" and reprices the
' part. The caller reads the properties, PartRecord and PartDetailRecord once the dialog returns.
Imports DorleVo.clsDmsData
Imports DorleVo
Imports PrideRel
Public Class frmCreditNoteRef
    ' private member variables

    Private _exchange As Boolean
    Private _customerId As String
    Private _customerType As String
    Private _paymentMethod As String
    Private _price As String
    Private _priceIncVat As String
    Private _saleType As String
    Private _invoiceNo As String
    Private _jobNo As String
    Private _accountNo As String
    Private _stockNo As String
    Private _handlingCharge As String
    Private _creditCardTransactionNo As String
    ''' <summary>
    ''' Recomputed on every search: true only when CreditDetails field 4 is filled and this is not
    ''' an exchange. It decides where the price comes from and blocks PriceIncVat.
    ''' </summary>
    Private _override As Boolean

    ''' <summary>
    ''' The passed record replaces any existing "Part" record. With no part number in field 1, the
    ''' part number and quantity boxes are enabled so the user can type one.
    ''' </summary>
    Public Sub New(ByVal part As DynamicArray)
        InitializeComponent()
        dms.CreateRecordOnly("Part")
        dms.record("Part") = part
        If dms.datanumeric("Part", 7) = "1" Then
            _exchange = True
        Else
            _exchange = False
        End If
        If dms.data("Part", 1) = "" Then
            Me.txtPartNo.Enabled = True
            Me.txtQty.Enabled = True
            Me.txtPartNo.Focus()
        End If
    End Sub

    Public ReadOnly Property CustomerId() As String
        Get
            Return _customerId
        End Get
    End Property

    Public ReadOnly Property CustomerType() As String
        Get
            Return _customerType
        End Get
    End Property
    
    Public ReadOnly Property PaymentMethod() As String
        Get
            Return _paymentMethod
        End Get
    End Property

    Public ReadOnly Property Price() As String
        Get
            Return _price
        End Get
    End Property

    Public ReadOnly Property PriceIncVat() As String
        Get
            Return _priceIncVat
        End Get
    End Property

    Public ReadOnly Property SaleType() As String
        Get
            Return _saleType
        End Get
    End Property

    Public ReadOnly Property InvoiceNo() As String
        Get
            Return _invoiceNo
        End Get
    End Property
    Public ReadOnly Property JobNo() As String
        Get
            Return _jobNo
        End Get
    End Property
    Public ReadOnly Property AccountNo() As String
        Get
            Return _accountNo
        End Get
    End Property
    Public ReadOnly Property StockNo() As String
        Get
            Return _stockNo
        End Get
    End Property
    Public ReadOnly Property HandlingCharge() As String
        Get
            Return _handlingCharge
        End Get
    End Property

    Public ReadOnly Property CreditCardTransactionNo() As String
        Get
            Return _creditCardTransactionNo
        End Get
    End Property

    ''' <summary>
    ''' Returns the live dms record, so it reflects the upper-casing and repricing done in
    ''' txtPartNo_DmsUpdated.
    ''' </summary>
    Public ReadOnly Property PartRecord() As DynamicArray
        Get
            Return dms.record("Part")
        End Get
    End Property
    
    Public ReadOnly Property PartDetailRecord() As DynamicArray
        Get
            Return dms.record("PartDetail")
        End Get
    End Property
    
    Public ReadOnly Property [Override]() As Boolean
        Get
            Return _override
        End Get
    End Property
    Private Sub frmCreditNoteRef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.txtPartNo.Focus()
            ' Fields 5 and 6 come from Part fields 1 and 3, and field 7 from the user's branch,
            ' before the controls are refreshed to show them.
            dms.CreateRecordOnly("CreditDetails")
            dms.data("CreditDetails", 5) = dms.data("Part", 1)
            dms.data("CreditDetails", 6) = dms.data("Part", 3)
            dms.data("CreditDetails", 7) = dmsuser.BranchNo

            ' Seeded from the part so JobNo keeps this value if the lookup returns no job number.
            Me._jobNo = dms.data("Part", 8)

            dms.RefreshControls()


            ' With a job number the lookup runs straight away, so on success the dialog closes
            ' while still loading.
            If _jobNo <> "" Then
                dms.data("CreditDetails", 2) = _jobNo
                btnSearch_Click(Me.btnSearch, EventArgs.Empty)
            End If
        Catch exp As Exception
            WriteDiagnostics("frmCreditNoteRef_frmCreditNoteRef_Load - Error: " & exp.Message)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.txtPartNo.Focus()
        Try
            dms.CreateRecordOnly("Result")

            If _exchange = True Then
                dms.data("CreditDetails", 8) = "1"
            Else
                dms.data("CreditDetails", 8) = "0"
            End If

            If dms.data("CreditDetails", 4) <> "" And _exchange = False Then
                Me._override = True
            Else
                Me._override = False
            End If

            ' The whole CreditDetails record is the lookup's input; the reply replaces "Result".
            dms.record("Result") = dms.CallProg("WIN.PARTS.CREDITNOTE.LOOKUP", dms.record("CreditDetails"))
            ' Field 1 must be "1"; otherwise field 2 holds the message shown. The form stays open
            ' and no property is changed.
            If dms.data("Result", 1) <> "1" Then
                clsDmsData.DmsMsgbox(dms.data("Result", 2), MsgBoxStyle.Exclamation, "Invalid Invoice Details")
                Exit Sub
            End If

            ' Each field is copied only when non-empty, so values from an earlier search or from
            ' Load survive a blank reply.
            If dms.data("Result", 2, 1) <> "" Then
                Me._customerId = dms.data("Result", 2, 1)
            End If

            If dms.data("Result", 2, 2) <> "" Then
                Me._customerType = dms.data("Result", 2, 2)
            End If

            If dms.data("Result", 3) <> "" Then
                Me._paymentMethod = dms.data("Result", 3)
            End If

            ' With override set, only Result field 5 can supply the price. Example: override on
            ' and field 5 empty leaves Price unchanged; override off and field 5 empty takes Part
            ' field 4.
            If Me._override = True Or dms.data("Result", 5) <> "" Then
                If dms.data("Result", 5) <> "" Then
                    Me._price = dms.data("Result", 5)
                End If
            Else
                If dms.data("Part", 4) <> "" Then
                    Me._price = dms.data("Part", 4)
                End If
            End If
            If dms.data("Result", 4) <> "" Then
                Me._saleType = dms.data("Result", 4)
            End If
            If dms.data("Result", 6) <> "" Then
                Me._invoiceNo = dms.data("Result", 6)
            End If
            If dms.data("Result", 7) <> "" Then
                Me._jobNo = dms.data("Result", 7)
            End If
            If dms.data("Result", 8) <> "" Then
                Me._accountNo = dms.data("Result", 8)
            End If
            If dms.data("Result", 9) <> "" Then
                Me._stockNo = dms.data("Result", 9)
            End If

            If dms.data("Result", 11) <> "" Then
                Me._creditCardTransactionNo = dms.data("Result", 11)
            End If

            ' Under override the VAT-inclusive price from the lookup is ignored, so PriceIncVat
            ' keeps its earlier value.
            If dms.data("Result", 12) <> "" And Me._override = False Then
                Me._priceIncVat = dms.data("Result", 12)

            End If

            ' Copied unconditionally, so an empty reply clears any earlier handling charge.
            Me._handlingCharge = dms.data("Result", 10)

            ' Setting DialogResult before Close lets a caller using ShowDialog see OK.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch exp As Exception
            WriteDiagnostics("frmCreditNoteRef_btnSearch_Click - Error: " & exp.Message)
        End Try
    End Sub
    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try
            ' An empty part number is ignored; otherwise it is upper-cased in place before the
            ' details lookup.
            If dms.data("Part", 1) = "" Then Exit Sub
            dms.data("Part", 1) = dms.data("Part", 1).ToUpper
            dms.CreateRecordOnly("PartDetail")
            dms.CreateRecordOnly("tmp")
            dms.resetrecord("tmp")
            dms.data("tmp", 1) = dms.data("Part", 1)
            ' Field 2 is sent empty; fields 3 and 4 carry the user's branch and staff numbers.
            dms.data("tmp", 2) = ""
            dms.data("tmp", 3) = dmsuser.BranchNo
            dms.data("tmp", 4) = dmsuser.StaffNo
            dms.record("PartDetail") = dms.CallProg("WIN.PARTS.DETAILS", dms.record("tmp"))
            ' "0" in field 1 marks an unknown part; the Part record is then left as it was.
            If dms.data("PartDetail", 1) = "0" Then
                clsDmsData.DmsMsgbox("Invalid Part Number", MsgBoxStyle.Exclamation, "Part Number")
                Exit Sub
            End If
            dms.data("CreditDetails", 5) = dms.data("Part", 1)

            dms.data("Part", 4) = dms.data("PartDetail", 4)
            dms.data("Part", 2) = dms.data("PartDetail", 3)
            ' Part field 6 is field 4 raised by the PartDetail field 6 percentage, e.g. 10.00 with
            ' 20 gives (10 * 120) / 100 = 12.00. A non-numeric percentage makes CDec throw, which
            ' is logged below.
            dms.datanumeric("Part", 6) = (dms.datanumeric("Part", 4) * (100 + CDec(dms.data("PartDetail", 6)))) / 100
            ' An exchange credit needs PartDetail field 20. Without it the part, its details and
            ' CreditDetails field 5 are cleared and the screen refreshed, so the user must enter
            ' another part.
            If _exchange = True And dms.data("PartDetail", 20) = "" Then
                clsDmsData.DmsMsgbox("Part does not have an Exchange Unit Surcharge!", MsgBoxStyle.Exclamation, "Exchange Unit Credit")
                dms.resetrecord("Part")
                dms.resetrecord("PartDetail")
                dms.data("CreditDetails", 5) = ""
                dms.RefreshControls()
            End If
        Catch exp As Exception
            WriteDiagnostics("frmCreditNoteRef_txtPartNo_DmsUpdated - Error: " & exp.Message)
        End Try

    End Sub
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Zero in CreditDetails field 9 hides the handling input; any other value shows it.
            If dms.data("CreditDetails", 9) = 0 Then
                lblHandling.Visible = False
                txtHandling.Visible = False
            Else
                lblHandling.Visible = True
                txtHandling.Visible = True
            End If

            ' "1" labels the input as a percentage; every other value labels it as an amount.
            If dms.data("CreditDetails", 9) = "1" Then
                lblHandling.Text = "Handling Percent %"
            Else
                lblHandling.Text = "Handling Amount"
            End If
        Catch exp As Exception
            WriteDiagnostics("frmCreditNoteRef_DmsLookup1_DmsChanged - Error: " & exp.Message)
        End Try
    End Sub
End Class
