' A payment-method picker that stores the chosen method in a linked clsDmsData store and shows the
' amount, change and loyalty fields that fit that method. Setting DmsDataControl, RecordName or
' Amc each calls PopulateData, which does nothing until the store, a non-empty record name and a
' non-zero Amc are all set. The shared "PaymentTmp" record keeps the invoice total in field 1, the
' amount tendered in 2, tendered minus total in 3, the loyalty discount in 4 and the allocated
' loyalty points in 5.
Imports System.ComponentModel

Public Class DmsPaymentMethodTablet
    Implements DorleVo.IDmsControl
    ''' <summary>
    ''' Only DmsDataControl assigns this, and the event handlers use it without checking for
    ''' Nothing, so they depend on that property having been set first.
    ''' </summary>
    Private WithEvents Dms As clsDmsData
    Private _allowDirect As Boolean = False
    ''' <summary>
    ''' The paymentMC of the control
    ''' </summary>
    ''' <remarks></remarks>
    Dim _recordName As String
    ''' <summary>
    ''' Zero means no position has been chosen yet, and PopulateData exits while it stays zero.
    ''' </summary>
    Dim _amc As Integer = 0
    ''' <summary>
    ''' Fixed value position; together with _recordName and _amc it addresses where the chosen
    ''' method is stored.
    ''' </summary>
    Dim _vmc As Integer = 1
    Dim _invoiceTotal As String
    Dim _LoyaltyPointsAvailable As Integer
    ''' <summary>
    ''' The stored method is the enum value plus one and the radio index equals the enum value, so
    ''' Cheque is index 2 and is stored as 3.
    ''' </summary>
    Enum PaymentTypes
        CreditCard = 0
        Cash = 1
        Cheque = 2
        DirectPayment = 3
    End Enum
    
    <Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Set(ByVal value As clsDmsData)
            ' Nothing is ignored, so the store that was linked before stays in use.
            If IsNothing(value) = False Then
                Dms = value
                Dms.CreateRecordOnly("tmp")
                PopulateData()
                SetupButtons()
            End If
        End Set
        Get
            Return Dms
        End Get
    End Property

    Public Property RecordName As String
        Set(ByVal value As String)
            _recordName = value
            PopulateData()
        End Set
        Get
            Return _recordName
        End Get
    End Property
    Public Property Amc As Integer
        Set(ByVal value As Integer)
            _amc = value
            PopulateData()
        End Set
        Get
            Return _amc
        End Get
    End Property
    <Browsable(False)>
    Public Property LoyaltyPointsAvailable As Integer
        Set(value As Integer)
            _LoyaltyPointsAvailable = value
        End Set
        Get
            Return _LoyaltyPointsAvailable
        End Get
    End Property
    Dim _customerId As String
    <Browsable(False)>
    Public ReadOnly Property CustomerId As String
        Get
            Return _customerId
        End Get
    End Property

    Dim _loyaltyPointsAllocated As Integer
    <Browsable(False)>
    Public Property LoyaltyPointsAllocated As Integer
        Set(value As Integer)
            _loyaltyPointsAllocated = value
            lblLoyaltyPointsAwarded.Visible = True
            txtLoyaltyPointsAwareded.Visible = True
            If Not IsNothing(Dms) Then
                Dms.data("PaymentTmp", 5, 0, 0) = value
            End If
        End Set
        Get
            Return _loyaltyPointsAllocated
        End Get
    End Property
    Dim _loyaltyPointsRedeemed As Integer
    <Browsable(False)>
    Public ReadOnly Property LoyaltyPointsRedeemed As Integer
        Get
            Return _loyaltyPointsRedeemed
        End Get
    End Property

    <Browsable(False)>
    Public Property AllowDirectPosting As Object
        Set(value As Object)
            _allowDirect = CBool(value)
        End Set
        Get
            Return _allowDirect
        End Get
    End Property
    ''' <summary>
    ''' populates the DMS at it's specified AMC & VMC from the Linked DMS data.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PopulateData()
        Try
            If IsNothing(Dms) Then Exit Sub
            If _recordName = "" Then Exit Sub
            If _amc = 0 Then Exit Sub

            ' A scratch record named after this control, created only when it is missing.
            If Dms.RecordExists("tmp" & Name) = False Then Dms.CreateRecordOnly("tmp" & Name)

            ' An empty stored method defaults to 1, which is credit card.
            If Dms.data(_recordName, _amc, _vmc, 1) = "" Then Dms.data(_recordName, _amc, _vmc, 1) = 1

            ' Turns the 1-based stored value into a radio index; a stored 3 selects index 2
            ' (Cheque).
            rdgPaymentMethod.SelectedIndex = Dms.data(_recordName, _amc, _vmc, 1) - 1
            ' Copies the cached total into PaymentTmp field 1, so a newly linked store receives a
            ' total that was set earlier.
            Dms.data("PaymentTmp", 1, 0, 0) = _invoiceTotal
            ' These branches only make fields visible and never hide any, so fields shown by an
            ' earlier call stay shown.
            Select Case Dms.data(_recordName, _amc, _vmc, 1)
                Case (1)
                    txtAmountTendered.Visible = True
                    lblAmountTendered.Visible = True
                    txtInvTotal.Visible = True
                    lblInvTotal.Visible = True
                Case (2)
                    ' Cash shows the tendered and change fields only once an invoice total is
                    ' known.
                    If _invoiceTotal <> "" Then
                        lblAmountTendered.Visible = True
                        txtAmountTendered.Visible = True
                        lblChange.Visible = True
                        txtChange.Visible = True
                    End If

                Case (3)

                    lblInvTotal.Visible = True
                    txtInvTotal.Visible = True
                Case (4)

            End Select
            ' Writes the allocated points into field 5 again, so they carry over when the store or
            ' position changes.
            If LoyaltyPointsAllocated <> 0 Then
                Dms.data("PaymentTmp", 5, 0, 0) = LoyaltyPointsAllocated
            End If
        Catch ex As Exception
            LogError("DmsPaymentMethod_PopulateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub RdgPaymentMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgPaymentMethod.SelectedIndexChanged
        ' Saves the choice as index plus one; picking Cash (index 1) stores 2.
        Dms.data(_recordName, _amc, _vmc, 1) = rdgPaymentMethod.SelectedIndex + 1
        ' Hides the method-specific fields first so fields from the previous method do not stay on
        ' screen.
        lblAmountTendered.Visible = False
        txtAmountTendered.Visible = False
        lblChange.Visible = False
        txtChange.Visible = False

        Select Case Dms.data(_recordName, _amc, _vmc, 1)
            Case (PaymentTypes.CreditCard + 1)
                txtAmountTendered.Visible = True
                lblAmountTendered.Visible = True
                txtInvTotal.Visible = True
                lblInvTotal.Visible = True

            Case (PaymentTypes.Cash + 1)
                If _invoiceTotal <> "" Then
                    lblAmountTendered.Visible = True
                    txtAmountTendered.Visible = True
                    lblChange.Visible = True
                    txtChange.Visible = True
                End If
            Case (PaymentTypes.Cheque + 1)
                txtInvTotal.Visible = True
                lblInvTotal.Visible = True
            Case (PaymentTypes.DirectPayment + 1)

        End Select
    End Sub
    Private Sub LogError(ByVal Msg As String)
    End Sub
    ''' <summary>
    ''' Sets the invoicetotal which also populates Change.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)>
    Public Property InvoiceTotal As String
        Set(ByVal value As String)
            Try
                Setinvoicetotal(value)
            Catch ex As Exception
                LogError("DmsPaymentMethod_InvoiceTotal - Error: " & ex.Message)
            End Try
        End Set
        Get
            Dim rtNVal As String
            Try
                ' Makes sure PaymentTmp exists before field 1 is read; any exception makes the
                ' getter return "0".
                Me.Dms.CreateRecordOnly("PaymentTmp")
                rtNVal = Me.Dms.data("PaymentTmp", 1, 0, 0)
            Catch ex As Exception
                LogError("DmsPaymentMethod_InvoiceTotal - Error: " & ex.Message)
                rtNVal = "0"
            End Try
            Return rtNVal
        End Get
    End Property

    Private Sub Setinvoicetotal(ByVal value As String)
        Try
            ' Writes through datamr2, while the getter reads through data. If this write fails,
            ' the failure is logged and the cache and visibility are still updated.
            Dms.datamr2("PaymentTmp", 1, 0, 0) = value
        Catch ex As Exception
            LogError("DmsPaymentMethod_setinvoicetotal - Error: " & ex.Message)
        End Try
        _invoiceTotal = value
        ' An empty total hides the total and tendered fields; any other text shows them.
        If value = "" Then
            lblAmountTendered.Visible = False
            lblInvTotal.Visible = False
            txtInvTotal.Visible = False
            txtAmountTendered.Visible = False
        Else
            lblAmountTendered.Visible = True
            lblInvTotal.Visible = True
            txtInvTotal.Visible = True
            txtAmountTendered.Visible = True
        End If
    End Sub

    Public ReadOnly Property AmountTendered
        Get
            ' The property declares no type, so the value from field 2 comes back as Object.
            Return Dms.datamr2("PaymentTmp", 2, 0, 0)
        End Get
    End Property
    Private Sub txtAmountTendered_DmsUpdated() Handles txtAmountTendered.DmsUpdated
        ' Recomputed each time the tendered box updates the store; tendering 50 against a total of
        ' 42.5 puts 7.5 in field 3.
        Dms.datanumeric("PaymentTmp", 3, 0, 0) = Dms.datanumeric("PaymentTmp", 2, 0, 0) - Dms.datanumeric("PaymentTmp", 1, 0, 0)
    End Sub
    Private Sub SetupButtons()
        ' The loyalty button is shown and enabled only when the store reports the LoyaltyCard
        ' licence.
        If Dms.hasLicence("LoyaltyCard") Then
            btnLoyaltyPoints.Visible = True
            btnLoyaltyPoints.Enabled = True
        End If
    End Sub
    Private Sub BtnAllocatePoints_Click(sender As Object, e As EventArgs) Handles btnLoyaltyPoints.Click
        Try
            'Show frmLoyaltyPoints to load points
            Using frmLoyaltpoints As New frmLoyaltyPoints(LoyaltyPointsAvailable)

                If frmLoyaltpoints.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    ' These fields are set directly, which bypasses the LoyaltyPointsAllocated
                    ' setter and its visibility changes.
                    _customerId = frmLoyaltpoints.CustomerId
                    _loyaltyPointsAllocated = CInt(frmLoyaltpoints.LoyaltyPointsAllocated)
                    _loyaltyPointsRedeemed = CInt(frmLoyaltpoints.LoyaltyPointsRedeemed)

                    ' Adds the previous discount back so the total is undiscounted before the new
                    ' discount replaces it. For example, a total of 90 after an old discount of 10
                    ' becomes 100, and a new discount of 15 then leaves 85.
                    Dms.datanumeric("PaymentTmp", 1, 0, 0) = Dms.datanumeric("PaymentTmp", 1, 0, 0) + Dms.datanumeric("PaymentTmp", 4, 0, 0)
                    Dms.datanumeric("PaymentTmp", 4, 0, 0) = frmLoyaltpoints.loyaltyDiscountAmount

                    'store our generated loyalty points as reference
                    Dms.datanumeric("PaymentTmp", 5, 0, 0) = frmLoyaltpoints.LoyaltyPointsAllocated

                    ' Subtracts the new discount from the restored total, so running the dialog
                    ' again never stacks discounts.
                    Dms.datanumeric("PaymentTmp", 1, 0, 0) = Dms.datanumeric("PaymentTmp", 1, 0, 0) - Dms.datanumeric("PaymentTmp", 4, 0, 0)

                    lblLoyaltyDiscount.Visible = True
                    txtLoyaltyDiscount.Visible = True
                    lblLoyaltyPointsAwarded.Visible = True
                    txtLoyaltyPointsAwareded.Visible = True

                End If
            End Using
        Catch ex As Exception
            Me.LogError("DmsPaymentMethod_btnAllocatePoints_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
