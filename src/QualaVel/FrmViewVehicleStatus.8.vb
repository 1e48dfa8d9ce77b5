' Runs the actions on a vehicle status form: each handler opens a dialog, calls a named host
' program, or edits fields of the Vehicle record held in dms for the current stock number.
' Handlers share form state: the Vehicle record, _stockNo, the part-exchange index _pxNo and the
' selected non-mechanical prep row. Actions that change the record generally call UpdateData
' before the dialog or host call and PopulateData after it, and keep that order. GetTab, AddTab
' and SetTab decide which tab pages appear or are disabled, using the VehicleOptions record.
' CalculateUserDefinedFieldLocation places user-defined fields in columns, using static state
' carried from one call to the next.
Imports Navigator.Core.Common.Enum
Imports QualaVel.CustomisationSettings
Imports DmsObjects
Imports DmsExtensions
Imports Navigator.Core.Common

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    Private Sub CreateCreditNote()
        UpdateData()
        ' The invoice form is reused here; setting CreditNote before ShowDialog puts it in
        ' credit-note mode. After it closes, the form is repopulated and CheckVehicleStatus runs.
        Using frm As New frmVehicleInvoice(_stockNo, dms.record("Vehicle"))
            frm.CreditNote = True
            frm.ShowDialog()
        End Using
        PopulateData()
        CheckVehicleStatus()
    End Sub

    Private Sub btnProfitAnalysis_Click(sender As System.Object, e As System.EventArgs)
        ShowProfAnalysis()
    End Sub
    Private Sub ShowProfAnalysis()
        Using frm As New VehicleSalesAnalysis
            ' A dot after the first character sends _stockNo as it is (for example "123.1", where
            ' the dot is at index 3). Otherwise, or when the string starts with a dot, field 100
            ' of the Vehicle record is used.
            If _stockNo.IndexOf(".") > 0 Then
                frm.StockNo = _stockNo
            Else
                frm.StockNo = dms.data("Vehicle", 100)
            End If
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnDeliver_Click(sender As System.Object, e As System.EventArgs)
        Deliver()
    End Sub
    Private Sub MenuDelivery_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Deliver()
    End Sub

    Private Sub btnEbay_Click(sender As System.Object, e As System.EventArgs) Handles btnEbay.Click
        ' Any exception from the wait message or the eBay dialog is only written to diagnostics;
        ' the user sees no error.
        Try
            dms.PleaseWait("Preparing Ebay Setup")
            Using frm As New frmEbaySetup(_stockNo)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnEbay_Click - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to btnRemoveReg2.ItemClick and removes the
    ''' registration.
    ''' </summary>
    Private Sub btnAllocateReg_Click(sender As Object, e As EventArgs) Handles btnRemoveReg2.ItemClick
        RemoveReg()
    End Sub
    Private Sub RemoveReg()
        UpdateData()
        ' The host program gets a scratch "tmp" record: field 1 holds the stock number and field 2
        ' holds the staff number of the signed-in user. Its return value is not read.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _stockNo
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.CallProg("WIN.VEHICLES.REMOVE.REG", dms.record("tmp"))
        PopulateData()
    End Sub

    Private Sub rMnuAllocateReg_ItemClick(sender As Object, e As EventArgs) Handles rMnuAllocateReg.ItemClick
        UpdateData()
        Using frm As New frmAllocateReg(_stockNo)
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub btnCostsAnalysis_Click(sender As System.Object, e As System.EventArgs)
        DisplayCostsAnalysis()
    End Sub
    Private Sub DisplayCostsAnalysis()
        Using frm As New frmCostsAnalysis(_stockNo)
            frm.ShowDialog()
        End Using
    End Sub


    Private Sub ViewVehicleStatus_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling while _isPopulating is set keeps the form open during population and also
        ' skips UpdateData.
        If _isPopulating Then e.Cancel = True : Exit Sub
        UpdateData()
    End Sub
    Private Sub CreateWorkshopOrder()
        ' Nothing happens unless field 29 of the Vehicle record is empty. No message is shown in
        ' that case.
        If dms.data("Vehicle", 29) = "" Then
            UpdateData()
            Using frm As New frmCreateWorkshopOrder(dms.data("Vehicle", 100), dms, False, False)
                frm.ShowDialog()
                ' When the dialog names a job to go to, its progress is shown and Exit Sub leaves
                ' at once. The Using still disposes the form, but the final UpdateData and
                ' PopulateData are skipped.
                If frm.GoToJobNo <> "" Then
                    PrilaTec.JobCard.DisplayJobProgress(frm.GoToJobNo, Me)
                    Exit Sub
                End If
                If Not frm.WasCancelled Then
                    ' Each entry in VehiclePrepAdded is converted with CInt and used as a value
                    ' index into field 116, which is then set to "2". A non-numeric entry raises
                    ' an exception.
                    Dim cnttmp() As String = frm.VehiclePrepAdded
                    If Not IsNothing(cnttmp) Then
                        For Each strcnt In cnttmp
                            dms.data("Vehicle", 116, CInt(strcnt)) = "2"
                        Next
                    End If
                    dms.data("Vehicle", 236, 1) = frm.getdashBoardstatus

                End If
            End Using
            UpdateData()
            PopulateData()
        End If
    End Sub

    Private Sub mnuInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' create invoice
        CreateInvoice()
    End Sub

    Private Sub CloseDeal()
        UpdateData()
        Using frm As New frmCloseDeal(dms.data("Vehicle", 100))
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub
    Private Sub ReOpenDeal()
        ' Privilege 12004 is required. Because of the null-conditional, the action is blocked only
        ' when HasPrivilege actually returns False for an existing user.
        If dmsuser?.HasPrivilege("12004") = False Then
            clsDmsData.DmsMsgbox("You do not have the privilege to re-open a deal (this is set on your staff record)!", MsgBoxStyle.Exclamation, "Unable to Re-Open Deal")
            Exit Sub
        End If
        UpdateData()
        Using frm As New frmUnCloseDeal(dms.data("Vehicle", 100))
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub
    Private Sub btnAcceptVehicle_Click(sender As System.Object, e As System.EventArgs)
        ' One button acts as a toggle: a non-empty field 15 means the vehicle is unaccepted, and
        ' an empty one means it is accepted.
        If Not String.IsNullOrEmpty(dms.data("Vehicle", 15)) Then
            UnAcceptVehicle()
        Else
            AcceptVehicle()
        End If
    End Sub

    Private Sub AcceptVehicle()
        Dim OpenJob As Boolean = False
        UpdateData()
        Using frm As New frmAcceptVehicle(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal)
            frm.ShowDialog()
            ' AutoCreateJob is read before the Using block disposes the dialog.
            OpenJob = frm.AutoCreateJob
        End Using
        ' When a job is wanted, the synchronous PopulateData finishes before AutoCreateJob reads
        ' the Vehicle fields (29 and 100) in CreateWorkshopOrder. Otherwise the refresh is left to
        ' PopulateDataAsync.
        If OpenJob Then
            PopulateData()
            AutoCreateJob()
        Else
            PopulateDataAsync()
        End If
    End Sub

    Private Sub UnAcceptVehicle()
        UpdateData()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = _stockNo
        ' The host call's return record is kept in "Result": field 1 equal to "0" marks failure
        ' and field 2 holds the message to show. The form is repopulated either way.
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.VEHICLES.UNACCEPT.VEHICLE", dms.record("tmp"))
        If dms.data("Result", 1) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Unaccept Vehicle")
        End If
        PopulateData()
    End Sub

    Private Sub PostBonus()
        UpdateData()
        Using frm As New frmPostBonus(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal)
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub
    Private Sub mnuPostConsignment_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PostConsignment()
    End Sub

    Private Sub PostConsignment()
        UpdateData()
        ' Field 41 equal to "1" opens the deconsign form; any other value opens consignment
        ' posting. One action therefore covers both directions.
        If dms.data("Vehicle", 41) = "1" Then
            Using frm As New frmVehicleDeconsign(_stockNo)
                frm.ShowDialog()
            End Using
        Else
            Using frm As New frmPostConsignment(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal)
                frm.ShowDialog()
            End Using
        End If
        PopulateData()
    End Sub
    Private Sub btnPostConsignment_Click(sender As System.Object, e As System.EventArgs)
        ' Failures are written to diagnostics only, with no message shown to the user.
        Try
            PostConsignment()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnPostConsignment_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PostPurchaseInv()
        UpdateData()
        Using frm As New frmPostPurchaseInvoice(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal)
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub PostReceipt()
        ' If any step throws, including UpdateData, the rest is skipped and the error is only
        ' logged.
        Try
            UpdateData()

            Using frm As New frmPostReceipt(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal, False)
                frm.ShowDialog()
            End Using

            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.postReceipt - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnPostSettlement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostSettlement2.ItemClick
        ' Settlement fields are read at the current part-exchange index _pxNo. An empty field 89
        ' there means there is nothing to settle.
        If dms.data("Vehicle", 89, _pxNo) = "" Then
            clsDmsData.DmsMsgbox("No Settlement on this vehicle!", MsgBoxStyle.Exclamation, "Settlement")
            Exit Sub
        End If
        ' A non-zero field 91 at _pxNo offers a reversal through WIN.VEHICLES.SETTLEMENT.REVERSE,
        ' passing the stock number and _pxNo. A zero value opens cheque posting for that part
        ' exchange instead.
        If (dms.datanumeric("Vehicle", 91, _pxNo)) <> "0" Then
            If clsDmsData.DmsMsgbox("Reverse Settlement Payment?", MsgBoxStyle.YesNo, "Reverse Settlement") = MsgBoxResult.Yes Then
                UpdateData()
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = _stockNo
                dms.data("tmp", 2) = _pxNo
                dms.CallProg("WIN.VEHICLES.SETTLEMENT.REVERSE", dms.record("tmp"))
                PopulateData()
            End If
        Else
            UpdateData()

            Using frm As New frmPostSettlementCheque(dms.data("Vehicle", 100), dms.record("Vehicle").StringVal, _pxNo)
                frm.ShowDialog()
            End Using
            PopulateData()
        End If
    End Sub

    Private Sub btnPostReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PostReceipt()
    End Sub

    Private Sub btnPostCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PostPurchaseInv()
    End Sub

    Private Sub btnShowReceipts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowReceipts2.ItemClick
        Using frm As New frmDisplayReceipts(_stockNo)
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CancelOrder()
        ' The cancel dialog opens only when field 16 is non-empty. Otherwise the call does
        ' nothing.
        If dms.data("Vehicle", 16) <> "" Then
            UpdateData()
            Using frm As New frmCancelOrder(_stockNo)
                frm.ShowDialog()
            End Using
            PopulateData()
        End If
    End Sub

    Private Sub btnViewHPI_Click(sender As System.Object, e As System.EventArgs) Handles btnViewHPI.Click


    End Sub

    Private Sub btnAssignCosts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssignCosts2.ItemClick
        ' assign costs to vehicle
        Try
            AssignCosts()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnAssignCosts_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub AssignCosts()
        ' Unlike most actions here, the dialog opens before UpdateData, and UpdateData then
        ' PopulateData run after it closes.
        Using frm As New frmAssignCosts(_stockNo)
            frm.ShowDialog()
        End Using
        UpdateData()
        PopulateData()
    End Sub

    Private Sub btnNextPx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPx.Click
        ' _pxNo is clamped to the count of values in field 80. For example, with 3 values, Next at
        ' 3 gives 4, which is clamped back to 3. With no values at all, Next sets _pxNo to 0.
        _pxNo += 1
        If _pxNo > dms.Dcount("Vehicle", 80) Then _pxNo = dms.Dcount("Vehicle", 80)
        CheckPx(_pxNo)
    End Sub

    Private Sub btnPrevPx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevPx.Click
        _pxNo -= 1
        ' Previous never goes below 1: at 1 it gives 0, which is reset to 1 before CheckPx.
        If _pxNo < 1 Then _pxNo = 1
        CheckPx(_pxNo)
    End Sub

    Private Sub btnUpdateVehicleDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateVehicleDescription2.ItemClick
        Using frm As New frmUpdateVehicleDescription(dms.record("Vehicle"))
            frm.ShowDialog()
            ' The Vehicle record is replaced by the dialog's copy however the dialog was closed.
            ' UpdateData and PopulateData then run on that copy.
            dms.record("Vehicle") = frm.Vehicle
        End Using
        UpdateData()
        PopulateData()
    End Sub

    Private Sub btnDept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDept2.ItemClick
        ' Both conditions are checked before anything is saved. Field 43 must be "1" and numeric
        ' field 95 must not be 1; otherwise a message is shown and the form is left untouched.
        If dms.data("Vehicle", 43) <> "1" Then
            clsDmsData.DmsMsgbox("Vehicle must be Adopted prior to changing Department!", MsgBoxStyle.Exclamation, "Change Department")
            Exit Sub
        End If
        If dms.Datanumeric("Vehicle", 95) = 1 Then
            clsDmsData.DmsMsgbox("Vehicle must have costs allocated prior to changing Department!", MsgBoxStyle.Exclamation, "Change Department")
            Exit Sub
        End If
        UpdateData()
        Using frm As New frmDeptTransfer(dms.record("Vehicle"), _stockNo)
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub


    Private Sub DealerTransfer()
        UpdateData()
        Using frm As New frmDealerTransfer(dms.record("Vehicle"), _stockNo)
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub btnAcceptPx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcceptPx2.ItemClick
        AdoptPartExchange()
    End Sub

    Private Sub btnAddMech_Click(sender As System.Object, e As System.EventArgs) Handles btnAddMech.Click
        Try
            ' Any exception from the input box or from redrawing the mechanical tables is logged
            ' and not shown.
            dms.data("Vehicle", 103, -1) = dms.InputBox("Work Required", "Work Required", "")
            PopulateMechanical()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnAddMech_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableNonMechPrep_RowClick(RowNo As Integer) Handles tableNonMechPrep.RowClick
        ' The clicked row is stored so that btnNonMechComplete_Click knows which value of fields
        ' 109 and 112 to change.
        _currentNonMechRow = RowNo
        ' Field 109 holds the row's status (0 none, 1 requested, 2 completed), and the request
        ' button's caption switches between Request and Remove. In case 2, btnNonMechPO keeps
        ' whatever state the previously clicked row left. A value outside 0 to 2 changes no
        ' buttons.
        Select Case dms.datanumeric("Vehicle", 109, RowNo)
            Case 0
                btnNonMechRequest.Enabled = True
                btnNonMechRequest.Text = "Request"
                btnNonMechComplete.Enabled = False
                btnNonMechPO.Enabled = True

            Case 1 ' Requested
                btnNonMechRequest.Enabled = True
                btnNonMechRequest.Text = "Remove"
                btnNonMechPO.Enabled = True
                btnNonMechComplete.Enabled = True
            Case 2 ' Completed
                btnNonMechRequest.Enabled = True
                btnNonMechRequest.Text = "Request"
                btnNonMechComplete.Enabled = False
        End Select

    End Sub

    Private Sub btnNonMechComplete_Click(sender As System.Object, e As System.EventArgs) Handles btnNonMechComplete.Click
        ' A value of 0 means no row has been clicked yet. Otherwise the row is marked completed
        ' ("2") and today's date goes into field 112 at the same index.
        If _currentNonMechRow = 0 Then Exit Sub
        dms.data("Vehicle", 109, _currentNonMechRow) = "2"
        dms.data("Vehicle", 112, _currentNonMechRow) = clsDmsData.Date
        btnNonMechRequest.Enabled = False
        btnNonMechComplete.Enabled = False
        PopulateMechanical()
    End Sub

    Private Sub btnCreateJob_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateWorkshopJob.ItemClick
        CreateWorkshopOrder()
        PopulateMechanical()
    End Sub

    Private Sub AutoCreateJob()
        CreateWorkshopOrder()
        PopulateMechanical()
    End Sub

    Private Sub tableNonMechPrep_RowSelected(RowNo As Integer) Handles tableNonMechPrep.RowSelected
        ' Selecting a row replays the request button's click, so it acts on the same row and
        ' button state that RowClick set.
        btnNonMechRequest.PerformClick()
    End Sub

    Private Sub tableJobs_RowSelected(RowNo As Integer) Handles tableJobs.RowSelected
        ' A job code starting with "S" is a purchase order. Its first character is removed before
        ' use, so "S1234" becomes "1234". When rmnuPostInvoice is enabled, the order is posted
        ' through a dialog; otherwise the order document is fetched through Functions.GetDocument.
        ' Any other code is opened as a job.
        If tableJobs.data(RowNo, 1, 1).StartsWith("S") Then
            If rmnuPostInvoice.Enabled Then
                UpdateData()
                Using frm As New frmVehiclePurchaseOrderPost(tableJobs.data(RowNo, 1, 1).Remove(0, 1))
                    frm.ShowDialog(Me)
                End Using
                PopulateData()
            Else
                Dim objfun As New Functions()
                objfun.GetDocument("PURCHASEORDER", tableJobs.data(RowNo, 1, 1).Remove(0, 1), True, dmsuser.BranchNo, False, 5, 1, True)
            End If
        Else
            PrilaTec.JobCard.DisplayJobProgress(tableJobs.data(RowNo, 1, 1))
        End If
    End Sub

    Private Function GetTab(ByVal group As String) As DevExpress.XtraTab.XtraTabPage
        ' An empty group name maps to the "Default" tab.
        If group = "" Then group = "Default"
        For Each t As DevExpress.XtraTab.XtraTabPage In TabControlMain.TabPages
            If t.Text = group Then
                Try
                    ' A matching tab's Tag counts its uses as "U" followed by a number; "U3"
                    ' becomes "U4", because + binds tighter than &. A Tag in any other form is
                    ' left unchanged, since the exception is swallowed.
                    t.Tag = "U" & CInt(t.Tag.ToString.Remove(0, 1)) + 1
                Catch
                End Try
                Return t
            End If
        Next
        'If not found then create a new tab 
        Dim t2 As New DevExpress.XtraTab.XtraTabPage
        t2.AutoScroll = True
        t2.Text = group
        ' The new tab's Tag holds the page count taken before it is added. BackColor is copied
        ' from page 0, so at least one page must already exist.
        t2.Tag = "U" & TabControlMain.TabPages.Count
        t2.BackColor = TabControlMain.TabPages(0).BackColor
        t2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
        t2.Visible = True
        ' AddTab may decline to add the page, but it is still returned to the caller.
        Call AddTab(t2)
        GetTab = t2
    End Function

    Private Sub AddTab(ByRef t As DevExpress.XtraTab.XtraTabPage)
        ' check whether tab is visible or not
        If Not String.IsNullOrEmpty(dms.data("VehicleOptions", 1)) Then
            Dim tabno As Integer = dms.locate("VehicleOptions", t.Text, 1)
            If tabno <> 0 Then
                ' A listed tab whose field 2 is "0" has its controls disabled, except those tagged
                ' "Always Visible". A page fresh from GetTab has no controls yet, so this loop
                ' finds nothing to disable.
                If dms.data("VehicleOptions", 2, tabno) = "0" Then
                    For Each ctrl As Control In t.Controls
                        If ctrl.Tag <> "Always Visible" Then
                            ctrl.Enabled = False
                        End If
                    Next
                End If
                TabControlMain.TabPages.Add(t)
            End If
        Else
            TabControlMain.TabPages.Add(t)
        End If
    End Sub
    Private Sub SetTab(ByRef t As DevExpress.XtraTab.XtraTabPage, ByRef ribbonpg As DevExpress.XtraBars.Ribbon.RibbonPage)
        Dim tabno As Integer = dms.locate("VehicleOptions", t.Text, 1)
        ' A tab missing from VehicleOptions is hidden together with its ribbon page. For Details
        ' and Advertising, the named editors outside the page are disabled as well.
        If tabno = 0 Then
            t.PageVisible = False
            ribbonpg.Visible = False
            If t.Text = "Details" Then
                DmsTextBox15.Enabled = False
                DmsTextBox4.Enabled = False
                DmsTextBox5.Enabled = False
                DmsTextBox1.Enabled = False
                lupVehicleCategory.Enabled = False
                btnUpdateVehicleDescription2.Enabled = False
                lupVehicleCategory.Enabled = False
                btnDept2.Enabled = False
                txtSalePrice.Enabled = False
                txtSiv.Enabled = False
                DmsButton1.Enabled = False
            End If
            If t.Text = "Advertising" Then
                txtSalePrice.Enabled = False
            End If
        Else
            ' For a read-only tab ("0" in field 2), the extra Details and Advertising disabling
            ' runs once for each non-exempt control; repeating it has no further effect. The page
            ' and ribbon stay visible.
            If dms.data("VehicleOptions", 2, tabno) = "0" Then
                For Each ctrl As Control In t.Controls
                    If ctrl.Tag <> "Always Visible" Then
                        ctrl.Enabled = False
                        If t.Text = "Details" Then
                            DmsTextBox15.Enabled = False
                            DmsTextBox4.Enabled = False
                            DmsTextBox5.Enabled = False
                            DmsTextBox1.Enabled = False
                            lupVehicleCategory.Enabled = False
                            btnUpdateVehicleDescription2.Enabled = False
                            lupVehicleCategory.Enabled = False
                            btnDept2.Enabled = False
                            txtSalePrice.Enabled = False
                            txtSiv.Enabled = False
                            DmsButton1.Enabled = False
                        End If
                        If t.Text = "Advertising" Then
                            txtSalePrice.Enabled = False
                        End If
                    End If
                Next
            End If
            t.PageVisible = True
            ribbonpg.Visible = True
        End If
    End Sub

    Private Function CalculateUserDefinedFieldLocation(ByVal left As Integer, ByVal lineno As Integer, Optional ByVal ForceAddLine As Boolean = False) As System.Drawing.Point
        Static PrevLine As Integer = 0
        Static Top As Integer
        Static IncreaseTab As Boolean = False
        If lineno = 1 And Not ForceAddLine Then
            'reset
            Top = 30
            IncreaseTab = False
        ElseIf PrevLine <> lineno Or ForceAddLine Then
            Top += 30
        End If
        ' When the next row would overflow (Top + 70 > height) and a second 320-pixel column fits,
        ' placing restarts at Top 30 in the shifted column. For example, with height 400, width
        ' 800, left 10 and Top 360, the result is (330, 30).
        If (Top + 70 > TabControlMain.Height And PrevLine <> lineno And left + 640 < TabControlMain.Width) Then
            Top = 30
            IncreaseTab = True
        End If
        ' When no second column fits, Top still resets to 30 but the column shift is cleared, so
        ' later fields start again from the top in the first column.
        If (Top + 70 > TabControlMain.Height And PrevLine <> lineno And left + 640 >= TabControlMain.Width) Then
            Top = 30
            IncreaseTab = False
        End If
        PrevLine = lineno
        If IncreaseTab Then
            left = left + 320
        End If
        ' Line numbers above 33 get an extra 320-pixel shift, on top of any column shift.
        If lineno > 33 Then left += 320
        Return New Point(left, Top)
    End Function

    Private Sub txtDelivery_DmsUpdated() Handles txtDelivery.DmsUpdated
        ' Every edit of the delivery field asks the user to confirm it. The answer sets value 2 of
        ' field 27 to "1" or "0", the same flag that btnScheduleDelivery_Click sets.
        If clsDmsData.DmsMsgbox("Is Delivery Date/Time Confirmed?", MsgBoxStyle.YesNo, "Confirmed Delivery?") = MsgBoxResult.Yes Then
            dms.data("Vehicle", 27, 2) = "1"
        Else
            dms.data("Vehicle", 27, 2) = "0"
        End If
    End Sub

    Private Sub btnChangeSupplier_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeSupplier.Click
        ChangeSupplier()
    End Sub
    Private Sub ChangeSupplier()
        ' The supplier can only be changed while txtSupplier is enabled.
        If txtSupplier.Enabled = True Then
            Using frm As New frmChooseSupplier

                ' The dialog is pre-filled with the stored account, which already carries the
                ' company prefix added below.
                frm.SupplierAccount = dms.data("Vehicle", 38, 2)
                frm.ShowDialog()
                ' Both the account and the name must come back non-empty. Otherwise, for example
                ' after a cancel, the stored supplier is kept.
                If frm.SupplierAccount <> "" And frm.SupplierName <> "" Then
                    dms.data("Vehicle", 38, 1) = frm.SupplierName
                    dms.data("Vehicle", 38, 2) = dmsuser.CompanyNo + frm.SupplierAccount
                End If
            End Using
        End If
    End Sub

    Private Sub DmsCheckBox1_Click(sender As System.Object, e As System.EventArgs) Handles DmsCheckBox1.Click
        ' The web verification dialog opens only when field 46 is "1". The Vehicle record is then
        ' replaced with the dialog's copy.
        If (dms.Datanumeric("Vehicle", 46)) = "1" Then
            Using frm As New frmVehicleWebVerify(dms.record("Vehicle"))
                frm.ShowDialog()
                dms.record("Vehicle") = frm.Vehicle
            End Using
        End If
    End Sub

    Private Sub btnUpdateStockPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateStockPlan.Click
        UpdateData()
        Using frm As New frmStockPlan(dms.record("Vehicle"))
            frm.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub btnScheduleDelivery_Click(sender As System.Object, e As System.EventArgs) Handles btnScheduleDelivery2.ItemClick
        UpdateData()

        Using frm As New frmVehicleHandoverCalendar(True)
            ' Only an OK result writes the confirmed flag, date (value 1) and time (value 3) into
            ' field 27. PopulateData is not called afterwards.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.data("Vehicle", 27, 2) = "1"
                dms.dataDate("Vehicle", 27, 1) = frm.ScheduledDate
                dms.dataTime("Vehicle", 27, 3) = frm.ScheduledTime
            End If
        End Using
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles btnCreateVehiclePurchaseOrder.ItemClick
        If clsDmsData.DmsMsgbox("Generate and Print/Email Purchase Order?", MsgBoxStyle.YesNo, "Purchase Order") = MsgBoxResult.Yes Then
            UpdateData()
            PopulateData()
            ' Vehicle is disposed by the Using block. The order is created between two
            ' UpdateData/PopulateData passes, the same bracketing the dialogs get.
            Using objVehicle As New Vehicle
                objVehicle.CreatePurchaseOrder(_stockNo)
                UpdateData()
                PopulateData()
            End Using
        End If
    End Sub
End Class
