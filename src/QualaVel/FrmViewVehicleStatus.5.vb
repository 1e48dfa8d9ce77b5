' CheckVehicleStatus reads fields of the "Vehicle" record through dms.data and dms.datanumeric,
' and from them sets the enabled state, visibility and captions of this form's text boxes, ribbon
' items and buttons. It runs as a series of independent blocks, one after another, and later
' blocks often overwrite what earlier ones set. For example, the deal-closed block near the end
' re-enables text boxes that the "SOLD, CLOSED-PAID" block disabled. Because of this, the order of
' the blocks is part of the result. The method also writes one derived value, AmountDue field 1,
' back into dms.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports PrideRel
Imports System.Net.Mail
Imports GalnoTra.TillSessionBalance
Imports GalnoTra.CommissionDivision

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

#Region "Fields and Properties"
#End Region

#Region "Methods"

    ''' <summary>
    ''' Each control that this method touches is set explicitly in every relevant branch, so calling
    ''' it again after the vehicle record changes moves the form to the new state without first
    ''' resetting the controls.
    ''' </summary>
    Private Sub CheckVehicleStatus()

        ' Batches the many property changes into one layout pass. It is paired with ResumeLayout
        ' and Invalidate at the end of the method.
        Me.SuspendLayout()

        ' Enabled unconditionally first, so that a vehicle which is no longer closed-paid gets the
        ' menu back when the method runs again.
        rmnuSupplementary.Enabled = True

        'NI VAT is being applied to vehicle
        If dmsuser.HasLicence("NIVAT") = True Then
            ' Without the licence, this line leaves the button's visibility as it already was.
            ' Only the closed-paid block below hides it explicitly.
            btnNiVat.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        ' StartsWith is case-sensitive, so only a status beginning exactly with "SOLD,
        ' CLOSED-PAID" locks these fields. Most of these text boxes are re-enabled by the
        ' deal-closed block when field 29 is empty, so they end up locked only when field 29 is
        ' also filled.
        If dms.data("Vehicle", 5, 0, 0).StartsWith("SOLD, CLOSED-PAID") Then

            dmsTxtBoatName.Enabled = False
            DmsLookup6.Enabled = False
            VANDmsTextBox.Enabled = False
            DmsTextBox68.Enabled = False
            DmsTextBox40.Enabled = False
            DmsTextBox18.Enabled = False
            DmsTextBox26.Enabled = False
            DmsTextBox25.Enabled = False
            DmsTextBox2.Enabled = False
            DmsTextBox6.Enabled = False
            txtRegNo.Enabled = False
            DmsTextBox9.Enabled = False
            DmsTextBox10.Enabled = False
            DmsTextBox7.Enabled = False
            DmsTextBox8.Enabled = False
            rmnuSupplementary.Enabled = False
            btnNiVat.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        Dim Deleted = dms.data("Vehicle", 125, 0, 0)
        ' Only the exact string "6" in field 125 shows the boat name pair; any other value,
        ' including empty, hides it.
        If dms.data("Vehicle", 125, 0, 0) = "6" Then
            lblBoatName.Visible = True
            dmsTxtBoatName.Visible = True
        Else
            lblBoatName.Visible = False
            dmsTxtBoatName.Visible = False
        End If

        Dim dd As String = dms.data("Vehicle", 127, 0, 0).ToString
        ' Field 95 equal to "1" shows and enables the assign-costs button. Later, the
        ' cancelled/merged block can still hide it.
        If dms.data("Vehicle", 95, 0, 0) = "1" Then
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Costs to Assign!", Nothing)
            btnAssignCosts2.Visibility = BarItemVisibility.Always
            btnAssignCosts2.Enabled = True
        Else
            btnAssignCosts2.Visibility = BarItemVisibility.Never
            btnAssignCosts2.Enabled = False
        End If


        'Set the Accept Menu Buttons
        rMnuAccept.Visibility = BarItemVisibility.Always
        rMnuAccept.Caption = "Accept Vehicle into Stock"
        rMnuAccept.Enabled = True
        'If no reg number , btn enabled
        If dms.data("Vehicle", 28, 0, 0) <> "" Then
            ' Once field 28 is filled, the registration number is read-only. Otherwise it is
            ' editable unless the status is closed-paid, which repeats the test above so that the
            ' earlier disable is not undone.
            txtRegNo.Enabled = False
        Else
            txtRegNo.Enabled = Not dms.data("Vehicle", 5, 0, 0).StartsWith("SOLD, CLOSED-PAID")
        End If

        'If "Stock Date" = then set "Est. Date in Stock" else "Date in Stock"
        If dms.data("Vehicle", 15, 0, 0) <> "" Then
            ' The control's Amc is set to 15, the same number as the field tested here. The other
            ' branch uses 14.
            txtInStock.Amc = 15
            lblInStock.Text = "Date In Stock"
            txtInStock.Enabled = False
            ' Accepted stock with field 26 = "1" or a filled field 29 loses the accept action
            ' entirely. Otherwise the same menu item becomes its undo, with the caption "Un Accept
            ' Vehicle".
            If dms.data("Vehicle", 26, 0, 0) = "1" Or dms.data("Vehicle", 29, 0, 0) <> "" Then
                rMnuAccept.Visibility = BarItemVisibility.Never
                rMnuAccept.Enabled = False
            Else
                rMnuAccept.Caption = "Un Accept Vehicle"
            End If
        Else
            lblInStock.Text = "Est. Date in Stock"
            txtInStock.Amc = 14
            txtInStock.Enabled = True
            ' IndexOf matches "PENDING" anywhere in the status, not only at the start. For
            ' example, a status of "ORDER PENDING" hides Accept.
            If dms.data("Vehicle", 5, 0, 0).IndexOf("PENDING") >= 0 Then
                rMnuAccept.Visibility = BarItemVisibility.Never
                rMnuAccept.Enabled = False
            Else
                rMnuAccept.Visibility = BarItemVisibility.Always
                rMnuAccept.Enabled = True
            End If
        End If

        'Set the Cancel Order Menu
        rmnuCancelOrder.Enabled = False
        ' All three actions start disabled. Cancel needs field 17. Close Deal and Credit Invoice
        ' need both field 17 and field 25, because the field 25 test sits inside the field 17
        ' test.
        rmnuCloseDeal.Enabled = False
        rmnuCreditInvoice.Enabled = False
        If dms.data("Vehicle", 17, 0, 0) <> "" Then
            rmnuCancelOrder.Enabled = True
            If dms.data("Vehicle", 25, 0, 0) <> "" Then
                rmnuCloseDeal.Enabled = True
                rmnuCreditInvoice.Enabled = True
            End If
        End If

        'Set the Deliver Buttons
        If dms.data("Vehicle", 28, 0, 0) <> "" Then         'Vehicle Has Been Reged
            ' The delivery date box is switched between field 28 here and field 27 in the else
            ' branch, following whether field 28 holds a value.
            txtDelivery.Amc = 28
            lblDelivery.Text = "Delivered"

            ' With field 28 filled and field 29 filled, the deliver item is hidden. With field 28
            ' filled and field 29 empty, the same item is shown with the caption "Un-Deliver
            ' Vehicle".
            If dms.data("Vehicle", 29, 0, 0) <> "" Then 'If true Deliver Vehicle not Un-Deliver
                rMnuDeliver.Visibility = BarItemVisibility.Never
                btnScheduleDelivery2.Visibility = BarItemVisibility.Never
                rMnuDeliver.Enabled = False

                rMnuDeliver.Caption = "Deliver Vehicle"
                txtDelivery.Enabled = True
                txtDeliveryTime.Enabled = False
            Else                                                 'UnDeliver Button Visible, Deliver Button Not
                rMnuDeliver.Visibility = BarItemVisibility.Always
                btnScheduleDelivery2.Visibility = BarItemVisibility.Never
                rMnuDeliver.Enabled = True
                txtDelivery.Enabled = False
                rMnuDeliver.Caption = "Un-Deliver Vehicle"
                txtDeliveryTime.Enabled = True
            End If

        Else
            txtDelivery.Amc = 27
            txtDelivery.Vmc = 1

            ' This call passes 2 as its third argument, unlike the other reads in this method. Its
            ' result "1" selects the "Conf. Delivery" label.
            If dms.datanumeric("Vehicle", 27, 2, 0) = "1" Then
                lblDelivery.Text = "Conf. Delivery"
            Else
                lblDelivery.Text = "Est. Delivery"
            End If

            ' When field 28 is empty, the deliver and schedule-delivery actions appear only after
            ' field 16 has a value. The cancelled/merged block can still hide rMnuDeliver
            ' afterwards.
            If dms.data("Vehicle", 16, 0, 0) <> "" Then 'Deliver Button Visible, Un-Deliver Button Not
                rMnuDeliver.Visibility = BarItemVisibility.Always
                btnScheduleDelivery2.Visibility = BarItemVisibility.Always
                rMnuDeliver.Enabled = True
                txtDelivery.Enabled = True
                rMnuDeliver.Caption = "Deliver Vehicle"
            Else                                               'Neither Button Visible
                rMnuDeliver.Visibility = BarItemVisibility.Never
                rMnuDeliver.Enabled = False
                txtDelivery.Enabled = False
                btnScheduleDelivery2.Visibility = BarItemVisibility.Never
            End If
        End If

        'set the remove registration button visibility
        If dms.data("Vehicle", 6, 0, 0) = "" Or dms.data("Vehicle", 28, 0, 0) <> "" Then
            ' Remove-registration shows only in one case: field 6 has a value and field 28 is
            ' still empty.
            btnRemoveReg2.Visibility = BarItemVisibility.Never
        Else
            btnRemoveReg2.Visibility = BarItemVisibility.Always
        End If

        ' A vehicle with field 41 = "1" whose field 4 starts with "New" hides the spec and colour
        ' actions. In every other case both are shown, and spec updating is enabled only while
        ' field 25 is empty.
        If dms.datanumeric("Vehicle", 41, 0, 0) = "1" And dms.data("Vehicle", 4, 0, 0).StartsWith("New") Then
            btnUpdateSpec2.Enabled = False
            btnUpdateSpec2.Visibility = BarItemVisibility.Never
            btnChangeColour2.Visibility = BarItemVisibility.Never
        Else
            If dms.data("Vehicle", 25, 0, 0) = "" Then
                btnUpdateSpec2.Visibility = BarItemVisibility.Always
                btnUpdateSpec2.Enabled = True
            Else
                btnUpdateSpec2.Enabled = False
            End If
            btnUpdateSpec2.Visibility = BarItemVisibility.Always
            btnChangeColour2.Visibility = BarItemVisibility.Always
        End If
        ' Enabled here as a baseline. The invoiced branch below and the "New" vehicle block can
        ' disable it again.
        txtEstPrepCost.Enabled = True

        'Set the View Sales Order button visibility
        If dms.data("Vehicle", 16, 0, 0) = "" Then
            ' With no value in field 16, the form offers creating a sales order instead of viewing
            ' one, and keeps price and category editable. The Tag values are booleans stored on
            ' txtSalesman and txtInvoiceDate.
            rmnuViewSalesOrder.Visibility = BarItemVisibility.Never
            btnUpdateVehicleDescription2.Visibility = BarItemVisibility.Always
            lupVehicleCategory.Enabled = True
            txtSalePrice.Enabled = True
            btnDept2.Visibility = BarItemVisibility.Always
            txtSalesman.Tag = False
            btnReassignBusinessManager.Visible = False

            btnSalesCategory2.Visibility = BarItemVisibility.Never
            btnViewInvoice2.Visibility = BarItemVisibility.Never
            rMnuInvoice.Enabled = False
            txtInvoiceDate.Tag = False
            rmnuViewSalesOrder.Visibility = BarItemVisibility.Never
            rmenuSalesOrder.Visibility = BarItemVisibility.Always

        Else
            rmnuViewSalesOrder.Visibility = BarItemVisibility.Always
            rmenuSalesOrder.Visibility = BarItemVisibility.Never


            lupVehicleCategory.Enabled = False
            txtSalePrice.Enabled = False
            btnDept2.Visibility = BarItemVisibility.Never
            btnViewInvoice2.Visibility = BarItemVisibility.Always
            ' Once field 25 has a value, the sales-order branch locks type, prep cost and
            ' commission, and switches the invoice button to "View Invoice". While field 25 is
            ' empty, these stay editable and the caption is "Invoice".
            If dms.data("Vehicle", 25, 0, 0) <> "" Then
                rmnuTransferBranch.Enabled = False
                txtEstPrepCost.Enabled = False

                btnViewInvoice2.Caption = "View Invoice"
                txtVehicleType.Enabled = False
                rMnuInvoice.Enabled = False
                txtInvoiceDate.Tag = False
                txtSalesman.Tag = False
                btnReassignBusinessManager.Visible = False
                btnSalesCategory2.Visibility = BarItemVisibility.Never
                txtFinCommissionDue.Enabled = False
            Else
                rmnuTransferBranch.Enabled = True 'Transfers no longer possible once invoicing has started

                txtVehicleType.Enabled = True
                btnViewInvoice2.Caption = "Invoice"
                rMnuInvoice.Enabled = True
                txtInvoiceDate.Tag = True
                txtSalesman.Tag = True
                btnReassignBusinessManager.Visible = True
                btnSalesCategory2.Visibility = BarItemVisibility.Always
                txtFinCommissionDue.Enabled = True
            End If
        End If

        WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Test if Vehicle Consigned...", Nothing)

        'Set the Post Consignment Button, and if consigned, the Adopt Button

        rmnuPostConsignment.Caption = "Post Consignment"
        ' This is the default for unconsigned vehicles. The consignment branches below change the
        ' caption or hide the item.
        rmnuPostConsignment.Enabled = True
        rmnuPostConsignment.Visibility = BarItemVisibility.Always

        ' Field 41 = "1" is treated as consigned. Field 43 = "1" then selects the adopted state,
        ' which hides post-consignment and offers "UnAdopt". Otherwise the item is renamed
        ' "DeConsign Vehicle" and "Adopt" is offered.
        If dms.data("Vehicle", 41, 0, 0) = "1" Then
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Yes Consigned!", Nothing)
            If dms.data("Vehicle", 43, 0, 0) = "1" Then
                WriteDiagnostics(" -- Adopted", Nothing)
                rmnuPostConsignment.Enabled = False
                rmnuPostConsignment.Visibility = BarItemVisibility.Never
                btnAdopt2.Caption = "UnAdopt"
                btnAdopt2.Visibility = BarItemVisibility.Always
            Else
                WriteDiagnostics(" -- Unadopted", Nothing)
                rmnuPostConsignment.Caption = "DeConsign Vehicle"
                btnAdopt2.Caption = "Adopt"
                btnAdopt2.Visibility = BarItemVisibility.Always
            End If
        Else
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Not Consigned!", Nothing)
            btnAdopt2.Visibility = BarItemVisibility.Never
            btnAdopt2.Caption = "Adopt"
            rmnuPostConsignment.Enabled = True
            rmnuPostConsignment.Visibility = BarItemVisibility.Always
        End If

        ' Both branches give the supplier controls the same settings; they differ only in the
        ' diagnostic text. The deal-closed block later decides the final supplier state.
        If dms.data("Vehicle", 4, 0, 0).IndexOf("New") <> -1 Then
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - New Vehicle", Nothing)
            txtSupplier.Enabled = True
            btnChangeSupplier.Visible = True
        Else
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Used, can change supplier!", Nothing)
            txtSupplier.Enabled = True
            btnChangeSupplier.Visible = True
        End If

        'set vehicle margin controls visibility
        If dms.datanumeric("Vehicle", 93, 0, 0) = 1 Then
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Qualifying Vehicle!", Nothing)
            lblMarginPurchase.Visible = True
            txtMarginPurchase.Visible = True
            lblMarginPurchase.Text = "Purchase Price"
            txtMargin.Enabled = True
        Else
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - Margin Price!", Nothing)
            lblMarginPurchase.Text = "Margin Price"
            lblMarginPurchase.Visible = True
            txtMarginPurchase.Visible = True
            txtMargin.Enabled = True
            txtMarginPurchase.Enabled = True

        End If

        'Margin Percentage Enable Field Conditions
        If dms.data("Vehicle", 25, 0, 0) <> "" Then
            ' This comes after the margin branches so that it overrides the txtMargin enabled
            ' state that they set.
            txtMargin.Enabled = False
        End If

        'New Vehicle Spec 
        If dms.data("Vehicle", 4, 0, 0).StartsWith("New") Then
            ' "New" vehicles hide all margin controls and lock prep cost, whatever the margin and
            ' qualifying blocks decided.
            txtMarginPurchase.Visible = False
            txtMargin.Visible = False
            lblMarginPurchase.Visible = False
            lblMarginType.Visible = False
            txtEstPrepCost.Enabled = False
            btnUpdateVehicleDescription2.Visibility = BarItemVisibility.Never
        Else
            txtMarginPurchase.Visible = True
            txtMargin.Visible = True
            lblMarginPurchase.Visible = True
            lblMarginType.Visible = True
        End If


        'Set the UnDeal Button
        If dms.data("Vehicle", 5, 0, 0).StartsWith("CANCELLED") Or dms.data("Vehicle", 5, 0, 0).StartsWith("MERGED") Then
            ' This is placed after the accept, delivery, consignment and sales order blocks so
            ' that it hides their actions for cancelled or merged vehicles. The deal-closed block
            ' below still runs afterwards, and when field 29 is empty it shows the Adopt button
            ' again.
            rMnuAccept.Visibility = BarItemVisibility.Never
            ' The cancelled/merged test uses StartsWith on the same status field that the
            ' closed-paid test reads.
            btnAcceptPx2.Visibility = BarItemVisibility.Never
            btnRemoveReg2.Visibility = BarItemVisibility.Never
            btnAssignCosts2.Visibility = BarItemVisibility.Never
            txtSalesman.Tag = False
            btnReassignBusinessManager.Visible = False

            rMnuDeliver.Visibility = BarItemVisibility.Never
            btnDept2.Visibility = BarItemVisibility.Never
            rmnuPostConsignment.Visibility = BarItemVisibility.Never
            rmnuPostInvoice.Visibility = BarItemVisibility.Never
            rmnuPostReceipt.Visibility = BarItemVisibility.Never
            btnPostSettlement2.Visibility = BarItemVisibility.Never

            mnuViewProfitAnalysis.Visibility = BarItemVisibility.Never

            btnReserve2.Visibility = BarItemVisibility.Never
            btnSalesCategory2.Visibility = BarItemVisibility.Never
            rmnuViewSalesOrder.Visibility = BarItemVisibility.Never
            btnAddMech.Visible = False
        End If

        ' The sold-in-branch pair is visible only when field 155 has a value and field 29 is still
        ' empty.
        If dms.data("Vehicle", 155, 0, 0) = "" Or dms.data("Vehicle", 29, 0, 0) <> "" Then
            lblSoldinBranch.Visible = False
            txtSoldinBranch.Visible = False
        Else
            lblSoldinBranch.Visible = True
            txtSoldinBranch.Visible = True
        End If

        ' AmountDue field 1 is field 76 minus field 77. For example, 1000 and 250 store 750.
        dms.datanumeric("AmountDue", 1, 0, 0) = dms.datanumeric("Vehicle", 76, 0, 0) - dms.datanumeric("Vehicle", 77, 0, 0)

        ' Dealer transfer is blocked when field 43 is "1" or field 16 has a value. It is allowed
        ' only when neither holds.
        If (dms.datanumeric("Vehicle", 43, 0, 0) = "1" Or dms.data("Vehicle", 16, 0, 0) <> "") Then
            rmnuDealerTransfer.Enabled = False
        Else
            rmnuDealerTransfer.Enabled = True
        End If

        'set deal closed stuff

        If Not String.IsNullOrEmpty(dms.data("Vehicle", 29, 0, 0)) Then
            lblDealClosed.Text = "Deal Closed"
            txtCloseDate.Amc = 29
            txtCloseDate.Enabled = False
            ' Enables rmnuClose. The else branch leaves its current state unchanged.
            rmnuClose.Enabled = True
            rmnuPostInvoice.Visibility = BarItemVisibility.Never
            rmnuPostInvoice.Enabled = False
            rmnuPostBonus.Enabled = False
            ' Only the Enabled state is set here and in the else branch. The visibility that the
            ' consignment and cancelled/merged blocks chose stays as it was.
            rmnuPostConsignment.Enabled = False
            rmnuCloseDeal.Caption = "ReOpen Deal"
            rmnuWriteDown.Enabled = False
            btnCreateVehiclePurchaseOrder.Visibility = BarItemVisibility.Never
            btnAdopt2.Visibility = BarItemVisibility.Never
            btnNonMechComplete.Visible = False
            btnNonMechRequest.Visible = False
            btnAddMech.Visible = False
            txtSupplier.Enabled = False
            btnChangeSupplier.Visible = False

            DmsTextBox7.Enabled = False
            DmsTextBox9.Enabled = False
            DmsTextBox10.Enabled = False
            DmsTextBox8.Enabled = False
            DmsTextBox18.Enabled = False
            DmsTextBox25.Enabled = False
            DmsTextBox26.Enabled = False
            DmsTextBox68.Enabled = False
            dmsTxtBoatName.Enabled = False
            VANDmsTextBox.Enabled = False
        Else
            DmsTextBox7.Enabled = True
            DmsTextBox9.Enabled = True
            DmsTextBox10.Enabled = True
            DmsTextBox8.Enabled = True
            DmsTextBox18.Enabled = True
            DmsTextBox25.Enabled = True
            DmsTextBox26.Enabled = True
            DmsTextBox68.Enabled = True
            dmsTxtBoatName.Enabled = True
            VANDmsTextBox.Enabled = True
            btnNonMechComplete.Visible = True
            btnNonMechRequest.Visible = True
            ' The cancelled/merged test is repeated so that re-enabling these controls for an open
            ' deal does not bring back the mechanical button hidden above.
            btnAddMech.Visible = Not (dms.data("Vehicle", 5, 0, 0).StartsWith("CANCELLED") Or dms.data("Vehicle", 5, 0, 0).StartsWith("MERGED"))
            rmnuWriteDown.Enabled = True
            txtSupplier.Enabled = True
            btnChangeSupplier.Visible = True
            lblDealClosed.Text = "Target Close"

            ' Shown while field 29 is empty for a consigned vehicle, as the consignment block decided.
            btnAdopt2.Visibility = If(dms.data("Vehicle", 41, 0, 0) = "1", BarItemVisibility.Always, BarItemVisibility.Never)
            ' Field 151 backs the close date while the deal is open. The closed branch uses field
            ' 29 and makes the date read-only.
            txtCloseDate.Amc = 151
            txtCloseDate.Enabled = True
            rmnuCloseDeal.Caption = "Close Deal"
            ' The same status test keeps post-invoice hidden for cancelled or merged vehicles,
            ' even though this branch otherwise shows it.
            rmnuPostInvoice.Visibility = If(dms.data("Vehicle", 5, 0, 0).StartsWith("CANCELLED") Or dms.data("Vehicle", 5, 0, 0).StartsWith("MERGED"), BarItemVisibility.Never, BarItemVisibility.Always)
            btnCreateVehiclePurchaseOrder.Visibility = BarItemVisibility.Always
            rmnuPostInvoice.Enabled = True
            rmnuPostBonus.Enabled = True
            rmnuPostConsignment.Enabled = True
        End If

        ' This runs last, so field 212 = "1" decides the final editability of margin purchase and
        ' vehicle category. It overrides the sales-order and margin blocks above.
        If dms.data("Vehicle", 212, 0, 0) = "1" Then
            txtMarginPurchase.Enabled = False
            lupVehicleCategory.Enabled = False
        Else
            txtMarginPurchase.Enabled = True
            lupVehicleCategory.Enabled = True
        End If


        ' Layout resumes after all changes. Invalidate then repaints the form with the new
        ' captions and visibility.
        Me.ResumeLayout()
        Me.Invalidate()
    End Sub

#End Region

End Class
