' Part of a vehicle status form that sets up its controls from DMS records and from the current
' user's privileges. CheckPx prepares the part exchange panel for one index: it sets the
' navigation buttons and counter, decides which settlement fields can be edited, points every PX
' control at that index through vmc, asks the server program WIN.FIND.PX.APPRAISAL whether an
' appraisal exists, and then refreshes the controls. CheckPrivileges calls CheckPx only for users
' holding privilege 1570; for everyone else it hides or disables a long list of menu items and
' buttons. CheckBranch and ConfigureOptions both use the shared "tmp" record: ConfigureOptions
' writes the staff number into field 1, and CheckBranch reads that same field and expects a dotted
' branch value. ConfigureOptions then applies SetCustomVehiclePermissions when the options program
' returns 1 in field 10.
Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Navigates to a specific part exchange.
    ''' </summary>
    ''' <param name="PxNo">The part exchange number</param>
    Private Sub CheckPx(PxNo As Object)
        ' Any exception is only logged. A failure partway through leaves the controls as the
        ' earlier steps set them, including View Px, which stays disabled.
        Try
            WriteDiagnostics("QualaVel.ViewVehicleStatus.CheckPx - Begin...", Nothing)

            ' Disable View Px button.
            btnViewPx.Enabled = False

            ' The accept button appears only when Vehicle field 25 is empty and field 17 is not.
            ' Its caption then depends on field 84 of the selected PX: any value other than "Not
            ' In Stock" gives "Make Pending".
            If dms.data("Vehicle", 25) = "" And dms.data("Vehicle", 17) <> "" Then
                If Not dms.data("Vehicle", 84, PxNo) = "Not In Stock" Then
                    btnAcceptPx2.Caption = "Make Pending"
                Else
                    btnAcceptPx2.Caption = "Accept Px"
                End If

                btnAcceptPx2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                btnAcceptPx2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            ' The Dcount of field 80 is used as the number of part exchanges. The navigation
            ' buttons and the counter appear only when there is more than one.
            If dms.Dcount("Vehicle", 80) > 1 Then
                btnNextPx.Visible = True
                btnPrevPx.Visible = True

                ' PxNo is Object, so these comparisons are late-bound. Example with 3 part
                ' exchanges: PxNo 1 disables Prev and enables Next, PxNo 3 does the reverse, and
                ' PxNo 2 enables both.
                If PxNo > 1 Then
                    btnPrevPx.Enabled = True
                Else
                    btnPrevPx.Enabled = False
                End If

                If PxNo < dms.Dcount("Vehicle", 80) Then
                    btnNextPx.Enabled = True
                Else
                    btnNextPx.Enabled = False
                End If

                ' Shows text such as "2 of 3".
                txtPxCount.Text = PxNo & " of " & dms.Dcount("Vehicle", 80)
                txtPxCount.Visible = True

                ' Enable Button to View Part Exchanges
                btnViewPx.Enabled = True

            Else
                ' Both branches re-enable View Px, so the disable at the start only lasts while
                ' this method runs, unless an exception stops it first.
                btnViewPx.Enabled = True
                btnNextPx.Visible = False
                btnPrevPx.Visible = False
                txtPxCount.Visible = False
            End If

            ' The SIV field can be edited only while Vehicle field 25 is empty.
            If dms.data("Vehicle", 25) = "" Then
                txtPxSIV.Enabled = True
            Else
                txtPxSIV.Enabled = False
            End If

            ' When field 91 of this PX is zero, the settlement block further down sets this again.
            ' For any other value, this choice stands.
            If dms.Datanumeric("Vehicle", 91, PxNo) > 0 Then
                txPxSettlementContrad.enabled = False
            Else
                txPxSettlementContrad.enabled = True
            End If

            ' Each PX control receives the same PxNo in vmc, which is the index passed as the
            ' third argument to dms.data above. A new control on the PX panel needs the same
            ' assignment to follow Prev and Next.
            txtPxSettlementAgreement.vmc = PxNo
            txtPxSettlementFinanceCo.vmc = PxNo
            txtPxSettlementValue.vmc = PxNo
            txtPxSIV.vmc = PxNo
            txtPxMake.vmc = PxNo
            txtPxModel.vmc = PxNo
            txtPxPurchasePrice.vmc = PxNo
            txtPxReg.vmc = PxNo
            txtPxStockNo.vmc = PxNo
            txtPxMiles.vmc = PxNo
            PxStatus.vmc = PxNo
            txtPxEstimatedFlag.vmc = PxNo
            txtPxPaidAmount.vmc = PxNo
            txtPxChqNo.vmc = PxNo
            txtPxPaymentDate.vmc = PxNo
            txPxSettlementContrad.vmc = PxNo
            pxUnderwritingNotes.vmc = PxNo

            dms.data("Vehicle", 80, PxNo) = dms.data("Vehicle", 80, PxNo)

            If Not dms.RecordExists("findargs") Then
                dms.CreateRecordOnly("findargs")
            End If

            If Not dms.RecordExists("findargs") Then
                dms.CreateRecordOnly("findargs")
            End If

            ' The lookup key is field 80 of the selected PX, then a dot, then the user's branch
            ' number. For example, "A123" on branch 2 gives "A123.2".
            dms.data("findargs", 1) = dms.data("Vehicle", 80, PxNo) & "." & dmsuser.BranchNo

            ' The record returned by the server program replaces findres.
            dms.record("findres") = dms.callprog("WIN.FIND.PX.APPRAISAL", dms.record("findargs"))

            ' Any value in findres field 1 other than "0", including an empty one, shows the
            ' appraisal button.
            btnPxViewAppraisal2.Visibility = IIf(dms.data("findres", 1) <> "0", DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)

            ' The caption is reset first, so a "Reverse" caption left over from another PX does
            ' not stay.
            btnPostSettlement2.Caption = "Post Settlement Payment"

            ' A zero in field 91 allows posting, and the settlement fields can be edited only
            ' while Vehicle field 25 is empty. Any other value locks those fields and turns the
            ' button into a reversal. Both branches show the button.
            If dms.Datanumeric("Vehicle", 91, PxNo) = "0" Then
                If dms.data("Vehicle", 25) <> "" Then
                    txtPxSettlementFinanceCo.Enabled = False
                    txtPxSettlementAgreement.Enabled = False
                    txtPxSettlementValue.Enabled = False
                    txPxSettlementContrad.enabled = False
                Else
                    txtPxSettlementFinanceCo.Enabled = True
                    txtPxSettlementAgreement.Enabled = True
                    txtPxSettlementValue.Enabled = True
                    txPxSettlementContrad.enabled = True
                End If

                btnPostSettlement2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Else
                txtPxSettlementFinanceCo.Enabled = False
                txtPxSettlementAgreement.Enabled = False
                txtPxSettlementValue.Enabled = False
                btnPostSettlement2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnPostSettlement2.Caption = "Reverse Settlement Payment"
            End If

            ' This runs after the vmc changes, so the controls show the newly selected PX.
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.CheckPx - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Checks function access privileges for the current DMS user, for accessing this form.
    ''' </summary>
    Private Sub CheckPrivileges()
        'Check user access privileges.
        If dmsuser.HasPrivilege("1570") Then
            ' Users with privilege 1570 get the PX panel set up for the index currently held in
            ' txtPxSIV.vmc.
            Me.CheckPx(Me.txtPxSIV.vmc)
        Else

            'User cannot view PX Details.
            Me.btnPXViewDetails.Visible = False

            ' Users without 1570 pass through this branch and also through the second block below.
            ' Both run in that order, so a control named in both ends with the second block's
            ' setting.
            Me.btnAdopt2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.txtSupplier.Tag = False
            Me.txtSupplier.Enabled = False
            Me.btnChangeSupplier.Visible = False
            Me.txtVehicleType.Enabled = False
            Me.rmnuTransferBranch.Enabled = False
            Me.rmnuSupplementary.Enabled = False
            Me.btnAcceptPx2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnUpdateVehicleDescription2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.lupVehicleCategory.Enabled = False

            Me.btnAssignCosts2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.txtFinCommissionDue.Enabled = False
            Me.txtSalesman.Tag = False
            Me.btnReassignBusinessManager.Visible = False

            Me.btnSalesCategory2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuCostsAnalysis.Enabled = False

            'Disable Invoicing Options.
            Me.rMnuInvoice.Enabled = False
            Me.txtInvoiceDate.Tag = False
            Me.rmnuPostBonus.Enabled = False
            Me.rmnuPostConsignment.Enabled = False
            Me.rmnuPostInvoice.Enabled = False
            Me.rmnuPostInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuPostReceipt.Enabled = False
            Me.rmnuPostReceipt.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            'Menu Status Options.
            Me.rMnuAccept.Enabled = False

            'No Menu Other Options.
            Me.mnuViewProfitAnalysis.Enabled = False

            Me.rMnuAccept.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnRemoveReg2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuCostsAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.rmnuPostConsignment.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.mnuViewProfitAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnUpdateSpec2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.txtEstPrepCost.Enabled = False
            Me.btnAddMech.Enabled = False
            Me.btnChangeColour2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            'No Menu Status Options
            If dmsuser.HasPrivilege("1260") = False Then
                Me.rMnuDeliver.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
        End If

        'Make Unavailable to users without Full Access Privilege - 1570.
        If Not dmsuser.HasPrivilege("1570") Then

            ' Logged for every user who lacks privilege 1570.
            WriteDiagnostics("QualaVel.ViewVehicleStatus.PopulateData() - user does NOT have access!", Nothing)

            Me.btnPXViewDetails.Visible = False

            'Menu Status Options.
            Me.btnAcceptPx2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rMnuAccept.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.btnAddMech.Visible = False

            Me.btnAssignCosts2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.txtSalesman.Tag = False
            Me.btnReassignBusinessManager.Visible = False

            Me.rmnuCostsAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnCreateWorkshopJob.Enabled = False
            Me.btnCreateVehiclePurchaseOrder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Me.rMnuDeliver.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnDept2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnHPI.Visible = False

            Me.btnNonMechComplete.Visible = False
            Me.btnNonMechRequest.Visible = False
            Me.rmnuPostConsignment.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuPostInvoice.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuPostReceipt.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnPostSettlement2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.mnuViewProfitAnalysis.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnReserve2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnSalesCategory2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnShowReceipts2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnUpdateSpec2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.btnUpdateVehicleDescription2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.lupVehicleCategory.Enabled = False
            Me.btnViewHPI.Visible = False
            Me.btnViewInvoice2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.rmnuViewSalesOrder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.DmsButton1.Visible = False

            Me.rmnuTransferBranch.Enabled = False
            Me.rmnuCancelOrder.Enabled = False
            Me.rmnuCostsAnalysis.Enabled = False
            Me.rmnuCreditInvoice.Enabled = False
            Me.rmnuDealerTransfer.Enabled = False
            Me.rmnuDeleteStockRecord.Enabled = False
            Me.rMnuInvoice.Enabled = False
            Me.rmnuPostBonus.Enabled = False
            Me.rmnuPostConsignment.Enabled = False
            Me.rmnuPostInvoice.Enabled = False
            Me.rmnuPostReceipt.Enabled = False
            Me.rmenuSalesOrder.Enabled = False
            Me.rmnnuConfigureSplit.Enabled = False
            Me.rmnuStatementofAccount.Enabled = False
            Me.rmnuSupplementary.Enabled = False
            Me.rMnuAccept.Enabled = False

            Me.btnViewInvoice2.Enabled = False
            Me.mnuViewProfitAnalysis.Enabled = False
            Me.rmnuViewSalesOrder.Enabled = False
            Me.rmnuSalesSheet.Enabled = False
            Me.rmnuWriteDown.Enabled = False
        End If

        ' This runs after both privilege blocks, so staff number "1" always gets BarButtonItem2
        ' enabled and shown.
        If dmsuser.StaffNo = "1" Then
            Me.BarButtonItem2.Enabled = True
            Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Sub

    ''' <summary>
    ''' Checks if the current vehicle is in the current branch.
    ''' </summary>
    Private Sub CheckBranch()
        ' CheckBranch acts only when tmp field 1 contains a dot. When it does, it must match
        ' Vehicle field 100 exactly.
        If dms.data("tmp", 1).IndexOf(".") > -1 Then
            If dms.data("tmp", 1) <> dms.data("Vehicle", 100) Then
                ' Appending "." guarantees that Split returns at least two parts. A field 100 of
                ' "123.4" shows branch "4", and a value with no dot shows an empty branch instead
                ' of failing.
                DorleVo.clsDmsData.DmsMsgbox("Vehicle is in branch " & (dms.data("Vehicle", 100) & ".").Split(".")(1) & "!", MsgBoxStyle.Exclamation, "Stock Record")
                ' Both Vehicle and its backup copy are cleared, so the form does not keep a
                ' vehicle that belongs to another branch.
                dms.resetrecord("Vehicle")
                dms.resetrecord("VehicleBak")
            End If
        End If
    End Sub

    Private Sub ConfigureOptions()

        ' This writes the staff number into tmp field 1, which is the same field CheckBranch
        ' compares.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dmsuser.StaffNo

        ' The options program's result replaces the VehicleOptions record.
        dms.record("VehicleOptions") = dms.callprog("WIN.VEHICLES.OPTIONS", dms.record("tmp"))

        ' Only the value 1 applies custom permissions. CInt throws on non-numeric text such as an
        ' empty string, and with no Try here the exception goes to the caller.
        If CInt(dms.data("VehicleOptions", 10)) = 1 Then
            Me.SetCustomVehiclePermissions()
        End If

    End Sub

End Class
