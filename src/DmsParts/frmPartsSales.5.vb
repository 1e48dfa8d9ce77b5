' Completes a parts sale along one of five routes: till receipt, mail order, workshop issue,
' customer invoice or vehicle issue. Most routes rebuild the shared "PartsInvoice" record from the
' grid's DataSet with LoadInvoiceData and collect extra details through a dialog. They then call
' CreateInvoice, which posts the record to the server and returns an invoice number, or an empty
' string on rejection. The receipt, workshop and vehicle routes first stamp an invoice type with
' setInvoiceType. After a number comes back, a route prints, then resets the screen for a
' standalone sale or closes the form when _orderNo is set. Each method appends a trace to F_SUB,
' logs and rethrows errors, and writes the trace out in Finally.
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "form functions"


#Region "Full Record"

    ''' <summary>
    ''' Takes payment up front, charges a card if one was chosen, then raises a type "5" invoice and
    ''' prints a till receipt.
    ''' </summary>
    Private Sub CompleteReceipt()

        Dim F_SUB As String = "Enter CompleteReceipt()"

        ' Runs before the payment dialog because getPaymentMethod passes LoyaltyPointsAvailable
        ' into it; this call also reloads the invoice lines itself.
        CalculateLoyaltyPointsAvailable()

        ' A cancelled payment dialog returns False, so nothing is charged or invoiced.
        If Me.getPaymentMethod() = False Then Exit Sub

        Try

            LoadInvoiceData()

            WriteDiagnostics("Processing Credit Card...")

            ' _isItCard was set by getPaymentMethod when any chosen payment method is "1".
            If _isItCard = True Then
                Call ProcessCreditCard()
                ' A failed card charge stops the sale before an invoice exists on the server.
                If _cardSucess = False Then
                    Exit Sub
                End If
            End If

            ' Besides storing the type, this leaves only the receipt button enabled.
            setInvoiceType("5")

            ' This is set before CreateInvoice, so the invoice call for this sale carries it.
            dms.data("PartsInvoice", PartsInvoiceFields.LinkMethodNo) = "1"

            Dim strInvoiceNo As String = CreateInvoice()
            ' An empty number means the server refused the invoice; CreateInvoice has already
            ' shown its message.
            If strInvoiceNo = VBNullString Then Exit Sub

            PrintReceipt(strInvoiceNo)

            ' A sale raised from an order closes the form; a counter sale clears the screen for
            ' the next one.
            If (_orderNo = VBNullString) Then
                ResetScreen()
            Else
                Me.Close()
            End If

        Catch p_e As Exception

            ' Trace entries are joined with am so the Finally block can split them back into
            ' lines.
            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            ' Runs on success, early Exit Sub and error alike, so every attempt leaves a trace.
            LogMemberEvents(CLSID, ".CompleteRceipts", F_SUB.Split(am))
            WriteDiagnostics("in CompleteRceipts")

        End Try

    End Sub


    ''' <summary>
    ''' Creates no invoice itself: the loaded PartsInvoice record is handed to the mail order
    ''' dialog, and the screen is cleared only when that dialog returns OK.
    ''' </summary>
    Private Sub CompleteMailOrder()

        Dim F_SUB As String = "Enter CompleteMailOrder()"

        Try

            LoadInvoiceData()

            Dim frmSalesMailOrder As New frmPartsSalesMailOrder(dms.record("PartsInvoice"))
            If frmSalesMailOrder.ShowDialog() = DialogResult.OK Then
                ResetScreen()
            End If

            frmSalesMailOrder.Dispose()

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, ".CompleteMailOrder", F_SUB.Split(am))
            WriteDiagnostics("in CompleteMailOrder")

        End Try

    End Sub

    ''' <summary>
    ''' Issues parts to a job card as a type "3" invoice. A job is searched for when none is set,
    ''' the user confirms it, and a pick note can be printed.
    ''' </summary>
    Private Sub CompleteWorkshop()

        Dim F_SUB As String = "Enter CompleteWorkshop()"

        WriteDiagnostics("Begin CompleteWorkshop() [Produce Workshop Issue]")

        F_SUB &= am & "Loading invoice data..."

        ' Called outside the Try, so a failure here is logged by LoadInvoiceData and not added to
        ' this method's trace.
        LoadInvoiceData()

        Try

            ' With no job card on the invoice, the user searches all jobs; an empty result means
            ' the search was abandoned and nothing is issued.
            If dms.data("PartsInvoice", PartsInvoiceFields.JobCardMainId, 0) = "" Then
                dms.data("PartsInvoice", PartsInvoiceFields.JobCardMainId, 0) = PrilaTec.JobCard.SearchAllJobs()
                If dms.data("PartsInvoice", PartsInvoiceFields.JobCardMainId, 0) = "" Then Exit Sub
            End If

            Dim objConfirmJob As New frmConfirmJob(dms.record("PartsInvoice"))

            If objConfirmJob.ShowDialog() = DialogResult.OK Then

                WriteDiagnostics("Job Confirmed!")

                setInvoiceType("3")

                ' Copied before CreateInvoice so the chosen prepick box travels with the invoice
                ' to the server.
                dms.data("PartsInvoice", PartsInvoiceFields.PrepickBoxNo) = objConfirmJob.PrePickBoxNo

                Dim invoiceNo As String = CreateInvoice()
                ' The dialog is disposed here because the early exit skips the disposal further
                ' down.
                If invoiceNo = VBNullString Then
                    objConfirmJob.Dispose()
                    Exit Sub
                End If

                ' The pick note prints only when the user asked for one in the confirm dialog.
                If objConfirmJob.PrintPickNote = True Then
                    WriteDiagnostics("Printing PickNote!")
                    PickNotePrint(invoiceNo)
                End If

                objConfirmJob.Dispose()
                objConfirmJob = Nothing

                If (_orderNo = VBNullString) Then
                    ResetScreen()
                Else
                    Me.Close()
                End If

            Else
                ' On cancel the job card id is blanked, so the next attempt starts with a fresh
                ' job search.
                dms.data("PartsInvoice", PartsInvoiceFields.JobCardMainId, 0) = ""
                objConfirmJob.Dispose()
                objConfirmJob = Nothing
            End If

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, ".CompleteWorkshop", F_SUB.Split(am))
            WriteDiagnostics("in CompleteWorkshop")

        End Try

    End Sub


    ''' <summary>
    ''' Raises a customer invoice. A customer is picked if none is set, the server program applies
    ''' that customer's details, and the confirm dialog returns the record and amounts tendered. Any
    ''' card is then charged before the invoice is created and printed.
    ''' </summary>
    Private Sub CompleteCustomer()

        Dim F_SUB As String = "Enter CompleteCustomer()"

        WriteDiagnostics("Producing Customer Invoice...")

        CalculateLoyaltyPointsAvailable()

        F_SUB &= am & "Loading invoice data..."

        LoadInvoiceData()

        Try

            Dim ExistingCustomer As Boolean = False

            ' A customer already on the invoice is kept; otherwise a search runs and an empty id
            ' from it aborts the sale.
            If dms.data("PartsInvoice", PartsInvoiceFields.CustomerMainId, 1) = "" Then

                Dim objCust As New JalriTo.Customer

                objCust.SearchCustomerNoVehicle()

                If objCust.CustomerMainId = "" Then Exit Sub

                dms.data("PartsInvoice", PartsInvoiceFields.CustomerMainId, 1) = objCust.CustomerMainId
                dms.data("PartsInvoice", PartsInvoiceFields.CustomerType, 2) = "1"

            Else

                ExistingCustomer = True

            End If

            WriteDiagnostics("Calling RPC [WIN.PARTS.INVOICE.SELECTCUSTOMER]")
            ' The server returns a replacement record, which overwrites PartsInvoice, so the grid
            ' is refreshed from it next.
            dms.record("PartsInvoice") = dms.CallProg("WIN.PARTS.INVOICE.SELECTCUSTOMER", dms.record("PartsInvoice"))

            WriteDiagnostics("Reloading invoice table...")
            ReloadTableFromInvoice()

            Using frm As New frmConfirmCustomer(dms.record("PartsInvoice"))
                ' The total goes to the dialog in minor units: "12.50" becomes 1250.
                frm.InvoiceTotal = CDbl(TxtTotal.Text) * 100

                If frm.ShowDialog() = DialogResult.Cancel Then
                    ' When the customer was not already on the invoice, its id field is blanked
                    ' before leaving.
                    If ExistingCustomer = False Then
                        dms.data("PartsInvoice", PartsInvoiceFields.CustomerMainId, 0) = ""
                    End If

                    WriteDiagnostics("Cancelling Customer Selection...")
                    Exit Sub

                Else
                    ' The dialog's copy of the record replaces the form's, keeping any changes
                    ' made in the dialog.
                    dms.record("PartsInvoice") = frm.PartsInvoice

                    Dim vmArray() As String
                    Dim vmCount As Integer
                    Dim AmtTendered As String = frm.AmountTendered

                    ' Amounts come back in minor units, several joined by VM. "1000" VM "250" is
                    ' stored as 10 and 2.5 at positions 1 and 2; a single amount goes to position
                    ' 0.
                    If AmtTendered.IndexOf(VM) > 0 Then

                        vmArray = AmtTendered.Split(VM)

                        For vmCount = 1 To vmArray.Length
                            dms.datamr2("PartsInvoice", PartsInvoiceFields.AmountTendered, vmCount, 0) = CDbl(vmArray(vmCount - 1)) / 100
                        Next

                    Else
                        dms.datamr2("PartsInvoice", PartsInvoiceFields.AmountTendered, 0, 0) = CDbl(frm.AmountTendered) / 100
                    End If

                    ' The card flag comes from this dialog, so an earlier payment choice does not
                    ' carry over.
                    _isItCard = frm.CardPayment
                End If
            End Using

            ' Refreshes the grid again because the record was replaced by the dialog's copy.
            ReloadTableFromInvoice()
            If _isItCard = True Then
                Call ProcessCreditCard()
                If _cardSucess = False Then
                    Exit Sub
                End If
            End If

            WriteDiagnostics("Printing Invoice...")

            Dim strInvoiceNo As String = CreateInvoice()
            If strInvoiceNo = VBNullString Then Exit Sub

            InvoicePrint(strInvoiceNo)

            If (_orderNo = VBNullString) Then
                ' With active order cancellation and a customer order number present, that number
                ' is sent to WIN.PARTS.GOODS.IN.DELETE.ORDER in a scratch "tmp" record before the
                ' screen is cleared.
                If _ActiveOrderCancellation And dms.data("order", CreateOrderO.CONumber) <> VBNullString Then
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1) = dms.data("order", CreateOrderO.CONumber)
                    dms.CallProg("WIN.PARTS.GOODS.IN.DELETE.ORDER", dms.record("tmp"))
                End If
                ResetScreen()
            Else
                Me.Close()
            End If
        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, ".CompleteCustomer", F_SUB.Split(am))
            WriteDiagnostics("in CompleteCustomer")

        End Try

    End Sub

    ''' <summary>
    ''' Issues parts against a vehicle as a type "2" invoice, asking the user to choose one if none
    ''' is set. A receipt is printed only in EPOS mode.
    ''' </summary>
    Private Sub CompleteVehicleSale()

        Dim F_SUB As String = "Enter CompleteVehicleSale()"
        WriteDiagnostics("Completing vehicles sales...")
        Dim strInvoiceNo As String

        LoadInvoiceData()

        Try
            Dim objVehicle As New QualaVel.Vehicle

            If dms.data("PartsInvoice", PartsInvoiceFields.VehicleMainId) = "" Then

                ' An empty choice means the user backed out, and nothing is invoiced.
                dms.data("PartsInvoice", PartsInvoiceFields.VehicleMainId) = objVehicle.ChooseVehicleFromParts()
                If dms.data("PartsInvoice", PartsInvoiceFields.VehicleMainId) = "" Then
                    Exit Sub
                End If

            End If

            setInvoiceType("2")
            WriteDiagnostics("Confirmed as Vehicle Issue")
            F_SUB &= am & "Confirmed as Vehicle Issue"
            strInvoiceNo = CreateInvoice()
            If strInvoiceNo = VBNullString Then Exit Sub

            If _epos = True Then
                F_SUB &= am & "Printing Receipt!"
                WriteDiagnostics("EPOS - Printing Receipt!")
                PrintReceipt(strInvoiceNo)
            End If

            If (_orderNo = VBNullString) Then
                ResetScreen()
            Else
                Me.Close()
            End If

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, ".CompleteVehicleSale", F_SUB.Split(am))
            WriteDiagnostics("in CompleteVehicleSale")

        End Try

    End Sub

    ''' <summary>
    ''' Shows the payment dialog and writes its results into PartsInvoice: payment types, amounts
    ''' tendered, an optional private customer and loyalty points. Returns False only when the
    ''' dialog is cancelled; the result starts as True.
    ''' </summary>
    Private Function getPaymentMethod() As Boolean
        Dim F_SUB As String = "Enter getPaymentMethod()"
        Dim frm As frmPaymentMethod = Nothing

        Try
            'Get Payment Method Object
            getPaymentMethod = True

            ' The dialog gets the on-screen total both as text and in minor units (×100), plus the
            ' loyalty balance worked out earlier.
            frm = New frmPaymentMethod(TxtTotal.Text, dms.datanumeric("PartsInvoice", PartsInvoiceFields.LoyaltyPointsAvailable)) With {
                .InvoiceTotal = CDbl(TxtTotal.Text) * 100
                }
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.Cancel Then
                getPaymentMethod = False
                Exit Function
            End If
            Dim PayCount As String() = frm.PaymentMethod.Split(VM)

            ' _isItCard becomes True as soon as any entry is "1" and stays False otherwise. An
            ' empty method string splits to one empty entry, so it gives False.
            For i = 0 To PayCount.Length - 1
                If PayCount(i) = "1" Then
                    _isItCard = True
                    Exit For
                Else
                    _isItCard = False
                End If
            Next
            Dim vmArray() As String
            Dim vmCount As Integer
            Dim AmtTendered As String = frm.AmountTendered

            Dim PayMethod As String = frm.PaymentMethod
            ' Several methods are stored one per position starting at 1; a single method goes to
            ' the default position.
            If PayMethod.IndexOf(VM) > 0 Then

                vmArray = PayMethod.Split(VM)

                For vmCount = 1 To vmArray.Length
                    dms.data("PartsInvoice", PartsInvoiceFields.PaymentType, vmCount) = vmArray(vmCount - 1)
                Next

            Else
                dms.data("PartsInvoice", PartsInvoiceFields.PaymentType) = frm.PaymentMethod
            End If

            ' Same conversion as in CompleteCustomer: values in minor units are divided by 100 and
            ' spread by VM position.
            If AmtTendered.IndexOf(VM) > 0 Then

                vmArray = AmtTendered.Split(VM)

                For vmCount = 1 To vmArray.Length
                    dms.datamr2("PartsInvoice", PartsInvoiceFields.AmountTendered, vmCount, 0) = CDbl(vmArray(vmCount - 1)) / 100
                Next

            Else
                dms.datamr2("PartsInvoice", PartsInvoiceFields.AmountTendered, 0, 0) = CDbl(frm.AmountTendered) / 100
            End If

            ' A customer picked in the payment dialog is recorded as a private customer.
            If frm.CustomerId <> VBNullString Then
                dms.data("PartsInvoice", PartsInvoiceFields.CustomerMainId, 1) = frm.CustomerId
                dms.data("PartsInvoice", PartsInvoiceFields.CustomerType, 2) = JalriTo.CustomerType.Private
            End If

            ' Points are written only when nonzero, so a zero from the dialog leaves any stored
            ' value alone.
            If frm.LoyaltyPointsAllocated <> 0 Then
                dms.datanumeric("PartsInvoice", PartsInvoiceFields.LoyaltyPointsAllocated) = frm.LoyaltyPointsAllocated
            End If

            If frm.LoyaltyPointsRedeemed <> 0 Then
                dms.datanumeric("PartsInvoice", PartsInvoiceFields.LoyaltyPointsRedeemed) = frm.LoyaltyPointsRedeemed
            End If

            ' Set to Nothing after disposal so the Finally block does not dispose it a second
            ' time; on cancel, the Finally block does the disposal.
            frm.Dispose()
            frm = Nothing

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            If frm IsNot Nothing Then frm.Dispose()
            LogMemberEvents(CLSID, ".getPaymentMethod", F_SUB.Split(am))
            WriteDiagnostics("in getPaymentMethod")

        End Try
    End Function
#End Region

    ''' <summary>
    ''' Rebuilds the line items of PartsInvoice from the first table of _ds. Fields 1 to 20 are
    ''' cleared first, then one multi-value position is appended per grid row, and branch and staff
    ''' are stamped from the current user.
    ''' </summary>
    Private Sub LoadInvoiceData()
        WriteDiagnostics("Loading Invoice Data...")
        Dim F_SUB As String = "Enter LoadInvoiceData()"

        ' Clearing first makes Dcount start at zero, so the first row lands at position 1 and old
        ' lines never linger.
        For intRecord As Integer = 1 To 20
            dms.data("PartsInvoice", intRecord) = ""
        Next

        Try
            Dim datRow As DataRow

            Dim itemCount As Integer

            For Each datRow In _ds.Tables(0).Rows
                ' The next free position is one past the count of part numbers already written.
                itemCount = dms.Dcount("PartsInvoice", PartsInvoiceFields.PartNo) + 1
                dms.data("PartsInvoice", PartsInvoiceFields.PartNo, itemCount) = datRow.Item("Part_No")
                dms.data("PartsInvoice", PartsInvoiceFields.Description, itemCount) = datRow.Item("Description")
                dms.data("PartsInvoice", PartsInvoiceFields.ProductQuantity, itemCount) = datRow.Item("Qty")
                dms.datamr2("PartsInvoice", PartsInvoiceFields.ProductRetail, itemCount) = datRow.Item("Retail")

                If _epos = True Then
                    ' In EPOS mode the Total column, a line total including VAT, is loaded here
                    ' and turned into a unit price below.
                    dms.datamr2("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount) = datRow.Item("Total")
                Else
                    dms.datamr2("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount) = datRow.Item("Price")
                End If

                dms.datamr2("PartsInvoice", PartsInvoiceFields.ProductVat, itemCount) = datRow.Item("VAT")
                If _epos = True Then
                    ' Net unit price = (line total − VAT) / quantity. For example, Total 24, VAT 4
                    ' and Qty 2 give a price of 10.
                    dms.data("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount) = (dms.data("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount) - dms.data("PartsInvoice", PartsInvoiceFields.ProductVat, itemCount)) / dms.data("PartsInvoice", PartsInvoiceFields.ProductQuantity, itemCount)
                    'Set Retail=Price if Price>Retail
                    If dms.datanumeric("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount) > dms.datanumeric("PartsInvoice", PartsInvoiceFields.ProductRetail, itemCount) Then
                        ' If that price exceeds retail, retail is raised to match, so retail is
                        ' never below price.
                        dms.datanumeric("PartsInvoice", PartsInvoiceFields.ProductRetail, itemCount) = dms.datanumeric("PartsInvoice", PartsInvoiceFields.ProductPrice, itemCount)
                    End If
                End If

                dms.data("PartsInvoice", PartsInvoiceFields.ProductVatRate, itemCount) = datRow.Item("VatRate")
                dms.data("PartsInvoice", PartsInvoiceFields.BinLocation, itemCount) = datRow.Item("BinLocation")
                ' The OriginalInvNo and Note columns may not exist in the table; the empty Catch
                ' leaves those fields blank and carries on.
                Try
                    dms.data("PartsInvoice", PartsInvoiceFields.OriginalInvNo, itemCount) = datRow.Item("OriginalInvNo")
                Catch
                End Try
                Try
                    dms.data("PartsInvoice", PartsInvoiceFields.ProductNote, itemCount) = datRow.Item("Note")
                Catch ex As Exception
                End Try
            Next

            dms.data("PartsInvoice", PartsInvoiceFields.BranchNo) = dmsuser.BranchNo
            dms.data("PartsInvoice", PartsInvoiceFields.StaffNo) = dmsuser.StaffNo

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, ".LoadInvoiceData", F_SUB.Split(am))
            WriteDiagnostics("in LoadInvoiceData")

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the invoice lines, sends the record to WIN.PARTS.LOYALTY.POINTS.CALCULATE, and
    ''' copies the returned balance into LoyaltyPointsAvailable for the payment dialog.
    ''' </summary>
    Private Sub CalculateLoyaltyPointsAvailable()
        Dim methodName As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim F_SUB As String = "Enter " & methodName & "()"
        LoadInvoiceData()

        Try
            dms.CreateRecordOnly("Points")
            dms.record("Points") = dms.CallProg("WIN.PARTS.LOYALTY.POINTS.CALCULATE", dms.record("PartsInvoice"))
            dms.data("PartsInvoice", PartsInvoiceFields.LoyaltyPointsAvailable) = dms.data("Points", LoyaltyGames.LoyaltyPointsBalance)
        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, "." & methodName, F_SUB.Split(am))
            WriteDiagnostics("in " & methodName)

        End Try


    End Sub


    ''' <summary>
    ''' Stores the invoice type, disables all five completion controls, then enables only the one
    ''' that matches the type. For example, "3" leaves just BtnWorkshop2 enabled.
    ''' </summary>
    Private Sub setInvoiceType(Type As String)
        Dim methodName As String = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim F_SUB As String = "Enter " & methodName & "()"

        Try

            dms.data("PartsInvoice", PartsInvoiceFields.InvoiceType) = Type

            Me.BtnCompleteCustomer2.Enabled = False
            Me.BtnCompleteReceipt2.Enabled = False
            Me.BtnCompleteTransfer2.Enabled = False
            Me.BtnWorkshop2.Enabled = False
            Me.BarButtonItem1.Enabled = False

            Select Case Type

                Case "1"

                    ' Type "1" always allows a customer invoice. A receipt is also allowed only
                    ' when no customer is set and _bookedOut is False.
                    If dms.data("PartsInvoice", PartsInvoiceFields.CustomerMainId, 1) = "" And _bookedOut = False Then
                        Me.BtnCompleteReceipt2.Enabled = True
                    End If
                    Me.BtnCompleteCustomer2.Enabled = True

                Case "3"
                    Me.BtnWorkshop2.Enabled = True

                Case "2"
                    Me.BarButtonItem1.Enabled = True

                Case "5"
                    Me.BtnCompleteReceipt2.Enabled = True

                Case "4"
                    Me.BtnCompleteTransfer2.Enabled = True

                ' Any other type falls back to allowing a receipt.
                Case Else
                    Me.BtnCompleteReceipt2.Enabled = True

            End Select

        Catch p_e As Exception

            F_SUB &= am & "Error: " & p_e.Message
            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            LogMemberEvents(CLSID, "." & methodName, F_SUB.Split(am))
            WriteDiagnostics("in " & methodName)

        End Try

    End Sub

    ''' <summary>
    ''' Sends the invoice to the server and returns the invoice number from result field 2, or an
    ''' empty string when the server rejects it. A successful result also updates _invoiceNo,
    ''' _localOrderNo and the total shown on screen.
    ''' </summary>
    Private Function CreateInvoice() As String
        Dim methodName As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        Try
            WriteDiagnostics("Creating Invoice...")

            dms.CreateRecordOnly("Result")
            ' Branch and quote reference are stamped just before posting, so they hold even if the
            ' caller changed the record.
            dms.data("PartsInvoice", PartsInvoiceFields.BranchNo) = dmsuser.BranchNo
            dms.data("PartsInvoice", PartsInvoiceFields.QuoteRef) = _QuoteRef
            dms.record("Result") = dms.CallProg("WIN.PARTS.INVOICE", dms.record("PartsInvoice"))

            ' A result field 1 of "1" means success; otherwise field 2 holds the server's message
            ' rather than a number.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), vbExclamation, "Parts Invoice")
                Return VBNullString
            End If

            ' The local order number is overwritten only when the server sends one.
            If dms.data("Result", 3, 0, 0) <> VBNullString Then _localOrderNo = dms.data("Result", 3, 0, 0)

            _invoiceNo = dms.data("Result", 2, 0, 0)
            WriteDiagnostics("InvoiceNo=" & _invoiceNo)
            ' The on-screen total is refreshed from result field 4, so it shows the amount the
            ' server invoiced.
            TxtTotal.Text = dms.datamr2("Result", 4)

            Return dms.data("Result", 2, 0, 0)

        Catch p_e As Exception

            LogException(New DmsNavigatorException(p_e.Message, p_e, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod.Name))
            Throw

        Finally
            WriteDiagnostics("in " & methodName)

        End Try

    End Function

#End Region

End Class
