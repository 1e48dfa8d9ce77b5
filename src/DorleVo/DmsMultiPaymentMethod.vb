' A payment-entry control that splits one outstanding amount across several payment methods,
' keeping its working state in the PaymentTmp and TmpPaymentMethods records of the attached
' clsDmsData. Attaching the data object creates those records, reapplies the stored total, loads
' the methods from WIN.PAYMENT.TYPES.GET into the radio group and selects one through
' PopulateData. Each press of BtnAddPayment takes the amount tendered at value position _Vmc off
' the outstanding amount. A part payment disables the method used and moves _Vmc on to the next
' position, while a full one locks the control. A negative total takes the reverse path, which
' negates the tendered values once complete; reading IsFullyPaid can also settle a single exact or
' over payment.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DorleVo.clsDmsData

Public Class DmsMultiPaymentMethod
    Implements IDmsControl

    Enum PaymentTypes
        CreditCard = 0
        Cash = 1
        Cheque = 2
        DirectPayment = 3
    End Enum

    ''' <summary>
    ''' Working data object; its RefreshData event reruns PopulateData through dms_RefreshData.
    ''' </summary>
    Private WithEvents dms As clsDmsData

    Private _AllowDirect As Boolean = False

    Dim _RecordName As String
    ''' <summary>
    ''' Attribute number in _RecordName that holds the chosen method; while it is 0, PopulateData
    ''' returns at once.
    ''' </summary>
    Private _Amc As Integer = 0
    ''' <summary>
    ''' Current value position: the tendered amount and chosen method of the payment in progress sit
    ''' at this position, and each part payment moves it on by one, so the first payment is at 1 and
    ''' the second at 2.
    ''' </summary>
    Private _Vmc As Integer = 1
    Private _LoyaltyPointsAvailable As Integer
    Private _CustomerId As String
    Private _LoyaltyPointsAllocated As Integer
    Private _LoyaltyPointsRedeemed As Integer
    ''' <summary>
    ''' The last string passed to the InvoiceTotal setter, or the outstanding amount after a loyalty
    ''' discount. PaymentTmp attribute 1 holds the current
    ''' outstanding amount.
    ''' </summary>
    Private _InvoiceTotal As String
    ''' <summary>
    ''' Set once a payment or reversal completes; while False, IsFullyPaid recomputes through
    ''' DetermineSinglePayment.
    ''' </summary>
    Private _IsFullyPaid As Boolean = False
    ''' <summary>
    ''' Zero-based radio indexes of methods already used for part payments, in the order they were
    ''' used.
    ''' </summary>
    Private _UtilisedPaymentTypes As New List(Of Integer)
    ''' <summary>
    ''' Outstanding amount read back from PaymentTmp when the data object is attached, before any
    ''' payment reduces it.
    ''' </summary>
    Private _ActualInvoiceTotal As String
    ''' <summary>
    ''' True when the last nonzero total given to setInvoiceTotal was negative; BtnAddPayment then
    ''' hands over to ReversePayment.
    ''' </summary>
    Public _IsReverse As Boolean
    ''' <summary>
    ''' Overpayment returned as change, the excess divided by 100, e.g. 500 over gives 5.
    ''' </summary>
    Public _ChangeRequired As Double

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return dms
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, leaving any earlier data object in place.
            If Not IsNothing(value) Then
                dms = value
                ' The working records must exist before the total is written to PaymentTmp and the
                ' methods are fetched into TmpPaymentMethods.
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("PaymentTmp")
                dms.CreateRecordOnly("TmpPaymentMethods")

                ' Replays a total set before the data object arrived, now that PaymentTmp exists
                ' to receive it.
                InvoiceTotal = _InvoiceTotal
                _ActualInvoiceTotal = InvoiceTotal

                ' Methods are loaded before PopulateData so that it can check whether the stored
                ' choice is enabled.
                RefreshPaymentTypes()
                PopulateData()
                SetupButtons()
                txtInvTotal.Enabled = True
                txtInvTotal.Enabled = False
            End If
        End Set
    End Property


    <System.ComponentModel.Browsable(True)>
    Public Property RecordName As String
        Get
            Return _RecordName
        End Get
        Set(value As String)
            _RecordName = value
            ' Each of these setters reruns PopulateData, which does nothing until the data object,
            ' a record name and a nonzero Amc are all present.
            PopulateData()
        End Set
    End Property

    <System.ComponentModel.Browsable(True)>
    Public Property Amc As Integer
        Get
            Return _Amc
        End Get
        Set(value As Integer)
            _Amc = value
            PopulateData()
        End Set
    End Property

    <System.ComponentModel.Browsable(True)>
    Public Property Vmc As Integer
        Get
            Return _Vmc
        End Get
        Set(value As Integer)
            _Vmc = value
            PopulateData()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property LoyaltyPointsAllocated As Integer
        Get
            Return _LoyaltyPointsAllocated
        End Get
        Set(value As Integer)
            _LoyaltyPointsAllocated = value
            ' Before a data object is attached only the field is kept; PopulateData copies a
            ' nonzero value into attribute 5 later.
            If Not IsNothing(dms) Then
                dms.data("PaymentTmp", 5, 0, 0) = value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property LoyaltyPointsAvailable As Integer
        Get
            Return _LoyaltyPointsAvailable
        End Get
        Set(value As Integer)
            _LoyaltyPointsAvailable = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AllowDirectPosting As Boolean
        Get
            Return _AllowDirect
        End Get
        Set(value As Boolean)
            _AllowDirect = value
            ' Only True reloads the method list, with the direct-posting flag in the request;
            ' setting False leaves the current list. The data object must already be attached.
            If _AllowDirect Then RefreshPaymentTypes(True)
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property InvoiceTotal As String
        Get
            Try
                ' Reads the whole of attribute 1; any error is logged and the outstanding amount
                ' is treated as "0".
                Return dms.data("PaymentTmp", 1)
            Catch ex As Exception
                LogError("DmsMultiPaymentMethod_InvoiceTotal - Error: " & ex.Message)
                Return "0"
            End Try
        End Get

        Set(value As String)
            Try
                setInvoiceTotal(value)
            Catch ex As Exception
                LogError("DmsMultiPaymentMethod_InvoiceTotal - Error: " & ex.Message)
            End Try
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AmountTendered As String
        Get
            Return dms.data("PaymentTmp", 2)
        End Get
        Set(value As String)
            ' Divides by 100 and writes only the current position _Vmc, e.g. 1500 is written as
            ' 15; the getter returns the whole attribute.
            dms.datamr2("PaymentTmp", 2, _Vmc) = value / 100
        End Set
    End Property

    ''' <summary>
    ''' Zero-based index of the selected method, -1 when none; kept in step by PopulateData and the
    ''' selection handler.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property PaymentType As Integer

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property CustomerId As String
        Get
            Return _CustomerId
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property LoyaltyPointsRedeemed As Integer
        Get
            Return _LoyaltyPointsRedeemed
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property IsFullyPaid As Boolean
        Get
            ' Reading this has effects: until a payment completes it runs DetermineSinglePayment,
            ' which can trim an overpayment, set the change and, on a reversal, negate the
            ' tendered amounts.
            If _IsFullyPaid = False Then
                Return DetermineSinglePayment()
            Else
                Return _IsFullyPaid
            End If
        End Get
    End Property

    Private Sub LogError(Msg As String)

    End Sub


    Private Sub SetupButtons()
        ' The loyalty controls are only ever made visible here, never hidden.
        If dms.hasLicence("LoyaltyCard") Then
            btnLoyaltyPoints.Visible = True
            txtLoyaltyDiscount.Visible = True
            txtLoyaltyPointsAwareded.Visible = True
            lblLoyaltyDiscount.Visible = True
            lblLoyaltyPointsAwarded.Visible = True
        End If

    End Sub

    Private Sub PopulateData()
        Try
            ' Stops a nested call from running while a refresh is already under way.
            If _isRefreshing Then Exit Sub

            If IsNothing(dms) Then Exit Sub
            If _RecordName = "" Then Exit Sub
            If _Amc = 0 Then Exit Sub

            _isRefreshing = True

            ' Per-control scratch record that cbCreditCardType_VisibleChanged reads the card types
            ' into.
            If dms.RecordExists("tmp" & Me.Name) = False Then dms.CreateRecordOnly("tmp" & Me.Name)

            cbCreditCardType.Visible = False
            lblCardType.Visible = False

            ' The chosen method is stored 1-based at subvalue 1; a blank position, such as one
            ' just reached after a part payment, starts on the first method.
            If dms.data(_RecordName, _Amc, _Vmc, 1) = "" Then
                dms.data(_RecordName, _Amc, _Vmc, 1) = 1
            End If

            rdgPaymentMethod.SelectedIndex = dms.data(_RecordName, _Amc, _Vmc, 1) - 1

            If rdgPaymentMethod.SelectedIndex <> -1 Then
                ' A stored method that has been disabled, for example one already used for a part
                ' payment, gives way to the first enabled method. Each disabled item passed clears
                ' the choice, so with no enabled item it ends blank with index -1; with items
                ' disabled, disabled, enabled it ends at 3 and index 2.
                If rdgPaymentMethod.Properties.Items.Item(rdgPaymentMethod.SelectedIndex).Enabled = False Then
                    For i As Integer = 0 To rdgPaymentMethod.Properties.Items.Count - 1
                        If rdgPaymentMethod.Properties.Items.Item(i).Enabled = True Then
                            dms.data(_RecordName, _Amc, _Vmc, 1) = i + 1
                            rdgPaymentMethod.SelectedIndex = i
                            Exit For
                        Else
                            dms.data(_RecordName, _Amc, _Vmc, 1) = ""
                            rdgPaymentMethod.SelectedIndex = -1
                        End If
                    Next
                End If
            End If

            PaymentType = rdgPaymentMethod.SelectedIndex


            ' Copies _InvoiceTotal back into attribute 1 on every refresh, so the field is what
            ' PopulateData restores from.
            dms.data("PaymentTmp", 1, 0, 0) = _InvoiceTotal

            ' The method's type code sits in attribute 2 of TmpPaymentMethods at the chosen
            ' method's position; code 1 is the one that needs a card type.
            Dim paymentTypeCode = dms.data("TmpPaymentMethods", 2, dms.data(_RecordName, _Amc, _Vmc, 1))
            If paymentTypeCode = 1 Then
                cbCreditCardType.Visible = True
                lblCardType.Visible = True
            End If

            Dim points = LoyaltyPointsAllocated

            ' A zero allocation leaves attribute 5 as it is.
            If LoyaltyPointsAllocated <> 0 Then
                dms.data("PaymentTmp", 5, 0, 0) = LoyaltyPointsAllocated
            End If


        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_PopulateData - Error: " & ex.Message)
        End Try

        ' Cleared outside the Try so that a caught error does not block later refreshes; the early
        ' exits above all happen before the flag is set.
        _isRefreshing = False

    End Sub

    Private Sub RefreshPaymentTypes(Optional AllowDirect = False)
        ' Pre-fills the tendered amount at the current position with the outstanding amount
        ' divided by 100.
        dms.data("PaymentTmp", 2, _Vmc) = InvoiceTotal / 100

        ' For a reversal the pre-filled amount is scaled back up by 100 and stored without its
        ' sign, so the reverse path works with a positive tendered amount.
        If _IsReverse Then
            Dim value As String = dms.datamr2("PaymentTmp", 2, _Vmc) * 100
            dms.data("PaymentTmp", 2, _Vmc) = Math.Abs(StringExtensions.ToInt(value))
        End If

        rdgPaymentMethod.Properties.Items.Clear()

        If AllowDirect Then
            ' Attribute 1 of the request is set to 1 only when direct posting is allowed; the
            ' reply from the server call then replaces the whole record.
            dms.data("TmpPaymentMethods", 1, 0, 0) = 1
        End If

        dms.record("TmpPaymentMethods") = dms.CallProg("WIN.PAYMENT.TYPES.GET", dms.record("TmpPaymentMethods"))

        ' One radio item per value in attribute 1, captioned with that value; it is enabled only
        ' when attribute 4 at the same position is exactly "1".
        For i = 1 To dms.Dcount("TmpPaymentMethods", 1)

            If dms.data("TmpPaymentMethods", 4, i) = "1" Then
                rdgPaymentMethod.Properties.Items.Add(New RadioGroupItem(Nothing, dms.data("TmpPaymentMethods", 1, i)))
            Else
                rdgPaymentMethod.Properties.Items.Add(New RadioGroupItem(Nothing, dms.data("TmpPaymentMethods", 1, i), False))
            End If
        Next i

    End Sub

    Private Sub rdgPaymentMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgPaymentMethod.SelectedIndexChanged
        ' Writes the 1-based position of the selection at subvalue 0 of the current value
        ' position.
        dms.data(_RecordName, _Amc, _Vmc, 0) = rdgPaymentMethod.SelectedIndex + 1

        PaymentType = rdgPaymentMethod.SelectedIndex

        ' Everything optional is hidden first, then only the controls for the selected type code
        ' are shown again; code 4 and any other code leave them hidden.
        cbCreditCardType.Visible = False
        lblCardType.Visible = False
        lblAmountTendered.Visible = False
        txtAmountTendered.Visible = False
        BtnAddPayment.Visible = False

        Dim paymentTypeCode As String = dms.data("TmpPaymentMethods", 2, dms.data(_RecordName, _Amc, _Vmc, 1))
        Select Case paymentTypeCode
            Case Is = 1
                cbCreditCardType.Visible = True
                lblCardType.Visible = True
                txtAmountTendered.Visible = True
                lblAmountTendered.Visible = True
                txtInvTotal.Visible = True
                lblInvTotal.Visible = True
                BtnAddPayment.Visible = True

            Case Is = 2
                ' Code 2 offers the tendered amount only once a total has been set.
                If Not _InvoiceTotal = "" Then
                    lblAmountTendered.Visible = True
                    txtAmountTendered.Visible = True
                    BtnAddPayment.Visible = True

                End If
            Case Is = 3
                txtInvTotal.Visible = True
                lblInvTotal.Visible = True
                lblAmountTendered.Visible = True
                txtAmountTendered.Visible = True
                BtnAddPayment.Visible = True
            Case Is = 4
        End Select
    End Sub

    Private Sub setInvoiceTotal(value As String)
        Try
            dms.datamr2("PaymentTmp", 1, _Vmc) = value
        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_setInvoiceTotal - Error: " & ex.Message)
        End Try
        _InvoiceTotal = value

        ' A blank total hides the amount entry and the add button; any other value shows them.
        If value = "" Then
            lblAmountTendered.Visible = False
            lblInvTotal.Visible = False
            txtInvTotal.Visible = False
            txtAmountTendered.Visible = False
            BtnAddPayment.Visible = False
        Else

            lblAmountTendered.Visible = True
            lblInvTotal.Visible = True
            txtInvTotal.Visible = True
            txtAmountTendered.Visible = True
            BtnAddPayment.Visible = True

        End If

        ' The sign of a nonzero total picks the forward or reverse path, e.g. "-2500" sets
        ' _IsReverse and "2500" clears it; a zero total leaves the flag as it was, so a reversal
        ' that reaches zero stays a reversal.
        If Not value = 0 Then
            _IsReverse = False
            If value < 0 Then
                _IsReverse = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps attribute 3 as tendered minus outstanding at the current position, e.g. 6000 tendered
    ''' against 4500 gives 1500.
    ''' </summary>
    Private Sub txtAmountTendered_DmsUpdated() Handles txtAmountTendered.DmsUpdated
        'Balance
        dms.datanumeric("PaymentTmp", 3) = dms.datanumeric("PaymentTmp", 2, _Vmc) - dms.datanumeric("PaymentTmp", 1, _Vmc)
    End Sub

    Private Sub btnAllocatePoints_Click(sender As Object, e As EventArgs) Handles btnLoyaltyPoints.Click
        Try
            ' The dialog is given the points available; the fields below change only when it
            ' closes with OK, and cancelling leaves the total, discount and points untouched.
            Using LoyaltyD As New frmLoyaltyPoints(LoyaltyPointsAvailable)

            If LoyaltyD.ShowDialog() = DialogResult.OK Then
                _CustomerId = LoyaltyD.CustomerId
                _LoyaltyPointsAllocated = LoyaltyD.LoyaltyPointsAllocated
                _LoyaltyPointsRedeemed = LoyaltyD.LoyaltyPointsRedeemed
                ' Restores any earlier redemption before the new one is taken off.
                Dim undiscounted As Long = dms.datanumeric("PaymentTmp", 1, 0, 0) + dms.datanumeric("PaymentTmp", 4, 0, 0)
                ' Attributes 4 and 5 take the latest discount and points, replacing rather than
                ' adding to any earlier allocation.
                dms.datanumeric("PaymentTmp", 4, 0, 0) = LoyaltyD.loyaltyDiscountAmount
                dms.datanumeric("PaymentTmp", 5, 0, 0) = LoyaltyD.LoyaltyPointsAllocated
                ' The loyalty discount is taken off the outstanding amount, for example 50.00 -
                ' 5.00 = 45.00. _InvoiceTotal is set first, as each write reruns PopulateData,
                ' which writes it to attribute 1.
                _InvoiceTotal = undiscounted - dms.datanumeric("PaymentTmp", 4, 0, 0)
                dms.datanumeric("PaymentTmp", 1, 0, 0) = _InvoiceTotal
                lblLoyaltyDiscount.Visible = True
                txtLoyaltyDiscount.Visible = True
                lblLoyaltyPointsAwarded.Visible = True
                txtLoyaltyPointsAwareded.Visible = True
            End If
            End Using
        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_btnAllocatePoints_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub cbCreditCardType_VisibleChanged(sender As Object, e As EventArgs) Handles cbCreditCardType.VisibleChanged
        Try
            ' Card types are loaded only the first time the combo is shown while empty; later
            ' showings reuse the list.
            If cbCreditCardType.Visible And cbCreditCardType.Properties.Items.Count = 0 Then
                ' Reads the CREDIT.CARD.TYPES item of PARAMETERS into this control's scratch
                ' record; each value of its attribute 1 becomes one card type.
                dms.createrecord("tmp" & Me.Name, "PARAMETERS", "CREDIT.CARD.TYPES", clsDmsData.ReadAction.ReadRecord)

                Dim AnyToPayFound As Integer = dms.Dcount("tmp" & Me.Name, 1)
                ' With no card types the combo and label are hidden again, which raises this event
                ' once more but does nothing as the combo is then invisible.
                If AnyToPayFound = 0 Then
                    lblCardType.Visible = False
                    cbCreditCardType.Visible = False
                Else
                    For i = 1 To AnyToPayFound
                        cbCreditCardType.Properties.Items.Add(dms.data("tmp" & Me.Name, 1, i))
                    Next
                    cbCreditCardType.SelectedIndex = 0

                End If
            End If
        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_cbCreditCardType_VisibleChanged - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub DisableInvoiceBox()
        txtInvTotal.Enabled = False
    End Sub

    Private Sub dms_RefreshData() Handles dms.RefreshData
        ' Reruns whenever the data object raises RefreshData, subject to the re-entry guard in
        ' PopulateData.
        PopulateData()

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BtnAddPayment_Click(sender As Object, e As EventArgs) Handles BtnAddPayment.Click
        Try
            ' A negative total goes through the reverse path, which mirrors this one with the
            ' signs turned round.
            If _IsReverse Then
                ReversePayment()
                Exit Sub
            End If

            ' Stops when the tendered entry at the current position is blank or not above "0".
            If dms.datamr2("PaymentTmp", 2, _Vmc) = "" Or dms.data("PaymentTmp", 2, _Vmc) <= "0" Then Exit Sub

            ' Both amounts are taken as whole numbers, e.g. 4500 outstanding less 3000 tendered
            ' leaves 1500.
            Dim totalLeftToPay As Integer = CInt(InvoiceTotal) - CInt(dms.data("PaymentTmp", 2, _Vmc))

            ' An overpayment is kept as change and the tendered amount trimmed to the outstanding
            ' amount, e.g. 5000 against 4500 gives change 5, tendered 4500 and a remainder of 0.
            If totalLeftToPay < 0 Then
                _ChangeRequired = Math.Abs(totalLeftToPay / 100)
                dms.data("PaymentTmp", 2, _Vmc) = CInt(dms.data("PaymentTmp", 2, _Vmc)) - Math.Abs(totalLeftToPay)
                totalLeftToPay = CInt(InvoiceTotal) - CInt(dms.data("PaymentTmp", 2, _Vmc))
            End If

            ' The remainder becomes the new outstanding amount, which also rechecks its sign.
            InvoiceTotal = totalLeftToPay

            If totalLeftToPay <= 0 Then
                dms.RefreshControls()
                BtnAddPayment.Visible = False
                txtAmountTendered.Visible = False
                lblAmountTendered.Visible = False

                txtAmountTendered.Enabled = False
                BtnAddPayment.Enabled = False
                rdgPaymentMethod.Enabled = False
                lblCardType.Visible = False
                cbCreditCardType.Visible = False

                _IsFullyPaid = True
            Else

                ' The method just used cannot be picked again for this invoice.
                rdgPaymentMethod.Properties.Items.Item(rdgPaymentMethod.SelectedIndex).Enabled = False

                _UtilisedPaymentTypes.Add(rdgPaymentMethod.SelectedIndex)

                ' The counter must move before the remainder is pre-filled and txtAmountTendered
                ' is pointed at it, or the previous payment's amount would be overwritten.
                _Vmc += 1

                AmountTendered = totalLeftToPay
                txtAmountTendered.Vmc = _Vmc

                ' PopulateData then finds a blank choice at the new position, starts on the first
                ' method and steps past any disabled one.
                PopulateData()
                dms.RefreshControls()

            End If
        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_BtnAddPayment_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub ReversePayment()
        Try
            ' The tendered amount here is positive, as RefreshPaymentTypes stores it without its
            ' sign.
            If dms.datamr2("PaymentTmp", 2, _Vmc) = "" Or dms.data("PaymentTmp", 2, _Vmc) <= "0" Then Exit Sub

            ' A positive tendered amount is added to a negative total: -4500 + 3000 leaves -1500
            ' still to refund, while -4500 + 5000 gives 500 over, which becomes change 5 and trims
            ' the tendered amount to 4500.
            Dim totalLeftToPay As Integer = CInt(InvoiceTotal) + CInt(dms.data("PaymentTmp", 2, _Vmc))

            If totalLeftToPay > 0 Then
                _ChangeRequired = Math.Abs(totalLeftToPay / 100)
                dms.data("PaymentTmp", 2, _Vmc) = CInt(dms.data("PaymentTmp", 2, _Vmc)) - totalLeftToPay
                totalLeftToPay = CInt(InvoiceTotal) + CInt(dms.data("PaymentTmp", 2, _Vmc))
            End If

            InvoiceTotal = totalLeftToPay

            ' A remainder of zero or more completes the reversal; FinaliseReversal negates the
            ' tendered amounts before the paid flag is set.
            If totalLeftToPay >= 0 Then
                dms.RefreshControls()
                BtnAddPayment.Visible = False
                txtAmountTendered.Visible = False
                lblAmountTendered.Visible = False

                txtAmountTendered.Enabled = False
                BtnAddPayment.Enabled = False
                rdgPaymentMethod.Enabled = False
                lblCardType.Visible = False
                cbCreditCardType.Visible = False

                FinaliseReversal()
                _IsFullyPaid = True
            Else

                rdgPaymentMethod.Properties.Items.Item(rdgPaymentMethod.SelectedIndex).Enabled = False

                _UtilisedPaymentTypes.Add(rdgPaymentMethod.SelectedIndex)

                _Vmc += 1
                ' The remainder is negative, so it is made positive before pre-filling the next
                ' position, e.g. -1500 becomes 1500.
                Dim reverseAmount As String = totalLeftToPay * -1

                AmountTendered = reverseAmount
                txtAmountTendered.Vmc = _Vmc

                PopulateData()
                dms.RefreshControls()

            End If
        Catch ex As Exception
            LogError("DmsMultiPaymentMethod_ReversePayment - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Settles a single payment at the current position without BtnAddPayment: true when the
    ''' tendered amount matches or, after trimming an overpayment, covers the outstanding amount.
    ''' Only the reverse branch sets _IsFullyPaid; in the forward branch a later read finds the
    ''' trimmed amount equal and returns true again.
    ''' </summary>
    Private Function DetermineSinglePayment()
        If _IsReverse = False Then
            Dim CalcTotal As Integer = CInt(InvoiceTotal) - CInt(dms.data("PaymentTmp", 2, _Vmc))
            If CalcTotal = 0 Then
                Return True
            End If

            ' A blank or "0" tendered amount is not a payment.
            If dms.datamr2("PaymentTmp", 2, _Vmc) = "" Or dms.data("PaymentTmp", 2, _Vmc) = "0" Then Return False

            Dim totalLeftToPay As Integer = CInt(InvoiceTotal) - CInt(dms.data("PaymentTmp", 2, _Vmc))

            ' Same overpayment handling as BtnAddPayment: change recorded and tendered amount
            ' trimmed.
            If totalLeftToPay < 0 Then
                _ChangeRequired = Math.Abs(totalLeftToPay / 100)
                dms.data("PaymentTmp", 2, _Vmc) = CInt(dms.data("PaymentTmp", 2, _Vmc)) - Math.Abs(totalLeftToPay)
                totalLeftToPay = CInt(InvoiceTotal) - dms.data("PaymentTmp", 2, _Vmc)
            End If

            If totalLeftToPay = 0 Then
                Return True
            End If
        Else
            ' Reverse branch: the negative total plus the positive tendered amount; a sum of zero
            ' completes the reversal at once.
            Dim CalcTotal As Integer = CInt(InvoiceTotal) + CInt(dms.data("PaymentTmp", 2, _Vmc))
            If CalcTotal = 0 Then
                FinaliseReversal()
                _IsFullyPaid = True
                Return True
            End If

            If dms.datamr2("PaymentTmp", 2, _Vmc) = "" Or dms.data("PaymentTmp", 2, _Vmc) <= "0" Then Return False

            Dim totalLeftToPay As Integer = CInt(InvoiceTotal) + CInt(dms.data("PaymentTmp", 2, _Vmc))

            ' An over-refund becomes change and the tendered amount is reduced to match.
            If totalLeftToPay > 0 Then
                _ChangeRequired = Math.Abs(totalLeftToPay / 100)
                dms.data("PaymentTmp", 2, _Vmc) = CInt(dms.data("PaymentTmp", 2, _Vmc)) - totalLeftToPay
                totalLeftToPay = CInt(InvoiceTotal) + CInt(dms.data("PaymentTmp", 2, _Vmc))
            End If

            If totalLeftToPay = 0 Then
                FinaliseReversal()
                _IsFullyPaid = True
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Makes every tendered value in attribute 2 negative, counting positions by splitting the
    ''' attribute on the value mark, e.g. 4500 and 1500 become -4500 and -1500. Each call flips the
    ''' signs again, so it must run once per completed reversal; both callers set _IsFullyPaid
    ''' straight after, and IsFullyPaid then stops calling DetermineSinglePayment.
    ''' </summary>
    Public Sub FinaliseReversal()
        If _IsReverse Then
            For i As Integer = 1 To dms.data("PaymentTmp", 2, 0, 0).Split(clsDmsData.VM).Length
                dms.data("PaymentTmp", 2, i) = CInt(dms.data("PaymentTmp", 2, i)) * -1
            Next
        End If
    End Sub

    ''' <summary>
    ''' Re-entry guard for PopulateData, set while it runs.
    ''' </summary>
    Dim _isRefreshing As Boolean = False

End Class
