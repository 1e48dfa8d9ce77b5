''' <summary>
''' Holds one purchase-ledger invoice, with its date stored as a day count and its three money
''' amounts kept consistent with each other. Setting the total including VAT recalculates the total
''' excluding VAT from the VAT already held. Setting VAT or the total excluding VAT recalculates the
''' other amounts only when the relevant total is non-zero, so the order in which the amounts are
''' assigned decides the final values.
''' </summary>
Public Class PlInvoice
    Private _InvoiceTotalIncVat As Integer
    Private _InvoiceTotalExcVat As Integer
    Private _Vat As Integer
    Private _Date As String
    Private _AccountNo As String
    Private _NominalCode As String
    Private _FileRef As String
    Private _InvoiceNo As String
    Public Property AccountNo() As String
        Get
            Return _AccountNo
        End Get
        Set(ByVal Value As String)
            _AccountNo = Value
        End Set
    End Property
    Public Property [Date]() As String
        Get
            Return _Date
        End Get
        Set(ByVal Value As String)
            Dim OADate As DateTime
            ' Numeric text is stored unchanged, so an existing day count can be assigned directly.
            If IsNumeric(Value) Then
                _Date = Value
            Else
                ' Any other text must be day/month/year separated by "/": "15/03/2020" builds 15
                ' March 2020. Fewer than three parts, non-numeric parts or an impossible date
                ' throw an exception.
                OADate = New DateTime(Value.Split("/")(2), Value.Split("/")(1), Value.Split("/")(0))
                ' Stored as text holding the DateDiff day count from this fixed literal to the
                ' parsed date.
                _Date = DateDiff(DateInterval.Day, #12/31/1967#, OADate)
            End If
        End Set
    End Property
    Public Property InvoiceTotalIncVat() As Integer
        Get
            Return _InvoiceTotalIncVat
        End Get
        Set(ByVal Value As Integer)
            _InvoiceTotalIncVat = Value
            ' The VAT already held is used: with VAT 20, setting 120 gives 100 excluding VAT. A
            ' later Vat assignment recalculates this again.
            _InvoiceTotalExcVat = _InvoiceTotalIncVat - _Vat
        End Set
    End Property
    Public Property InvoiceTotalExcVat() As Integer
        Get
            Return _InvoiceTotalExcVat
        End Get
        Set(ByVal Value As Integer)
            _InvoiceTotalExcVat = Value
            ' With 120 including VAT, setting 100 gives VAT 20, and the total including VAT is
            ' rebuilt as 120. If the total including VAT is 0, the held VAT is kept and the total
            ' including VAT becomes 100 plus that VAT.
            If _InvoiceTotalIncVat <> 0 Then
                _Vat = _InvoiceTotalIncVat - _InvoiceTotalExcVat
            End If
            If _Vat <> 0 Then
                _InvoiceTotalIncVat = _InvoiceTotalExcVat + _Vat
            End If
        End Set
    End Property
    Public Property Vat() As Integer
        Get
            Return _Vat
        End Get
        Set(ByVal Value As Integer)
            _Vat = Value
            ' With 120 including VAT, setting VAT 20 gives 100 excluding VAT, then 120 including
            ' VAT again. If only the total excluding VAT (100) is set, VAT 20 makes the total
            ' including VAT 120.
            If _InvoiceTotalIncVat <> 0 Then
                _InvoiceTotalExcVat = _InvoiceTotalIncVat - _Vat
            End If
            If _InvoiceTotalExcVat <> 0 Then
                _InvoiceTotalIncVat = _InvoiceTotalExcVat + _Vat
            End If
        End Set
    End Property
    Public Property NominalCode() As String
        Get
            Return _NominalCode
        End Get
        Set(ByVal Value As String)
            _NominalCode = Value
        End Set
    End Property
    Public Property FileRef() As String
        Get
            Return _FileRef
        End Get
        Set(ByVal Value As String)
            _FileRef = Value
        End Set
    End Property
    Public Property InvoiceNo() As String
        Get
            Return _InvoiceNo
        End Get
        Set(ByVal Value As String)
            _InvoiceNo = Value
        End Set
    End Property
End Class
