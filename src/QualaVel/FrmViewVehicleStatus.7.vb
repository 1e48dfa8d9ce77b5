' Provides part of the vehicle status form: it gates ribbon items and buttons by per-option access
' flags, fills the preparation and stock plan tables from the "Vehicle" record, and opens the
' customer, sales order and invoice screens. Edits are kept in the "Vehicle" record and compared
' with its "VehicleBak" copy. UpdateData sends only the changed fields to WIN.VEHICLE.UPDATE.
' ViewOrder and CreateInvoice call UpdateData before opening another screen, so that screen sees
' saved data. They call PopulateData afterwards to reload the form with whatever that screen
' changed.
Imports DevExpress.XtraScheduler
Imports System.ComponentModel
Imports TalvoTia
Imports DorleVo
Imports System.Web.Services.Description
Imports JalriTo
Imports DmsObjects
Imports EvlaTo
Imports GalnoTra.AccountClass
Imports GalnoTra.ManualTransactions
Imports PrilaTec
Imports PrilaTec.JobCardClass
Imports QualaVel.VehicleClass
Imports QualaVel.VehicleFunctions
Imports QualaVel.VehicleMethods


Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Tabs are set before any flag is read. Each option is read from row 3 of "VehicleOptions",
    ''' with the option number as the third argument. Only the exact string "1" grants access; any
    ''' other value, including an empty one, disables the item.
    ''' </summary>
    Private Sub SetCustomVehiclePermissions()
        SetTabs()

        'Accept Deal
        Dim acceptDealAccess = dms.get_data("VehicleOptions", 3, 1, 0)
        ' Some allowed items are also forced to Always visible, so they appear even if they were
        ' hidden beforehand. Other items only have Enabled changed and keep whatever visibility
        ' they already had.
        If acceptDealAccess <> "1" Then
            rMnuAccept.Enabled = False
        Else
            rMnuAccept.Enabled = True
            rMnuAccept.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        'Reg No
        Dim regNoAccess = dms.get_data("VehicleOptions", 3, 2, 0)
        ' There is no else branch, so when this access is granted the registration controls keep
        ' their current enabled state rather than being switched on here.
        If regNoAccess <> "1" Then
            rMnuAllocateReg.Enabled = False
            DmsTextBox15.Enabled = False
            txtRegNo.Enabled = False
            btnRemoveReg2.Enabled = False
        End If

        'Deliver
        Dim deliverAccess = dms.get_data("VehicleOptions", 3, 3, 0)
        If deliverAccess <> "1" Then
            rMnuDeliver.Enabled = False
        Else
            rMnuDeliver.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            rMnuDeliver.Enabled = True
        End If

        'Close Deal
        Dim closeDealAccess = dms.get_data("VehicleOptions", 3, 4, 0)
        If closeDealAccess <> "1" Then
            rmnuCloseDeal.Enabled = False
        Else
            rmnuCloseDeal.Enabled = True
        End If

        'Dealer Transfer
        Dim dealerTransferAccess = dms.get_data("VehicleOptions", 3, 5, 0)
        If dealerTransferAccess <> "1" Then
            rmnuDealerTransfer.Enabled = False
        Else
            rmnuDealerTransfer.Enabled = True
        End If

        'Create Workshop Job
        Dim createWorkshopJobAccess = dms.get_data("VehicleOptions", 3, 6, 0)
        If createWorkshopJobAccess <> "1" Then
            btnCreateWorkshopJob.Enabled = False
        Else
            btnCreateWorkshopJob.Enabled = True
        End If

        'Sales Orders
        Dim salesOrdersAccess = dms.get_data("VehicleOptions", 3, 7, 0)
        ' A single flag controls both creating and viewing sales orders.
        ' SetPrintSalesOrderFormVisibility later reads rmenuSalesOrder.Enabled, so this flag also
        ' gates printing.
        If salesOrdersAccess <> "1" Then
            rmenuSalesOrder.Enabled = False
            rmnuViewSalesOrder.Enabled = False

        Else
            rmenuSalesOrder.Enabled = True
            rmnuViewSalesOrder.Enabled = True

        End If
        'Cancel Sales Orders
        Dim cancelSalesOrdersAccess = dms.get_data("VehicleOptions", 3, 8, 0)
        If cancelSalesOrdersAccess <> "1" Then
            rmnuCancelOrder.Enabled = False

        Else
            rmnuCancelOrder.Enabled = True

        End If

        'Invoice
        Dim invoiceAccess = dms.get_data("VehicleOptions", 3, 9, 0)
        ' For invoices the flag is also stored as a Boolean in txtInvoiceDate.Tag, not in an
        ' Enabled property. Other code can read the access there.
        If invoiceAccess <> "1" Then
            rMnuInvoice.Enabled = False
            txtInvoiceDate.Tag = False
            btnViewInvoice2.Enabled = False
        Else
            rMnuInvoice.Enabled = True
            txtInvoiceDate.Tag = True
            btnViewInvoice2.Enabled = True
            btnViewInvoice2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        'Credit Invoice
        Dim creditInvoiceAccess = dms.get_data("VehicleOptions", 3, 10, 0)
        If creditInvoiceAccess <> "1" Then
        End If

        'Supplementary Invoice
        Dim supplementaryInvoiceAccess = dms.get_data("VehicleOptions", 3, 11, 0)
        ' Option 11 drives both the credit invoice item and the supplementary invoice item. Option
        ' 10 above leaves both items unchanged.
        If supplementaryInvoiceAccess <> "1" Then
            rmnuCreditInvoice.Enabled = False
            rmnuSupplementary.Enabled = False

        Else
            rmnuCreditInvoice.Enabled = True
            rmnuSupplementary.Enabled = True
        End If

        'Process trade sale
        Dim tradeSaleAccess = dms.get_data("VehicleOptions", 3, 12, 0)
        If tradeSaleAccess <> "1" Then
            rmnuProcessTradeSale.Enabled = False
        Else
            rmnuProcessTradeSale.Enabled = True
        End If

        'Configure split invoice
        Dim splitInvoiceAccess = dms.get_data("VehicleOptions", 3, 13, 0)
        If splitInvoiceAccess <> "1" Then
            rmnnuConfigureSplit.Enabled = False
        Else
            rmnnuConfigureSplit.Enabled = True
        End If

        'Post consignment deal
        Dim consignmentDealAccess = dms.get_data("VehicleOptions", 3, 14, 0)
        If consignmentDealAccess <> "1" Then
            rmnuPostConsignment.Enabled = False
        Else
            rmnuPostConsignment.Enabled = True
            rmnuPostConsignment.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        'Post Invoice from vehicle invoices
        Dim postInvoiceAccess = dms.get_data("VehicleOptions", 3, 15, 0)
        If postInvoiceAccess <> "1" Then
            rmnuPostInvoice.Enabled = False
        Else
            rmnuPostInvoice.Enabled = True
            rmnuPostInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        'Brand Bonus
        Dim brandBonusAccess = dms.get_data("VehicleOptions", 3, 16, 0)
        If brandBonusAccess <> "1" Then
            rmnuPostBonus.Enabled = False
        Else
            rmnuPostBonus.Enabled = True
        End If

        'Post Receipt from vehicle receipts screen
        Dim postReceiptAccess = dms.get_data("VehicleOptions", 3, 17, 0)
        If postReceiptAccess <> "1" Then
            rmnuPostReceipt.Enabled = False
        Else
            rmnuPostReceipt.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            rmnuPostReceipt.Enabled = True
        End If

        'Write down
        Dim writeDownAccess = dms.get_data("VehicleOptions", 3, 18, 0)
        If writeDownAccess <> "1" Then
            rmnuWriteDown.Enabled = False
        Else
            rmnuWriteDown.Enabled = True
        End If

        'View Invoice
        Dim viewInvoiceAccess = dms.get_data("VehicleOptions", 3, 19, 0)
        ' btnViewInvoice2 was already set by the invoice flag (option 9). This later check
        ' overwrites it, so option 19 alone decides its final enabled state.
        If viewInvoiceAccess <> "1" Then
            btnViewInvoice2.Enabled = False
        Else
            btnViewInvoice2.Enabled = True
            btnViewInvoice2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

        End If

        'View Statement of Account
        Dim viewStatementOfAccountAccess = dms.get_data("VehicleOptions", 3, 20, 0)
        If viewStatementOfAccountAccess <> "1" Then
            rmnuStatementofAccount.Enabled = False
        Else
            rmnuStatementofAccount.Enabled = True
        End If

        'View Cost Analysis
        Dim costAnalysisAccess = dms.get_data("VehicleOptions", 3, 21, 0)
        If costAnalysisAccess <> "1" Then
            rmnuCostsAnalysis.Enabled = False
        Else
            rmnuCostsAnalysis.Enabled = True
            rmnuCostsAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        'View Profit Analysis
        Dim profitAnalysisAccess = dms.get_data("VehicleOptions", 3, 22, 0)
        If profitAnalysisAccess <> "1" Then
            mnuViewProfitAnalysis.Enabled = False
        Else
            mnuViewProfitAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            mnuViewProfitAnalysis.Enabled = True
        End If


        'View Sales Sheet
        Dim viewSalesSheetAccess = dms.get_data("VehicleOptions", 3, 23, 0)
        If viewSalesSheetAccess <> "1" Then
            rmnuSalesSheet.Enabled = False
        Else
            rmnuSalesSheet.Enabled = True
        End If

        'View Appraisal
        Dim viewAppraisal = dms.get_data("VehicleOptions", 3, 24, 0)
        If viewAppraisal <> "1" Then
            btnPxViewAppraisal2.Enabled = False
            rmnuViewAppraisal.Enabled = False
        Else
            btnPxViewAppraisal2.Enabled = True
            btnPxViewAppraisal2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            rmnuViewAppraisal.Enabled = True
        End If

        'View Audit
        Dim viewAudit = dms.get_data("VehicleOptions", 3, 25, 0)
        If viewAudit <> "1" Then
            rmnuViewAudit.Enabled = False
        Else
            rmnuViewAudit.Enabled = True
        End If


        'Price Change
        Dim priceChangeAccess = dms.get_data("VehicleOptions", 3, 26, 0)
        ' When allowed, the price change button is shown. Clicking it (DmsButton1_Click) hides the
        ' button and reveals the txtSiv entry field.
        If priceChangeAccess <> "1" Then
            DmsButton1.Enabled = False
        Else
            DmsButton1.Enabled = True
            DmsButton1.Visible = True
        End If

        ' This runs after the post invoice flag (option 15). Whenever close deal is allowed, post
        ' invoice is enabled even if option 15 denied it.
        If rmnuCloseDeal.Enabled = True Then
            rmnuPostInvoice.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Pairs each tab with its ribbon page. There are seven pairs, from details through
    ''' advertising.
    ''' </summary>
    Private Sub SetTabs()
        SetTab(TabDetails, ribbonDetails)
        SetTab(TabSalesStatus, ribbonSalesStatus)
        SetTab(TabDebtors, ribbonDebtors)
        SetTab(TabPurchaseStatus, ribbonPurchase)
        SetTab(TabPdiPrep, RibbonPreparation)
        SetTab(TabPxDetails, ribbonPx)
        SetTab(tabAdvertising, ribbonPageAdvertising)


    End Sub

    ''' <summary>
    ''' The table is cleared and rebuilt on each call, so repeated calls do not duplicate rows.
    ''' Dates come from field 137 and amounts from field 138. Both are read at position (1, i), and
    ''' the count uses field 137.
    ''' </summary>
    Private Sub PopulateStockPlan()
        Try
            WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateStockPlan - Begin..", Nothing)
            With tblStockPlanPaymentSchedule


                .ClearTable()

                .Cols = 2
                .ColHeaderDesc(1) = "Date"
                .ColWidth(1) = 50

                .ColHeaderDesc(2) = "Amount"
                .ColWidth(2) = 50
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                ' If the count is zero the loop does not run and the table keeps only its headers.
                Dim c = dms.Dcount("Vehicle", 137, 1)
                For i = 1 To c

                    ' Errors are caught per row. A bad date or amount in one entry is logged and
                    ' skipped, and the remaining entries are still added.
                    Try
                        .AddRow({dms.dataDate("Vehicle", 137, 1, i), dms.datamr2("Vehicle", 138, 1, i)}, False, False)

                    Catch ex As Exception
                        WriteDiagnostics($"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateStockPlan - Error adding row: {ex.Message}", Nothing)
                    End Try

                Next
            End With


        Catch ex As Exception


            WriteDiagnostics($"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateStockPlan -  Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fills three tables in turn: jobs (fields 98 and 99), mechanical requirements (fields 103 and
    ''' 116) and non-mechanical preparation (fields 108 onward). Each row is read as value i of its
    ''' field. A failing row is logged and skipped, while the outer handler covers setup errors.
    ''' </summary>
    Private Sub PopulateMechanical()

        Try
            WriteDiagnostics("QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Begin...", Nothing)
            'Mechanical
            Dim numJob = dms.Dcount("Vehicle", 98, 0)
            With tableJobs
                .Cols = 2
                .ColHeaderDesc(1) = "Job/Order Number"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Status"
                .ColWidth(2) = 100
                .resizeTable()

                For i = 1 To numJob

                    Try
                        tableJobs.AddRow({dms.data("Vehicle", 98, i, 0), dms.data("Vehicle", 99, i, 0)}, False, False)
                    Catch ex As Exception
                        WriteDiagnostics($"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: {ex.Message}", Nothing)

                    End Try
                Next
            End With

            ' The requirement count comes from field 103. The requested flag for the same row is
            ' read from field 116 at the same index.
            Dim requireMech = dms.Dcount("Vehicle", 103, 0)
            With tableMechRequirements
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Requested?"
                .ColWidth(2) = 50
                .resizeTable()
                For i = 1 To requireMech
                    Dim value As String
                    Try


                        ' Only the value "2" is shown as "Yes". Every other value, including
                        ' empty, leaves the column blank.
                        If dms.data("Vehicle", 116, i, 0) = "2" Then
                            value = "Yes"
                        Else
                            value = ""
                        End If
                        .AddRow({dms.data("Vehicle", 103, i, 0), value}, False, False)
                    Catch ex As Exception

                        WriteDiagnostics($"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: {ex.Message}", Nothing)


                    End Try

                Next
            End With

            'Non Mechanical
            With tableNonMechPrep
                .Cols = 6
                .ColHeaderDesc(1) = "Requirement"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 150
                .ColHeaderDesc(3) = "Requested?"
                .ColWidth(3) = 80
                .ColHeaderDesc(4) = "Budget"
                .ColWidth(4) = 80
                .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Completed?"
                .ColWidth(5) = 80
                .ColHeaderDesc(6) = "Order No"
                .ColWidth(6) = 80
                ' The row count comes from field 108, so each other column is read at the same
                ' index i. Budget (259) is formatted with datamr2 and the completed column (112)
                ' with dataDate.
                Dim numReq = dms.Dcount("Vehicle", 108, 0)
                For i = 1 To numReq
                    Try
                        .AddRow({dms.data("Vehicle", 108, i, 0), dms.data("Vehicle", 113, i, 0),
                                 dms.data("Vehicle", 110, i, 0),
                                 dms.datamr2("Vehicle", 259, i, 0), dms.dataDate("Vehicle", 112, i, 0),
                                 dms.data("Vehicle", 260, i, 0)}, False, False)
                    Catch ex As Exception
                        WriteDiagnostics(
                            $"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error adding row: {ex.Message}", Nothing)
                    End Try

                Next
            End With
        Catch ex As Exception

            WriteDiagnostics($"QualaVel.ViewVehicle.ViewVehicleStatus.PopulateMechanical - Error: {ex.Message}", Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' The third argument depends on whether the Deliver item is hidden. If it is hidden (Never),
    ''' field 6 is passed; otherwise an empty string is passed. The Using block disposes the
    ''' Customer object after the call returns.
    ''' </summary>
    Private Sub btnViewCustomer_Click(sender As Object, e As EventArgs) Handles btnViewCustomer2.ItemClick
        Using customer As New Customer
            If rMnuDeliver.Visibility = DevExpress.XtraBars.BarItemVisibility.Never Then
                customer.DisplayCustomer(dms.data("Vehicle", 20, 0, 0), False, dms.data("Vehicle", 6, 0, 0))
            Else
                customer.DisplayCustomer(dms.data("Vehicle", 20, 0, 0), False, "")
            End If

        End Using
    End Sub

    ''' <summary>
    ''' The result is simply the outcome of the privilege check for code "1570" on the current user.
    ''' </summary>
    Private Function IsSalesManager() As Boolean


        If dmsuser.HasPrivilege("1570") Then
            IsSalesManager = True
        Else
            IsSalesManager = False
        End If
    End Function

    ''' <summary>
    ''' Saves pending edits first, then loads the sales order component by name. An empty field 16
    ''' means the vehicle has no order yet, so a new one is created for the stock number in field
    ''' 100. Otherwise the existing order is retrieved. The form is always reloaded after the order
    ''' screen returns.
    ''' </summary>
    Private Sub ViewOrder()

        Try

            UpdateData()

            Using salesOrder = Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)
                If dms.data("Vehicle", 16, 0, 0) = "" Then
                    'New order
                    Try

                        salesOrder.stockno = dms.data("Vehicle", 100, 0, 0)
                        salesOrder.CreateOrder()
                    Catch ex As Exception

                        ' The message is built from Err.Description, while the caught exception
                        ' itself is not used.
                        DmsMsgbox("Unable to Create Sales Order - Error=" & Err.Description,
                                          MsgBoxStyle.Exclamation, "Create Sales Order")

                    End Try
                Else

                    salesOrder.RetrieveOrder(orderNo:=dms.data("Vehicle", 16, 0, 0))

                End If
                PopulateData()
            End Using

        Catch ex As Exception
            ' This catches failures from loading the component or retrieving an order. The user
            ' sees a generic message and the details go to diagnostics.
            WriteDiagnostics($"QualaVel.ViewVehicleStatus.ViewOrder - Error: {ex.Message}", Nothing)

            DmsMsgbox("Unable to retrieve Sales Order!", MsgBoxStyle.Information, "DMS Sales Order")

        End Try

    End Sub

    Private Sub PrintSalesOrderForm()
        ' When field 224 is "1" the order report is printed; any other value prints the quote
        ' report. Either way, the document number is the order number in field 16.
        Dim reportCode As String = IIf(dms.data("Vehicle", 224, 0, 0) = "1", "SALESORDER", "SALESQUOTE")
        Dim docFunctions As New Functions
        docFunctions.GetDocument(reportCode, dms.data("Vehicle", 16, 0, 0), True,
                           dmsuser.BranchNo, False, 5, 1, True)

    End Sub

    ''' <summary>
    ''' Printing is allowed only if the sales order item is enabled and field 16 holds an order
    ''' number. The checks run in that order, and the first one that fails disables the button.
    ''' </summary>
    Private Sub SetPrintSalesOrderFormVisibility()
        If Not rmenuSalesOrder.Enabled Then
            BtnPrintSalesForm.Enabled = False
            Exit Sub
        End If
        If dms.data("Vehicle", 16, 0, 0).IsNullOrEmpty() Then
            BtnPrintSalesForm.Enabled = False
            Exit Sub
        End If
        BtnPrintSalesForm.Enabled = True

    End Sub

    Private Sub btnViewOrder_Click(sender As Object, e As EventArgs)
        Try

            ViewOrder()
        Catch ex As Exception

            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnViewOrder_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        DmsButton1.Visible = False
        Label25.Visible = True
        txtSiv.Visible = True


    End Sub

    ''' <summary>
    ''' Sends only changed fields to the server. It exits early when nothing changed or when there
    ''' is no backup copy to compare against. In both cases PleaseWait is cleared first, so the wait
    ''' message never stays on screen.
    ''' </summary>
    Private Sub UpdateData()


        'get list of changed fields
        dms.PleaseWait("Updating Vehicle")
        If dms.record("Vehicle").StringVal = dms.record("VehicleBak").StringVal Then
            dms.PleaseWaitClear()

            Exit Sub
        End If

        If dms.record("VehicleBak").StringVal = "" Then
            dms.PleaseWaitClear()

            Exit Sub
        End If
        'EOL=5
        dms.createrecord("VehicleUpdate", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.CreateRecordOnly)
        ' Slot 1 holds the stock number, which is why every Vehicle field is shifted up by one
        ' slot.
        dms.data("VehicleUpdate", 1, 0, 0) = _stockNo
        ' Field i goes into slot i + 1 only when it differs from the backup. For example, if field
        ' 45 changed from "A" to "B", slot 46 receives "B", and unchanged fields leave their slots
        ' empty.
        For i = 1 To dms.Dcount("Vehicle", 0, 0)


            If dms.data("Vehicle", i, 0, 0) <> dms.data("VehicleBak", i, 0, 0) Then
                dms.data("VehicleUpdate", i + 1, 0, 0) = dms.data("Vehicle", i, 0, 0)
            End If

        Next
        ' The staff number goes in slot 210. It is set after the loop, which writes Vehicle field i
        ' into slot i + 1, so a changed field 209 does not take its place.
        dms.data("VehicleUpdate", 210, 0, 0) = dmsuser.StaffNo
        'handle advertising fields changing
        CheckAdvertisingFieldsChanges()

        ' After the update program runs, the backup is emptied. Later calls then exit at the
        ' empty-backup check until VehicleBak is filled again.
        dms.CallProg("WIN.VEHICLE.UPDATE", dms.record("VehicleUpdate"))
        dms.record("VehicleBak").StringVal = ""

        dms.PleaseWaitClear()

    End Sub

    ''' <summary>
    ''' These advertising fields are passed again after the general loop. This lets a field that was
    ''' cleared be sent in a form that differs from an untouched slot.
    ''' </summary>
    Private Sub CheckAdvertisingFieldsChanges()
        Dim fields As New List(Of Integer)({45, 147, 181, 182, 183, 184, 188, 189, 190, 191, 192, 205, 213, 214, 215, 216, 217, 221})
        For Each field As Integer In fields
            HandleAdvertisingFieldsChanges(field)
        Next
    End Sub

    ''' <summary>
    ''' This uses the same i + 1 slot offset as UpdateData. When a changed field is now empty, the
    ''' interpolation writes a single space, so the slot is not left empty like the slots of
    ''' unchanged fields. Non-empty changes are copied as they are.
    ''' </summary>
    Private Sub HandleAdvertisingFieldsChanges(fieldNo As Integer)
        If dms.data("Vehicle", fieldNo, 0, 0) <> dms.data("VehicleBak", fieldNo, 0, 0) Then
            If dms.data("Vehicle", fieldNo, 0, 0) = String.Empty Then
                dms.data("VehicleUpdate", fieldNo + 1, 0, 0) = $" {dms.data("Vehicle", fieldNo, 0, 0)}"
            Else
                dms.data("VehicleUpdate", fieldNo + 1, 0, 0) = dms.data("Vehicle", fieldNo, 0, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-empty field 25 is treated as "already invoiced". With exactly one invoice number in
    ''' field 24, that document opens directly. With more than one, a dialog lets the user copy or
    ''' view them. The Exit Sub means CreateInvoice only runs when field 25 is empty.
    ''' </summary>
    Private Sub btnViewInvoice_Click(sender As Object, e As EventArgs) Handles btnViewInvoice2.ItemClick
        Try

            If dms.data("Vehicle", 25, 0, 0) <> "" Then
                If dms.Dcount("Vehicle", 24, 0) = 1 Then
                    'Only one invoice, load immediately
                    Dim docFunctions As New Functions
                    docFunctions.GetDocument("INVOICE", dms.data("Vehicle", 24, 0, 0),
                                       True, dmsuser.BranchNo, True, 5, 1, True)
                Else
                    'Copy or view
                    Using frm As New frmVehicleCopyInvoice(_stockNo)
                        frm.ShowDialog(Me)

                    End Using
                End If
                Exit Sub

            End If
            CreateInvoice()

        Catch ex As Exception

            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnViewInvoice_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Without the deal approvals licence every deal counts as approved.
    ''' </summary>
    Private Function DealApproved() As Boolean


        Dim salesorder As String
        If Not CBool(dms.hasLicence("DEALAPPROVALS")) Then
            'Not using approvals, so leave it.
            Return True
        End If


        salesorder = dms.data("Vehicle", 16, 0, 0)
        ' Reads the quote record keyed by the order number in field 16 into "SalesOrder". Only the
        ' value "1" in its field 115 counts as approved; otherwise the user is told and False is
        ' returned.
        dms.createrecord("SalesOrder", "VEHICLES.QUOTES", salesorder, DorleVo.clsDmsData.ReadAction.ReadRecord)
        If dms.data("SalesOrder", 115, 0, 0) = "1" Then
            Return True
        End If


        DmsMsgbox("Unable to invoice! Deal requires manager approval", MsgBoxStyle.OkOnly, Nothing)
        Return False

    End Function

    ''' <summary>
    ''' Saves pending edits before the approval check, so the invoice form works from stored data.
    ''' The form is reloaded and the status rechecked even when approval fails and no invoice form
    ''' is shown.
    ''' </summary>
    Private Sub CreateInvoice()

        UpdateData()

        If DealApproved() Then
            Using InvoiceForm As New frmVehicleInvoice(_stockNo, dms.record("Vehicle"))
                InvoiceForm.ShowDialog()
            End Using
        End If
        PopulateData()
        CheckVehicleStatus()

    End Sub


End Class
