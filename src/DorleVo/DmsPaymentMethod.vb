' Drives a payment-method panel that keeps its state in a shared data control: the chosen payment
' type is stored 1-based in a field of the named record, and invoice total, amount tendered,
' change, loyalty discount and loyalty points sit in fields 1 to 5 of the "PaymentTmp" record.
' Assigning DmsDataControl creates the scratch records and runs PopulateData and SetupButtons.
' Until then, setting RecordName or Amc only stores the value, since PopulateData returns early.
' Radio-button changes write the type back and rearrange which boxes are visible. Tendered,
' allocated-points and dialog events recompute change and the discounted total in the same record.
Option Strict Off

Imports Core.Common.ServiceLayer.Core.Classes

Public Class DmsPaymentMethod
    Implements IDmsControl

    Enum PaymentTypes
        CreditCard = 0
        Cash = 1
        Cheque = 2
        DirectPayment = 3
        ' Other names the designer files use for these values (aliases).
        Customer = CreditCard
        Account = CreditCard
    End Enum

#Region "Variable Declarations"
    Private _AllowDirect As Boolean = False
    Private _RecordName As String
    ''' <summary>
    ''' Stays 0 until set, and PopulateData does nothing while it is 0.
    ''' </summary>
    Private _Amc As Integer = 0
    ''' <summary>
    ''' Fixed at 1; every read and write of the stored payment type uses this value position.
    ''' </summary>
    Private _Vmc As Integer = 1
    Private _LoyaltyPointsAvailable As Integer
    Private _CustomerId As String
    Private _LoyaltyPointsAllocated As Integer
    Private _LoyaltyPointsRedeemed As Integer
    Private _InvoiceTotal As String
    Private _PaymentType As Integer

#End Region

    Private WithEvents dms As clsDmsData
    ''' <summary>
    ''' Re-entry guard for PopulateData, which both property setters and the RefreshData event can
    ''' start.
    ''' </summary>
    Dim _isRefreshing As Boolean = False

#Region "Properties"

    <ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return dms
        End Get
        Set(value As clsDmsData)
            ' A Nothing assignment is ignored, so the previous data control stays in place.
            If IsNothing(value) = False Then
                dms = value
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("PaymentTmp")
                ' Reassigning the cached total pushes a value set before any data control existed
                ' into field 1 of the new "PaymentTmp" record.
                InvoiceTotal = _InvoiceTotal

                PopulateData()
                SetupButtons()
            End If
        End Set
    End Property
    <ComponentModel.Browsable(True)>
    Public Property RecordName() As String
        Get
            Return _RecordName
        End Get
        Set(ByVal value As String)
            _RecordName = value
            PopulateData()
        End Set
    End Property
    <ComponentModel.Browsable(True)>
    Public Property Amc() As Integer
        Get
            Return _Amc
        End Get
        Set(ByVal value As Integer)
            _Amc = value
            PopulateData()
        End Set
    End Property
    <ComponentModel.Browsable(False)>
   Public Property LoyaltyPointsAllocated() As Integer
        Get
            Return _LoyaltyPointsAllocated
        End Get
        Set(ByVal value As Integer)
            _LoyaltyPointsAllocated = value
            ' Without a data control only the field is kept; PopulateData later copies a nonzero
            ' value into field 5.
            If IsNothing(dms) = False Then dms.data("PaymentTmp", 5, 0, 0) = value
        End Set
    End Property

    <ComponentModel.Browsable(False)>
    Public Property LoyaltyPointsAvailable() As Integer
        Get
            Return _LoyaltyPointsAvailable
        End Get
        Set(ByVal value As Integer)
            _LoyaltyPointsAvailable = value
        End Set
    End Property

    <ComponentModel.Browsable(False)>
    Public Property AllowDirectPosting() As Boolean
        Get
            Return _AllowDirect
        End Get
        Set(ByVal value As Boolean)
            _AllowDirect = value
            ' Only True changes the control; setting False leaves the state of item 3 as it was.
            If _AllowDirect = True Then rdgPaymentMethod.Properties.Items(3).Enabled = True
        End Set
    End Property

    <ComponentModel.Browsable(False)>
    Public Property InvoiceTotal() As String
        Get
            Try
                Return dms.data("PaymentTmp", 1, 0, 0)
            Catch ex As Exception
                LogError("DmsPaymentMethod_InvoiceTotal - Error: " & ex.Message)
                ' Any failure, including reading with no data control assigned, yields "0" rather
                ' than an exception.
                Return "0"
            End Try
        End Get
        Set(ByVal value As String)
            Try
                setInvoiceTotal(value)
            Catch ex As Exception
                LogError("DmsPaymentMethod_InvoiceTotal - Error: " & ex.Message)
            End Try
        End Set
    End Property
    <ComponentModel.Browsable(False)>
    Public ReadOnly Property AmountTendered
        Get
            Return dms.datamr2("PaymentTmp", 2, 0, 0)
        End Get
    End Property

    <ComponentModel.Browsable(False)>
   Public Property PaymentType() As Integer
        Get
            Return _PaymentType
        End Get
        Set(ByVal value As Integer)
            _PaymentType = value
        End Set
    End Property

    <ComponentModel.Browsable(False)>
   Public ReadOnly Property CustomerId As String
        Get
            Return _CustomerId
        End Get
    End Property

    <ComponentModel.Browsable(False)>
    Public ReadOnly Property LoyaltyPointsRedeemed As Integer
        Get
            Return _LoyaltyPointsRedeemed
        End Get
    End Property


#End Region

   Private Sub LogError(ByVal Msg As String)
    End Sub

    Private Sub SetupButtons()
        ' Loyalty controls are only ever shown here, never hidden, depending on the licence.
        If dms.hasLicence("LoyaltyCard") = True Then
            btnLoyaltyPoints.Visible = True
            txtLoyaltyDiscount.Visible = True
            txtLoyaltyPointsAwareded.Visible = True
            lblLoyaltyDiscount.Visible = True
            lblLoyaltyPointsAwarded.Visible = True
        End If
    End Sub

    Private Sub PopulateData()

        Try

            If _isRefreshing = True Then Exit Sub

            If IsNothing(dms) = True Then Exit Sub
            If _RecordName = "" Then Exit Sub
            If _Amc = 0 Then Exit Sub

            _isRefreshing = True


            ' The scratch record is keyed on this instance's Name, so two panels on one form keep
            ' separate credit card lists.
            If dms.RecordExists("tmp" & Name) = False Then dms.CreateRecordOnly("tmp" & Name)


            'setup combo information
            cbCreditCardType.Visible = False
            lblCardType.Visible = False

            ' An empty stored type defaults to 1, which is credit card.
            If dms.data(_RecordName, _Amc, _Vmc, 1) = "" Then

                dms.data(_RecordName, _Amc, _Vmc, 1) = 1

            End If

            ' The stored value is 1-based and the radio index is 0-based; a stored "3" gives index
            ' 2, Cheque.
            rdgPaymentMethod.SelectedIndex = CInt(dms.data(_RecordName, _Amc, _Vmc, 1) - 1)
            PaymentType = rdgPaymentMethod.SelectedIndex

            'Handle credit card values
            dms.data("PaymentTmp", 1, 0, 0) = _InvoiceTotal

            ' Unlike the selection handler, boxes are not hidden first, so ones shown earlier stay
            ' visible here.
            Select Case dms.data(_RecordName, _Amc, _Vmc, 1)
                Case DmsPaymentMethod.PaymentTypes.CreditCard + 1
                    cbCreditCardType.Visible = True
                    lblCardType.Visible = True

                    txtAmountTendered.Visible = True
                    lblAmountTendered.Visible = True

                    txtInvTotal.Visible = True

                    lblInvTotal.Visible = True

                Case DmsPaymentMethod.PaymentTypes.Cash + 1
                    ' Cash shows tendered and change only when an invoice total is known.
                    If _InvoiceTotal <> "" Then
                        lblAmountTendered.Visible = True
                        txtAmountTendered.Visible = True
                        lblChange.Visible = True
                        txtChange.Visible = True
                    End If
                Case DmsPaymentMethod.PaymentTypes.Cheque + 1
                    lblInvTotal.Visible = True
                    txtInvTotal.Visible = True
                Case DmsPaymentMethod.PaymentTypes.DirectPayment + 1

            End Select

            If LoyaltyPointsAllocated <> 0 Then dms.data("PaymentTmp", 5, 0, 0) = LoyaltyPointsAllocated


        Catch ex As Exception
            LogError("DmsPaymentMethod_PopulateData - Error: " & ex.Message)
        End Try

        ' Cleared after the Try block, so an exception inside the refresh still releases the
        ' guard.
        _isRefreshing = False

    End Sub

    Private Sub rdgPaymentMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgPaymentMethod.SelectedIndexChanged
        ' Writes back 1-based: choosing index 1 (Cash) stores 2.
        dms.data(_RecordName, _Amc, _Vmc, 1) = rdgPaymentMethod.SelectedIndex + 1
        PaymentType = rdgPaymentMethod.SelectedIndex
        ' Hides the type-specific boxes first, then the Select Case shows only those the new type
        ' needs; invoice total boxes are not reset here.
        cbCreditCardType.Visible = False
        lblCardType.Visible = False

        lblAmountTendered.Visible = False
        txtAmountTendered.Visible = False
        lblChange.Visible = False
        txtChange.Visible = False


        Select Case dms.data(_RecordName, _Amc, _Vmc, 1)
            Case DmsPaymentMethod.PaymentTypes.CreditCard + 1
                cbCreditCardType.Visible = True
                lblCardType.Visible = True

                txtAmountTendered.Visible = True
                lblAmountTendered.Visible = True

                txtInvTotal.Visible = True
                lblInvTotal.Visible = True

            Case DmsPaymentMethod.PaymentTypes.Cash + 1
                If _InvoiceTotal <> "" Then
                    lblAmountTendered.Visible = True
                    txtAmountTendered.Visible = True
                    lblChange.Visible = True
                    txtChange.Visible = True
                End If

            Case DmsPaymentMethod.PaymentTypes.Cheque + 1
                txtInvTotal.Visible = True
                lblInvTotal.Visible = True

            Case DmsPaymentMethod.PaymentTypes.DirectPayment + 1

        End Select

    End Sub

    Private Sub setInvoiceTotal(value As String)
        Try
            ' Failures are only logged, so _InvoiceTotal is still cached when no data control is
            ' assigned yet. The DmsDataControl setter depends on this.
            dms.datamr2("PaymentTmp", 1, 0, 0) = value
        Catch ex As Exception
            LogError("DmsPaymentMethod_setInvoiceTotal - Error: " & ex.Message)
        End Try

        _InvoiceTotal = value
        ' An empty total hides both the total and tendered boxes, whatever the payment type.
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
    Private Sub txtAmountTendered_DmsUpdated() Handles txtAmountTendered.DmsUpdated
        ' Change is tendered minus total: 50 tendered against 42 due stores 8 in field 3.
        dms.datanumeric("PaymentTmp", 3, 0, 0) = dms.datanumeric("PaymentTmp", 2, 0, 0) - dms.datanumeric("PaymentTmp", 1, 0, 0)
    End Sub

#Region "Control Events"

    Private Sub btnAllocatePoints_Click(sender As Object, e As EventArgs) Handles btnLoyaltyPoints.Click
        Try
            ' The dialog gets the available points, and Using disposes it whether or not OK is
            ' pressed.
            Using frmSelectLoyaltyPoint As New frmLoyaltyPoints(LoyaltyPointsAvailable)

            If frmSelectLoyaltyPoint.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                _CustomerId = frmSelectLoyaltyPoint.CustomerId
                ' Assigned to the field directly, bypassing the property setter, so field 5 is
                ' written explicitly below.
                _LoyaltyPointsAllocated = frmSelectLoyaltyPoint.LoyaltyPointsAllocated
                _LoyaltyPointsRedeemed = frmSelectLoyaltyPoint.LoyaltyPointsRedeemed

                ' Restores any earlier redemption before the new one is taken off.
                Dim undiscounted As Long = dms.datanumeric("PaymentTmp", 1, 0, 0) + dms.datanumeric("PaymentTmp", 4, 0, 0)
                ' Example: a total of 95 after an earlier discount of 5 gives 100 undiscounted,
                ' and a new discount of 10 then leaves 90.
                dms.datanumeric("PaymentTmp", 4, 0, 0) = frmSelectLoyaltyPoint.loyaltyDiscountAmount
                dms.datanumeric("PaymentTmp", 5, 0, 0) = frmSelectLoyaltyPoint.LoyaltyPointsAllocated
                ' Takes the redemption off the amount due, so 100 due with 5 redeemed leaves 95.
                ' _InvoiceTotal is set first, as each write reruns PopulateData, which writes it
                ' to field 1.
                _InvoiceTotal = undiscounted - dms.datanumeric("PaymentTmp", 4, 0, 0)
                dms.datanumeric("PaymentTmp", 1, 0, 0) = _InvoiceTotal
                lblLoyaltyDiscount.Visible = True
                txtLoyaltyDiscount.Visible = True
                lblLoyaltyPointsAwarded.Visible = True
                txtLoyaltyPointsAwareded.Visible = True
            End If
            End Using

        Catch ex As Exception
            LogError("DmsPaymentMethod_btnAllocatePoints_Click - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub cbCreditCardType_VisibleChanged(sender As Object, e As EventArgs) Handles cbCreditCardType.VisibleChanged
        Try

            ' Loads the card types only the first time the combo becomes visible with no items, so
            ' later visibility changes do not add duplicates.
            If cbCreditCardType.Visible = True And cbCreditCardType.Properties.Items.Count = 0 Then
                ' Reads the "CREDIT.CARD.TYPES" entry of "PARAMETERS" into this instance's scratch
                ' record, replacing what it held.
                dms.createrecord("tmp" & Name, "PARAMETERS", "CREDIT.CARD.TYPES", clsDmsData.ReadAction.ReadRecord)
                ' Counts the values in field 1, and the loop then adds values 1 through that count
                ' in order.
                Dim iCount As Integer = dms.Dcount("tmp" & Name, 1, 0)

                If iCount = 0 Then
                    ' With no card types configured, the combo and its label stay hidden. The
                    ' VisibleChanged raised by this line fails the Visible test, so it does not
                    ' reload.
                    cbCreditCardType.Visible = False
                    lblCardType.Visible = False
                Else
                    For X = 1 To iCount
                        cbCreditCardType.Properties.Items.Add(dms.data("tmp" & Name, 1, X, 0))
                    Next

                    ' Preselects the first card type, so a credit card payment always starts with
                    ' one chosen.
                    cbCreditCardType.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            LogError("DmsPaymentMethod_cbCreditCardType_VisibleChanged - Error: " & ex.Message)
        End Try

    End Sub

#End Region

    Public Sub DisableInvoiceBox()
        txtInvTotal.Enabled = False
    End Sub

    Private Sub dms_RefreshData() Handles dms.RefreshData
        ' Repopulates when the data control signals a refresh; the _isRefreshing guard stops
        ' nested runs.
        PopulateData()
    End Sub


End Class
