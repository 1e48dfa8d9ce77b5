' Confirms the customer and payment for a parts invoice before it is committed, working on a
' shared "PartsInvoice" record held by dms. The caller passes the invoice into the constructor,
' the Load handler fetches the customer through WIN.PARTS.CUSTOMER into a "Customer" record, and
' SetCustomer labels the four customer radio buttons and picks one from the invoice's existing
' type and account. Each radio handler writes the invoice's customer type, account and email
' fields and enables or disables the payment control. Confirming requires the payment control to
' report full payment, then ProcessTransaction stores the tendered amounts, sets the card flag and
' closes with OK so the caller can read PartsInvoice and CardPayment.
Imports JalriTo
Imports DorleVo

Public Class frmConfirmCustomer
    ''' <summary>
    ''' Set only by IsValidCreditCardPaymentForPaymentSense and exposed through CardPayment; it
    ''' stays False unless the form is confirmed.
    ''' </summary>
    Dim _cardPayment As Boolean = False
    ''' <summary>
    ''' While True, the private account radio stands for the branch Pay By Link sales ledger account
    ''' held in _payByLinkAccountNo rather than the customer's own account.
    ''' </summary>
    Dim _usingPayByLinkAccount As Boolean = False
    Dim _payByLinkAccountNo As String = ""

    ''' <summary>
    ''' Records must be created in this order before the payment control reads loyalty values from
    ''' the invoice; PaymentMethod field 1 starts as "2".
    ''' </summary>
    Public Sub New(ByVal partsInvoice As PrideRel.DynamicArray)
        InitializeComponent()

        dms.CreateRecordOnly("Total")
        dms.DataMr2("Total", 1, 0, 0) = 0

        dms.CreateRecordOnly("PartsInvoice")
        dms.Record("PartsInvoice") = partsInvoice

        dms.CreateRecordOnly("PaymentMethod")
        dms.Data("PaymentMethod", 1, 0, 0) = "2"

        DmsMultiPaymentMethod1.LoyaltyPointsAvailable = CInt(dms.DataNumeric("PartsInvoice", 60, 0, 0))

        ' When invoice field 25,4 holds anything, all available points (field 60) are
        ' pre-allocated and copied into field 56.
        If dms.Data("PartsInvoice", 25, 4, 0) <> "" Then
            DmsMultiPaymentMethod1.LoyaltyPointsAllocated = CInt(dms.DataNumeric("PartsInvoice", 60, 0, 0))
            dms.Data("PartsInvoice", 56, 0, 0) = dms.Data("PartsInvoice", 60, 0, 0)
        End If
    End Sub
    Public ReadOnly Property AmountTendered() As String
        Get
            Return DmsMultiPaymentMethod1.AmountTendered
        End Get
    End Property
    ''' <summary>
    ''' The value is written and read back through DataMr2 on a scratch record, so the payment
    ''' control receives whatever form DataMr2 returns rather than the raw string.
    ''' </summary>
    Public WriteOnly Property InvoiceTotal() As String
        Set(ByVal value As String)
            dms.CreateRecordOnly("tmp")
            dms.DataMr2("tmp", 1, 0, 0) = value
            DmsMultiPaymentMethod1.InvoiceTotal = dms.DataMr2("tmp", 1, 0, 0)
        End Set
    End Property
    ''' <summary>
    ''' Private name: customer type "1" with no account, the email taken from Customer field 9, and
    ''' payment taken through the payment control.
    ''' </summary>
    Private Sub RadPrivateName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles radPrivateName.CheckedChanged
        If radPrivateName.Checked Then
            dms.Data("PartsInvoice", 25, 2, 0) = "1" 'Private
            dms.Data("PartsInvoice", 25, 3, 0) = "" 'Customer Account
            dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 9, 0, 0)
            DmsMultiPaymentMethod1.Enabled = True
            CheckEmail()
        End If
    End Sub

    ''' <summary>
    ''' Private account: the account is the Pay By Link ledger when that mode is on, otherwise
    ''' Customer field 3; disabling the payment control also makes the card check in
    ''' ProcessTransaction return False.
    ''' </summary>
    Private Sub RadPrivateAccount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles radPrivateAccount.CheckedChanged
        If radPrivateAccount.Checked Then
            dms.Data("PartsInvoice", 25, 2, 0) = "1" 'Private
            If _usingPayByLinkAccount Then
                dms.Data("PartsInvoice", 25, 3, 0) = _payByLinkAccountNo
            Else
                dms.Data("PartsInvoice", 25, 3, 0) = dms.Data("Customer", 3, 0, 0)
            End If
            dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 10, 0, 0)
            DmsMultiPaymentMethod1.Enabled = False
            CheckEmail()
        End If
    End Sub
    ''' <summary>
    ''' Checking reads the branch's cash account parameter record under a logical lock and releases
    ''' it at once, keeping only field 1 as the sales ledger account.
    ''' </summary>
    Private Sub ChkUsePayByLink_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsePayByLink.CheckedChanged
        Try
            If chkUsePayByLink.Checked Then
                dms.CreateRecord("CashAccount", "PARAMETERS", "PARTS.CASH.ACCOUNT." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.LogicalLock)

                Dim salesLedger As String = dms.Data("CashAccount", 1, 0, 0)
                dms.ReleaseRecord("CashAccount")

                ' Both flags are reset before unchecking, because unchecking re-enters this
                ' handler in its Else branch, which then leaves field 25,3 alone and rebuilds the
                ' selection through SetCustomer.
                If salesLedger = "" Then
                    DorleVo.clsDmsData.DmsMsgbox("Pay By Link has not been configured with a Sales Ledger Account. Please contact your system administrator.", _
                                                     MsgBoxStyle.Exclamation, "Confirm Customer")
                    _usingPayByLinkAccount = False
                    _payByLinkAccountNo = ""
                    chkUsePayByLink.Checked = False
                    Exit Sub
                End If

                ' Pay By Link needs an email, so it is refused only when both the private (9) and
                ' business (11) email fields are empty.
                If dms.Data("Customer", 9, 0, 0) = "" And dms.Data("Customer", 11, 0, 0) = "" Then
                    DorleVo.clsDmsData.DmsMsgbox("This customer does not have an email attached so paybylink cannot be used.", _
                                                     MsgBoxStyle.Exclamation, "Confirm Customer")
                    _usingPayByLinkAccount = False
                    _payByLinkAccountNo = ""
                    chkUsePayByLink.Checked = False
                    Exit Sub
                End If

                _usingPayByLinkAccount = True
                _payByLinkAccountNo = salesLedger

                ' Only the private account radio stays usable, relabelled to show the ledger
                ' account instead of the customer's own.
                radPrivateName.Enabled = False
                radBusinessName.Enabled = False
                radBusinessAccount.Enabled = False

                radPrivateAccount.Text = "Account No : " & salesLedger
                radPrivateAccount.Enabled = True

                ' Unchecking first makes the following assignment a real change, so
                ' RadPrivateAccount_CheckedChanged always fires and writes the ledger account into
                ' field 25,3 even when that radio was already selected.
                If radPrivateAccount.Checked Then radPrivateAccount.Checked = False

                radPrivateAccount.Checked = True
            Else
                ' Restores the customer's own private account only if the ledger account had been
                ' written; every radio is then cleared so the Checked = True assignments in
                ' SetCustomer raise their handlers again.
                If _usingPayByLinkAccount Then dms.Data("PartsInvoice", 25, 3, 0) = dms.Data("Customer", 3, 0, 0)
                _usingPayByLinkAccount = False
                _payByLinkAccountNo = ""

                radPrivateName.Checked = False
                radPrivateAccount.Checked = False
                radBusinessName.Checked = False
                radBusinessAccount.Checked = False

                SetCustomer()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_ChkUsePayByLink_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Business name: customer type "2" with no account and the email from Customer field 11.
    ''' </summary>
    Private Sub RadBusinessName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles radBusinessName.CheckedChanged
        If radBusinessName.Checked Then
            dms.Data("PartsInvoice", 25, 2, 0) = "2"
            dms.Data("PartsInvoice", 25, 3, 0) = ""
            dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 11, 0, 0)
            DmsMultiPaymentMethod1.Enabled = True
            CheckEmail()
        End If
    End Sub

    ''' <summary>
    ''' Business account: the account comes from Customer field 5 and the email from field 12; like
    ''' the private account, it disables the payment control.
    ''' </summary>
    Private Sub RadBusinessAccount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles radBusinessAccount.CheckedChanged
        If radBusinessAccount.Checked Then
            dms.Data("PartsInvoice", 25, 2, 0) = "2"
            dms.Data("PartsInvoice", 25, 3, 0) = dms.Data("Customer", 5, 0, 0)
            dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 12, 0, 0)
            DmsMultiPaymentMethod1.Enabled = False
            CheckEmail()
        End If
    End Sub

    ''' <summary>
    ''' Called after every change of selected customer; an empty email field zeroes field 25,7 and
    ''' hides the email checkbox so it cannot be left set.
    ''' </summary>
    Private Sub CheckEmail()

        If dms.Data("PartsInvoice", 25, 5, 0) = "" Then
            dms.Data("PartsInvoice", 25, 7, 0) = 0
            chkEmail.Visible = False
        Else
            chkEmail.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Scans the value positions of invoice field 29 until one holds 1 while field 42 at the same
    ''' position is non-zero and the payment control is enabled; for example values 2 and 1 in field
    ''' 29 with 0 and 25 in field 42 give True at position 2.
    ''' </summary>
    Private Function IsValidCreditCardPaymentForPaymentSense()
        Try
            For n = 1 To dms.Dcount("PartsInvoice", 29, 0) + 1
                If dms.Data("PartsInvoice", 29, n, 0) = 1 And _
                    CInt(dms.Data("PartsInvoice", 42, n, 0)) <> 0 And _
                    DmsMultiPaymentMethod1.Enabled() Then
                    _cardPayment = True
                    Return True
                End If
            Next
            _cardPayment = False
            Return False
        Catch ex As Exception
            _cardPayment = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' First labels and enables each radio from Customer fields 2 to 5, disabling any whose field
    ''' is empty, then restores the selection stored in the invoice.
    ''' </summary>
    Private Sub SetCustomer()
        Try
            If dms.Data("Customer", 2, 0, 0) <> "" Then
                radPrivateName.Text = dms.Data("Customer", 2, 0, 0)
                radPrivateName.Enabled = True
            Else
                radPrivateName.Text = "No Private Name"
                radPrivateName.Enabled = False
            End If
            If dms.Data("Customer", 3, 0, 0) <> "" Then
                radPrivateAccount.Text = "Account No : " & dms.Data("Customer", 3, 0, 0)
                radPrivateAccount.Enabled = True
            Else
                radPrivateAccount.Text = "No Private Account"
                radPrivateAccount.Enabled = False
            End If
            If dms.Data("Customer", 4, 0, 0) <> "" Then
                radBusinessName.Text = dms.Data("Customer", 4, 0, 0)
                radBusinessName.Enabled = True
            Else
                radBusinessName.Text = "No Business Name"
                radBusinessName.Enabled = False
            End If

            If dms.Data("Customer", 5, 0, 0) <> "" Then
                radBusinessAccount.Text = "Account No " & dms.Data("Customer", 5, 0, 0)
                radBusinessAccount.Enabled = True
            Else
                radBusinessAccount.Text = "No Business Account"
                radBusinessAccount.Enabled = False
            End If
            If dms.Data("PartsInvoice", 25, 2, 0) = "1" Then 'Private
                If dms.Data("PartsInvoice", 25, 3, 0) = "" Then 'Customer Account
                    radPrivateName.Checked = True
                Else
                    radPrivateAccount.Checked = True
                End If
                'For when you come in on an existing invoice, but they have added an account since
                If dms.Data("Customer", 2, 0, 0) = "" And dms.Data("Customer", 3, 0, 0) <> "" Then
                    dms.Data("PartsInvoice", 25, 2, 0) = 1 'Private
                    dms.Data("PartsInvoice", 25, 3, 0) = dms.Data("Customer", 3, 0, 0) 'Customer Account
                    dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 10, 0, 0) 'Customer Email
                    radPrivateAccount.Checked = True
                End If

                If dms.Data("Customer", 2, 0, 0) = "" And dms.Data("Customer", 3, 0, 0) = "" Then
                    dms.Data("PartsInvoice", 25, 2, 0) = "2"
                    dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 11, 0, 0)
                    If dms.Data("Customer", 5, 0, 0) = "" Then
                        radBusinessName.Checked = True
                    Else
                        radBusinessAccount.Checked = True
                        dms.Data("PartsInvoice", 25, 3, 0) = dms.Data("Customer", 5, 0, 0)
                        dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 12, 0, 0)
                    End If
                End If
            End If
            If dms.Data("PartsInvoice", 25, 2, 0) = "2" Then 'Business
                If dms.Data("PartsInvoice", 25, 3, 0) = "" Then
                    radBusinessName.Checked = True
                Else
                    radBusinessAccount.Checked = True
                End If

                ' The reverse case: a business invoice whose customer has neither business name
                ' nor account falls back to private name.
                If dms.Data("Customer", 4, 0, 0) = "" And dms.Data("Customer", 5, 0, 0) = "" Then 'For when you come in on an existing invoice
                    radPrivateName.Checked = True                                                 'But they have added an account since
                    dms.Data("PartsInvoice", 25, 2, 0) = 1
                    dms.Data("PartsInvoice", 25, 3, 0) = "" 'Customer Account
                    dms.Data("PartsInvoice", 25, 5, 0) = dms.Data("Customer", 9, 0, 0) 'Customer Email
                End If
            End If

            ' Field 48 takes the business name when there is one, otherwise the private name;
            ' field 49 starts from Customer field 13.
            If Not String.IsNullOrEmpty(dms.Data("Customer", 4, 0, 0)) Then
                dms.Data("PartsInvoice", 48, 0, 0) = dms.Data("Customer", 4, 0, 0)
            Else
                dms.Data("PartsInvoice", 48, 0, 0) = dms.Data("Customer", 2, 0, 0)
            End If
            dms.Data("PartsInvoice", 49, 0, 0) = dms.Data("Customer", 13, 0, 0)

            ' For a business name sale, a non-empty first value of field 2 in the
            ' CUSTOMERS.BUSINESS record for this customer overrides field 49; the record is locked
            ' only while it is read.
            If radBusinessName.Checked Then
                dms.CreateRecord("TempBuisnessCustomer", "CUSTOMERS.BUSINESS", _customerid, DorleVo.clsDmsData.ReadAction.LogicalLock)

                If dms.Data("TempBuisnessCustomer", 2, 1, 0) <> "" Then _
                dms.Data("PartsInvoice", 49, 0, 0) = dms.Data("TempBuisnessCustomer", 2, 1, 0)

                dms.ReleaseRecord("TempBuisnessCustomer")
            End If

            CheckEmail()

        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_setCustomer - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property PartsInvoice() As PrideRel.DynamicArray
        Get
            ' Returns the live record, so changes made by the radio handlers, the delivery dialog
            ' and ProcessTransaction are all included.
            PartsInvoice = dms.Record("PartsInvoice")
        End Get
    End Property
    Public ReadOnly Property CardPayment() As Boolean
        Get
            CardPayment = _cardPayment
        End Get
    End Property

    ''' <summary>
    ''' Filled from invoice field 25,1 in the Load handler and used for the business customer read
    ''' and the GDPR dialog, so both depend on Load having run.
    ''' </summary>
    Dim _customerid As String

    Private Sub FrmPaymentMethod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The email field is cleared so that the radio chosen by SetCustomer supplies it
            ' fresh.
            dms.Data("PartsInvoice", 25, 5, 0) = ""
            dms.Data("PartsInvoice", 25, 6, 0) = 1 'Email
            ' Customer is built as a request of customer id, branch and invoice field 44, and
            ' WIN.PARTS.CUSTOMER replaces the whole record with its reply; SetCustomer reads that
            ' reply, so this call must come first.
            dms.CreateRecordOnly("Customer")
            _customerid = dms.Data("PartsInvoice", 25, 1, 0)
            dms.Data("Customer", 1, 0, 0) = dms.Data("PartsInvoice", 25, 1, 0) 'Customer id
            dms.Data("Customer", 2, 0, 0) = CStr(dmsuser.BranchNo)
            dms.Data("Customer", 3, 0, 0) = CStr(dms.DataNumeric("PartsInvoice", 44, 0, 0))
            dms.Record("Customer") = dms.CallProg("WIN.PARTS.CUSTOMER", dms.Record("Customer"))

            ' A non-empty Customer field 8 shows the comments box and, after RefreshControls, a
            ' message repeating it.
            If dms.Data("Customer", 8, 0, 0) = "" Then
                txtComments.Visible = False
                lblComments.Visible = False
            Else
                txtComments.Visible = True
                lblComments.Visible = True
            End If

            dms.Data("PartsInvoice", 21, 0, 0) = dms.Data("Customer", 6, 0, 0) 'KeyCustomer 

            SetCustomer()

            ' The payment control is given invoice field 44 as the total to be paid.
            DmsMultiPaymentMethod1.InvoiceTotal = dms.Data("PartsInvoice", 44, 0, 0)
            lstVanDelivery.LookupItemName = "PARTS.VANS." & dmsuser.BranchNo
            dms.RefreshControls()

            If txtComments.Visible Then
                DorleVo.clsDmsData.DmsMsgbox("Please Note : " & vbCrLf & dms.Data("Customer", 8, 0, 0), MsgBoxStyle.Exclamation, "Confirm Customer")
            End If

            DmsCheckBox2.Visible = False

        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_frmPaymentMethod_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is saved unless the payment control reports full payment; a non-"0" change amount is
    ''' shown with the amount in the caption, except for reversals.
    ''' </summary>
    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try

            If DmsMultiPaymentMethod1.IsFullyPaid Then
                If DmsMultiPaymentMethod1._ChangeRequired <> "0" And Not DmsMultiPaymentMethod1._IsReverse Then
                    DorleVo.clsDmsData.DmsMsgbox("Change Required", MsgBoxStyle.MsgBoxHelp, "£ " & DmsMultiPaymentMethod1._ChangeRequired)
                End If

                ProcessTransaction()
            Else
                DorleVo.clsDmsData.DmsMsgbox("The sale is not fully paid", MsgBoxStyle.Exclamation, "Unable to confirm")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The dialog's record replaces this form's copy whatever way the dialog was closed; an empty
    ''' field 48 is filled with "-".
    ''' </summary>
    Private Sub BtnDelivery_Click(sender As Object, e As EventArgs) Handles btnDelivery.Click
        Try
            Using dlvdetails As New DmsParts.frmPartsDeliveryDetails(dms.Record("PartsInvoice"))
                dlvdetails.ShowDialog()
                dms.Record("PartsInvoice") = dlvdetails.Partsinvoice
                If dms.Data("PartsInvoice", 48, 0, 0) = "" Then dms.Data("PartsInvoice", 48, 0, 0) = "-"
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_btnDelivery_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub chkEmail_CheckedChanged(sender As Object, e As EventArgs) Handles chkEmail.CheckedChanged
    End Sub

    ''' <summary>
    ''' Customers whose field 7 is 1 must give an order number in field 30; otherwise focus returns
    ''' to the order box and the form stays open.
    ''' </summary>
    Private Async Sub ProcessTransaction()
        Try
            If dms.DataNumeric("Customer", 7, 0, 0) = 1 AndAlso dms.Data("PartsInvoice", 30, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Order No Required", MsgBoxStyle.Exclamation, "Parts Sales")
                txtOrderNo.Focus()
                Exit Sub
            End If
            ' The GDPR dialog is shown only when it reports that it should be.
            Using frm As New JalriTo.frmGdpr(_customerid, False)
                If frm.ShouldIShow Then frm.ShowDialog()
            End Using
            ' A value-marked tender is split into numbered positions of field 42, each divided by
            ' 100; for example "1000" and "250" separated by VM store 10 and 2.5 at positions 1
            ' and 2, while a single "1550" stores 15.5.
            Dim s As String = DmsMultiPaymentMethod1.AmountTendered
            If s.IndexOf(DorleVo.clsDmsData.VM) > 0 Then
                Dim dm() As String
                dm = s.Split(DorleVo.clsDmsData.VM)
                For n = 1 To dm.Length
                    dms.DataMr2("PartsInvoice", 42, n, 0) = CDbl(dm(n - 1)) / 100
                Next
            Else
                dms.DataMr2("PartsInvoice", 42, 0, 0) = CDbl(DmsMultiPaymentMethod1.AmountTendered) / 100
            End If
            ' Runs after the amounts are stored because it checks the same positions of field 42;
            ' its result is kept in _cardPayment for the caller.
            IsValidCreditCardPaymentForPaymentSense()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmConfirmCustomer_ProcessTransaction - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
