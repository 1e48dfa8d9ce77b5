' Event handlers for the enquiry recommendation form. They react to field updates, lookups, check
' boxes, radio groups and buttons by calling calculation, validation, reset and accessory routines
' elsewhere in the partial class. Data is read and written through dms.data and dms.DataNumeric,
' addressed by the "Recommendation" or "settings" table plus row and column numbers. Most handlers
' wrap their work in ShowProgressPanel and CloseProgressPanel. Bulk changes hold dms.NoEvents at
' True while values change, then set it back to False and call dms.RefreshControls so the controls
' show the new data. Several handlers clamp input before recalculating, and some set class-level
' flags that record whether an entered value differs from its counterpart.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DorleVo

Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Recalculates the deposit with CalculateDeposit(True) between the progress panel calls.
    ''' DmsXtraTextEdit51 below makes exactly the same call.
    ''' </summary>
    Private Sub DmsXtraTextEdit52_DmsUpdated() Handles DmsXtraTextEdit52.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateDeposit(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit51_DmsUpdated() Handles DmsXtraTextEdit51.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateDeposit(True)
        Call CloseProgressPanel()
    End Sub

    ''' <summary>
    ''' Index 0 opens the funding type and terms for editing and resets the deposit. Any other index
    ''' locks the funding controls and marks the funding as not with us. In both branches
    ''' dms.NoEvents is True during the changes and is cleared before RefreshControls.
    ''' </summary>
    Private Sub RdgActualSourceOfFunds_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdgActualSourceOfFunds.SelectedIndexChanged
        If rdgActualSourceOfFunds.SelectedIndex = 0 Then
            rdgActualFundingType.Enabled = True
            GcActualTerms.Enabled = True
            dms.NoEvents = True
            ResetActualDeposit(True) 'When Paying with us
            ' The funding type is forced back to its first option after the deposit reset, while
            ' NoEvents is still set.
            rdgActualFundingType.SelectedIndex = 0
            dms.NoEvents = False
            dms.RefreshControls()
        Else

            ' Any index other than 0 lands here, including -1 when nothing is selected.
            dms.NoEvents = True
            DisableFundingControls()
            SetActualFundingTypeToNotWithUs()
            dms.NoEvents = False
            dms.RefreshControls()
        End If
    End Sub

    Private Sub DmsXtraTextEdit75_DmsUpdated() Handles DmsXtraTextEdit75.DmsUpdated
        Call ShowProgressPanel()
        ' Passes 23. DmsXtraTextEdit71 and DmsXtraTextEdit67 pass 24 and 25, the same numbers that
        ' check boxes 9, 8 and 7 give to CheckAtLeastOneFundOptionTicked.
        Call CalculateFinanceRepayments(23)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit71_DmsUpdated() Handles DmsXtraTextEdit71.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateFinanceRepayments(24)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit67_DmsUpdated() Handles DmsXtraTextEdit67.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateFinanceRepayments(25)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit79_DmsUpdated() Handles DmsXtraTextEdit79.DmsUpdated
        ' Recalculation runs only for a strictly positive value at row 22, column 2. A value of 0
        ' or less shows the message and leaves both the entered value and the existing results
        ' untouched.
        If dms.DataNumeric("Recommendation", 22, 2) > 0 Then
            Call ShowProgressPanel()
            Call CalculateAllFinanceRepayments()
            Call CloseProgressPanel()
        Else
            clsDmsData.DmsMsgbox("Minimum value F.R.P.A. is zero!", vbOKOnly, "Invalid value")
        End If
    End Sub

    Private Sub DmsXtraTextEdit76_DmsUpdated() Handles DmsXtraTextEdit76.DmsUpdated
        Call ShowProgressPanel()
        ' Rentals are recalculated for 19 here, and for 20 and 21 in the next two handlers. These
        ' match the rows whose columns 1 to 4 are zeroed by check boxes 4, 5 and 6.
        Call CalculateRentals(19)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit61_DmsUpdated() Handles DmsXtraTextEdit61.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateRentals(20)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit65_DmsUpdated() Handles DmsXtraTextEdit65.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateRentals(21)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit56_DmsUpdated() Handles DmsXtraTextEdit56.DmsUpdated
        ' Values above 100000 are overwritten with "100000" after the message; for example, 150000
        ' becomes 100000. CalculateActualFunding then runs in every case, using the clamped value.
        If dms.DataNumeric("Recommendation", 26, 4) > 100000 Then
            clsDmsData.DmsMsgbox("Maximum monthly repayment amount allowed is 1000!", vbOKOnly, "Invalid value")
            dms.data("Recommendation", 26, 4) = "100000"
        End If
        Call ShowProgressPanel()
        Call CalculateActualFunding()
        Call CloseProgressPanel()
    End Sub

    Private Sub RdgActualFundingType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdgActualFundingType.SelectedIndexChanged
        ' Each funding type enables a fixed set of edits. Cases 0, 1 and 2 enable only
        ' DmsXtraTextEdit90; case 3 enables 90 and 57; case 4 enables only 57; case 5 enables only
        ' 88 and 89. Any index outside 0 to 5 leaves the enabled states as they were.
        Select Case rdgActualFundingType.SelectedIndex
            Case 0
                DmsXtraTextEdit90.Enabled = True
                DmsXtraTextEdit57.Enabled = False
                DmsXtraTextEdit88.Enabled = False
                DmsXtraTextEdit89.Enabled = False
            Case 1
                DmsXtraTextEdit90.Enabled = True
                DmsXtraTextEdit57.Enabled = False
                DmsXtraTextEdit88.Enabled = False
                DmsXtraTextEdit89.Enabled = False
            Case 2
                DmsXtraTextEdit90.Enabled = True
                DmsXtraTextEdit57.Enabled = False
                DmsXtraTextEdit88.Enabled = False
                DmsXtraTextEdit89.Enabled = False
            Case 3
                DmsXtraTextEdit90.Enabled = True
                DmsXtraTextEdit57.Enabled = True
                DmsXtraTextEdit88.Enabled = False
                DmsXtraTextEdit89.Enabled = False
            Case 4
                DmsXtraTextEdit90.Enabled = False
                DmsXtraTextEdit57.Enabled = True
                DmsXtraTextEdit88.Enabled = False
                DmsXtraTextEdit89.Enabled = False
            Case 5
                DmsXtraTextEdit90.Enabled = False
                DmsXtraTextEdit57.Enabled = False
                DmsXtraTextEdit88.Enabled = True
                DmsXtraTextEdit89.Enabled = True
        End Select
    End Sub

    Private Sub DmsLookup5_DmsChanged() Handles DmsLookup5.DmsChanged

        ' The Catch branch repeats the cleanup steps, so an exception in SetCustomerType does not
        ' leave dms.NoEvents stuck at True or the progress panel open. The error is written to
        ' diagnostics rather than rethrown.
        Try
            Call ShowProgressPanel()
            dms.NoEvents = True

            ' The customer type comes from row 7, column 3 of the recommendation data.
            SetCustomerType(dms.data("Recommendation", 7, 3))

            dms.NoEvents = False

            dms.RefreshControls()
            Call CloseProgressPanel()
        Catch ex As Exception
            dms.NoEvents = False
            dms.RefreshControls()
            Call CloseProgressPanel()
            MyBase.WriteDiagnostics($"FrmEnquiryRecommendationForm.vb_DmsLookup5_DmsChanged() - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub DmsXtraTextEdit39_DmsUpdated() Handles DmsXtraTextEdit39.DmsUpdated
        Call ShowProgressPanel()
        ' DmsXtraTextEdit39, 38, 37 and 35 all trigger the same CalculateVehiclePrice(True) call.
        Call CalculateVehiclePrice(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit38_DmsUpdated() Handles DmsXtraTextEdit38.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateVehiclePrice(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit37_DmsUpdated() Handles DmsXtraTextEdit37.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateVehiclePrice(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit35_DmsUpdated() Handles DmsXtraTextEdit35.DmsUpdated
        Call ShowProgressPanel()
        Call CalculateVehiclePrice(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        ' Both save routines run first, in this order, so printing happens only after the current
        ' values have been handed to them.
        SaveStaticComponent()
        SaveRecommendation()
        PrintEnquiryRecommendation()
    End Sub

    Private Sub DmsXtraTextEdit68_DmsUpdated() Handles DmsXtraTextEdit68.DmsUpdated
        ' Term-month checks use rows 19, 20 and 21 for edits 68, 59 and 63. These are the edits
        ' that check boxes 4, 5 and 6 make read-only or editable.
        CheckTermMonth(19)
    End Sub

    Private Sub DmsXtraTextEdit59_DmsUpdated() Handles DmsXtraTextEdit59.DmsUpdated
        CheckTermMonth(20)
    End Sub

    Private Sub DmsXtraTextEdit63_DmsUpdated() Handles DmsXtraTextEdit63.DmsUpdated
        CheckTermMonth(21)
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles lkpActWarrType.DmsChanged
        Call ShowProgressPanel()
        ' The flag is set before CalculateWarranty runs, and nothing in this file sets it back to
        ' False.
        _isCustomWarrantyType = True
        Call CalculateWarranty(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit24_DmsUpdated() Handles DmsXtraTextEdit24.DmsUpdated
        Call ShowProgressPanel()
        ' The total warranty at row 12, column 1 is capped by settings row 10, column 0. For
        ' example, with a cap of 36 an entry of 48 is replaced by 36. The cap is applied before
        ' the comparison below, so the comparison sees the clamped value.
        If dms.DataNumeric("Recommendation", 12, 1) > dms.DataNumeric("settings", 10, 0) Then
            clsDmsData.DmsMsgbox($"Maximum total recommended warranty on vehicle is {dms.DataNumeric("settings", 10, 0)}", vbOKOnly, "Invalid Input")
            dms.data("Recommendation", 12, 1) = dms.data("settings", 10, 0)
        End If
        ' The values are compared as data strings. The extended-month flag is True whenever row 11
        ' and row 12 in column 1 differ.
        If dms.data("Recommendation", 11, 1) <> dms.data("Recommendation", 12, 1) Then
            _isCustomExtWarrantyMonth = True
        Else
            _isCustomExtWarrantyMonth = False
        End If
        Call CalculateWarranty(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsLookup4_DmsChanged() Handles lkpActBrkDown.DmsChanged
        Call ShowProgressPanel()
        Call CalculateBreakdownPrice(True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnAddAccessoryRec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAddAccessoryRec.Click
        Call ShowProgressPanel()
        ' The four add buttons cover every combination of the two Boolean arguments. The Rec
        ' buttons pass False first and the Act buttons pass True; the NonVat buttons pass False
        ' second and the others pass True. The clear buttons below follow the same pattern for
        ' ClearAllAccessories.
        Call AddAccessory(False, True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnAddAccessoryRecNonVat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAddAccessoryRecNonVat.Click
        Call ShowProgressPanel()
        Call AddAccessory(False, False)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnAddAccessoryAct_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAddAccessoryAct.Click
        Call ShowProgressPanel()
        Call AddAccessory(True, True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnAddAccessoryActNonVat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAddAccessoryActNonVat.Click
        Call ShowProgressPanel()
        Call AddAccessory(True, False)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnClearAccessoriesRec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearAccessoriesRec.Click
        Call ShowProgressPanel()
        Call ClearAllAccessories(False, True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnClearNonVatAccessoriesRec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearNonVatAccessoriesRec.Click
        Call ShowProgressPanel()
        Call ClearAllAccessories(False, False)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnClearAccessories_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearAccessories.Click
        Call ShowProgressPanel()
        Call ClearAllAccessories(True, True)
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnClearAccessoriesNonVat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearAccessoriesNonVat.Click
        Call ShowProgressPanel()
        Call ClearAllAccessories(True, False)
        Call CloseProgressPanel()
    End Sub

    ''' <summary>
    ''' The handler is wired to MouseUp rather than a checked-state event. Toggling the box without
    ''' the mouse therefore does not trigger CalculateBreakdown.
    ''' </summary>
    Private Sub DmsCheckBox1_MouseUp(ByVal sender As Object, ByVal e As EventArgs) Handles DmsCheckBox1.MouseUp
        Call ShowProgressPanel()
        dms.NoEvents = True
        Call CalculateBreakdown(False)
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnShowHideActual_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnShowHideActual.ItemClick
        ' The button caption serves as the toggle state. Only the exact text "Show Actual" shows
        ' the components; any other caption takes the hide branch and resets the caption to "Show
        ' Actual".
        If BtnShowHideActual.Caption = "Show Actual" Then
            ShowAllActualComponents()
            BtnShowHideActual.Caption = "Hide Actual"
        Else
            SetActualVisibility()
            BtnShowHideActual.Caption = "Show Actual"
        End If
    End Sub

    Private Sub DmsXtraTextEdit48_DmsUpdated() Handles DmsXtraTextEdit48.DmsUpdated

        ' Negative cash input at row 16, column 5 is reset to 0 before the flag and totals are
        ' worked out.
        If dms.DataNumeric("Recommendation", 16, 5) < 0 Then
            DorleVo.clsDmsData.DmsMsgbox($"Invalid Value! Minimum allowed value is 0.", vbOKOnly, "")
            dms.DataNumeric("Recommendation", 16, 5) = 0
        End If

        ' _cashInputChanged records whether column 5 of row 16 differs, as text, from column 5 of
        ' row 15.
        If dms.data("Recommendation", 16, 5) <> dms.data("Recommendation", 15, 5) Then
            _cashInputChanged = True
        Else
            _cashInputChanged = False
        End If

        Call ShowProgressPanel()
        ' The three sums must run in this order, because each uses the one before. Example: with
        ' column 1 = 10000, column 2 = 2000 and column 3 = 500, column 4 = 7500. With column 5 =
        ' 1000, column 6 = 8500. With row 14, column 7 = 20000, row 18, column 1 = 11500.
        dms.DataNumeric("Recommendation", 16, 4) = dms.DataNumeric("Recommendation", 16, 1) - dms.DataNumeric("Recommendation", 16, 2) - dms.DataNumeric("Recommendation", 16, 3)
        dms.DataNumeric("Recommendation", 16, 6) = dms.DataNumeric("Recommendation", 16, 4) + dms.DataNumeric("Recommendation", 16, 5)
        dms.DataNumeric("Recommendation", 18, 1) = dms.DataNumeric("Recommendation", 14, 7) - dms.DataNumeric("Recommendation", 16, 6)
        Call CheckIfDepositIsDifferent()
        Call CalculateAllFinanceRepayments()
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit50_DmsUpdated() Handles DmsXtraTextEdit50.DmsUpdated
        ' Negative values at row 16, column 3 are reset to 0. The flag then compares this value
        ' with row 15, column 3.
        If dms.DataNumeric("Recommendation", 16, 3) < 0 Then
            DorleVo.clsDmsData.DmsMsgbox($"Invalid Value! Minimum allowed value is 0.", vbOKOnly, "")
            dms.DataNumeric("Recommendation", 16, 3) = 0
        End If

        Call ShowProgressPanel()
        If dms.data("Recommendation", 16, 3) <> dms.data("Recommendation", 15, 3) Then
            _cashBackToYouChanged = True
        Else
            _cashBackToYouChanged = False
        End If
        ' This is the same three-step total chain as in DmsXtraTextEdit48, so a change to either
        ' one feeds the same deposit and finance recalculation.
        dms.DataNumeric("Recommendation", 16, 4) = dms.DataNumeric("Recommendation", 16, 1) - dms.DataNumeric("Recommendation", 16, 2) - dms.DataNumeric("Recommendation", 16, 3)
        dms.DataNumeric("Recommendation", 16, 6) = dms.DataNumeric("Recommendation", 16, 4) + dms.DataNumeric("Recommendation", 16, 5)
        dms.DataNumeric("Recommendation", 18, 1) = dms.DataNumeric("Recommendation", 14, 7) - dms.DataNumeric("Recommendation", 16, 6)
        Call CheckIfDepositIsDifferent()
        Call CalculateAllFinanceRepayments()
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit58_DmsUpdated() Handles DmsXtraTextEdit58.DmsUpdated
        ' The repayment term at row 26, column 2 is kept between 12 and 60; for example, 72
        ' becomes 60 and 6 becomes 12. No recalculation follows the clamp.
        If dms.DataNumeric("Recommendation", 26, 2, 1) > 60 Then
            clsDmsData.DmsMsgbox("Maximum repayment term allowed is 60!", vbOKOnly, "Invalid value")
            dms.DataNumeric("Recommendation", 26, 2, 1) = 60
        ElseIf dms.DataNumeric("Recommendation", 26, 2, 1) < 12 Then
            clsDmsData.DmsMsgbox("Minimum repayment term allowed is 12!", vbOKOnly, "Invalid value")
            dms.DataNumeric("Recommendation", 26, 2, 1) = 12
        End If
    End Sub

    Private Sub DmsCheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DmsCheckBox4.CheckedChanged
        ' The branch reads the stored value at column 5 of the row, not the Checked property, and
        ' only "1" counts as ticked. When not ticked, the row's three edits become read-only and
        ' columns 1 to 4 are set to "0". Check boxes 5 and 6 do the same for rows 20 and 21.
        If dms.data("Recommendation", 19, 5) = "1" Then
            DmsXtraTextEdit68.ReadOnly = False
            DmsXtraTextEdit76.ReadOnly = False
            DmsXtraTextEdit81.ReadOnly = False
        Else
            DmsXtraTextEdit68.ReadOnly = True
            DmsXtraTextEdit76.ReadOnly = True
            DmsXtraTextEdit81.ReadOnly = True
            dms.DataNumeric("Recommendation", 19, 1) = "0"
            dms.DataNumeric("Recommendation", 19, 2) = "0"
            dms.DataNumeric("Recommendation", 19, 3) = "0"
            dms.DataNumeric("Recommendation", 19, 4) = "0"
        End If
    End Sub

    Private Sub DmsCheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DmsCheckBox5.CheckedChanged
        If dms.data("Recommendation", 20, 5) = "1" Then
            DmsXtraTextEdit59.ReadOnly = False
            DmsXtraTextEdit60.ReadOnly = False
            DmsXtraTextEdit61.ReadOnly = False
        Else
            DmsXtraTextEdit59.ReadOnly = True
            DmsXtraTextEdit60.ReadOnly = True
            DmsXtraTextEdit61.ReadOnly = True
            dms.DataNumeric("Recommendation", 20, 1) = "0"
            dms.DataNumeric("Recommendation", 20, 2) = "0"
            dms.DataNumeric("Recommendation", 20, 3) = "0"
            dms.DataNumeric("Recommendation", 20, 4) = "0"
        End If
    End Sub

    Private Sub DmsCheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DmsCheckBox6.CheckedChanged
        If dms.data("Recommendation", 21, 5) = "1" Then
            DmsXtraTextEdit63.ReadOnly = False
            DmsXtraTextEdit64.ReadOnly = False
            DmsXtraTextEdit65.ReadOnly = False
        Else
            DmsXtraTextEdit63.ReadOnly = True
            DmsXtraTextEdit64.ReadOnly = True
            DmsXtraTextEdit65.ReadOnly = True
            dms.DataNumeric("Recommendation", 21, 1) = "0"
            dms.DataNumeric("Recommendation", 21, 2) = "0"
            dms.DataNumeric("Recommendation", 21, 3) = "0"
            dms.DataNumeric("Recommendation", 21, 4) = "0"
        End If
    End Sub

    Private Sub BtnChangeServicePlan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeServicePlan.Click
        ' Both service-plan buttons run the same ChangeServicePlan call, with events suppressed
        ' and controls refreshed afterwards.
        Call ShowProgressPanel()
        dms.NoEvents = True
        ChangeServicePlan()
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnChangeActualServicePlan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChangeActualServicePlan.Click
        Call ShowProgressPanel()
        dms.NoEvents = True
        ChangeServicePlan()
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

    Private Sub DmsCheckBox7_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox7.MouseUp
        ' Check boxes 7, 8, 9, 4, 5 and 6 pass rows 25, 24, 23, 19, 20 and 21. Check boxes 4, 5
        ' and 6 also have CheckedChanged handlers above, so both handlers run for those boxes.
        Call CheckAtLeastOneFundOptionTicked(25)
    End Sub

    Private Sub DmsCheckBox8_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox8.MouseUp
        Call CheckAtLeastOneFundOptionTicked(24)
    End Sub

    Private Sub DmsCheckBox9_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox9.MouseUp
        Call CheckAtLeastOneFundOptionTicked(23)
    End Sub

    Private Sub DmsCheckBox4_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox4.MouseUp
        Call CheckAtLeastOneFundOptionTicked(19)
    End Sub

    Private Sub DmsCheckBox5_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox5.MouseUp
        Call CheckAtLeastOneFundOptionTicked(20)
    End Sub

    Private Sub DmsCheckBox6_MouseUp(sender As Object, e As MouseEventArgs) Handles DmsCheckBox6.MouseUp
        Call CheckAtLeastOneFundOptionTicked(21)
    End Sub

    ''' <summary>
    ''' This handles DmsLookup3 itself. The handler named DmsLookup3_DmsChanged above is wired to
    ''' lkpActWarrType instead, and the same split applies to DmsLookup4 and lkpActBrkDown.
    ''' </summary>
    Private Sub DmsLookup3_DmsChanged_1() Handles DmsLookup3.DmsChanged
        SetFreeGapInsuranceComponents()
    End Sub

    Private Sub DmsLookup4_DmsChanged_1() Handles DmsLookup4.DmsChanged
        SetFreeInsuranceComponents()
    End Sub


    Private Sub BtnResetActualDeposit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnResetActualDeposit.Click
        Call ShowProgressPanel()
        dms.NoEvents = True
        ' This passes False, whereas the source-of-funds handler calls ResetActualDeposit with
        ' True.
        ResetActualDeposit(False)
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnResetActualPurchase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnResetActualPurchase.Click
        Call ShowProgressPanel()
        dms.NoEvents = True
        ' This button's reset work is done by ResetFreeOptions.
        ResetFreeOptions()
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

    Private Sub BtnResetActualExtWarranty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnResetActualExtWarranty.Click
        Call ShowProgressPanel()
        dms.NoEvents = True
        ' This button's reset work is done by ResetAllActualValues.
        ResetAllActualValues()
        dms.NoEvents = False
        dms.RefreshControls()
        Call CloseProgressPanel()
    End Sub

End Class
