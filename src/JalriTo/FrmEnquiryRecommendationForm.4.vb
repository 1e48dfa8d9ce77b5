Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Design
Imports WinFormHtmlEditor.ThemedToolTip
Imports System.Runtime.Remoting.Messaging
Imports DmsManufacturerInterfaces
Imports MinoZa
Imports System.Linq
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils
Imports DevExpress
Imports DorleVo.clsDmsData

Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

#Region "Vehicle Price"
    '2- Accessories Costed
    Private Sub AddAccessory(actual As Boolean, vatable As Boolean)
        Dim Staffactual, Staffvatable As Integer
        ' Actual uses row 14 and retail row 13; VAT uses column 9 and non-VAT column 10.
        ' ClearAllAccessories depends on the same mapping.
        If actual = True Then Staffactual = 14 Else Staffactual = 13
        If vatable = True Then Staffvatable = 9 Else Staffvatable = 10


        'add an accessory
        Dim oAcc As Object = DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder")
        oAcc.ShowDealerOptionForm()

        If oAcc.AccessoryAdded = True Then
            dms.data("Recommendation", Staffactual, Staffvatable, 0) = dms.datanumeric("Recommendation", Staffactual, Staffvatable, 0) + oAcc.AccessoryPrice
            'Not today>placethe value of this accessory onto the line in the corresponding line on the wholesale grid
            If actual = False Then
                ' A retail accessory also sets the actual total to the retail total in the same
                ' VAT column, so the two stay equal until an actual accessory is added.
                dms.data("Recommendation", 14, Staffvatable, 0) = dms.data("Recommendation", 13, Staffvatable, 0)
            End If
            ' The key is the two flags as text, for example "TrueFalse" for actual non-VAT.
            Dim vattype = CStr(actual) & CStr(vatable)
            Select Case vattype
                Case CStr(True) & CStr(True)
                    ' An empty GPT block (field 33) means no accessory is recorded yet, so the
                    ' tooltip starts afresh instead of appending. This must be read before the new
                    ' GPT line is written below, or the first accessory after a clear would be
                    ' appended to the old text.
                    If dms.data("Recommendation", 33, 0, 0) = String.Empty Then
                        ' The price is divided by 100 for the pound figure, so 12500 shows as
                        ' (£125).
                        TxtAccessoriesActTot.ToolTip = oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    Else
                        TxtAccessoriesActTot.ToolTip = TxtAccessoriesActTot.ToolTip & vbNewLine & oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    End If
                Case CStr(False) & CStr(False)
                    If dms.data("Recommendation", 33, 0, 0) = String.Empty Then
                        TxtAccessoriesNonVatTot.ToolTip = oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    Else
                        TxtAccessoriesNonVatTot.ToolTip = TxtAccessoriesNonVatTot.ToolTip & vbNewLine & oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    End If

                    ' Retail tooltips are mirrored onto the actual field, just as the retail total
                    ' is copied to actual.
                    TxtAccessoriesActNonVatTot.ToolTip = TxtAccessoriesNonVatTot.ToolTip
                Case CStr(True) & CStr(False)
                    If dms.data("Recommendation", 33, 0, 0) = String.Empty Then
                        TxtAccessoriesActNonVatTot.ToolTip = oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    Else
                        TxtAccessoriesActNonVatTot.ToolTip = TxtAccessoriesActNonVatTot.ToolTip & vbNewLine & oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    End If
                Case CStr(False) & CStr(True)
                    If dms.data("Recommendation", 33, 0, 0) = String.Empty Then
                        TxtAccessoryTot.ToolTip = oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    Else
                        TxtAccessoryTot.ToolTip = TxtAccessoryTot.ToolTip & vbNewLine & oAcc.AccessoryDescription & " (£" & oAcc.AccessoryPrice / 100 & ")"
                    End If

                    ' Same mirroring as the non-VAT retail case, here onto the actual VAT field.
                    TxtAccessoriesActTot.ToolTip = TxtAccessoryTot.ToolTip
            End Select

            ' Each accessory goes in the next free 1-based GPT line, one past the current count,
            ' so earlier lines are never overwritten.
            Dim gptline = dms.Dcount("Recommendation", 33, 1) + 1
            'set the data for the GPT line
            dms.data("Recommendation", 33, 1, gptline) = oAcc.AccessoryPrice
            'If it's non added specifiation use accessory description else use page no and Vm from specs
            If oAcc.AccessoryPageNo = 0 Then
                dms.data("Recommendation", 33, 2, gptline) = oAcc.AccessoryDescription
                dms.data("Recommendation", 33, 3, gptline) = 0
                dms.data("Recommendation", 33, 4, gptline) = oAcc.AccessorySpecialVatRate
            Else
                dms.data("Recommendation", 33, 2, gptline) = oAcc.AccessoryPageNo
                dms.data("Recommendation", 33, 3, gptline) = oAcc.AccessoryVm

                If vatable = True Then
                    dms.data("Recommendation", 33, 4, gptline) = "1"
                Else
                    dms.data("Recommendation", 33, 4, gptline) = "0"
                End If
            End If

        End If

        'Calculate vehicle total for vatable and non vatable charges
        CalculateVehiclePrice(actual)

    End Sub
    Private Sub ClearAllAccessories(actual As Boolean, vatable As Boolean)
        Dim Staffactual, Staffvatable As Integer
        If actual = True Then Staffactual = 14 Else Staffactual = 13
        If vatable = True Then Staffvatable = 9 Else Staffvatable = 10

        'wholesale accessories
        dms.data("Recommendation", Staffactual, Staffvatable, 0) = "0.00"
        'Delete the gpt on the wholesale costing
        dms.data("Recommendation", 33, 0, 0) = String.Empty
        'clear tooltips for the specified price
        Dim vattype = CStr(actual) & CStr(vatable)
        Select Case vattype
            Case CStr(True) & CStr(True)
                TxtAccessoriesActTot.ToolTip = String.Empty
            Case CStr(False) & CStr(False)
                ' These tooltips match the ones set for each combination in AddAccessory,
                ' including the mirrored actual field.
                TxtAccessoriesNonVatTot.ToolTip = String.Empty
                TxtAccessoriesActNonVatTot.ToolTip = String.Empty
            Case CStr(True) & CStr(False)
                TxtAccessoriesActNonVatTot.ToolTip = String.Empty
            Case CStr(False) & CStr(True)
                TxtAccessoryTot.ToolTip = String.Empty
                TxtAccessoriesActTot.ToolTip = String.Empty
        End Select


        'retail accessories
        If actual = False Then
            ' Clearing retail accessories also zeroes the actual total, mirroring the copy made
            ' when a retail accessory is added.
            dms.data("Recommendation", 14, Staffvatable, 0) = "0.00"
        End If

        CalculateVehiclePrice(actual)

    End Sub
#End Region

#Region "Dealer Warranty"
    'One Month Left------------------------------------------------------------------------
    Private Sub CalculateManufacturerWarrantyMonthLeft()

        Dim oRegistrationDate As Date = dms.dataDate("Recommendation", 8, 3)

        'First, calculate Manufacturer Warranty Period from mileage point of view:
        If dms.datanumeric("Recommendation", 9, 1) - dms.datanumeric("Recommendation", 8, 5) > 0 Then
            'Get the Manufacturer Warranty Period in months from Enquiry > Manufacturer Warranty Period field.
            Dim oManWarntyPeriodMonths As Integer = dms.datanumeric("Recommendation", 9, 1)

            ' Calculate the Manufacturer Warranty End Date by adding the value from the Manufacturer Warranty Period to the registration date.
            Dim oManWarntyEndDate As Date = oRegistrationDate.AddMonths(oManWarntyPeriodMonths)

            'Calculate the Manufacturer Warranty Time Left

            '  Enquiry > Manufacturer Warranty Time Left Months
            If oManWarntyEndDate > Date.Now.Date Then

                'The result of this action is placed into the Manufacturer Warranty Time Left Months field.
                dms.data("Recommendation", 9, 4) = CStr(MonthDifference(Date.Now.Date, oManWarntyEndDate))
            Else
                ' Once the end date has passed, time left is 0, never negative.
                dms.data("Recommendation", 9, 4) = 0
            End If

            'Enquiry > Manufacturer Warranty End Date
            dms.data("Recommendation", 9, 5) = dms.Iconv(oManWarntyEndDate, "d")

        Else
            ' if result from above calculation = or < 0 then
            '  Enquiry > Manufacturer Warranty Time Left Months
            'set field to zero (0).
            'Enquiry > Manufacturer Warranty End Date
            dms.datanumeric("Recommendation", 9, 4) = 0

            ' Calculate Manufacturer warranty end date by adding Mileage mandated months of manufacturer's warranty to registration date.
            Dim oManWarntyEndDate As Date = oRegistrationDate.AddMonths(dms.datanumeric("Recommendation", 9, 1))
            'The Result of this action set into the Warranty Expiry Date
            ' Enquiry > Manufacturer Warranty End Date
            dms.data("Recommendation", 9, 5) = dms.Iconv(oManWarntyEndDate, "d")

        End If


        'Next, Calculate Manufacturer Warranty Period from Time point of Views

        '(A) Calculate and Display Manufacturer Warranty Time Left on Enquiry > Manufacturer Warranty Time Left
        ' by deducting -  Manufacturer Warranty End Date from Todays Date.
        'If this  field is greater than zero. Copy the value into Enquiry > Manufacturer Warranty Time Left Months
        If dms.datanumeric("Recommendation", 9, 2) - dms.datanumeric("Recommendation", 8, 4) > 0 Then

            ' Remaining value in 9,3 is 9,2 minus 8,4, and it is kept only when positive.
            ' Otherwise the else branch zeroes 9,3, 9,6 and 9,7.
            dms.datanumeric("Recommendation", 9, 3) = dms.datanumeric("Recommendation", 9, 2) - dms.datanumeric("Recommendation", 8, 4)

            '(B) If Time Period is Warranty Time Period is specifed.
            ' Calculate estimated Manufacturer Mileage by dividing "Stock Vehicle Mileage from Delivery" in Pick Utility by Time Period
            If Not String.IsNullOrEmpty(dms.data("Recommendation", 7, 4)) AndAlso dms.datanumeric("Recommendation", 7, 4) <> 0 Then
                'Set this field to zero by default and the above calculation should be result into this field if greater than zero.
                Dim omandate As Integer = CInt(Math.Truncate(dms.datanumeric("Recommendation", 9, 3) / (dms.datanumeric("Recommendation", 7, 4) / 12)))
                dms.data("Recommendation", 9, 6) = omandate

                '(C) Use deduced figures from the above calculations to set manufacturer warranty end date.
                'By adding the estimated time left to the deduced End Date from Stock Vehicle Mileage (this works in reverse).
                'Set Enquiry > Manufacturer's Warranty End Date into Manufacturer Warranty Time Left Months
                ' Manufacturer's Warranty Time Left Months
                Dim oManWarntyEndDate As Date = Date.Now.AddMonths(CInt(omandate))
                dms.data("Recommendation", 9, 8) = dms.Iconv(oManWarntyEndDate.ToShortDateString, "d")
                'If actual Manufacturer Expiry date is smaller than mileage determined date.
                'set Manufacturer's Warranty Time Left Months

                If dms.datanumeric("Recommendation", 9, 4) > dms.datanumeric("Recommendation", 9, 6) Then

                    dms.data("Recommendation", 9, 7) = dms.data("Recommendation", 9, 6)
                    'Set Enquiry > Manufacturer's Warranty End Date :
                    'Manufacturer's Warranty Time Left Months
                    ' to Enquiry > MandatedMandatedManufacturer's Warranty End Date by copying.
                    dms.data("Recommendation", 9, 9) = dms.data("Recommendation", 9, 8)
                Else
                    'IF ACTUAL MANUFACTURER EXPIRY DATE IS SMALLER THAN MILEAGE DETERMINED DATE. 


                    '-- Set Enquiry > Manufacturer's Warranty Time Left Months into Manufacturer's Warranty Time Left Months. 
                    dms.data("Recommendation", 9, 7) = dms.data("Recommendation", 9, 4)

                    '-- Set Enquiry > Manufacturer's Warranty End Date into Expiry of Manufacturer Warranty End Date.
                    dms.data("Recommendation", 9, 9) = dms.data("Recommendation", 9, 5)
                End If
            End If
        Else
            ' If result from above calculation =< 0 then
            'Enquiry > Manufacturer's Warranty End Date => 0 then zero this field by default.
            dms.data("Recommendation", 9, 3) = 0
            dms.data("Recommendation", 9, 6) = 0
            dms.data("Recommendation", 9, 7) = 0
            'Set Enquiry > Manufacturer's Warranty End Date into Manufacturer's Warranty Expiry Date field.
            dms.data("Recommendation", 9, 8) = DorleVo.clsDmsData.Date
            'Set Manufacturer's Warranty End Date into .Manufacturer's Warranty Expiry
            ' If Manufacturer's Expiry Date ( Expiry Date based on Mileage ) is less than the Manufacturer's Warranty End date if the vehicle had 30 mts
            'remaining, set manufacturer's warranty expiry date from this point.
            If dms.datanumeric("Recommendation", 9, 5) > DorleVo.clsDmsData.Date Then
                dms.data("Recommendation", 9, 9) = dms.data("Recommendation", 9, 5)
            Else
                dms.data("Recommendation", 9, 9) = DorleVo.clsDmsData.Date

            End If

        End If

        '(E) Our warranty period calculations and displays

        'Call function to calculate Our Warranty from the this function
        CalculateOurWarranty()

        ' Call function to calculate the grand totals for warranty dealer price etc..
        CalculateWarranty(False)


    End Sub

    Private Sub CalculateOurWarranty()

        ' The whole calculation is skipped when warranty type 7,3 is "3". Otherwise 10,5 gets
        ' mileage months as 10,2 / (7,4 / 12), truncated. For example, 24000 / (12000 / 12) = 24
        ' months.
        If dms.data("Recommendation", 7, 3) <> "3" Then
            'warranty expires on mileage basis.
            '(A) Calculate and Display Our Warranty Time Left on Enquiry > Our Warranty Time Left 
            If dms.datanumeric("Recommendation", 7, 4) <> 0 Then
                dms.data("Recommendation", 10, 5) = Math.Truncate(dms.datanumeric("Recommendation", 10, 2) / (dms.datanumeric("Recommendation", 7, 4) / 12))
            Else
                ' With no annual mileage the mileage months are unlimited, so the period cap applies.
                dms.data("Recommendation", 10, 5) = dms.data("Recommendation", 10, 1)
            End If

            '(B) Use deduced figures from the above calculations to set Our warranty end date.
            ' By adding the estimated time  left to the deduced End date from Stock Vehicle mileage ( works in reverse).

            'Set Enquiry > Our Warranty End Date into Our Warranty End Date.
            If dms.data("Recommendation", 7, 3) = "4" Then
                ' Type "4" is a fixed 12 months from today. The mileage end date 10,7 is left
                ' blank.
                dms.data("Recommendation", 10, 3) = "12"

                Dim oWarntyEndDate As Date = Date.Now
                Dim dataeddate As Date
                oWarntyEndDate = oWarntyEndDate.AddMonths(12)
                ' The round trip through a short date string drops the time of day, so only the
                ' date is stored.
                dataeddate = CDate(oWarntyEndDate.ToShortDateString)

                dms.data("Recommendation", 10, 4) = dataeddate
                dms.data("Recommendation", 10, 6) = "12"
                dms.data("Recommendation", 10, 7) = ""
                dms.data("Recommendation", 10, 8) = dataeddate
            Else
                'FOR MILEAGE BASED WARRANTY
                If StringExtensions.IsNullOrEmpty(CStr(dms.data("Recommendation", 10, 4))) Then
                    Dim oWarntyEndDate As Date = Date.Now
                    oWarntyEndDate = oWarntyEndDate.AddMonths(CType(dms.data("Recommendation", 10, 1), Integer))
                    dms.dataDate("Recommendation", 10, 4) = CDate(oWarntyEndDate)

                End If

                '(C) Based on the deducted Our Warranty End Date and Expiry Date; if the time difference is negative
                'set the  warranty Time to zero (0). Otherwise, copy the value into Enquiry > Our Warranty Time Left.
                If dms.datanumeric("Recommendation", 9, 7) > 0 Then
                    'SECOND YEAR HEADING
                    If Math.Min(dms.datanumeric("Recommendation", 10, 5), dms.datanumeric("Recommendation", 10, 3)) - dms.datanumeric("Recommendation", 9, 7) <= 0 Then
                        dms.data("Recommendation", 10, 6) = 0
                    Else
                        dms.data("Recommendation", 10, 6) = Math.Truncate(Math.Min(dms.datanumeric("Recommendation", 10, 5), dms.datanumeric("Recommendation", 10, 3)) - dms.datanumeric("Recommendation", 9, 7))
                    End If

                Else
                    'FIRST YEAR
                    dms.data("Recommendation", 10, 6) = Math.Truncate(Math.Min(dms.datanumeric("Recommendation", 10, 5), dms.datanumeric("Recommendation", 10, 3)))
                End If


                ' This cap runs after our time left (10,6) has been worked out from the uncapped
                ' mileage months, so the cap changes only the 10,7 expiry date, not 10,6.
                If dms.datanumeric("Recommendation", 10, 5) > dms.datanumeric("Recommendation", 10, 1) Then
                    dms.data("Recommendation", 10, 5) = dms.data("Recommendation", 10, 1)
                End If

                Dim oWarntyBasedExpireEndDate As Date = Date.Now
                oWarntyBasedExpireEndDate = oWarntyBasedExpireEndDate.AddMonths(CType(dms.datanumeric("Recommendation", 10, 5), Integer))
                Dim oWarntyBasedExpireEndDate2 As String = oWarntyBasedExpireEndDate.ToShortDateString

                Dim datamnltodate As Date = Date.Now
                datamnltodate = datamnltodate.AddMonths(CType(dms.datanumeric("Recommendation", 10, 6), Integer))
                Dim datamnltodate2 As String = datamnltodate.ToShortDateString

                ' Both expiry dates count from today, 10,7 by capped mileage months and 10,8 by
                ' our time left.
                dms.dataDate("Recommendation", 10, 7) = oWarntyBasedExpireEndDate2
                dms.dataDate("Recommendation", 10, 8) = datamnltodate2

            End If

        End If
    End Sub
#End Region
End Class
