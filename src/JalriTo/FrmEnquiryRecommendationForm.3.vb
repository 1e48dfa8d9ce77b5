' Prices an enquiry recommendation held in the "Recommendation" data, keeping two parallel sets of
' rows: 11, 13 and 15 for the recommended figures and 12, 14 and 16 for the actual ones, picked by
' the actual flag. A warranty recalculation feeds breakdown cover, which feeds vehicle pricing and
' then CalculateDeposit, so CalculateWarranty refreshes the whole chain. Three form fields
' (_isCustomExtWarrantyMonth, _isCustomWarrantyType, _breakDownCoverChanged) record where the
' actual rows have been changed by hand. While none of them is set, recommended results are copied
' onto the actual rows. Other helpers derive finance repayments and rentals, clamp terms, show the
' deposit difference and print.
Imports DevExpress.XtraEditors
Imports DorleVo

Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Rows 13/15 hold the recommended cost and sell figures and rows 14/16 the actual ones. The
    ''' VATable subtotal goes to column 4, its VAT to column 5 and the full total to column 7 of the
    ''' cost row.
    ''' </summary>
    Private Sub CalculateVehiclePrice(actual As Boolean)
        Dim tmp As Double
        Dim costPriceAmc As Integer
        Dim sellPriceAmc As Integer
        If actual Then
            costPriceAmc = 14
            sellPriceAmc = 16
        Else
            costPriceAmc = 13
            sellPriceAmc = 15
        End If

        'Car
        Dim carValue As Double
        'Vat
        Dim vatValue As Double

        carValue = dms.datanumeric("Recommendation", costPriceAmc, 1)

        ' VAT is charged on columns 2, 3, 8 and 9. The car value (column 1) is added only when row
        ' 8 column 6 is "1", and the service plan price only when a plan row is selected.
        tmp = dms.datanumeric("Recommendation", costPriceAmc, 2) + dms.datanumeric("Recommendation", costPriceAmc, 3) + dms.datanumeric("Recommendation", costPriceAmc, 8) + dms.datanumeric("Recommendation", costPriceAmc, 9)

        If dms.data("Recommendation", 8, 6) = "1" Then
            tmp = tmp + carValue
        End If
        If _servicePlanSvmc > 0 Then
            tmp = tmp + dms.datanumeric("Recommendation", 33, 1, _servicePlanSvmc)
        End If
        ' Worked example: columns 2, 3 and 9 of 500, 300 and 200, car not VATable and no plan give
        ' a tmp of 1000. A VatRate(1) of 20 then gives a vatValue of 200.
        vatValue = tmp * Convert.ToDouble(dms.VatRate(1)) / 100
        dms.data("Recommendation", costPriceAmc, 4) = tmp
        dms.data("Recommendation", costPriceAmc, 5) = vatValue

        ' The grand total always includes the car value, plus columns 6 and 10, which are left out
        ' of the VAT base.
        tmp = carValue + dms.datanumeric("Recommendation", costPriceAmc, 2) + dms.datanumeric("Recommendation", costPriceAmc, 3) + vatValue + dms.datanumeric("Recommendation", costPriceAmc, 6) + dms.datanumeric("Recommendation", costPriceAmc, 8) + dms.datanumeric("Recommendation", costPriceAmc, 9) + dms.datanumeric("Recommendation", costPriceAmc, 10)
        If _servicePlanSvmc > 0 Then
            tmp = tmp + dms.datanumeric("Recommendation", 33, 1, _servicePlanSvmc)
        End If
        dms.data("Recommendation", costPriceAmc, 7) = tmp

        ' The VAT amount seeds the sell row's column 6, which CheckIfDepositIsDifferent compares
        ' with row 14 column 5. On the actual rows this is skipped once any customisation flag is
        ' set, so a hand-edited value survives.
        If actual Then
            If _isCustomExtWarrantyMonth = False And _isCustomWarrantyType = False And _breakDownCoverChanged = False Then
                dms.data("Recommendation", sellPriceAmc, 6) = vatValue
            End If
        Else
            dms.data("Recommendation", sellPriceAmc, 6) = vatValue
        End If
        ' CalculateDeposit runs after the sell row is seeded, so it sees the new column 6 value.
        CalculateDeposit(actual)

        ' A recommended-side recalculation pushes its totals onto the actual rows only while
        ' nothing has been customised.
        If Not actual AndAlso _isCustomExtWarrantyMonth = False And _isCustomWarrantyType = False And _breakDownCoverChanged = False Then
            dms.data("Recommendation", 14, 4) = dms.data("Recommendation", 13, 4)
            dms.data("Recommendation", 14, 5) = dms.data("Recommendation", 13, 5)
            dms.data("Recommendation", 14, 7) = dms.data("Recommendation", 13, 7)
            dms.data("Recommendation", 16, 6) = dms.data("Recommendation", 15, 6)
        End If
    End Sub

    ''' <summary>
    ''' Zeroes columns 2 to 8 of row 26 as well as disabling the actual funding controls, so no
    ''' stale funding figures remain once funding is switched off.
    ''' </summary>
    Private Sub DisableFundingControls()
        rdgActualFundingType.Enabled = False
        GcActualTerms.Enabled = False
        For i As Integer = 2 To 8
            dms.data("Recommendation", 26, i) = "0.00"
        Next
    End Sub

    ''' <summary>
    ''' Clears columns 1 to 3 of the given funding row.
    ''' </summary>
    Private Sub DisableSelectedFundingControl(amc As Integer)
        For i As Integer = 1 To 3
            dms.data("Recommendation", amc, i) = "0.00"
        Next
    End Sub

    ''' <summary>
    ''' Needs a loan amount (row 17) and a rate (row 22 column 2). The term in column 1 of termAmc
    ''' is clamped into 12..60 and written back before use.
    ''' </summary>
    Private Sub CalculateFinanceRepayments(termAmc As Integer)

        If dms.data("Recommendation", 17, 1) = String.Empty Then
            DorleVo.clsDmsData.DmsMsgbox("No loan amount!" & vbCrLf & "Calculation will be cancelled.")
            Exit Sub
        End If

        If dms.datanumeric("Recommendation", 22, 2) <= 0 Then
            DorleVo.clsDmsData.DmsMsgbox("Please submit F.R.P.A.!")
            Exit Sub
        End If

        If dms.datanumeric("Recommendation", termAmc, 1) < 12 Then
            DorleVo.clsDmsData.DmsMsgbox("Minimum repayment term allowed is 12!", , "Invalid value")
            dms.datanumeric("Recommendation", termAmc, 1) = 12
        ElseIf dms.datanumeric("Recommendation", termAmc, 1) > 60 Then
            DorleVo.clsDmsData.DmsMsgbox("Maximum repayment term allowed is 60!", , "Invalid value")
            dms.datanumeric("Recommendation", termAmc, 1) = 60
        End If

        Dim loanTerms As Integer = CInt(dms.datanumeric("Recommendation", termAmc, 1))
        ' Amounts are held in hundredths, so they are divided by 100 here and multiplied back by
        ' 100 when stored.
        Dim loanAprDec As Decimal = CDec(dms.datanumeric("Recommendation", 22, 2) / 100)
        Dim loanPercentDec As Decimal = CDec(dms.datanumeric("Recommendation", 17, 1) / 100)
        Dim fundingProductFee As Decimal = 0
        Dim fundingAdminFee As Decimal = 0

        ' Fees from settings 15 and 16 are optional and count as zero when blank.
        If (dms.data("settings", 15) <> String.Empty) Then fundingProductFee = CDec(Math.Round(dms.datanumeric("settings", 15) / 100, 2))
        If (dms.data("settings", 16) <> String.Empty) Then fundingAdminFee = CDec(Math.Round(dms.datanumeric("settings", 16) / 100, 2))

        ' Worked example: a loan field of 1000000 (10000.00), a rate field of 1290 (12.90) and 36
        ' months give loanIrDec = round(36/12*12.90, 2) = 38.70, and interest of 10000*38.70/100 =
        ' 3870 with no fees.
        Dim loanIrDec As Decimal = CDec(Math.Round(loanTerms / 12 * loanAprDec, 2))
        Dim interestPayment As Decimal = ((loanPercentDec + fundingProductFee) * loanIrDec) / 100

        ' Continuing: (10000+3870)/36 = 385.28 monthly, and 385.28*12/52 = 88.91 weekly. These are
        ' stored as 38528 in column 3 and 8891 in column 2.
        Dim loanMonthlyRepayment As Decimal = Math.Round((loanPercentDec + interestPayment + fundingProductFee + fundingAdminFee) / CDec(loanTerms), 2)
        Dim loanWeeklyRepayment As Decimal = Math.Round(((loanMonthlyRepayment * 12) / 52), 2)

        dms.data("Recommendation", termAmc, 3) = loanMonthlyRepayment * 100
        dms.data("Recommendation", termAmc, 2) = loanWeeklyRepayment * 100
    End Sub

    ''' <summary>
    ''' Rows 23 to 25 are recalculated only when their term is positive. Each call may show its own
    ''' validation message.
    ''' </summary>
    Private Sub CalculateAllFinanceRepayments()
        For i As Integer = 23 To 25
            If dms.datanumeric("Recommendation", i, 1) > 0 Then
                CalculateFinanceRepayments(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recalculates the weekly figure for rental rows 19 to 21.
    ''' </summary>
    Private Sub CalculateAllRentals()
        For i As Integer = 19 To 21
            CalculateRentals(i)
        Next
    End Sub

    Private Sub CalculateRentals(amc As Integer)
        If dms.datanumeric("Recommendation", amc, 3) > 0 Then
            ' Divides the monthly amount in column 3 by 4.3333 (about 52/12) and rounds half up
            ' with Int(x+0.5). For example, 1300 gives 300 in column 2. Rows with no positive
            ' monthly amount are left untouched.
            dms.data("Recommendation", amc, 2) = Int(dms.datanumeric("Recommendation", amc, 3) / 4.3333 + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same monthly-to-weekly conversion to the actual funding row 26, from column 4
    ''' into column 3.
    ''' </summary>
    Private Sub CalculateActualFunding()
        If dms.datanumeric("Recommendation", 26, 4) > 0 Then
            dms.datanumeric("Recommendation", 26, 3) = Int(dms.datanumeric("Recommendation", 26, 4) / 4.3333 + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Prints the recommendation identified by the Recommendation record key (field 3) on the
    ''' landscape report printer, for the current user's branch.
    ''' </summary>
    Private Sub PrintEnquiryRecommendation()
        Dim csp As New DmsObjects.Functions
        csp.Printer = DmsObjects.Functions.PrintType.LandscapeReportPrinter
        csp.GetDocument("ENQUIRY_RECOMMENDATION", dms.data("Recommendation", 3), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    ''' <summary>
    ''' Works out extended warranty months and warranty type, then looks up the warranty price. At
    ''' the end it calls CalculateBreakdown, which in turn reprices the vehicle.
    ''' </summary>
    Private Sub CalculateWarranty(actual As Boolean)
        Dim warrAmc As Integer
        Dim warrPriceAmc As Integer

        Dim i As Integer

        If actual Then
            warrAmc = 12
            warrPriceAmc = 14
        Else
            warrAmc = 11
            warrPriceAmc = 13
        End If

        ' Row 11 is recommended and row 12 actual. A difference in months (column 1) or type
        ' (column 3) marks the actual warranty as customised.
        If dms.data("Recommendation", 11, 1) <> dms.data("Recommendation", 12, 1) Then
            _isCustomExtWarrantyMonth = True
        Else
            _isCustomExtWarrantyMonth = False
        End If

        If dms.data("Recommendation", 11, 3) <> dms.data("Recommendation", 12, 3) Then
            _isCustomWarrantyType = True
        Else
            _isCustomWarrantyType = False
        End If

        If _isCustomWarrantyType = False Then
            If _extWarrantyEligible Then
                If dms.datanumeric("Recommendation", 9, 7) < _maxExtWarrMonths Then

                    If _isCustomExtWarrantyMonth Then
                        ' Custom months: actual total = existing months (9,7) + (10,6) + extra
                        ' months. For example, 12+12+24 = 48. With a _totMaxWarrVeh of 36 the
                        ' total is capped at 36 and the extra is recomputed as 12.
                        dms.datanumeric("Recommendation", 12, 2) = dms.datanumeric("Recommendation", 9, 7) + dms.datanumeric("Recommendation", 10, 6) + dms.datanumeric("Recommendation", 12, 1)
                        If dms.datanumeric("Recommendation", 12, 2) > _totMaxWarrVeh And _totMaxWarrVeh > 0 Then
                            DorleVo.clsDmsData.DmsMsgbox(String.Format("Maximum total recommended warranty on vehicle is {0}", _totMaxWarrVeh), , "Invalid Input")
                            dms.data("Recommendation", 12, 2) = _totMaxWarrVeh
                            dms.data("Recommendation", 12, 1) = dms.datanumeric("Recommendation", 12, 2) - dms.datanumeric("Recommendation", 9, 7) - dms.datanumeric("Recommendation", 10, 6)
                        End If
                    Else
                        ' Recommended extra months fill up to the total cap when one is set, and
                        ' otherwise default to _maxExtWarrMonths. The result is then clamped to
                        ' _maxExtWarrMonths. For example, a cap of 60 with 24+12 existing gives
                        ' 24. The result is copied to the actual row.
                        If _totMaxWarrVeh > 0 Then
                            dms.data("Recommendation", 11, 1) = _totMaxWarrVeh - dms.datanumeric("Recommendation", 9, 7) - dms.datanumeric("Recommendation", 10, 6)
                        Else
                            dms.data("Recommendation", 11, 1) = _maxExtWarrMonths
                        End If
                        If CDbl(dms.data("Recommendation", 11, 1)) > _maxExtWarrMonths And _maxExtWarrMonths > 0 Then
                            dms.data("Recommendation", 11, 1) = _maxExtWarrMonths

                        End If
                        dms.data("Recommendation", 11, 2) = dms.datanumeric("Recommendation", 11, 1) + dms.datanumeric("Recommendation", 9, 7) + dms.datanumeric("Recommendation", 10, 6)

                        'Actual Warranty
                        dms.data("Recommendation", 12, 1) = dms.datanumeric("Recommendation", 11, 1)
                        dms.data("Recommendation", 12, 2) = dms.datanumeric("Recommendation", 11, 2)
                    End If
                Else
                    ' When existing cover already reaches _maxExtWarrMonths, no extension is
                    ' recommended and the total equals the existing months.
                    dms.data("Recommendation", 11, 1) = 0
                    dms.data("Recommendation", 11, 2) = dms.datanumeric("Recommendation", 9, 7)
                    dms.data("Recommendation", 12, 1) = dms.datanumeric("Recommendation", 11, 1)
                    dms.data("Recommendation", 12, 2) = dms.datanumeric("Recommendation", 11, 2)
                End If
            Else
                ' A vehicle that is not eligible has warranty rows 11 and 12 reset and the
                ' warranty price cleared.
                For i = 11 To 12
                    dms.data("Recommendation", i, 1) = "0"
                    dms.data("Recommendation", i, 2) = "0"
                    dms.data("Recommendation", i, 3) = "0"
                    dms.data("Recommendation", i, 4) = ""
                    dms.data("Recommendation", i, 5) = "0"
                Next
                dms.data("Recommendation", warrPriceAmc, 3) = "0"
            End If

            ' Settings 3 holds age limits for each warranty type, and settings 4 holds the
            ' matching month limits. A blank settings 3 aborts before breakdown and pricing run.
            Dim warrTypeAge = New List(Of Integer)
            If dms.data("settings", 3) = String.Empty Then
                DorleVo.clsDmsData.DmsMsgbox("Recommendation warraty types are not setup!" & vbCrLf & "Calculations will be abandoned", , "Please review your settings")
                Exit Sub
            Else
                For i = 1 To dms.Dcount("settings", 3)
                    warrTypeAge.Add(dms.data("settings", 3, i))
                Next
            End If

            ' The type with the smallest age limit is the default candidate. IndexOf gives a
            ' 0-based position, so 1 is added to match the 1-based settings indexes.
            Dim minAge As Integer = warrTypeAge.Min()
            Dim minAgeIndex As Integer = warrTypeAge.IndexOf(minAge) + 1

            If _isCustomExtWarrantyMonth Then
                minAgeIndex = dms.datanumeric("Recommendation", 12, 3)
            End If
            Dim vehLastTypeMonths As String = dms.data("settings", 4, minAgeIndex)

            ' Defaults are type 1 and a column 5 value of 100000. These apply unless a later
            ' branch finds a matching type.
            dms.data("Recommendation", warrAmc, 3) = "1"
            dms.data("Recommendation", warrAmc, 5) = "100000"

            ' A vehicle under both limits of the candidate type takes that type and the settings 8
            ' column 2 value.
            If dms.datanumeric("Recommendation", 8, 5) < minAge And dms.datanumeric("Recommendation", 8, 4) < vehLastTypeMonths Then
                dms.data("Recommendation", warrAmc, 3) = minAgeIndex
                dms.data("Recommendation", warrAmc, 5) = dms.data("settings", 8, 2)
            Else
                If dms.data("settings", 2) = String.Empty Then
                    DorleVo.clsDmsData.DmsMsgbox("Recommendation warraty types are not setup!" & vbCrLf & "Calculations will be abandoned", , "Please review your settings")
                    Exit Sub
                Else
                    ' Otherwise the first type whose age and month limits both exceed the
                    ' vehicle's values is used. If none matches, type 1 stays.
                    For b = 1 To dms.Dcount("settings", 2)
                        If dms.datanumeric("Recommendation", 8, 5) < CDbl(dms.data("settings", 3, b)) And dms.datanumeric("Recommendation", 8, 4) < CDbl(dms.data("settings", 4, b)) Then
                            dms.data("Recommendation", warrAmc, 3) = b
                            Exit For
                        End If
                    Next
                End If
            End If
        End If

        ' This check runs even when the type was customised. A vehicle at or above the first
        ' type's month limit takes settings 8 column 1 for column 5.
        If dms.datanumeric("Recommendation", 8, 4) >= dms.datanumeric("settings", 4, 1) Then
            dms.data("Recommendation", warrAmc, 5) = dms.data("settings", 8, 1)
        End If

        'actual prices
        Dim warrVat As Double = 0
        ' Finds the warranty record matching both months and type, and takes its price minus
        ' column 5 as warrVat. It stores the record index in column 7, where breakdown pricing
        ' reads its VAT rate. With no match, warrVat stays 0.
        If dms.datanumeric("Recommendation", warrAmc, 1) > 0 Then
            For i = 1 To dms.Dcount("warranties", 6)
                If dms.datanumeric("Recommendation", warrAmc, 1) = dms.datanumeric("warranties", 2, i) Then
                    If dms.datanumeric("warranties", 8, i) = dms.datanumeric("Recommendation", warrAmc, 3) Then
                        warrVat = dms.datanumeric("warranties", 3, i) - dms.datanumeric("warranties", 5, i)
                        dms.data("Recommendation", warrAmc, 7) = i
                        Exit For
                    End If
                End If
            Next
        End If

        dms.data("Recommendation", warrPriceAmc, 3) = warrVat


        ' Breakdown is recalculated from the warranty index just stored in column 7.
        CalculateBreakdown(actual)

        ' Recommended type, warranty index and price are mirrored to the actual rows only while
        ' neither warranty field was customised.
        If Not actual Then
            If _isCustomExtWarrantyMonth = False And _isCustomWarrantyType = False Then
                dms.data("Recommendation", 12, 3) = dms.data("Recommendation", 11, 3)
                dms.data("Recommendation", 12, 7) = dms.data("Recommendation", 11, 7)
                dms.data("Recommendation", 14, 3) = dms.data("Recommendation", 13, 3)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks a breakdown band for the warranty months and prices it, using the same
    ''' recommended/actual row pairs as the warranty code.
    ''' </summary>
    Private Sub CalculateBreakdown(actual As Boolean)

        Dim brkAmc As Integer
        Dim brkPriceAmc As Integer

        If actual Then
            brkAmc = 12
            brkPriceAmc = 14
        Else
            brkAmc = 11
            brkPriceAmc = 13
        End If

        'check fi vehicle is eligible for break down or
        'the breakDown cover has been changed to manually

        If dms.data("Recommendation", 7, 6) = "1" Or _brkCoverEligible = False Then

            ' Band 1 with a zero price is used when cover is excluded (row 7 column 6 is "1") or
            ' the vehicle is not eligible.
            dms.data("Recommendation", brkAmc, 6) = 1
            dms.data("Recommendation", brkPriceAmc, 8) = "0"

        Else
            Dim warrVatRate As Decimal
            Dim recVehBrkCost As Decimal

            If dms.data("settings", 5) = String.Empty Then
                DorleVo.clsDmsData.DmsMsgbox("Breakdowns are not setup!" & vbCrLf & "Calculations will be abandoned", , "Please review your settings")
                Exit Sub
            Else
                dms.data("Recommendation", brkPriceAmc, 8) = 0
                ' Each pass first resets to band 1 at 0.00, so only the first band whose month
                ' limit (settings 6) covers the months and that has a cost (settings 12) sticks.
                ' If no band qualifies, the result is band 1 at 0.00.
                For i As Integer = 1 To dms.Dcount("settings", 5)
                    dms.data("Recommendation", brkAmc, 6) = 1
                    dms.data("Recommendation", brkPriceAmc, 8) = "0.00"
                    If dms.datanumeric("Recommendation", brkAmc, 1) <= CDbl(dms.data("settings", 6, i)) Then
                        dms.data("Recommendation", brkAmc, 6) = i

                        If dms.data("settings", 12, i) <> String.Empty Then

                            recVehBrkCost = CDec(dms.datanumeric("settings", 12, i))

                            If dms.data("Recommendation", brkAmc, 7) <> String.Empty Then
                                Dim recVehWarranty As Integer = dms.datanumeric("Recommendation", brkAmc, 7)
                                If dms.data("warranties", 7, recVehWarranty) <> String.Empty Then
                                    ' The warranty VAT rate is held in hundredths of a percent:
                                    ' 2000 becomes 0.20, so a cost of 5000 becomes 6000.
                                    warrVatRate = CDec(dms.datanumeric("warranties", 7, recVehWarranty) / 10000)
                                    recVehBrkCost = recVehBrkCost + (recVehBrkCost * warrVatRate)
                                End If
                            End If
                            dms.data("Recommendation", brkPriceAmc, 8) = recVehBrkCost

                            Exit For
                        End If
                    End If
                Next
            End If
        End If

        ' After the vehicle is repriced, recommended column 5 is always copied to the actual row.
        ' The band and price are copied only if the actual cover was not changed by hand.
        CalculateVehiclePrice(actual)
        If Not actual Then
            dms.data("Recommendation", 12, 5) = dms.data("Recommendation", 11, 5)
            If _breakDownCoverChanged = False Then
                dms.data("Recommendation", 12, 6) = dms.data("Recommendation", 11, 6)
                dms.data("Recommendation", 14, 8) = dms.data("Recommendation", 13, 8)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reprices breakdown cover from the band already selected in column 6 instead of searching for
    ''' one. It also refreshes _breakDownCoverChanged before pricing.
    ''' </summary>
    Private Sub CalculateBreakdownPrice(actual As Boolean)
        Dim brkAmc As Integer
        Dim brkPriceAmc As Integer

        If actual Then
            brkAmc = 12
            brkPriceAmc = 14
        Else
            brkAmc = 11
            brkPriceAmc = 13
        End If

        ' Differing recommended and actual bands mark the actual cover as changed. This flag also
        ' stops CalculateVehiclePrice from overwriting the actual sell row.
        If dms.data("Recommendation", 11, 6) <> dms.data("Recommendation", 12, 6) Then
            _breakDownCoverChanged = True
        Else
            _breakDownCoverChanged = False
        End If

        ' The band number is also the settings 12 index for its cost. VAT is added from the
        ' warranty record in column 7, as in CalculateBreakdown.
        Dim vehBrkCover As Integer = dms.data("Recommendation", brkAmc, 6)
        If vehBrkCover = "1" Then
            ' changed Included to £0.00
            dms.data("Recommendation", brkPriceAmc, 8) = "0.00"
        Else
            Dim recVehBrkCost As Decimal
            Dim warrVatRate As Decimal

            'breakdown cost
            recVehBrkCost = CDec(dms.datanumeric("settings", 12, vehBrkCover))

            'breakdown vat
            If dms.data("Recommendation", brkAmc, 7) <> String.Empty Then
                Dim brdVehVatLevel As Integer = dms.datanumeric("Recommendation", brkAmc, 7)
                If dms.data("warranties", 7, brdVehVatLevel) <> String.Empty Then
                    warrVatRate = CDec(dms.datanumeric("warranties", 7, brdVehVatLevel) / 10000)
                    recVehBrkCost = recVehBrkCost + (recVehBrkCost * warrVatRate)
                End If
            End If

            dms.data("Recommendation", brkPriceAmc, 8) = recVehBrkCost

        End If

        CalculateVehiclePrice(actual)
        If Not actual Then
            ' Only the price is mirrored here, and only while the actual band matches. The actual
            ' cover band is left alone so a user's choice is not lost.
            If _breakDownCoverChanged = False Then
                dms.data("Recommendation", 14, 8) = dms.data("Recommendation", 13, 8)
            End If
        End If
    End Sub

    Private Sub CheckIfDepositIsDifferent()

        'Check if actual deposit == recommended deposit, if cost price has not been changed
        If dms.data("Recommendation", 16, 6) <> dms.data("Recommendation", 14, 5) Then
            ' Shows the gap between the actual deposit (row 16 column 6) and row 14 column 5. The
            ' comparison is on the stored text, so any textual difference counts. GcActualDeposit
            ' is shown here but never hidden by this method.
            txtDepositDifference.Visible = True
            Dim actualDep As Double = dms.datanumeric("Recommendation", 16, 6)
            Dim recommendedDep As Double = dms.datanumeric("Recommendation", 14, 5)
            ' Values are in hundredths: an actual of 250000 against 200000 gives a diff of 50000,
            ' shown as "£500 More Than 20%".
            Dim diff As Double = actualDep - recommendedDep
            If diff > 0 Then
                txtDepositDifference.Text = $"£{diff / 100} More Than 20%"
            Else
                txtDepositDifference.Text = $"£{diff * -1 / 100} Less Than 20%"
            End If
            GcActualDeposit.Visible = True
        Else
            txtDepositDifference.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clamps the term in column 1 of the given row into 12..60 and warns each time it changes the
    ''' value.
    ''' </summary>
    Private Sub CheckTermMonth(amc As Integer)
        If dms.datanumeric("Recommendation", amc, 1) < 12 Then
            DorleVo.clsDmsData.DmsMsgbox("Minimum finance term allowed is 12!")
            dms.data("Recommendation", amc, 1) = "12"
        End If
        If dms.datanumeric("Recommendation", amc, 1) > 60 Then
            DorleVo.clsDmsData.DmsMsgbox("Maximum finance term allowed is 60!")
            dms.data("Recommendation", amc, 1) = "60"
        End If
    End Sub

End Class
