' Runs a dialog for discounting one price. The retail, sale price, discount, percent, VAT and
' total boxes are kept consistent by recomputing the other boxes whenever one of them is
' validated. Edits to retail, sale price, discount or percent set _salePrice or _retailPrice and
' call Calculate, which works VAT and total out forward. An edit to the total calls
' CalculateFromTotalChanged, which works sale price and VAT out backward. The _noCalc flag is
' raised while code writes the boxes, so the handlers ignore those writes; callers read the
' results through the read-only properties.
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraEditors

Friend Class frmDiscount
    Inherits TalvoTia.frmDmsBase
    Private _retailPrice As Decimal
    Private _vatRate As Decimal
    Private _salePrice As Decimal
    ''' <summary>
    ''' Subtracted from the sale price before VAT is applied; nothing in this class assigns it, so
    ''' it stays zero.
    ''' </summary>
    Private _nonVatAmount As Decimal
    Private _vatTotal As Decimal
    Private _totalPrice As Decimal
    ''' <summary>
    ''' True while code is writing the boxes, so TextChanged and Validated handlers skip their
    ''' recalculation instead of reacting to the form's own output.
    ''' </summary>
    Private _noCalc As Boolean
    Private _noPercentCalc As Boolean
    ''' <summary>
    ''' Set only by real typing in txtPercent, so TxtPercent_Validated recomputes the sale price
    ''' only after an actual percent edit.
    ''' </summary>
    Private _percentChanged As Boolean
    Private _discountValue As String
    Private _isWarranty As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' The string arguments are converted to Decimal implicitly, so non-numeric text throws here;
    ''' Calculate then derives VAT and total from the sale price and fills every box.
    ''' </summary>
    Public Sub New(ByVal description As String, ByVal xRetailPrice As String, ByVal xSalePrice As String, _
                   ByVal xVatRate As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        txtDescription.Text = description
        _retailPrice = xRetailPrice
        _salePrice = xSalePrice
        _vatRate = xVatRate
        Calculate()
    End Sub

    ''' <summary>
    ''' VAT and total are shown as given, not recalculated; only the percent is derived. _noCalc is
    ''' raised around CalculateDiscount so that writing txtPercent is not flagged as a user edit.
    ''' </summary>
    Public Sub New(ByVal description As String, ByVal retailPrice As String, ByVal salePrice As String, _
                   ByVal vatRate As String, ByVal vatTotal As String, ByVal totalPrice As String, _
                   Optional ByVal isWarranty As Boolean = False)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        txtDescription.Text = description
        _retailPrice = retailPrice
        _salePrice = salePrice
        _vatRate = vatRate
        _vatTotal = vatTotal
        _totalPrice = totalPrice
        _isWarranty = isWarranty
        _noCalc = True
        CalculateDiscount()
        _noCalc = False
        txtRetail.Text = Format(_retailPrice, "N")
        txtSalePrice.Text = Format(_salePrice, "N")
        txtDiscount.Text = Format(_retailPrice - _salePrice, "N")
        txtVat.Text = Format(_vatTotal, "N")
        txtTotal.Text = Format(_totalPrice, "N")
        _discountValue = txtDiscount.Text
    End Sub
    Public Property AllowRetailChange() As Boolean
        Get
            Return Not txtRetail.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            txtRetail.ReadOnly = Not value
        End Set
    End Property
    Public ReadOnly Property SalePrice() As String
        Get
            Return _salePrice
        End Get
    End Property
    Public ReadOnly Property TotalPrice() As String
        Get
            Return _totalPrice
        End Get
    End Property
    Public ReadOnly Property VatTotal() As String
        Get
            Return _vatTotal
        End Get
    End Property
    ''' <summary>
    ''' Worked out from the current fields rather than from _discountValue, and returned through
    ''' implicit conversion to String.
    ''' </summary>
    Public ReadOnly Property DiscountValue() As String
        Get
            Return _retailPrice - _salePrice
        End Get
    End Property
    Public ReadOnly Property Retail()
        Get
            Return CStr(_retailPrice)
        End Get
    End Property
    ''' <summary>
    ''' Example: retail 200 and sale 150 give (50 / 200) * 100 = 25.00. A zero retail price makes
    ''' the Decimal division throw, and the percent then shows 0.
    ''' </summary>
    Private Sub CalculateDiscount()
        Try
            txtPercent.Text = Format(((_retailPrice - _salePrice) / _retailPrice) * 100, "N")
        Catch
            txtPercent.Text = Format(0, "N")
        End Try
    End Sub
    ''' <summary>
    ''' Outside warranty the rate carries two implied decimals: sale 100 with rate 2000 gives 100 *
    ''' 2000 / 10000 = 20 VAT and a total of 120. With warranty the rate is a plain percent, so rate
    ''' 20 gives the same 20.
    ''' </summary>
    Private Sub Calculate()
        Try
            _noCalc = True
            If _isWarranty Then
                _vatTotal = ((_salePrice - _nonVatAmount) * _vatRate) / 100
            Else
                _vatTotal = ((_salePrice - _nonVatAmount) * _vatRate) / 10000
            End If

            _totalPrice = _salePrice + _vatTotal
            ' The boxes are written before RoundAllDecimal, so the fields are rounded only
            ' afterwards; the "n" format shows two decimals either way.
            txtRetail.Text = Format(_retailPrice, "n")
            txtSalePrice.Text = Format(_salePrice, "n")
            txtDiscount.Text = Format(_retailPrice - _salePrice, "n")
            txtVat.Text = Format(_vatTotal, "n")
            txtTotal.Text = Format(_totalPrice, "n")
            CalculateDiscount()
            RoundAllDecimal()
            _noCalc = False
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_Calculate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Inverse of Calculate: total 120 with rate 2000 gives 120 / ((20 + 100) / 100) = 100 sale
    ''' price. VAT is then taken as the difference, so sale plus VAT reproduces the entered total.
    ''' </summary>
    Private Sub CalculateFromTotalChanged()
        Try
            _noCalc = True
            If _isWarranty Then
                _salePrice = _totalPrice / ((_vatRate + 100) / 100)
            Else
                _salePrice = _totalPrice / (((_vatRate / 100) + 100) / 100)
            End If
            _vatTotal = _totalPrice - _salePrice
            CalculateDiscount()
            ' Here rounding runs before the boxes are written, so the displayed values match the
            ' stored fields.
            RoundAllDecimal()
            txtRetail.Text = Format(_retailPrice, "n")
            txtSalePrice.Text = Format(_salePrice, "n")
            txtDiscount.Text = Format(_retailPrice - _salePrice, "n")
            txtVat.Text = Format(_vatTotal, "n")
            txtTotal.Text = Format(_totalPrice, "n")
            _noCalc = False
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_Calculate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Two places, with halves rounded away from zero: 0.125 becomes 0.13 and -0.125 becomes -0.13.
    ''' </summary>
    Private Sub RoundAllDecimal()
        _salePrice = Decimal.Round(_salePrice, 2, MidpointRounding.AwayFromZero)
        _vatTotal = Decimal.Round(_vatTotal, 2, MidpointRounding.AwayFromZero)
        _totalPrice = Decimal.Round(_totalPrice, 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub TxtPercent_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtPercent.Validated
        Try
            If _noCalc Then Exit Sub
            If Not _percentChanged Then Exit Sub
            _percentChanged = False
            If IsNumeric(txtPercent.Text) Then
                ' Int truncates to whole cents: retail 199.99 at 10 percent gives Int(17999.1) /
                ' 100 = 179.99. Non-numeric text skips this, and Calculate rewrites the percent
                ' from the stored prices.
                _salePrice = Int(_retailPrice * (100 - CDec(txtPercent.Text))) / 100
                _discountValue = Format(_retailPrice - _salePrice, "N")
            End If
            Calculate()
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtPercent_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub TxtSalePrice_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtSalePrice.Validated
        Try
            If _noCalc Then Exit Sub
            ' An unchanged value exits without recalculating. Non-numeric text falls through to
            ' Calculate, which restores the box from the stored sale price.
            If IsNumeric(txtSalePrice.Text) Then
                If _salePrice = CDec(txtSalePrice.Text) Then
                    Exit Sub
                End If
                _salePrice = txtSalePrice.Text
            End If
            Calculate()
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtSalePrice_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TxtTotal_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtTotal.Validated
        Try

            If _noCalc Then Exit Sub
            ' Non-numeric text only raises a message and leaves the box as typed; the stored total
            ' is unchanged.
            If IsNumeric(txtTotal.Text) Then
                If _totalPrice = CDec(txtTotal.Text) Then
                    Exit Sub
                End If
                _totalPrice = txtTotal.Text
                CalculateFromTotalChanged()
            Else
                XtraMessageBox.Show("Only numeric value allowed!", "Hold on!", MessageBoxButtons.OK)

            End If
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtTotal_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Accept gives OK; closing from the title bar gives Cancel.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Selecting the whole value on entry lets typing replace it rather than append to it.
    ''' </summary>
    Private Sub TxtDiscount_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDiscount.Enter
        Try
            txtDiscount.SelectAll()
    
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtDiscount_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TxtPercent_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtPercent.Enter
        Try
            txtPercent.SelectAll()
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtPercent_Enter - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub TxtSalePrice_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSalePrice.Enter
        Try
            txtSalePrice.SelectAll()
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtSalePrice_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub FrmDiscount_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' When the privilege check passes, the user must type a keyword that matches the stored
        ' authority value read here; a mismatch shows a message and closes the form.
        If dmsuser.HasPrivilege("13204") Then ' form level security
            dms.createrecord("Authority", "PARAMETERS", "AUTHORITY.NUMBERS", dorleVo.clsDmsData.ReadAction.recordsfound)
            If InputBox("Enter Keyword (30) to authorise discount", "Authority required") <> dms.get_data("Authority", 30, 0, 0) Then
                dorleVo.clsDmsData.DmsMsgbox("Incorrect Authority No Entered! Unable To Discount!", MsgBoxStyle.OkOnly, Nothing)
                Close()
            End If
        End If
        ' Focus starts on the total box, so entering a target total is the first action offered.
        Me.ActiveControl = txtTotal
        If Modal Then Me.BringToFront()
    End Sub
    Private Sub TxtDiscount_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtDiscount.Validated
        Try
            If _noCalc Then Exit Sub

            If IsNumeric(txtDiscount.Text) Then
                _salePrice = _retailPrice - CDec(txtDiscount.Text)
            End If
            Calculate()
            ' Clears any pending percent-edit flag so a later percent validation does not
            ' recompute over the sale price just set from the discount.
            _percentChanged = False
        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtDiscount_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub TxtPercent_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPercent.TextChanged

        If _noCalc Then
            Exit Sub
        End If
        ' Writes made under _noCalc return above, so only typed changes set the flag.
        _percentChanged = True
    End Sub

    Private Sub TxtRetail_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtRetail.Validated
        Try
            If txtRetail.ReadOnly Then Exit Sub
            If _noCalc Then Exit Sub
            ' Non-numeric text is put back to the stored retail price before conversion. The sale
            ' price is kept, so only discount, percent, VAT and total move.
            If Not IsNumeric(txtRetail.Text) Then
                txtRetail.Text = _retailPrice
            End If
            _retailPrice = CDec(txtRetail.Text)
            Calculate()

        Catch ex As Exception
            WriteDiagnostics("frmDiscount_txtRetail_Validated - Error: " & ex.Message, Nothing)
        End Try

    End Sub

   
    Private Sub txtTotal_TextChanged(sender As Object, e As EventArgs) Handles txtTotal.TextChanged
        
    End Sub
End Class
