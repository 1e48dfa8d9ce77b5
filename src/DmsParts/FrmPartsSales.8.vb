' This partial form drives the parts point-of-sale actions. It adds kits, carriage charges and
' part-exchange awnings as sale lines, and routes toolbar clicks and function keys to the
' customer, job, search and sale-completion routines. It also reports how long the user has been
' idle. Data moves through named dms records such as "Part", "PartDetail", "PartsInvoice", "Kit"
' and "Result", which are filled field by field before AddPart or a server program called through
' dms.CallProg reads them. Routines that send the invoice out call LoadInvoiceData first and
' ReloadTableFromInvoice once "PartsInvoice" has been changed or replaced.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports JalriTo
Imports DorleVo
Imports EvlaTo
Imports MinoZa
Imports PrilaTec
Imports QualaVel
Imports Navigator.Core.Common

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Adds Qty copies of a kit; each pass fetches the kit afresh through WIN.PARTS.GET.KIT. If kit
    ''' field 26 names a single part, that part is added once; otherwise every component part is
    ''' added. In EPOS mode a balancing line from field 27 may follow. Price is not read by this
    ''' code.
    ''' </summary>
    Private Sub AddKit(ByVal KitNo As String, ByVal Qty As Integer, ByVal Price As String)
        ' METHODNAME labels the log entry and diagnostics, and ErrString collects messages
        ' separated by clsDmsData.AM so they can be split into separate log entries in Finally.
        Dim METHODNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim ErrString As String = $"Enter {METHODNAME}()"

        Try
            ' A Qty of zero or less skips the loop, so nothing is added.
            For count As Integer = 1 To Qty

                ' create new kit record
                dms.CreateRecordOnly("Kit")
                ' get kit details
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = KitNo
                dms.data("tmp", 2, 0, 0) = "1"
                dms.data("tmp", 3, 0, 0) = "1"
                ' The server result replaces the whole "Kit" record. The request carries KitNo in
                ' field 1 and "1" in fields 2 and 3.
                dms.record("Kit") = dms.CallProg("WIN.PARTS.GET.KIT", dms.record("tmp"))
                ' Sums the AddPart results after CInt, which rounds each one to a whole number, so
                ' 12.6 counts as 13. A non-numeric result throws, which is logged and rethrown
                ' below.
                Dim PartsTotal As Integer = 0


                ' A non-empty field 26 makes the kit one part number, and the component list in
                ' field 2 is then ignored.
                If dms.data("Kit", 26, 0, 0) <> "" Then

                    'load part into Part record
                    dms.resetrecord("Part")
                    dms.data("Part", 1, 0, 0) = dms.data("Kit", 26, 0, 0)
                    LoadPart(False)
                    ' Each kit copy adds this part once; the outer loop supplies the kit quantity.
                    dms.data("Part", 3, 0, 0) = 1
                    'add part
                    PartsTotal += CInt(AddPart())
                Else

                    ' Field 2 holds the component part numbers, and field 3 at the same position
                    ' holds each one's quantity. For example, parts A,B with quantities 2,1 give
                    ' two lines of 2 and 1.
                    For partCount As Integer = 1 To dms.Dcount("Kit", 2, 0)
                        'load part into Part record
                        dms.resetrecord("Part")
                        dms.data("Part", 1, 0, 0) = dms.data("Kit", 2, partCount, 0)
                        LoadPart(False)
                        dms.data("Part", 3, 0, 0) = dms.data("Kit", 3, partCount, 0)
                        ' add part
                        PartsTotal += CInt(AddPart())
                    Next

                End If

                ' add labour and kit ID record

                If _epos AndAlso dms.data("Kit", 27, 0, 0) <> "" Then

                    'load part into Part record
                    dms.resetrecord("Part")
                    ' The line price is kit total (field 31) minus the summed component results,
                    ' so the kit adds up to its total. For example, 120 - 95 = 25. If the
                    ' components exceed the total, the line is negative.
                    dms.data("Part", 1, 0, 0) = dms.data("Kit", 27, 0, 0)
                    LoadPart(False)
                    ' Cleared after LoadPart has run, so the empty value is what AddPart sees for
                    ' this line.
                    dms.data("PartDetail", 32, 0, 0) = ""
                    dms.data("Part", 3, 0, 0) = "1"
                    dms.datanumeric("Part", 6, 0, 0) = dms.datanumeric("Kit", 31, 0, 0) - PartsTotal

                    ' This result is not added to PartsTotal, because the balancing line closes
                    ' the kit.
                    AddPart()
                End If


            Next
        Catch ex As Exception
            ' Appends the error so the Finally log records it, then rethrows so the caller still
            ' sees the failure.
            ErrString &= (clsDmsData.AM & "Error: " & ex.Message)
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            ' Runs on success and on failure; splitting on AM turns the entry text and any error
            ' into separate log entries.
            LogMemberEvents(CLSID, "." & METHODNAME, ErrString.Split(clsDmsData.AM))
            WriteDiagnostics($"in {METHODNAME}")
        End Try
    End Sub

#Region "Menu Options"


#End Region


#Region "Menu Click"

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInfo.Click
        ' The links dialog receives the current "PartDetail" record.
        Using screen As New frmShowLinks(dms.record("PartDetail"))
            screen.ShowDialog()
        End Using
    End Sub


    Private Sub btnCompleteTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CompleteTransfer()
    End Sub


    ''' <summary>
    ''' Turns the current sale into a branch transfer request. The outcome is read from "Result":
    ''' field 1 "1" means success, and field 2 then holds either a confirmed document number or
    ''' nothing, meaning authorisation is pending. On failure, field 2 holds the message.
    ''' </summary>
    Private Sub CompleteTransfer()
        ' Brings "PartsInvoice" up to date before field 28 is read for the dialog.
        LoadInvoiceData()

        Using screen As New frmConfirmTransfer()
        ' Prefills the target branch only when the invoice already has one.
        If dms.data("PartsInvoice", 28, 0, 0) <> "" Then
            screen.BranchNo = dms.data("PartsInvoice", 28, 0, 0)
        End If
        If screen.ShowDialog() = DialogResult.OK Then
            ' The invoice type and the dialog's branch and notes are written before the record is
            ' reloaded and sent to the server.
            setInvoiceType(4)
            dms.data("PartsInvoice", 28, 0, 0) = screen.BranchNo
            dms.data("PartsInvoice", 30, 0, 0) = screen.Notes
            ReloadTableFromInvoice()

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.PARTS.TRANSFER.REQUEST", dms.record("PartsInvoice"))
            ' Any value other than "1" is a failure. Exit Sub still disposes the dialog through
            ' Using, and the screen is left as it was so the user can retry.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Transfer Request Failed")
                Exit Sub
            End If
            ' A non-empty field 2 after success is the confirmed document's number, which is
            ' fetched as an "INVOICE" document.
            If dms.data("Result", 2, 0, 0) <> "" Then
                ' a confirmed record has been created
                Dim dmsfunc As New DmsObjects.Functions
                dmsfunc.GetDocument("INVOICE", dms.data("Result", 2, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
                clsDmsData.DmsMsgbox("Transfer Complete!", MsgBoxStyle.Information, "Parts Transfer")
            Else
                clsDmsData.DmsMsgbox("Transfer Request made" & vbCrLf & "This will require authorising by the receiving branch before" & vbCrLf & "Confirming the transfer.  These functions are available in the Parts/Retail Managers Toolkits", MsgBoxStyle.Information, "Transfer")
            End If
            ' A form opened for an order number closes; otherwise it is reset for the next sale.
            If _orderNo <> "" Then
                Me.Close()
            Else
                ResetScreen()
            End If
        End If
        End Using
    End Sub


#End Region

    Private Sub mnuTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CompleteTransfer()
    End Sub


    ''' <summary>
    ''' Adds a carriage line for the amount the user types. A blank entry cancels silently, and a
    ''' non-numeric entry only warns. StandardVatRate is multiplied by 100 into PartDetail field 6,
    ''' so a parameter of 0.2 gives 20.
    ''' </summary>
    Private Sub CarriageCharge()

        Dim carriage As String
        carriage = dms.InputBox("Carriage", "Carriage Charge", "")
        If carriage = "" Then
            Exit Sub
        End If
        If IsNumeric(carriage) = False Then
            clsDmsData.DmsMsgbox("Must be numeric!", MsgBoxStyle.Exclamation, "Carriage Charge")
            Exit Sub
        End If
        ' In EPOS mode the amount is treated as VAT-inclusive and the net price is worked back
        ' from it. Otherwise it is treated as net and the gross price is worked forward.
        If _epos Then
            ' add as part
            dms.resetrecord("Part")
            ' add part line
            dms.data("PartDetail", 1, 0, 0) = 1 ' quantity
            dms.data("PartDetail", 2, 0, 0) = "CARRIAGE"
            dms.data("PartDetail", 3, 0, 0) = "CARRIAGE CHARGE"
            dms.datamr2("Part", 6, 0, 0) = carriage
            dms.data("PartDetail", 6, 0, 0) = CDec(dmsuser.Parameter("StandardVatRate")) * 100
            ' Net = gross × 100 / (rate + 100). For example, 12 at a rate of 20 gives 12 × 100 /
            ' 120 = 10.
            dms.datanumeric("PartDetail", 4, 0, 0) = dms.datanumeric("Part", 6, 0, 0) * (100 / (CDec(dms.data("PartDetail", 6, 0, 0)) + 100))
            dms.data("PartDetail", 5, 0, 0) = dms.data("PartDetail", 4, 0, 0)

            dms.data("PartDetail", 7, 0, 0) = "CARRIAGE" ' part source
            dms.data("PartDetail", 10, 0, 0) = 999 ' redprint to terminal
            dms.data("PartDetail", 15, 0, 0) = 0
            dms.data("PartDetail", 16, 0, 0) = 0
            dms.data("PartDetail", 17, 0, 0) = 0
            dms.data("PartDetail", 18, 0, 0) = 0

            dms.data("Part", 1, 0, 0) = "CARRIAGE"
            dms.data("Part", 3, 0, 0) = "1"
            ' Part field 4 takes the net price, and field 2 takes the description from
            ' "PartDetail".
            dms.data("Part", 4, 0, 0) = dms.data("PartDetail", 5, 0, 0)
            dms.data("Part", 2, 0, 0) = dms.data("PartDetail", 3, 0, 0)

            AddPart()
        Else
            ' add as part
            dms.resetrecord("PartDetail")
            ' add part line
            dms.data("PartDetail", 1, 0, 0) = 1 ' quantity
            dms.data("PartDetail", 2, 0, 0) = "CARRIAGE"
            dms.data("PartDetail", 3, 0, 0) = "CARRIAGE CHARGE"
            dms.datamr2("PartDetail", 4, 0, 0) = carriage
            dms.datamr2("PartDetail", 5, 0, 0) = carriage
            dms.data("PartDetail", 7, 0, 0) = "CARRIAGE" ' part source
            dms.data("PartDetail", 6, 0, 0) = CDec(dmsuser.Parameter("StandardVatRate")) * 100
            dms.data("PartDetail", 10, 0, 0) = 999 ' redprint to terminal
            dms.data("PartDetail", 15, 0, 0) = 0
            dms.data("PartDetail", 16, 0, 0) = 0
            dms.data("PartDetail", 17, 0, 0) = 0
            dms.data("PartDetail", 18, 0, 0) = 0

            dms.resetrecord("Part")
            dms.data("Part", 1, 0, 0) = "CARRIAGE"
            dms.data("Part", 3, 0, 0) = "1"
            dms.data("Part", 4, 0, 0) = dms.data("PartDetail", 5, 0, 0)
            dms.data("Part", 2, 0, 0) = dms.data("PartDetail", 3, 0, 0)
            ' Gross = net × (100 + rate) / 100. For example, 10 at a rate of 20 gives 12, stored
            ' in Part field 6.
            dms.datanumeric("Part", 6, 0, 0) = (dms.datanumeric("Part", 4, 0, 0) * (100 + CDec(dms.data("PartDetail", 6, 0, 0))) / 100)
            AddPart()
        End If
    End Sub


    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using screen As New frmPrintBarCode
            screen.ShowDialog()
        End Using
    End Sub

    Private Sub mnuCheckGroupStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using screen As New frmPartsCheckGroupStock()
            screen.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' These toolbar handlers call the same routines as the function keys in frmPartsSales_KeyUp.
    ''' </summary>
    Private Sub btnCompleteCustomer2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCompleteCustomer2.ItemClick
        CompleteCustomer()
    End Sub

    Private Sub btnWorkshop2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnWorkshop2.ItemClick
        CompleteWorkshop()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        CompleteVehicleSale()
    End Sub

    Private Sub btnCompleteTransfer2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCompleteTransfer2.ItemClick
        CompleteTransfer()
    End Sub

    Private Sub btnCompleteReceipt2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCompleteReceipt2.ItemClick
        CompleteReceipt()
    End Sub

    Private Sub btnBottomLinePrice2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnBottomLinePrice2.ItemClick
        BottomLineDiscount()
    End Sub

    ''' <summary>
    ''' Opens the bottom-line discount dialog on the current invoice together with the EPOS and
    ''' credit-override flags. Only when OK is clicked is "PartsInvoice" replaced with the dialog's
    ''' edited copy and the screen reloaded; otherwise the invoice is left as LoadInvoiceData
    ''' refreshed it.
    ''' </summary>
    Private Sub BottomLineDiscount()
        LoadInvoiceData()

        Using screen As New frmPartsSalesBottomLineDiscount(dms.record("PartsInvoice"), _epos, _creditOverride)
            screen.ShowDialog()
            If screen._OKClicked Then
                ' update the discount

                dms.record("PartsInvoice") = screen.PartsInvoice

                ReloadTableFromInvoice()
            End If
        End Using
    End Sub

    Private Sub btnSpecialOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSpecialOrder.ItemClick
        SpecialOrder()
    End Sub

    Private Sub btnOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnOrders.ItemClick
        viewOrders()
    End Sub

    Private Sub btnCreditExchange_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCreditExchange.ItemClick
        CreditExchangeUnit()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ReverseInvoice()
    End Sub

    ''' <summary>
    ''' Adds the chosen awning as an exchange line at zero VAT, with its price used as both net and
    ''' gross.
    ''' </summary>
    Private Sub btnPxAwning_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnPxAwning.ItemClick
        Using screen As New frmPxAwning()
        If screen.ShowDialog() = DialogResult.OK Then

            dms.resetrecord("PartDetail")
            dms.data("PartDetail", 1, 0, 0) = 1 ' quantity
            dms.data("PartDetail", 2, 0, 0) = screen.PartNo

            dms.data("PartDetail", 3, 0, 0) = screen.Description

            dms.datamr2("PartDetail", 4, 0, 0) = screen.Price
            dms.datamr2("PartDetail", 5, 0, 0) = screen.Price
            dms.data("PartDetail", 6, 0, 0) = 0 ' VAT RATE = 0 itsavatexchange
            dms.data("PartDetail", 7, 0, 0) = "EXCHANGE" ' part source
            dms.data("PartDetail", 10, 0, 0) = "0" ' no redprint
            dms.data("PartDetail", 15, 0, 0) = 0
            dms.data("PartDetail", 16, 0, 0) = 0
            dms.data("PartDetail", 17, 0, 0) = 0
            dms.data("PartDetail", 18, 0, 0) = 0

            dms.resetrecord("Part")
            dms.data("Part", 1, 0, 0) = screen.PartNo
            ' The Part quantity is "-1", so the awning goes in as a negative line, while
            ' PartDetail field 1 stays 1.
            dms.data("Part", 3, 0, 0) = "-1"
            dms.data("Part", 4, 0, 0) = dms.data("PartDetail", 5, 0, 0)
            dms.data("Part", 2, 0, 0) = dms.data("PartDetail", 3, 0, 0)
            dms.datanumeric("Part", 6, 0, 0) = dms.datanumeric("Part", 4, 0, 0)
            AddPart()
        End If
        End Using
    End Sub

    Private Sub btnSelectCustomer2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSelectCustomer2.ItemClick
        SelectCustomer()
    End Sub

    ''' <summary>
    ''' Attaches a customer to the invoice, or shows the one already attached. Workshop,
    ''' vehicle-sale and transfer completion are disabled first. With UpdateUI set, an existing
    ''' customer is only assigned by id rather than displayed, and the search step is skipped.
    ''' </summary>
    Private Sub SelectCustomer(Optional ByVal UpdateUI As Boolean = False)

        Dim screen As New Customer
        BtnWorkshop2.Enabled = False
        BarButtonItem1.Enabled = False
        BtnCompleteTransfer2.Enabled = False

        ' add a customer
        If dms.data("PartsInvoice", 25, 1, 0) <> "" Then
            If UpdateUI Then
                screen.CustomerId = dms.data("PartsInvoice", 25, 1, 0)
            Else
                screen.DisplayCustomer(dms.data("PartsInvoice", 25, 1, 0), True, "")
            End If
            If IsQuotation Then
                Me.Text = "Parts E.P.O.S - Quotation to " & screen.CustomerName
            Else
                Me.Text = "Parts E.P.O.S - Sale to " & screen.CustomerName
            End If
            ' check for a parts profile
            dms.createrecord("PartsSalesProfile", "CUSTOMERS.PROFILE.PARTS", screen.CustomerMainId)
            ' The profile's field 1 is a position in field 1 of PROFILE.TABLES "P1". For example,
            ' 3 appends the third value in brackets. CInt needs it to be numeric.
            If dms.data("PartsSalesProfile", 1, 0, 0) <> "" Then
                dms.createrecord("PartsProfile", "PROFILE.TABLES", "P1")
                Me.Text &= " [" & dms.data("PartsProfile", 1, CInt(dms.data("PartsSalesProfile", 1, 0, 0)), 0) & "]"
            End If
            ' Only the customer profile record is released; "PartsProfile" stays loaded.
            dms.ReleaseRecord("PartsSalesProfile")
            Exit Sub
        End If

        ' check for customers with no cars

        If UpdateUI = False AndAlso screen.SearchCustomerNoVehicle() = "" Then
            ' A cancelled search re-enables workshop and vehicle sale, but transfer stays
            ' disabled.
            BtnWorkshop2.Enabled = True
            BarButtonItem1.Enabled = True
            Exit Sub
        End If

        dms.CreateRecordOnly("CustomerCreditCheck")
        dms.data("CustomerCreditCheck", 1, 0, 0) = screen.CustomerMainId
        dms.data("CustomerCreditCheck", 2, 0, 0) = dmsuser.BranchNo
        dms.record("CustomerCreditCheck") = dms.CallProg("WIN.CUSTOMER.CREDIT.CHECK", dms.record("CustomerCreditCheck"))


        ' A failed credit check only warns, and the customer is still attached.
        If dms.data("CustomerCreditCheck", 1, 0, 0) <> "1" Then
            clsDmsData.DmsMsgbox(dms.data("CustomerCreditCheck", 2, 0, 0), MsgBoxStyle.Exclamation, "Customer Credit Check")
        End If
        Me.Text = "Parts E.P.O.S - Sale to " & screen.CustomerName
        ' check for a parts profile
        dms.createrecord("PartsSalesProfile", "CUSTOMERS.PROFILE.PARTS", screen.CustomerMainId)
        If dms.data("PartsSalesProfile", 1, 0, 0) <> "" Then
            dms.createrecord("PartsProfile", "PROFILE.TABLES", "P1")
            Me.Text &= " [" & dms.data("PartsProfile", 1, CInt(dms.data("PartsSalesProfile", 1, 0, 0)), 0) & "]"
        End If
        dms.ReleaseRecord("PartsSalesProfile")
        If dms.data("CustomerCreditCheck", 3, 0, 0) <> "" Then
            ' The available credit is appended only when the check returned a figure in field 3.
            Me.Text &= " (Credit Available: £" & dms.datamr2("CustomerCreditCheck", 3, 0, 0) & ")"
        End If

        ' Value 1 of field 25 holds the customer id and value 2 is set to "1" before the invoice
        ' goes to the server.
        dms.data("PartsInvoice", 25, 1, 0) = screen.CustomerMainId
        dms.data("PartsInvoice", 25, 2, 0) = "1"
        LoadInvoiceData()
        dms.CreateRecordOnly("tmpPartsInvoice")
        ' The invoice is sent from a copy because the server's reply replaces "PartsInvoice"
        ' wholesale.
        dms.record("tmpPartsInvoice") = dms.record("PartsInvoice")
        dms.record("PartsInvoice") = dms.CallProg("WIN.PARTS.INVOICE.SELECTCUSTOMER", dms.record("tmpPartsInvoice"))

        ReloadTableFromInvoice()
        BtnSelectCustomer2.Caption = "View Customer (F4)"
        TxtPartNo.Focus()

    End Sub

    Private Sub btnSelectJob2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSelectJob2.ItemClick
        SelectJob()
    End Sub

    ''' <summary>
    ''' Locks the non-workshop completion buttons while a job is chosen. An empty result from the
    ''' job search means cancelled, and the buttons are unlocked again.
    ''' </summary>
    Private Sub SelectJob()
        BtnCompleteCustomer2.Enabled = False
        BarButtonItem1.Enabled = False
        BtnCompleteReceipt2.Enabled = False
        BtnCompleteTransfer2.Enabled = False
        Dim selected = JobCard.SearchAllJobs

        If selected <> "" Then
            setJob(selected)
        Else

            BtnCompleteCustomer2.Enabled = True
            BarButtonItem1.Enabled = True
            BtnCompleteReceipt2.Enabled = True
            BtnCompleteTransfer2.Enabled = True
        End If
    End Sub


    Private Sub btnCancelSale_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCancelSale.ItemClick
        CancelInvoice()
    End Sub


    Private Sub CancelInvoice()
        ' The button is hidden for users with the PartLocations privilege whether or not they
        ' confirm the cancel.
        If dmsuser.HasPrivilege(IPrivilegeType.PartLocations) Then
            DmsButton2.Visible = False
        End If
        If clsDmsData.DmsMsgbox("Cancel Sale?", MsgBoxStyle.YesNo, "Cancel Sale") = MsgBoxResult.Yes Then
            ' Confirming discards the sale and clears the active order cancellation flag.
            ResetScreen()
            _ActiveOrderCancellation = False
        End If
    End Sub

    Private Sub btnLogout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnLogout.ItemClick
        partSalesLogout()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' The timer is stopped before the form closes.
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub btnVanDelivery_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnVanDelivery.ItemClick
        PrintVanSheets()

    End Sub


    Private Sub btnPrePickReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnPrePickReport.ItemClick
        Using screen As New frmPrePickReport
            screen.ShowDialog()

            ' Choosing a job discards the current sale before that job is loaded.
            If screen.JobNo <> "" Then
                ResetScreen()
                setJob(screen.JobNo)
            End If
        End Using
    End Sub

    Private Sub btnQty2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnQty2.ItemClick
        ChangeQty()
    End Sub

    ''' <summary>
    ''' Any non-numeric entry, including blank, becomes 1. When PartDetail field 40 is zero, CInt
    ''' rounds to a whole number (2.6 becomes 3); otherwise the text is stored as typed. A
    ''' conversion overflow falls back to 1 before CheckNegative runs.
    ''' </summary>
    Private Sub ChangeQty()
        Dim quantity As String = dms.InputBox("Qty", "Enter Sale Quantity", "")
        If IsNumeric(quantity) = False Then
            quantity = 1
        End If
        Try
            If dms.datanumeric("PartDetail", 40, 0, 0) = 0 Then
                dms.data("Part", 3, 0, 0) = CInt(quantity)
            Else
                dms.data("Part", 3, 0, 0) = quantity
            End If
        Catch
            dms.data("Part", 3, 0, 0) = 1
        End Try
        CheckNegative()
        setFocus()
    End Sub


    Private Sub btnPrice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnPrice.ItemClick
        UpdatePrice()
        setFocus()
    End Sub

    Private Sub btnSearch2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSearch2.ItemClick
        SearchPart()
    End Sub

    ''' <summary>
    ''' On OK the chosen part is loaded and focus moves to the add button; on cancel, focus returns
    ''' to the part number box.
    ''' </summary>
    Private Sub SearchPart()
        Using screen As New frmSearchPart
            If screen.ShowDialog() = DialogResult.OK Then
                dms.data("Part", 1, 0, 0) = screen.PartNo
                LoadPart(False)
                BtnAddPart.Focus()
            Else
                TxtPartNo.Focus()
            End If
        End Using
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        SearchPart()
    End Sub

    Private Sub btnAddPart2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnAddPart2.ItemClick
        AddPart()
    End Sub

    Private Sub btnVrmLookup2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnVrmLookup2.ItemClick
        SelectVrm()

    End Sub

    Private Sub SelectVrm()
        ' The VRM tab is added only if absent. When it is already present, the selected tab is not
        ' changed.
        For Each screen As DevExpress.XtraTab.XtraTabPage In TabControl1.TabPages
            If screen Is TabVRM Then
                Exit Sub
            End If
        Next
        TabControl1.TabPages.Add(TabVRM)
        TabControl1.SelectedTabPage = TabVRM
    End Sub

    Private Sub btnPrintBarCode_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnPrintBarCode.ItemClick
        Using screen As New frmPrintBarCode
            screen.ShowDialog()
        End Using
    End Sub

    Private Sub btnCheckGroupStock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCheckGroupStock.ItemClick
        Using screen As New frmPartsCheckGroupStock()
            screen.ShowDialog()
        End Using
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' Pages are matched by name; having no page selected is ignored. LoadPickListItems
            ' reports its own errors.
            If TabControl1.SelectedTabPage.Name = "TabPickList" Then
                LoadPickListItems()
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Function-key shortcuts. F1 stores the typed quantity as entered, without the field 40
    ''' rounding or the CheckNegative call that ChangeQty makes.
    ''' </summary>
    Private Sub frmPartsSales_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F1
                Dim quantity As String = dms.InputBox("Qty", "Enter Sale Quantity", "")
                If IsNumeric(quantity) = False Then
                    quantity = 1
                End If
                dms.data("Part", 3, 0, 0) = quantity
                setFocus()
            Case Keys.F2
                UpdatePrice()
                setFocus()
            Case Keys.F3
                AddPart()
            Case Keys.F4
                If e.Shift Then
                    SelectJob()
                Else
                    SelectCustomer()
                End If
            Case Keys.F5
                If e.Shift Then
                    SelectVrm()
                Else
                    CancelInvoice()
                End If
            Case Keys.F6
                BottomLineDiscount()
            Case Keys.F7
                SearchPart()
            Case Keys.F8
                CompleteCustomer()
            Case Keys.F9
                ' F9 checks the workshop button's enabled state, while the other keys call their
                ' routines directly.
                If BtnWorkshop2.Enabled Then CompleteWorkshop()
            Case Keys.F10
                CompleteVehicleSale()
            Case Keys.F11
                CompleteTransfer()
            Case Keys.F12
                If e.Shift Then
                    CompleteMailOrder()
                Else
                    CompleteReceipt()
                End If
        End Select
    End Sub


    Private Sub btnCarriageCharge_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCarriageCharge.ItemClick
        CarriageCharge()
    End Sub


#Region "Idle Timer"

    ''' <summary>
    ''' Seconds since the last keyboard or mouse input, taken from GetLastInputInfo. For example,
    ''' TickCount 125400 and dwTime 120000 give 5.4, which CInt rounds to 5. If the call fails, the
    ''' result is 0.
    ''' </summary>
    Public ReadOnly Property IdleTime() As Integer
        Get

            Dim LastUserActivityTime As Integer
            Dim lii As LASTINPUTINFO = New LASTINPUTINFO()
            ' The call requires cbSize to hold the structure's size before it reads the structure.
            lii.cbSize = Marshal.SizeOf(lii)

            If GetLastInputInfo(lii) Then
                LastUserActivityTime = CInt((Environment.TickCount - lii.dwTime) / 1000)
            Else
                LastUserActivityTime = 0
            End If

            Return LastUserActivityTime

        End Get
    End Property

#End Region

    Private Sub btnMailOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnMailOrder.ItemClick
        CompleteMailOrder()
    End Sub

    Private Sub btnMailOrderProcessing_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnMailOrderProcessing.ItemClick
        MailOrderProcessing()
    End Sub

    ''' <summary>
    ''' Shows the mail order processing dialog modally; nothing is read back from it.
    ''' </summary>
    Private Sub MailOrderProcessing()
        Using frm As New frmRetailMailOrderProcessing
            frm.ShowDialog()
        End Using

    End Sub

End Class
