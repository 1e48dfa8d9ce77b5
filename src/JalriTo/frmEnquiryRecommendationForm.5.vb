' Holds the customer-type, warranty, service-plan, free-option and cash-back logic of the
' recommendation form, working on the shared `dms` store. Recommended figures sit in rows 11, 13,
' 15 and 17 of "Recommendation", and the reset routines copy them into the actual rows 12, 14, 16
' and 18. Module fields carry state between calls: eligibility flags, the service-plan index
' `_servicePlanSvmc`, the located `_servicePlanVm` and the "changed" flags. `SetCustomerType` must
' call `ResetOurWarranty` before `SetCustomerTypeComponents`, because types "3" and "4" overwrite
' the row-10 values just seeded from settings. Most `DmsUpdated` handlers set `dms.NoEvents` while
' they recalculate, then call `RefreshControls` once events are back on.
Imports DevExpress.XtraBars
Imports DorleVo
Imports NodaTime
Imports dms = DorleVo.clsDmsData

Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Every control and flag is first put back to its enabled, eligible state and the service-plan
    ''' controls are hidden, so that a type chosen earlier leaves nothing behind; the `Select` then
    ''' only narrows from these defaults.
    ''' </summary>
    Private Sub SetCustomerTypeComponents(type As String)
        Me.DmsXtraTextBox4.Enabled = True
        Me.DmsXtraTextBox5.Enabled = True
        Me.DmsCheckBox1.Enabled = True
        _extWarrantyEligible = True
        _ourFreeWarrantyEligible = True
        _brkCoverEligible = True
        _gapInsuranceEligible = True
        Me.lkpActBrkDown.Enabled = True
        Me.lkpActWarrType.Enabled = True
        Me.txtActLabRate.Enabled = True

        Me.lblRecExtWarr.Text = "Extended Warranty"
        Me.lblActExtWarr.Text = "Extended Warranty"
        Me.lblRecGap.Text = "1 Month's Free GAP Insurance"
        Me.lblActGap.Text = "1 Month's Free GAP Insurance"
        Me.lblServicePlan.Visible = False
        Me.txtServicePlan.Visible = False
        Me.lblActualServicePlan.Visible = False
        Me.txtActualServicePlan.Visible = False
        Me.btnChangeServicePlan.Visible = False
        Me.btnChangeActualServicePlan.Visible = False

        ' Type "1" and any value not listed keep the defaults set above. Type "2" keeps
        ' `_ourFreeWarrantyEligible` True, while type "3" clears it as well.
        Select Case type
            Case "1"
            Case "2"
                Me.DmsCheckBox1.Enabled = False
                ' The value at (7,6) is zeroed in the same step that disables `DmsCheckBox1`.
                dms.set_data("Recommendation", 7, 6, 0, "0")
                _extWarrantyEligible = False
                _brkCoverEligible = False
                _gapInsuranceEligible = False
                Me.lblRecExtWarr.Text = "Not Eligible For Extended Warranty"
                Me.lblActExtWarr.Text = "Not Eligible For Extended Warranty"
                Me.lblRecGap.Text = "Not Eligible For FOC GAP"
                Me.lblActGap.Text = "Not Eligible For FOC GAP"
                Me.lkpActBrkDown.Enabled = False
                Me.lkpActWarrType.Enabled = False
                Me.txtActLabRate.Enabled = False
            Case "3"
                Me.DmsXtraTextBox4.Enabled = False
                Me.DmsXtraTextBox5.Enabled = False
                Me.DmsCheckBox1.Enabled = False

                dms.set_data("Recommendation", 7, 4, 0, "0")
                dms.set_data("Recommendation", 7, 5, 0, "0")
                dms.set_data("Recommendation", 7, 6, 0, "0")
                dms.set_data("Recommendation", 9, 6, 0, "0")
                dms.set_data("Recommendation", 9, 8, 0, "")
                ' (9,4) is copied into (9,7) and read back as a whole number of months, which sets
                ' the (9,9) expiry. For example, 18 gives a date 18 months after today.
                ' `ToShortDateString` formats it in the current culture.
                dms.set_data("Recommendation", 9, 7, 0, dms.get_data("Recommendation", 9, 4, 0))
                Dim months As Integer = dms.get_datanumeric("Recommendation", 9, 7, 0)
                Dim expiryDate As String
                expiryDate = Date.Now.AddMonths(months).ToShortDateString
                dms.set_dataDate("Recommendation", 9, 9, 0, expiryDate)

                ' Row 10 fields 1 to 8 are zeroed or blanked here, undoing what `ResetOurWarranty`
                ' had written into (10,1) to (10,4) moments earlier in `SetCustomerType`.
                dms.set_data("Recommendation", 10, 1, 0, "0")
                dms.set_data("Recommendation", 10, 2, 0, "0")
                dms.set_data("Recommendation", 10, 3, 0, "0")
                dms.set_data("Recommendation", 10, 4, 0, "")
                dms.set_data("Recommendation", 10, 5, 0, "0")
                dms.set_data("Recommendation", 10, 6, 0, "0")
                dms.set_data("Recommendation", 10, 7, 0, "")
                dms.set_data("Recommendation", 10, 8, 0, "")

                _extWarrantyEligible = False
                _ourFreeWarrantyEligible = False
                _brkCoverEligible = False
                _gapInsuranceEligible = False
                Me.lblRecExtWarr.Text = "Not Eligible For Extended Warranty"
                Me.lblActExtWarr.Text = "Not Eligible For Extended Warranty"
                Me.lblRecGap.Text = "Not Eligible For FOC GAP"
                Me.lblActGap.Text = "Not Eligible For FOC GAP"
                Me.lkpActBrkDown.Enabled = False
                Me.lkpActWarrType.Enabled = False
                Me.txtActLabRate.Enabled = False
            Case "4"
                ' "Large Van" is the label when no plan is stored yet. It matches size code 3,
                ' which `AddServicePlan` writes for a new plan.
                Me.lblServicePlan.Text = "Service Plan (Large Van)"
                Me.lblActualServicePlan.Text = "Service Plan (Large Van)"
                ' These writes replace the settings values that `ResetOurWarranty` had copied into
                ' (10,1) and (10,2).
                dms.set_data("Recommendation", 9, 7, 0, "0")
                dms.set_data("Recommendation", 10, 1, 0, "12")
                dms.set_data("Recommendation", 10, 2, 0, "0")
                Me.lblServicePlan.Visible = True
                Me.txtServicePlan.Visible = True
                Me.lblActualServicePlan.Visible = True
                Me.txtActualServicePlan.Visible = True
                Me.btnChangeServicePlan.Visible = True
                Me.btnChangeActualServicePlan.Visible = True
                _gapInsuranceEligible = True
                ' A positive index at (34,1) means a plan is already stored. The text boxes are
                ' then rebound to it, and the label follows its size code at (33,3): 1 small, 2
                ' medium, 3 large. Any other code leaves the "Large Van" label.
                _servicePlanSvmc = dms.get_datanumeric("Recommendation", 34, 1, 0)
                If _servicePlanSvmc > 0 Then
                    Me.txtServicePlan.Svmc = _servicePlanSvmc
                    Me.txtActualServicePlan.Svmc = _servicePlanSvmc
                    Me.txtServicePlan.Amc = 33
                    Me.txtActualServicePlan.Amc = 33
                    Me.txtServicePlan.Vmc = 1
                    Me.txtActualServicePlan.Vmc = 1
                    Select Case dms.get_data("Recommendation", 33, 3, _servicePlanSvmc)
                        Case "1"
                            Me.lblServicePlan.Text = "Service Plan (Small Van)"
                            Me.lblActualServicePlan.Text = "Service Plan (Small Van)"
                        Case "2"
                            Me.lblServicePlan.Text = "Service Plan (Medium Van)"
                            Me.lblActualServicePlan.Text = "Service Plan (Medium Van)"
                        Case "3"
                            Me.lblServicePlan.Text = "Service Plan (Large Van)"
                            Me.lblActualServicePlan.Text = "Service Plan (Large Van)"
                    End Select
                End If
        End Select
    End Sub

    Private Sub ResetOurWarranty() 'to be able to change customer type
        ' Fields (10,1) and (10,3) both take settings (1,1), which also gives the months added to
        ' today for the (10,4) expiry. Errors are only logged, so `SetCustomerType` carries on
        ' with whatever was written before the failure.
        Try
            dms.set_data("Recommendation", 10, 1, 0, dms.get_data("settings", 1, 1, 0))
            dms.set_data("Recommendation", 10, 2, 0, dms.get_data("settings", 1, 2, 0))
            dms.set_data("Recommendation", 10, 3, 0, dms.get_data("settings", 1, 1, 0))
            Dim months As Integer = dms.get_datanumeric("settings", 1, 1, 0)
            Dim expiryDate As String
            expiryDate = Date.Now.AddMonths(months).ToShortDateString
            dms.set_dataDate("Recommendation", 10, 4, 0, expiryDate)
        Catch ex As Exception
            WriteDiagnostics(String.Format("FrmEnquiryRecommendationForm.vb_ResetOurWarranty- Error: {0}", ex.Message), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The cached `_annualMileage` and `_changeCycle` are stored first. For type "3",
    ''' `SetCustomerTypeComponents` zeroes (7,4) again straight after, so these two writes persist
    ''' only for the other types.
    ''' </summary>
    Private Sub SetCustomerType(type As String)
        dms.set_data("Recommendation", 7, 4, 0, _annualMileage)
        dms.set_data("Recommendation", 7, 5, 0, _changeCycle)
        dms.set_data("Recommendation", 12, 1, 0, dms.get_data("Recommendation", 11, 1, 0))
        dms.set_data("Recommendation", 12, 3, 0, dms.get_data("Recommendation", 11, 3, 0))
        ResetOurWarranty()
        SetCustomerTypeComponents(type)
        CalculateOurWarranty()

        ' Type "4" appends a service plan. Every other type detaches it: it blanks (34,1),
        ' restores (13,2) and (14,2) from settings (7,0), deletes the plan's three row-33 entries
        ' and sets the text boxes' `Svmc`/`Amc`/`Vmc` to 0/99/0.
        If type = "4" Then
            AddServicePlan()
        Else
            dms.set_data("Recommendation", 34, 1, 0, "")
            dms.set_data("Recommendation", 13, 2, 0, dms.get_data("settings", 7, 0, 0))
            dms.set_data("Recommendation", 14, 2, 0, dms.get_data("settings", 7, 0, 0))
            If _servicePlanSvmc > 0 Then
                dms.Delete("Recommendation", 33, 1, _servicePlanSvmc)
                dms.Delete("Recommendation", 33, 2, _servicePlanSvmc)
                dms.Delete("Recommendation", 33, 3, _servicePlanSvmc)
            End If
            Me.txtServicePlan.Svmc = 0
            Me.txtActualServicePlan.Svmc = 0
            Me.txtServicePlan.Amc = 99
            Me.txtActualServicePlan.Amc = 99
            Me.txtServicePlan.Vmc = 0
            Me.txtActualServicePlan.Vmc = 0
        End If

        ' `CalculateWarranty` runs last, so it sees the service-plan state that the branch above
        ' has just decided.
        CalculateWarranty(False)
    End Sub

    Private Sub AddServicePlan()
        LoadServicePlans()
        ' Nothing is added unless `LoadServicePlans` found a positive `_servicePlanVm` and the
        ' "servicePlans" record is non-empty.
        If _servicePlanVm > 0 AndAlso (dms.get_record("servicePlans").ToString() <> String.Empty) Then

            ' The new index is one more than the count of existing (33,1) entries, so it appends.
            ' With two plans already stored, the new plan gets index 3.
            _servicePlanSvmc = dms.get_Dcount("Recommendation", 33, 1) + 1
            dms.set_data("Recommendation", 34, 1, 0, _servicePlanSvmc)
            dms.set_data("Recommendation", 13, 2, 0, "0")
            dms.set_data("Recommendation", 14, 2, 0, "0")
            ' The first plan stored uses servicePlans (2,3) with size code 3. `ChangeServicePlan`
            ' pairs that code with the same source field.
            dms.set_datanumeric("Recommendation", 33, 1, _servicePlanSvmc, dms.get_data("servicePlans", 2, 3, 0))
            dms.set_datanumeric("Recommendation", 33, 2, _servicePlanSvmc, _servicePlanVm)
            dms.set_datanumeric("Recommendation", 33, 3, _servicePlanSvmc, 3)
            Me.txtServicePlan.Svmc = _servicePlanSvmc
            Me.txtActualServicePlan.Svmc = _servicePlanSvmc
            Me.txtServicePlan.Amc = 33
            Me.txtActualServicePlan.Amc = 33
            Me.txtServicePlan.Vmc = 1
            Me.txtActualServicePlan.Vmc = 1
        End If
    End Sub

    ''' <summary>
    ''' Each record is created only when it is missing, and the "VM Service Plan" lookup runs only
    ''' while `_servicePlanVm` is not positive. Repeat calls therefore reuse what is already loaded.
    ''' If the lookup returns zero or less, "servicePlans" is never created.
    ''' </summary>
    Private Sub LoadServicePlans()
        If Not dms.RecordExists("AccessoriesPageList") Then
            dms.createrecord("AccessoriesPageList", "MODEL.DATA", "DEALER.OPTION.TABLES")
        End If
        If _servicePlanVm <= 0 Then
            _servicePlanVm = dms.locate("AccessoriesPageList", "VM Service Plan", 1, 0)
        End If
        If Not dms.RecordExists("servicePlans") Then
            If _servicePlanVm > 0 Then
                dms.createrecord("servicePlans", "MODEL.DATA", "D.OPTS.TABLE." & _servicePlanVm)
            End If
        End If
    End Sub

    Private Sub ChangeServicePlan()
        Me.ShowProgressPanel()
        ' The size code cycles 1→2, 2→3, 3→1. Each step stores the servicePlans (2,n) value for
        ' the new code n and updates both labels. With no stored plan index nothing changes,
        ' though the progress panel still opens and closes.
        If _servicePlanSvmc > 0 Then
            LoadServicePlans()
            Select Case dms.get_data("Recommendation", 33, 3, _servicePlanSvmc)
                Case "1"
                    dms.set_data("Recommendation", 33, 1, _servicePlanSvmc, dms.get_data("servicePlans", 2, 2, 0))
                    dms.set_data("Recommendation", 33, 3, _servicePlanSvmc, 2)
                    Me.lblServicePlan.Text = "Service Plan (Medium Van)"
                    Me.lblActualServicePlan.Text = "Service Plan (Medium Van)"
                Case "2"
                    dms.set_data("Recommendation", 33, 1, _servicePlanSvmc, dms.get_data("servicePlans", 2, 3, 0))
                    dms.set_data("Recommendation", 33, 3, _servicePlanSvmc, 3)
                    Me.lblServicePlan.Text = "Service Plan (Large Van)"
                    Me.lblActualServicePlan.Text = "Service Plan (Large Van)"
                Case "3"
                    dms.set_data("Recommendation", 33, 1, _servicePlanSvmc, dms.get_data("servicePlans", 2, 1, 0))
                    dms.set_data("Recommendation", 33, 3, _servicePlanSvmc, 1)
                    Me.lblServicePlan.Text = "Service Plan (Small Van)"
                    Me.lblActualServicePlan.Text = "Service Plan (Small Van)"
            End Select
            ' The vehicle price is recalculated only when a plan exists, since only then has a
            ' row-33 value changed.
            CalculateVehiclePrice(False)
        End If
        Me.CloseProgressPanel()
    End Sub

    ''' <summary>
    ''' There are six funding options: rows 23 to 25 in field 4 and rows 19 to 21 in field 5. `amc`
    ''' is the option just changed and is skipped, so a count of 5 means every other option is
    ''' unticked. For example, with `amc` = 20 and the rest unticked, the count is 5 and (20,5) is
    ''' set back to "1". An `amc` outside these rows skips nothing, so the count can reach 6 and the
    ''' reset does not fire.
    ''' </summary>
    Private Sub CheckAtLeastOneFundOptionTicked(amc As Integer)
        Dim groupedByField As Integer = 5
        If amc > 21 Then
            groupedByField = 4
        End If

        Dim notTickedCount As Integer = 0
        For i As Integer = 23 To 25
            If i <> amc Then
                If dms.get_data("Recommendation", i, 4, 0) <> "1" Then
                    notTickedCount += 1
                End If
            End If
        Next
        For i As Integer = 19 To 21
            If i <> amc Then
                If dms.get_data("Recommendation", i, 5, 0) <> "1" Then
                    notTickedCount += 1
                End If
            End If
        Next

        If notTickedCount = 5 Then
            dms.DmsMsgbox("You must have at least 1 of the 6 funding options Ticked." & vbNewLine & "Click OK and make the right decision.", MsgBoxStyle.OkOnly, "Incorrect action!")
            dms.set_data("Recommendation", amc, groupedByField, 0, "1")
        End If
    End Sub

    Private Sub SetFreeGapInsuranceComponents()
        ' A flag of "1" at (35,0) puts 0.00 into actual (14,6). Any other value blanks it.
        If dms.get_data("Recommendation", 35, 0, 0) = "1" Then
            dms.set_data("Recommendation", 14, 6, 0, "0.00")
            lblActGap.Text = "1 Month's Free GAP Insurance"
        Else
            dms.set_data("Recommendation", 14, 6, 0, "")
            lblActGap.Text = "No FOC GAP Insurance"
        End If
    End Sub

    Private Sub SetFreeInsuranceComponents()
        ' Codes "2" and "3" act the same. A value other than 1 to 3 leaves (14,11) and the label
        ' as they were.
        Select Case dms.get_data("Recommendation", 36, 0, 0)
            Case "1"
                dms.set_data("Recommendation", 14, 11, 0, "0.00")
                lblActFreeInsurance.Text = "5 Day's Free Vehicle Insurance"
            Case "2"
                dms.set_data("Recommendation", 14, 11, 0, "")
                lblActFreeInsurance.Text = "No FOC Vehicle Insurance"
            Case "3"
                dms.set_data("Recommendation", 14, 11, 0, "")
                lblActFreeInsurance.Text = "No FOC Vehicle Insurance"
        End Select
    End Sub

    ''' <summary>
    ''' Each actual row is rebuilt from its recommended row: 11→12 (fields 1–7), 13→14 (1–11), 15→16
    ''' (1–6) and 17→18.
    ''' </summary>
    Private Sub ResetAllActualValues()
        ResetActualExtendedWarranty()
        ResetActualPurchase()
        ResetActualDeposit(True)
    End Sub

    Private Sub ResetActualExtendedWarranty()
        For i As Integer = 1 To 7
            dms.set_data("Recommendation", 12, i, 0, dms.get_data("Recommendation", 11, i, 0))
        Next
    End Sub

    Private Sub ResetActualPurchase()
        For i As Integer = 1 To 11
            dms.set_data("Recommendation", 14, i, 0, dms.get_data("Recommendation", 13, i, 0))
        Next
        ' `ResetFreeOptions` runs after the row-13 copy, so the free-option values it writes to
        ' (14,6) and (14,11) replace the copied ones.
        ResetFreeOptions()
    End Sub

    Private Sub ResetFreeOptions()
        dms.set_data("Recommendation", 35, 0, 0, "1")
        dms.set_data("Recommendation", 36, 0, 0, "1")
        SetFreeGapInsuranceComponents()
        SetFreeInsuranceComponents()
    End Sub

    Private Sub ResetActualDeposit(resetAll As Boolean)
        For i As Integer = 1 To 6
            dms.set_data("Recommendation", 16, i, 0, dms.get_data("Recommendation", 15, i, 0))
        Next
        ' A full reset copies (17,0) across. Otherwise the actual loan is recalculated from the
        ' deposit just copied, and both paths then check the deposit difference.
        If resetAll Then
            dms.set_data("Recommendation", 18, 0, 0, dms.get_data("Recommendation", 17, 0, 0))
        Else
            CalculateLoanAmount(True)
        End If
        CheckIfDepositIsDifferent()
    End Sub

    ''' <summary>
    ''' These three flags compare recommended row 11 with actual row 12 at fields 1, 3 and 6. The
    ''' `DmsXtraTextEdit15` handler reads them to decide whether to recalculate the actual price
    ''' too.
    ''' </summary>
    Private Sub CheckIfWarrantyValuesAreDifferent()
        If dms.get_data("Recommendation", 11, 1, 0) <> dms.get_data("Recommendation", 12, 1, 0) Then
            _isCustomExtWarrantyMonth = True
        Else
            _isCustomExtWarrantyMonth = False
        End If
        If dms.get_data("Recommendation", 11, 3, 0) <> dms.get_data("Recommendation", 12, 3, 0) Then
            _isCustomWarrantyType = True
        Else
            _isCustomWarrantyType = False
        End If
        If dms.get_data("Recommendation", 11, 6, 0) <> dms.get_data("Recommendation", 12, 6, 0) Then
            _breakDownCoverChanged = True
        Else
            _breakDownCoverChanged = False
        End If
    End Sub

    ''' <summary>
    ''' Time of day is dropped before NodaTime takes a year-month-day `Period`, so leftover days are
    ''' ignored. For example, 1 year 2 months 20 days gives 14. A `date2` earlier than `date1` gives
    ''' 0.
    ''' </summary>
    Private Function MonthDifference(date1 As Date, date2 As Date) As Integer
        Dim d1 As New LocalDate(date1.Year, date1.Month, date1.Day)
        Dim d2 As New LocalDate(date2.Year, date2.Month, date2.Day)
        Dim difference As Period = Period.Between(d1, d2)
        Dim differenceInMonths As Integer = (difference.Years * 12) + difference.Months
        If differenceInMonths < 0 Then
            differenceInMonths = 0
        End If
        Return differenceInMonths
    End Function

    Private Sub CalculateCashBack(actual As Boolean)
        Dim amc As Integer
        If actual Then
            amc = 16
        Else
            amc = 15
        End If

        ' Field 1 minus field 2 is the net cash. If it exceeds the payment required (field 6), the
        ' payment is covered and the excess is due from us. Otherwise it all goes to the payment
        ' and the shortfall is received. For example, 5000 − 1000 against 3000 gives due 1000,
        ' back 3000, received 0. A net of 2000 gives back 2000, received 1000. Unassigned Doubles
        ' stay 0.
        Dim cashToYou As Double = dms.get_datanumeric("Recommendation", amc, 1, 0) + 0
        Dim cashInputted As Double = dms.get_datanumeric("Recommendation", amc, 2, 0) + 0
        Dim paymentRequired As Double = dms.get_datanumeric("Recommendation", amc, 6, 0) + 0
        Dim cashDueFromUs As Double
        Dim cashBack As Double
        Dim paymentRecToUs As Double
        If cashToYou - cashInputted > paymentRequired Then
            cashDueFromUs = cashToYou - cashInputted - paymentRequired
            cashBack = paymentRequired
        Else
            cashBack = cashToYou - cashInputted
            paymentRecToUs = paymentRequired - cashBack
        End If
        dms.set_data("Recommendation", amc, 3, 0, cashDueFromUs)
        dms.set_data("Recommendation", amc, 4, 0, cashBack)
        dms.set_data("Recommendation", amc, 5, 0, paymentRecToUs)

        ' The recommended pass also refreshes actual row 16. Fields 1 and 2 are copied across,
        ' then either the actual cash back is recomputed from row 16's own amount due, or only the
        ' payment required is rebuilt. In that second case it uses the `cashBack` just computed
        ' for row 15. Failing both, fields 3 to 5 are copied from row 15.
        If actual = False Then
            dms.set_data("Recommendation", 16, 1, 0, dms.get_data("Recommendation", 15, 1, 0))
            dms.set_data("Recommendation", 16, 2, 0, dms.get_data("Recommendation", 15, 2, 0))


            cashToYou = dms.get_datanumeric("Recommendation", 16, 1, 0)
            cashInputted = dms.get_datanumeric("Recommendation", 16, 2, 0)
            cashDueFromUs = dms.get_datanumeric("Recommendation", 16, 3, 0)
            paymentRecToUs = dms.get_datanumeric("Recommendation", 16, 5, 0)


            If _cashBackToYouChanged Then
                cashBack = cashToYou - cashInputted - cashDueFromUs
                paymentRequired = cashBack + paymentRecToUs
                dms.set_data("Recommendation", 16, 4, 0, cashBack)
                dms.set_data("Recommendation", 16, 6, 0, paymentRequired)
            ElseIf _cashInputChanged And _cashBackToYouChanged = False Then
                paymentRequired = cashBack + paymentRecToUs
                dms.set_data("Recommendation", 16, 6, 0, paymentRequired)
            Else
                dms.set_data("Recommendation", 16, 3, 0, dms.get_data("Recommendation", 15, 3, 0))
                dms.set_data("Recommendation", 16, 4, 0, dms.get_data("Recommendation", 15, 4, 0))
                dms.set_data("Recommendation", 16, 5, 0, dms.get_data("Recommendation", 15, 5, 0))
            End If
        End If

        ' The loan is recalculated last, so it reads the cash-back figures written above.
        CalculateLoanAmount(actual)
    End Sub

    Private Sub SetActualFundingTypeToNotWithUs()
        ' With no funding through us, nothing is due and the whole net cash becomes cash back.
        ' Payment received is (14,7) minus that, and the loan is zero. For example, (14,7) 20000
        ' with net 3000 gives 17000 received.
        Dim cashToYou As Double = dms.get_datanumeric("Recommendation", 16, 1, 0) + 0
        Dim cashInputted As Double = dms.get_datanumeric("Recommendation", 16, 2, 0) + 0
        dms.set_data("Recommendation", 16, 3, 0, 0) 'cashDue 
        dms.set_data("Recommendation", 16, 4, 0, cashToYou - cashInputted) 'cashBack 
        dms.set_data("Recommendation", 16, 5, 0, dms.get_datanumeric("Recommendation", 14, 7, 0) - dms.get_datanumeric("Recommendation", 16, 4, 0)) 'Payment Received To Us 
        dms.set_data("Recommendation", 16, 6, 0, dms.get_data("Recommendation", 14, 7, 0)) 'Payment Required 
        dms.set_datanumeric("Recommendation", 18, 1, 0, 0) 'Loan Amount
        GcActualLoanAmount.Visible = True
        CheckIfDepositIsDifferent()
    End Sub

#Region "Static methods"
    Private Sub FrmEnquiryRecommendationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim loadFailed As Boolean = False
        Try
            ' Events stay off while the record is built, so no DmsUpdated handler fires on
            ' half-loaded data. They are switched back on after the Try even if loading fails, and
            ' a failure is logged and the form is closed without saving.
            dms.NoEvents = True
            ReadSettings()
            ' An empty id starts a new recommendation; otherwise the stored one is loaded.
            If RecommendationId.IsNullOrEmpty Then
                CreateRecommendation()
            Else
                LoadRecommendation()
            End If
            LoadStaticComponent()
            SetActualVisibility()
            SetSalesManType()
            ' The CIS button is hidden whenever `CisId` is empty.
            If CisId = String.Empty Then
                btnViewCIS.Visibility = BarItemVisibility.Never
            End If
        Catch ex As Exception
            WriteDiagnostics(String.Format("FrmEnquiryRecommendationForm.vb_Load - Error: {0}", ex.Message), Nothing)
            loadFailed = True
        End Try
        dms.NoEvents = False
        If loadFailed Then
            Me.Close()
            Return
        End If
        ' Controls are refreshed only after a successful load and with events back on.
        dms.RefreshControls()
    End Sub


    Private Sub BtnSave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnSave.ItemClick
        ' The static components are saved before the recommendation, in both Save and Close.
        SaveStaticComponent()
        SaveRecommendation()
    End Sub


    ''' <summary>
    ''' Close saves without asking. Only Cancel discards changes, and then only on a Yes answer.
    ''' </summary>
    Private Sub BtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnClose.ItemClick
        SaveStaticComponent()
        SaveRecommendation()
        Me.Close()
    End Sub

    Private Sub BtnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnCancel.ItemClick
        If (dms.DmsMsgbox("Discard all changes?", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes) Then Me.Close()
    End Sub
#End Region

#Region "Warranty Detail"
    Private Sub DmsXtraDateEdit1_DmsUpdated() Handles DmsXtraDateEdit1.DmsUpdated
        ' `dms.Date()` minus the value at (8,3) is taken as days and divided by 30. `CInt` rounds
        ' halves to even, so 45 days gives 2 months and 75 days gives 2.
        Dim mileage As Integer = dms.get_datanumeric("Recommendation", 8, 3, 0)
        Dim days As Integer = dms.Date() - mileage
        Dim months As Integer = CInt(days / 30)
        dms.set_data("Recommendation", 8, 5, 0, months)
    End Sub

    Private Sub DmsXtraTextEdit2_DmsUpdated() Handles DmsXtraTextEdit2.DmsUpdated
        ' A value above 60 at (9,1) is set to 60 after the message.
        If dms.get_datanumeric("Recommendation", 9, 1, 0) > 60 Then
            dms.DmsMsgbox("Maximum allowed is 60 Months!", MsgBoxStyle.OkOnly, "Invalid value!")
            dms.set_datanumeric("Recommendation", 9, 1, 0, 60)
        End If

        If String.IsNullOrEmpty(dms.get_data("Recommendation", 9, 2, 0)) = False Then
            Me.ShowProgressPanel()
            dms.NoEvents = True
            CalculateManufacturerWarrantyMonthLeft()
            ' When (9,4) and (9,6) are both positive, (9,7) takes their truncated minimum. If that
            ' does not exceed (10,1), (10,6) gets the remainder; otherwise it gets 0. For example,
            ' 24 and 18.7 give 18, and with (10,1) = 36, (10,6) becomes 18. If either value is not
            ' positive, (9,7) is 0 and (10,6) keeps its value.
            If dms.get_datanumeric("Recommendation", 9, 4, 0) > 0 And dms.get_datanumeric("Recommendation", 9, 6, 0) > 0 Then
                dms.set_datanumeric("Recommendation", 9, 7, 0, CType(Math.Truncate(Math.Min(dms.get_datanumeric("Recommendation", 9, 4, 0), dms.get_datanumeric("Recommendation", 9, 6, 0))), Long))
                If dms.get_datanumeric("Recommendation", 9, 7, 0) > dms.get_datanumeric("Recommendation", 10, 1, 0) Then
                    dms.set_datanumeric("Recommendation", 10, 6, 0, 0)
                Else
                    dms.set_datanumeric("Recommendation", 10, 6, 0, CType(Math.Truncate(dms.get_datanumeric("Recommendation", 10, 1, 0) - dms.get_datanumeric("Recommendation", 9, 7, 0)), Long))
                End If
            Else
                dms.set_datanumeric("Recommendation", 9, 7, 0, 0)
            End If
            dms.NoEvents = False
            dms.RefreshControls()
            Me.CloseProgressPanel()
        End If

    End Sub

    Private Sub DmsXtraTextEdit3_DmsUpdated() Handles DmsXtraTextEdit3.DmsUpdated
        ' The recalculation needs both (9,2) and (9,1) filled in.
        If String.IsNullOrEmpty(dms.get_data("Recommendation", 9, 2, 0)) = False And String.IsNullOrEmpty(dms.get_data("Recommendation", 9, 1, 0)) = False Then
            Me.ShowProgressPanel()
            dms.NoEvents = True
            CalculateManufacturerWarrantyMonthLeft()
            dms.NoEvents = False
            dms.RefreshControls()
            Me.CloseProgressPanel()
        End If
    End Sub

    Private Sub DmsXtraTextBox4_DmsUpdated() Handles DmsXtraTextBox4.DmsUpdated
        Me.ShowProgressPanel()
        dms.NoEvents = True
        ' Manufacturer months come first because our warranty and the overall warranty are
        ' calculated after them.
        CalculateManufacturerWarrantyMonthLeft()
        CalculateOurWarranty()
        CalculateWarranty(False)
        dms.NoEvents = False
        dms.RefreshControls()
        Me.CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextBox5_DmsUpdated() Handles DmsXtraTextBox5.DmsUpdated
        ' A value outside 6 to 120 is replaced by 6, not by the nearest limit, so 150 becomes 6.
        If dms.get_datanumeric("Recommendation", 7, 5, 0) < 6 Or dms.get_datanumeric("Recommendation", 7, 5, 0) > 120 Then
            dms.DmsMsgbox("Change cycle needs to be a value from 6 to 120!", MsgBoxStyle.OkOnly, "Invalid value!")
            dms.set_datanumeric("Recommendation", 7, 5, 0, 6)
        End If
        Me.ShowProgressPanel()
        dms.NoEvents = True
        ' The cached `_changeCycle` is what `SetCustomerType` later writes back to (7,5).
        _changeCycle = dms.get_datanumeric("Recommendation", 7, 5, 0)
        CheckIfChangeCycleIsLessThanMaxRecWarr()
        CalculateManufacturerWarrantyMonthLeft()
        CalculateOurWarranty()
        CalculateWarranty(False)
        dms.NoEvents = False
        dms.RefreshControls()
        Me.CloseProgressPanel()
    End Sub
#End Region

#Region "Menu Options Item"


    Private Sub BtnViewCIS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewCIS.ItemClick
        ViewCIS()
    End Sub


    Private Sub BtnRestart_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnRestart.ItemClick
        RestartRecommendationForm()
    End Sub

#End Region

#Region "Cash Back To You"
    Private Sub DmsXtraTextEdit41_DmsUpdated() Handles DmsXtraTextEdit41.DmsUpdated
        Me.ShowProgressPanel()
        ' This only ever sets `_pxValChanged`; nothing here clears it when the value returns to
        ' the original. `CalculateCashBack(False)` also refreshes the actual row 16.
        If _originalPxVal <> dms.get_data("Recommendation", 15, 1, 0) Then _pxValChanged = True
        CalculateCashBack(False)
        Me.CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit42_DmsUpdated() Handles DmsXtraTextEdit42.DmsUpdated
        Me.ShowProgressPanel()
        If _originalPxSettlement <> dms.get_data("Recommendation", 15, 2, 0) Then _pxSettlementChanged = True
        CalculateCashBack(False)
        Me.CloseProgressPanel()
    End Sub


#End Region

#Region "Purchase of Additional Product"
    Private Sub DmsXtraTextEdit15_DmsUpdated() Handles DmsXtraTextEdit15.DmsUpdated
        Me.ShowProgressPanel()
        ' Field 1 of the actual purchase always follows the recommended one. The actual price is
        ' recalculated only when `CheckIfWarrantyValuesAreDifferent` has marked a custom warranty
        ' month, warranty type or breakdown cover. The deposit check runs only if the cash input
        ' was also changed.
        dms.set_data("Recommendation", 14, 1, 0, dms.get_data("Recommendation", 13, 1, 0))
        CalculateVehiclePrice(False)
        If _isCustomExtWarrantyMonth Or _isCustomWarrantyType Or _breakDownCoverChanged Then
            CalculateVehiclePrice(True)
            If _cashInputChanged Then
                CheckIfDepositIsDifferent()
            End If
        End If
        Me.CloseProgressPanel()
    End Sub

    Private Sub DmsXtraTextEdit40_DmsUpdated() Handles DmsXtraTextEdit40.DmsUpdated
        Me.ShowProgressPanel()
        ' Only the actual price is recalculated; the recommended figures are left as they are.
        CalculateVehiclePrice(True)
        Me.CloseProgressPanel()
    End Sub

#End Region

End Class
