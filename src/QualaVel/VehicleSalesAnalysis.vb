' Builds a read-only sales profit report for one stock vehicle, shown in two grids on a form.
' Setting StockNo loads the vehicle through the shared m_Vehicle object and fills the header text
' boxes. It then calls BuildProfitAnalysis and BuildPxAnalysis, which read fields of the Vehicle,
' SalesOrder, VehicleCosts and Model records held by m_Vehicle.DmsObject and add rows to
' TableAnalysis and TablePx. Money is held as whole hundredths and turned into two-decimal text by
' the MR2 conversion, so 12345 shows as 123.45; percentages are scaled by 10000 before the same
' conversion. Row selection and the summary button read the vehicle set by StockNo, and closing
' the form disposes that vehicle.
Imports DorleVo
Imports PrideRel
Imports System.ComponentModel

Public Class VehicleSalesAnalysis
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Full stock number exactly as given, including any part after the first dot; the summary
    ''' window receives this value, while the text box shows only the part before the dot.
    ''' </summary>
    Private m_StockNo As String
    ''' <summary>
    ''' Vehicle that every report row is read from; it is created with the form, pointed at a stock
    ''' number by the StockNo setter and disposed when the form closes.
    ''' </summary>
    Private m_Vehicle As New Vehicle


    ''' <summary>
    ''' Setting the stock number drives the whole report. m_Vehicle.StockNo is assigned first
    ''' because every later read of its properties and DmsObject records depends on it; then the
    ''' header fields are filled and both grids are built. Any exception is logged through
    ''' WriteDiagnostics and the rest of the setter is skipped, so later boxes keep their old text.
    ''' </summary>
    Public WriteOnly Property StockNo() As String
        Set(ByVal Value As String)
            Try
                m_StockNo = Value

                m_Vehicle.StockNo = Value

                Try
                    ' Shows only the part before the first dot, so "12345.2" displays as "12345".
                    ' Split always returns at least one element, so the Catch is reached only if
                    ' Split itself throws.
                    txtStockNo.Text = Value.Split("."c)(0)
                Catch
                    txtStockNo.Text = Value
                End Try

                ' The window title uses the shortened number already placed in the text box.
                Me.Text = "Sales Profit Analysis for Stock No " & txtStockNo.Text
                txtVehicle.Text = m_Vehicle.ModelDescription
                txtCustomer.Text = m_Vehicle.CustomerName
                txtType.Text = m_Vehicle.VehicleType.ToString
                txtRegNo.Text = m_Vehicle.RegNo
                txtChassisNo.Text = m_Vehicle.ChassisNo
                txtCategory.Text = m_Vehicle.SalesCategory
                txtOrderDate.Text = m_Vehicle.OrderDate
                txtInvoiceDate.Text = m_Vehicle.InvoiceDate
                txtSalesPerson.Text = m_Vehicle.SalesmanName

                ' The delivery and closed dates are written only when the matching flag is set;
                ' otherwise those boxes keep whatever text they already held.
                If m_Vehicle.IsDelivered Then txtDeliveryDate.Text = m_Vehicle.DeliveryDate
                If m_Vehicle.IsClosed Then txtClosedDate.Text = m_Vehicle.ClosedDate

                ' The profit grid is built before the part-exchange grid. Each method logs its own
                ' exceptions, so a failure in one does not stop the other.
                BuildProfitAnalysis()
                BuildPxAnalysis()

            Catch ex As Exception
                WriteDiagnostics("QualaVel.VehicleSalesAnalysis.StockNo - Error: " & ex.Message, Nothing)
                Exit Property
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Fills TableAnalysis with one row per cost line, followed by a TOTALS row built from the
    ''' column sums. Some rows are always added and others only when their amounts are non-zero. The
    ''' working variables are reused with different meanings from section to section, so read each
    ''' one by the section it sits in. Any exception is logged and ends the method, leaving the rows
    ''' after the failing one unbuilt.
    ''' </summary>
    Private Sub BuildProfitAnalysis()
        Dim VehicleValue As Boolean
        Dim Loop1 As Integer
        Dim Loop2 As Integer
        Dim ExpectedNetProfit As Integer
        Dim ExpectedActualCost As Long
        Dim ActualNetProfit As Integer
        Dim VatLiability As Integer
        Dim vat As Decimal
        Dim ExpectedPercentage As Long
        Dim ActualPercentage As Long
        Dim NoOfCosts As Integer
        Dim Description As String
        Dim ArrayString As DynamicArray
        Dim NoOfItems As Integer
        Dim DeliveryCost As String
        Dim TempCode As String
        Dim ModelNo As Integer
        Try

            With TableAnalysis
                'Build Column Headers
                .ClearTable()
                ' Every Replace call below writes to these positions: 2 retail, 3 sale, 4 expected
                ' cost, 5 actual cost, 6 discount percent, 7 and 8 expected profit and its
                ' percent, 9 and 10 actual profit and its percent, 11 a comment.
                .Cols = 11

                .ColHeaderDesc(1) = "Profit Analysis"
                .ColWidth(1) = 100

                .ColHeaderDesc(2) = "Retail"
                .ColWidth(2) = 60
                .ColJustification(2) = HorizontalAlignment.Right

                .ColHeaderDesc(3) = "Sale"
                .ColWidth(3) = 60
                .ColJustification(3) = HorizontalAlignment.Right

                .ColHeaderDesc(4) = "Expect Cost"
                .ColWidth(4) = 60
                .ColJustification(4) = HorizontalAlignment.Right

                .ColHeaderDesc(5) = "Actual Cost"
                .ColWidth(5) = 60
                .ColJustification(5) = HorizontalAlignment.Right

                .ColHeaderDesc(6) = "Disc %"
                .ColWidth(6) = 55
                .ColJustification(6) = HorizontalAlignment.Right

                .ColHeaderDesc(7) = "Exp. Profit"
                .ColWidth(7) = 60
                .ColJustification(7) = HorizontalAlignment.Right

                .ColHeaderDesc(8) = "%"
                .ColWidth(8) = 40
                .ColJustification(8) = HorizontalAlignment.Right

                .ColHeaderDesc(9) = "Act. Profit"
                .ColWidth(9) = 70
                .ColJustification(9) = HorizontalAlignment.Right

                .ColHeaderDesc(10) = "%"
                .ColWidth(10) = 40
                .ColJustification(10) = HorizontalAlignment.Right

                .ColHeaderDesc(11) = "Comment"
                .ColWidth(11) = 100
                .ColJustification(11) = HorizontalAlignment.Right
            End With

            VehicleValue = (m_Vehicle.DmsObject.data("Vehicle", 5, 0, 0) = "18") Or (m_Vehicle.DmsObject.data("Vehicle", 5, 0, 0) = "19")

            ' When field 8 of the Vehicle record is anything but "0", fields 27 and 26 of the
            ' in-memory Model record are zeroed here. Later this turns the expected PDI/Prep/NP
            ' cost of a new vehicle into 0 and suppresses the First Service row.
            If m_Vehicle.DmsObject.data("Vehicle", 8, 0, 0) <> "0" Then
                m_Vehicle.DmsObject.data("Model", 27, 0, 0) = 0
                m_Vehicle.DmsObject.data("Model", 26, 0, 0) = 0
            End If

            ' The default VAT liability is value 7 of Vehicle field 19. The block below replaces
            ' it only when field 8 is "1" and the vehicle is not yet invoiced.
            VatLiability = m_Vehicle.DmsObject.DataNumeric("Vehicle", 19, 7, 0)

            If (m_Vehicle.DmsObject.data("Vehicle", 8, 0, 0) = "1") And Not m_Vehicle.IsInvoiced Then

                ' The margin here is the sale (field 4) plus field 44, less value 6 of Vehicle
                ' field 19. The VAT below is taken out of this margin, not out of the full price.
                ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 44, 0, 0 _
                ) - m_Vehicle.DmsObject.DataNumeric("Vehicle", 19, 6, 0)

                ' The stored rate is used unless Vehicle field 9 is "1". In that case the rate
                ' comes from the company's VAT.RATES parameter record, or from the plain VAT.RATES
                ' record when the company record has an empty field 1. A rate that cannot be
                ' converted becomes 0, which gives no VAT liability.
                If m_Vehicle.DmsObject.data("Vehicle", 9, 0, 0) <> "1" Then
                    vat = m_Vehicle.DmsObject.DataNumeric("Vehicle", 9, 0, 0)

                Else
                    dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & dmsuser.CompanyNo, clsDmsData.ReadAction.Report)


                    If dms.data("Vat", 1, 0, 0) = "" Then dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.Report)
                    Try
                        vat = dms.data("Vat", 2, 1, 0)
                    Catch
                        vat = 0
                    End Try
                End If
                ' This is the VAT contained in a VAT-inclusive margin. With a rate of 0.2 and a
                ' margin of 120000, 120000 * 0.2 / 1.2 = 20000. Int rounds down, and a negative
                ' margin is clamped to no liability.
                VatLiability = Int(ExpectedNetProfit * vat / (1 + vat))
                If VatLiability < 0 Then VatLiability = 0
            End If
            ' Both profits start from the same net sale (fields 4 and 44 less the VAT liability)
            ' and both add back the summed field 46. Actual profit deducts the summed field 35
            ' costs, while expected profit deducts the single field 7 value.
            ActualNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 44, 0, 0 _
            ) - VatLiability - (m_Vehicle.DmsObject.SumData("VehicleCosts", 35, 0, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 46, 0, 0))
            ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 44, 0, 0 _
            ) - VatLiability - (m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 7, 0, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 46, 0, 0))


            '*************Vehicle*****************************'
            ArrayString = New DynamicArray
            ArrayString.Replace(1, "Vehicle")
            ' The retail column keeps VAT in when VAT is non-zero and value 1 of SalesOrder field
            ' 123 is 1 or 3; in every other case VatLiability is taken off. The Vat Liability row
            ' further down uses the opposite test, so it appears only when a non-zero VAT was
            ' taken off here.
            If VatLiability <> 0 And (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 123, 1, 0) = CDbl("1") Or m_Vehicle.DmsObject.DataNumeric("SalesOrder", 123, 1, 0) = CDbl("3")) Then
                ArrayString.Replace(2, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 1, 0, 0), "MR2"))
            Else
                ArrayString.Replace(2, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 1, 0, 0) - VatLiability, "MR2"))
            End If
            ArrayString.Replace(3, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 44, 0, 0 _
            ) - VatLiability, "MR2"))
            ArrayString.Replace(4, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 7, 0, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 46, 0, 0), "MR2"))
            ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 35, 0, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 46, 0, 0), "MR2"))
            ' The discount percent is (retail - sale) / retail * 100, with VAT removed from both.
            ' For example, with no VAT, a retail of 10000 and a sale of 9000 give 1000 / 10000 *
            ' 100 = 10 before formatting.
            ArrayString.Replace(6, dms.Oconv(((m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 1, 0, 0) - VatLiability) - (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) - VatLiability _
            )) / (m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 1, 0, 0) - VatLiability) * 100, "MR2"))
            ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit, "MR2"))
            ' Profit percentages divide by the sale less VAT and scale by 10000 so MR2 shows two
            ' decimals. For example, 1500 / 10000 * 10000 = 1500, shown as 15.00; Int drops any
            ' further fraction.
            ArrayString.Replace(8, dms.Oconv(Int(ExpectedNetProfit / (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) - VatLiability) * 10000), "MR2"))
            ArrayString.Replace(9, dms.Oconv(ActualNetProfit, "MR2"))
            ArrayString.Replace(10, dms.Oconv(Int(ActualNetProfit / (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) - VatLiability) * 10000), "MR2"))

            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            '*************Write Down*********************'
            If m_Vehicle.DmsObject.SumData("VehicleCosts", 11, 0, 0) <> 0 Then
                ' Added only when the summed write-down is non-zero. The amount appears negated in
                ' both cost columns and positive in both profit columns.
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Write Down")
                ArrayString.Replace(2, "0.00")
                ArrayString.Replace(3, "0.00")
                ArrayString.Replace(4, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 11, 0, 0) * -1, "MR2"))
                ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 11, 0, 0) * -1, "MR2"))
                ArrayString.Replace(6, "")
                ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 11, 0, 0), "MR2"))
                ArrayString.Replace(8, "")
                ArrayString.Replace(9, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 11, 0, 0), "MR2"))
                ArrayString.Replace(10, "")
                TableAnalysis.AddRow(ArrayString, False, False)
            End If
            '*************************************************'

            '*************Bonus***************************'
            If m_Vehicle.DmsObject.SumData("VehicleCosts", 120, 0, 0) <> 0 Then
                ' Bonus fills only the actual cost and the two profit columns, negated against
                ' positive in the same way; unset columns stay empty.
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Bonus")
                ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 120, 0, 0) * -1, "MR2"))
                ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 120, 0, 0), "MR2"))
                ArrayString.Replace(9, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 120, 0, 0), "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If
            '*************************************************'

            '*************Vat Liability**********************'
            If VatLiability <> 0 And (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 123, 1, 0) <> CDbl("1")) And (m_Vehicle.DmsObject.DataNumeric("SalesOrder", 123, 1, 0) <> CDbl("3")) Then
                ' Column 11 records the purchase and sale figures the liability came from, and the
                ' liability itself goes into the retail and sale columns.
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Vat Liability")
                ArrayString.Replace(11, "Purchase = " & m_Vehicle.DmsObject.DataMr2("Vehicle", 19, 6, 0) & " Sale = " & dms.Oconv(m_Vehicle.DmsObject.DataNumeric("SalesOrder", 4, 0, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 44, 0, 0), "MR2"))
                ArrayString.Replace(2, dms.Oconv(VatLiability, "MR2"))
                ArrayString.Replace(3, dms.Oconv(VatLiability, "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If
            '*************************************************'

            '*************Additional Costs****************'
            NoOfCosts = m_Vehicle.DmsObject.DCount("VehicleCosts", 6, 0)
            ' The row count is the larger of the expected-cost (field 6) and actual-cost (field
            ' 39) value counts, so a line that has only one of the two still gets a row.
            If m_Vehicle.DmsObject.DCount("VehicleCosts", 39, 0) > NoOfCosts Then NoOfCosts = m_Vehicle.DmsObject.DCount("VehicleCosts", 39, 0)
            For Loop2 = 1 To NoOfCosts
                ArrayString = New DynamicArray
                ' A blank or whitespace-only description is shown as "Additional Costs".
                If m_Vehicle.DmsObject.data("VehicleCosts", 5, Loop2, 0).Trim = "" Then
                    Description = "Additional Costs"
                Else
                    Description = m_Vehicle.DmsObject.data("VehicleCosts", 5, Loop2, 0)
                End If
                ArrayString.Replace(1, Description)
                ArrayString.Replace(2, "0.00")
                ArrayString.Replace(3, "0.00")
                ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 6, Loop2, 0))
                ArrayString.Replace(5, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 39, Loop2, 0))
                ArrayString.Replace(6, "0.00")
                ArrayString.Replace(7, "0.00")
                ArrayString.Replace(8, "0.00")
                ' Actual profit is the already formatted actual cost converted back to a number
                ' and negated, so "12.50" becomes -12.5 without passing through Oconv.
                ArrayString.Replace(9, CDbl(m_Vehicle.DmsObject.DataMr2("VehicleCosts", 39, Loop2, 0)) * -1)
                TableAnalysis.AddRow(ArrayString, False, False)
            Next

            '*************************************************'

            '*************Delivery************************'
            Try
                ' Each percentage has its own Try. A zero divisor makes the calculation throw,
                ' either in the division or when its non-finite result is stored in a Long, and
                ' the Catch then shows 0. Here the expected discount is (retail field 4 - sale) /
                ' retail * 10000.
                ExpectedPercentage = Int(((m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 4, 0, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0)) / m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 4, 0, 0)) * 10000)
            Catch
                ExpectedPercentage = 0
            End Try
            Try
                ' ActualPercentage holds the expected-profit percent for column 8: the sale less
                ' the summed field 9, over the sale. ExpectedActualCost holds the actual-profit
                ' percent for column 10: the sale less the summed field 38, over the sale.
                ActualPercentage = Int(((m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 9, 0, 0)) / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0)) * 10000)
            Catch
                ActualPercentage = 0
            End Try
            Try
                ExpectedActualCost = Int(((m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0) - m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 38, 0, 0)) / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0)) * 10000)
            Catch
                ExpectedActualCost = 0
            End Try
            ArrayString = New DynamicArray
            ArrayString.Replace(1, "Delivery")
            ArrayString.Replace(2, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 4, 0, 0))
            ArrayString.Replace(3, m_Vehicle.DmsObject.DataMr2("SalesOrder", 14, 1, 0))
            ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 9, 0, 0))
            ' The actual delivery cost is divided by 100 here instead of going through MR2, so
            ' 12300 shows as 123 rather than 123.00.
            ArrayString.Replace(5, m_Vehicle.DmsObject.SumData("VehicleCosts", 38, 0, 0) / 100)

            ArrayString.Replace(6, dms.Oconv(ExpectedPercentage, "MR2"))
            ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0) - m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 9, 0, 0), "MR2"))
            ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
            ArrayString.Replace(9, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("SalesOrder", 14, 1, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 38, 0, 0), "MR2"))
            ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))
            TableAnalysis.AddRow(ArrayString, False, False)

            '*************************************************'

            '*************PDI/Prep/NP*********************'
            With m_Vehicle.DmsObject
                ' PDI, prep and the field 41 cost are summed as the actual cost. The expected cost
                ' for a new vehicle is Model field 27, which is 0 if it was cleared above. For
                ' other vehicles the two expected costs are multiplied by 100 to match the
                ' hundredths used elsewhere, so 150 and 50 give 20000, shown as 200.00.
                ActualNetProfit = .SumData("VehicleCosts", 44, 0, 0) + .SumData("VehicleCosts", 45, 0, 0) + .SumData("VehicleCosts", 41, 0, 0)
                If m_Vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                    ExpectedNetProfit = .DataNumeric("Model", 27, 0, 0)
                Else
                    ExpectedNetProfit = (m_Vehicle.ExpectedPDICost * 100) + (m_Vehicle.ExpectedPrepCost * 100)
                End If
                ' The row is skipped only when both the expected and actual amounts are zero; both
                ' are shown negated in the profit columns.
                If ExpectedNetProfit <> 0 Or ActualNetProfit <> 0 Then

                    ArrayString = New DynamicArray
                    ArrayString.Replace(1, "PDI/Prep/NP")
                    ArrayString.Replace(4, dms.Oconv(ExpectedNetProfit, "MR2"))
                    ArrayString.Replace(5, dms.Oconv(ActualNetProfit, "MR2"))
                    ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit * -1, "MR2"))
                    ArrayString.Replace(9, dms.Oconv(ActualNetProfit * -1, "MR2"))
                    TableAnalysis.AddRow(ArrayString, False, False)
                End If
            End With
            '*************************************************'

            '***********Sundry/Fuel***********************'
            ExpectedNetProfit = m_Vehicle.DmsObject.SumData("VehicleCosts", 42, 0, 0) + m_Vehicle.DmsObject.SumData("VehicleCosts", 43, 0, 0)
            ' Sundry and fuel (fields 42 and 43) are summed once and used for both expected and
            ' actual cost, so the two sides of this row always match.
            If ExpectedNetProfit <> 0 Then
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Sundry/Fuel")
                ArrayString.Replace(4, dms.Oconv(ExpectedNetProfit, "MR2"))
                ArrayString.Replace(5, dms.Oconv(ExpectedNetProfit, "MR2"))
                ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit * -1, "MR2"))
                ArrayString.Replace(9, dms.Oconv(ExpectedNetProfit * -1, "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)

            End If
            '*************************************************'

            '**********Factory/Extras*********************'

            NoOfItems = m_Vehicle.DmsObject.DCount("SalesOrder", 5, 0)
            ' The option count is the largest of three value counts, so an option present in the
            ' order, the costs or the vehicle record gets a row.
            If NoOfItems < m_Vehicle.DmsObject.DCount("VehicleCosts", 36, 0) Then NoOfItems = m_Vehicle.DmsObject.DCount("VehicleCosts", 36, 0)
            If NoOfItems < m_Vehicle.DmsObject.DCount("Vehicle", 2, 0) Then NoOfItems = m_Vehicle.DmsObject.DCount("Vehicle", 2, 0)
            ' Both work records are created before the count check, so FactoryOptions exists,
            ' empty, even when there are no options. The loop below reads its row labels from that
            ' record's field 2.
            dms.CreateRecordOnly("FactoryOptions")
            dms.CreateRecordOnly("tmpFopt")
            If NoOfItems > 0 Then
                dms.data("tmpFopt", 1, 0, 0) = m_Vehicle.ModelCode
                ' Loop1 has not been assigned yet, so it is 0 here and the test reads the same
                ' field 5 that the next line copies. A numeric field 5 is sent as the option list;
                ' otherwise Vehicle field 2 is sent.
                If IsNumeric(m_Vehicle.DmsObject.data("SalesOrder", 5, Loop1, 0)) Then
                    dms.data("tmpFopt", 2, 0, 0) = m_Vehicle.DmsObject.data("SalesOrder", 5, 0, 0)
                Else
                    dms.data("tmpFopt", 2, 0, 0) = m_Vehicle.DmsObject.data("Vehicle", 2, 0, 0)
                End If

                ' The external routine receives the model code and option list in the tmpFOpt
                ' record. Its result is stored as FactoryOptions, and value N of its field 2
                ' labels option row N.
                dms.record("FactoryOptions") = dms.CallProg("WIN.VEHICLE.FACT.OPT.LIST", dms.record("tmpFOpt"))
            End If

            Dim strSarray, strTarray As Integer
            NoOfItems = m_Vehicle.DmsObject.DCount("SalesOrder", 5, 0)
            If NoOfItems < m_Vehicle.DmsObject.DCount("VehicleCosts", 36, 0) Then NoOfItems = m_Vehicle.DmsObject.DCount("VehicleCosts", 36, 0)
            If NoOfItems < m_Vehicle.DmsObject.DCount("Vehicle", 2, 0) Then NoOfItems = m_Vehicle.DmsObject.DCount("Vehicle", 2, 0)
            For Loop1 = 1 To NoOfItems
                Try
                    ' For each option, the discount is (retail VehicleCosts field 2 - sale
                    ' SalesOrder field 6) / retail. ExpectedNetProfit is the sale less the
                    ' expected cost in field 8. NoOfCosts is reused to hold the actual profit: the
                    ' sale less the summed field 36 costs for that option.
                    ExpectedPercentage = Int(((m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 2, Loop1, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 6, Loop1, 0)) _
                        / m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 2, Loop1, 0)) * 10000)
                Catch
                    ExpectedPercentage = 0
                End Try
                NoOfCosts = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 6, Loop1, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 36, Loop1, 0)
                ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 6, Loop1, 0) - m_Vehicle.DmsObject.DataNumeric("VehicleCosts", 8, Loop1, 0)

                Try
                    ActualPercentage = Int(ExpectedNetProfit / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 6, Loop1, 0) * 10000)
                Catch
                    ActualPercentage = 0
                End Try
                ' Both profit percentages are taken over the option's sale price. For example, a
                ' 20000 sale with 5000 profit gives 5000 / 20000 * 10000 = 2500, shown as 25.00.
                Try
                    ExpectedActualCost = Int(NoOfCosts / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 6, Loop1, 0) * 10000)
                Catch
                    ExpectedActualCost = 0
                End Try
                ArrayString = New DynamicArray
                If IsNumeric(m_Vehicle.DmsObject.data("SalesOrder", 5, Loop1, 0)) Then
                    ArrayString.Replace(1, dms.data("FactoryOptions", 2, Loop1, 0))
                Else
                    ArrayString.Replace(1, dms.data("FactoryOptions", 2, Loop1, 0))
                End If
                ArrayString.Replace(2, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 2, Loop1, 0))
                ArrayString.Replace(3, m_Vehicle.DmsObject.DataMr2("SalesOrder", 6, Loop1, 0))
                ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 8, Loop1, 0))
                ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 36, Loop1, 0).ToString, "MR2"))
                ArrayString.Replace(6, dms.Oconv(ExpectedPercentage, "MR2"))
                ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit, "MR2"))
                ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
                ArrayString.Replace(9, dms.Oconv(NoOfCosts, "MR2"))
                ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))

                TableAnalysis.AddRow(ArrayString, False, False)

            Next

            '*************************************************'
            '******************Other Options******************'
            NoOfItems = m_Vehicle.DmsObject.DCount("SalesOrder", 8, 0)
            If m_Vehicle.DmsObject.DCount("VehicleCosts", 37, 0) > NoOfItems Then NoOfItems = m_Vehicle.DmsObject.DCount("VehicleCosts", 37, 0)
            If m_Vehicle.DmsObject.DCount("Vehicle", 3, 0) > NoOfItems Then NoOfItems = m_Vehicle.DmsObject.DCount("Vehicle", 3, 0)

            ' Other options use SalesOrder fields for retail (37), sale (8) and expected cost
            ' (32), and VehicleCosts field 37 for actual cost. The row count is again the largest
            ' of three value counts.
            For Loop1 = 1 To NoOfItems
                Try
                    ExpectedPercentage = Int(((m_Vehicle.DmsObject.DataNumeric("SalesOrder", 37, Loop1, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 8, Loop1, 0)) _
                        / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 37, Loop1, 0)) * 10000)
                Catch
                    ExpectedPercentage = 0
                End Try
                NoOfCosts = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 8, Loop1, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 37, Loop1, 0)
                ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 8, Loop1, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 32, Loop1, 0)

                Try
                    ActualPercentage = Int(ExpectedNetProfit / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 8, Loop1, 0) * 10000)
                Catch
                    ActualPercentage = 0
                End Try
                Try
                    ExpectedActualCost = Int(NoOfCosts / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 8, Loop1, 0) * 10000)
                Catch
                    ExpectedActualCost = 0
                End Try
                ArrayString = New DynamicArray
                Description = m_Vehicle.DmsObject.data("SalesOrder", 7, Loop1, 0)
                ' Subvalue 2 of field 42 is appended in brackets unless it is empty or "1", so
                ' "Mats" with "2" becomes "Mats (2)". The fallback label is tested afterwards, so
                ' an empty description with a bracketed value keeps " (2)".
                If m_Vehicle.DmsObject.data("SalesOrder", 42, Loop1, 2) <> "" And m_Vehicle.DmsObject.data("SalesOrder", 42, Loop1, 2) <> "1" Then Description = Description & " (" & m_Vehicle.DmsObject.data("SalesOrder", 42, Loop1, 2) & ")"
                If Description = "" Then Description = "Other Options"
                ArrayString.Replace(1, Description)
                ArrayString.Replace(2, m_Vehicle.DmsObject.DataMr2("SalesOrder", 37, Loop1, 0))
                ArrayString.Replace(3, m_Vehicle.DmsObject.DataMr2("SalesOrder", 8, Loop1, 0))
                ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("SalesOrder", 32, Loop1, 0))
                ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 37, Loop1, 0), "MR2"))
                ArrayString.Replace(6, dms.Oconv(ExpectedPercentage, "MR2"))
                ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit, "MR2"))
                ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
                ArrayString.Replace(9, dms.Oconv(NoOfCosts, "MR2"))
                ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))

                TableAnalysis.AddRow(ArrayString, False, False)

            Next
            '*************************************************'

            '*********************Warranty*******************'
            NoOfCosts = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 12, 0, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 40, 0, 0)
            ' Warranty follows the option pattern on single values. NoOfCosts holds the actual
            ' profit (sale field 12 less the summed field 40), ExpectedNetProfit holds the sale
            ' less the expected cost in field 33, and retail comes from field 38. This row is
            ' always added, even when every amount is zero.
            ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 12, 0, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 33, 0, 0)

            Try
                ExpectedPercentage = Int(((m_Vehicle.DmsObject.DataNumeric("SalesOrder", 38, 0, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 12, 0, 0)) _
                   / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 38, 0, 0)) * 10000)
            Catch
                ExpectedPercentage = 0
            End Try
            Try
                ActualPercentage = Int(ExpectedNetProfit / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 12, 0, 0) * 10000)
            Catch
                ActualPercentage = 0
            End Try
            Try
                ExpectedActualCost = Int(NoOfCosts / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 12, 0, 0) * 10000)
            Catch
                ExpectedActualCost = 0
            End Try
            ArrayString = New DynamicArray
            ArrayString.Replace(1, "Warranty")
            ArrayString.Replace(2, m_Vehicle.DmsObject.DataMr2("SalesOrder", 38, 0, 0))
            ArrayString.Replace(3, m_Vehicle.DmsObject.DataMr2("SalesOrder", 12, 0, 0))
            ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("SalesOrder", 33, 0, 0))
            ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 40, 0, 0), "MR2"))
            ArrayString.Replace(6, dms.Oconv(ExpectedPercentage, "MR2"))
            ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit, "MR2"))
            ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
            ArrayString.Replace(9, dms.Oconv(NoOfCosts, "MR2"))
            ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))

            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            '************Finance Commission*******************'
            ArrayString = New DynamicArray
            ' Finance commission is always added. Format divides by 100 itself instead of using
            ' MR2. Expected cost is field 34 negated while expected profit shows it positive, and
            ' actual cost is the summed field 16 negated while actual profit shows it positive.
            ArrayString.Replace(1, "Finance Commission")
            ArrayString.Replace(4, Format(m_Vehicle.DmsObject.SumData("VehicleCosts", 34, 0, 0) / 100 * -1, "0.00"))
            ArrayString.Replace(5, Format(m_Vehicle.DmsObject.SumData("VehicleCosts", 16, 0, 0) / 100 * -1, "0.00"))
            ArrayString.Replace(9, Format(m_Vehicle.DmsObject.SumData("VehicleCosts", 16, 0, 0) / 100, "0.00"))
            ArrayString.Replace(7, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 34, 0, 0))
            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            '************Finance Subsidy*******************'
            If m_Vehicle.DmsObject.DataNumeric("SalesOrder", 17, 3, 0) <> 0 Then
                ' Added only when value 3 of SalesOrder field 17 is non-zero. The subsidy appears
                ' as a positive cost and a negative profit on both the expected and actual sides.
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Finance Subsidy")
                ArrayString.Replace(4, Format(m_Vehicle.DmsObject.SumData("SalesOrder", 17, 3, 0) / 100, "0.00"))
                ArrayString.Replace(5, Format(m_Vehicle.DmsObject.SumData("SalesOrder", 17, 3, 0) / 100, "0.00"))
                ArrayString.Replace(7, Format(m_Vehicle.DmsObject.SumData("SalesOrder", 17, 3, 0) * -1 / 100, "0.00"))
                ArrayString.Replace(9, Format(m_Vehicle.DmsObject.SumData("SalesOrder", 17, 3, 0) * -1 / 100, "0.00"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If
            '*************************************************'

            'Display Adjustment entries
            NoOfItems = m_Vehicle.DmsObject.DCount("VehicleCosts", 62, 0)
            For Loop1 = 1 To NoOfItems
                ' Each adjustment reads the NOMINAL.CODE record named by the matching value of
                ' field 63. The actual-profit column shows the date from field 64 followed by
                ' field 1 of that record, and the amount from field 62 is the actual cost.
                dms.createrecord("Adjustment", "NOMINAL.CODE", m_Vehicle.DmsObject.data("VehicleCosts", 63, Loop1, 0), clsDmsData.ReadAction.Report)
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Adjustment")
                ArrayString.Replace(5, m_Vehicle.DmsObject.DataMr2("VehicleCosts", 62, Loop1, 0))
                ArrayString.Replace(9, m_Vehicle.DmsObject.DataDate("VehicleCosts", 64, Loop1, 0) & " " & dms.data("Adjustment", 1, 0, 0))
                TableAnalysis.AddRow(ArrayString, False, False)
            Next

            'Display Discount on arrival (First Service)
            If m_Vehicle.DmsObject.DataNumeric("Model", 26, 0, 0) <> 0 Then
                ' Added only when Model field 26 is non-zero, which cannot happen when Vehicle
                ' field 8 was not "0", because that field was cleared near the start.
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "First Service")
                ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("Model", 26, 0, 0))
                ArrayString.Replace(5, m_Vehicle.DmsObject.DataMr2("Model", 26, 0, 0))
                ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("Model", 26, 0, 0) * -1, "MR2"))
                ArrayString.Replace(9, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("Model", 26, 0, 0) * -1, "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If


            'Display additional charges  -  includes House/Pur Charge entries
            DeliveryCost = String.Empty
            ' A house charge stored in VehicleCosts field 49 takes precedence. Otherwise the
            ' branch's house-charge parameter record is read and value 3 of Vehicle field 16 is
            ' located in its field 5. If it is found, field 8 "1" takes field 1, and anything else
            ' takes field 2, which is replaced by the field 4 value at the position where the
            ' stock prefix is found in field 3.
            If m_Vehicle.DmsObject.data("VehicleCosts", 49, 0, 0) <> "" Then
                DeliveryCost = m_Vehicle.DmsObject.data("VehicleCosts", 49, 0, 0)
            Else
                dms.createrecord("HouseCharge", "PARAMETERS", "VEHICLES.HOUSE.CHARGES.BR." & dmsuser.BranchNo, clsDmsData.ReadAction.Report)
                If m_Vehicle.DmsObject.DataNumeric("Vehicle", 16, 3, 0) <> 0 Then
                    NoOfItems = dms.locate("HouseCharge", m_Vehicle.DmsObject.DataNumeric("Vehicle", 16, 3, 0), 5, 0)
                    If NoOfItems <> 0 Then
                        If m_Vehicle.DmsObject.data("Vehicle", 8, 0, 0) = "1" Then
                            DeliveryCost = dms.data("HouseCharge", 1, 0, 0)
                        Else
                            DeliveryCost = dms.data("HouseCharge", 2, 0, 0)

                            ' Only the part of Vehicle field 1 before the first dot is looked up,
                            ' so "12345.2" is searched as "12345".
                            TempCode = m_Vehicle.DmsObject.data("Vehicle", 1, 0, 0).Split("."c)(0)
                            NoOfItems = dms.locate("HouseCharge", TempCode, 3, 0)
                            If NoOfItems <> 0 Then DeliveryCost = dms.data("HouseCharge", 4, NoOfItems, 0)
                        End If
                    End If
                End If
            End If
            ' An empty or zero charge adds no row. A value CDbl cannot read throws and ends the
            ' method through the outer Catch, leaving the rows after this one unbuilt.
            If DeliveryCost <> "" AndAlso CDbl(DeliveryCost) <> 0 Then
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "House Charge")
                ArrayString.Replace(4, dms.Oconv(DeliveryCost, "MR2"))
                ArrayString.Replace(5, dms.Oconv(DeliveryCost, "MR2"))
                ArrayString.Replace(7, dms.Oconv(CDbl(DeliveryCost) * -1, "MR2"))
                ArrayString.Replace(9, dms.Oconv(CDbl(DeliveryCost) * -1, "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If

            ' NoOfCosts is the total of field 109. ModelNo collects only the field 109 values
            ' whose field 111 value is not empty, and it starts at 0 because it is a fresh local
            ' on each call.
            NoOfCosts = m_Vehicle.DmsObject.SumData("SalesOrder", 109, 0, 0)
            NoOfItems = m_Vehicle.DmsObject.DCount("SalesOrder", 109, 0)
            For Loop1 = 1 To NoOfItems
                If m_Vehicle.DmsObject.data("SalesOrder", 111, Loop1, 0) <> "" Then ModelNo += m_Vehicle.DmsObject.data("SalesOrder", 109, Loop1, 0)
            Next

            ' Added only when the total is non-zero. For example, a total of 5000 with 2000 of it
            ' flagged in field 111 shows 50.00 in retail and sale and -20.00 in both cost columns.
            If NoOfCosts <> 0 Then
                ArrayString = New DynamicArray
                ArrayString.Replace(1, "Additional Discount")
                ArrayString.Replace(2, dms.Oconv(NoOfCosts, "MR2"))
                ArrayString.Replace(3, dms.Oconv(NoOfCosts, "MR2"))
                ArrayString.Replace(4, dms.Oconv(ModelNo * -1, "MR2"))
                ArrayString.Replace(5, dms.Oconv(ModelNo * -1, "MR2"))
                TableAnalysis.AddRow(ArrayString, False, False)
            End If

            '***********Road Fund Licence*****************'
            ExpectedNetProfit = m_Vehicle.DmsObject.DataNumeric("SalesOrder", 15, 2, 0) - m_Vehicle.DmsObject.SumData("VehicleCosts", 10, 1, 0)
            ' ExpectedPercentage is fixed at 0 and goes into the expected-profit column, so
            ' ActualPercentage also works out as 0. ExpectedNetProfit holds the actual profit
            ' (value 2 of field 15 less the summed value 1 of field 10), and ExpectedActualCost
            ' holds its percentage of the price.
            ExpectedPercentage = 0
            Try
                ActualPercentage = Int(ExpectedPercentage / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 15, 2, 0) * 10000)
            Catch
                ActualPercentage = 0
            End Try
            Try
                ExpectedActualCost = Int(ExpectedNetProfit / m_Vehicle.DmsObject.DataNumeric("SalesOrder", 15, 2, 0) * 10000)
            Catch
                ExpectedActualCost = 0
            End Try
            ArrayString = New DynamicArray
            ArrayString.Replace(1, "Road Fund Licence")
            ArrayString.Replace(2, m_Vehicle.DmsObject.DataMr2("SalesOrder", 15, 2, 0))
            ArrayString.Replace(3, m_Vehicle.DmsObject.DataMr2("SalesOrder", 15, 2, 0))
            ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("SalesOrder", 15, 2, 0))
            ArrayString.Replace(5, dms.Oconv(m_Vehicle.DmsObject.SumData("VehicleCosts", 10, 1, 0), "MR2"))
            ArrayString.Replace(6, "0.00")
            ArrayString.Replace(7, dms.Oconv(ExpectedPercentage, "MR2"))
            ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
            ArrayString.Replace(9, dms.Oconv(ExpectedNetProfit, "MR2"))
            ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))

            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            '**************PX Overallowance*******************'
            ArrayString = New DynamicArray
            ' The summed overallowance from SalesOrder field 22 is taken off the sale and off both
            ' profit columns.
            ArrayString.Replace(1, "PX Overallowance")
            ArrayString.Replace(3, dms.Oconv(m_Vehicle.DmsObject.SumData("SalesOrder", 22, 0, 0) * -1, "MR2"))
            ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.SumData("SalesOrder", 22, 0, 0) * -1, "MR2"))
            ArrayString.Replace(9, dms.Oconv(m_Vehicle.DmsObject.SumData("SalesOrder", 22, 0, 0) * -1, "MR2"))
            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            '*************************************************'
            ArrayString = New DynamicArray
            ArrayString.Replace(1, "Sub Contract Purchase Orders")
            ' Each order number in VehicleCosts field 132 is read from ORDERS, and its fields 7
            ' and 8 are added to the expected and actual cost totals; a value CInt cannot convert
            ' adds nothing. The totals are Integers of hundredths, shown through MR2.
            NoOfItems = m_Vehicle.DmsObject.DCount("VehicleCosts", 132, 0)
            strSarray = 0
            strTarray = 0
            For Loop1 = 1 To NoOfItems
                dms.createrecord("tempSPO", "ORDERS", m_Vehicle.DmsObject.data("VehicleCosts", 132, Loop1, 0), clsDmsData.ReadAction.Report)
                Try
                    strSarray += CInt(dms.data("tempSPO", 7, 0, 0))
                Catch
                    strSarray += 0
                End Try
                Try
                    strTarray += CInt(dms.data("tempSPO", 8, 0, 0))
                Catch
                    strTarray += 0
                End Try
                ' Each order record read in this loop is only read; the loop changes none of its
                ' fields.
            Next
            ArrayString.Replace(4, dms.Oconv(strSarray, "MR2"))
            ArrayString.Replace(5, dms.Oconv(strTarray, "MR2"))
            TableAnalysis.AddRow(ArrayString, False, False)
            '*************************************************'

            'Keep at the end of report - Total the columns
            Try
                ' TOTALS must stay last because SumColumn adds up only the rows already in the
                ' grid. The discount percent here uses the summed retail and sale columns.
                ExpectedPercentage = Int(((TableAnalysis.SumColumn(2) - TableAnalysis.SumColumn(3)) / TableAnalysis.SumColumn(2)) * 10000)
            Catch
                ExpectedPercentage = 0
            End Try
            ' The summed profit columns hold formatted amounts, so they are multiplied back to
            ' hundredths for MR2: 1234.56 becomes 123456 and shows as 1234.56. ExpectedNetProfit
            ' and NoOfCosts are Integers, so a column total above 21474836.47 overflows and ends
            ' the method through the outer Catch.
            ExpectedNetProfit = CLng(CDec(TableAnalysis.SumColumn(7) * 100))
            NoOfCosts = CLng(CDec(TableAnalysis.SumColumn(9) * 100))
            Try
                ' Profit percentages are taken over the summed sale column, also scaled to
                ' hundredths before dividing; a zero sale total gives 0.
                ActualPercentage = Int(ExpectedNetProfit / CLng(CDec(TableAnalysis.SumColumn(3)) * 100) * 10000)
            Catch
                ActualPercentage = 0
            End Try
            Try
                ExpectedActualCost = Int(NoOfCosts / CLng(CDec(TableAnalysis.SumColumn(3)) * 100) * 10000)
            Catch
                ExpectedActualCost = 0
            End Try

            ArrayString = New DynamicArray
            ArrayString.Replace(1, "TOTALS")
            ArrayString.Replace(2, TableAnalysis.SumColumn(2))
            ArrayString.Replace(3, TableAnalysis.SumColumn(3))
            ArrayString.Replace(4, TableAnalysis.SumColumn(4))
            ArrayString.Replace(5, TableAnalysis.SumColumn(5))
            ArrayString.Replace(6, dms.Oconv(ExpectedPercentage, "MR2"))
            ArrayString.Replace(7, dms.Oconv(ExpectedNetProfit, "MR2"))
            ArrayString.Replace(8, dms.Oconv(ActualPercentage, "MR2"))
            ArrayString.Replace(9, dms.Oconv(NoOfCosts, "MR2"))
            ArrayString.Replace(10, dms.Oconv(ExpectedActualCost, "MR2"))
            ' This is the only AddRow call in the method that passes True as its third argument.
            TableAnalysis.AddRow(ArrayString, False, True)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.BuildProfitAnalysis - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Fills TablePx with one row per part-exchange vehicle on the sale order. The column headers
    ''' are set even when there is no part exchange, because the early exit comes after them. No
    ''' ClearTable call is made here.
    ''' </summary>
    Private Sub BuildPxAnalysis()
        Try
            With TablePx
                .Cols = 7
                .ColHeaderDesc(1) = "Part Exchange"
                .ColWidth(1) = 150

                .ColHeaderDesc(2) = "Reg No"
                .ColWidth(2) = 70

                .ColHeaderDesc(3) = "Stock No"
                .ColWidth(3) = 70

                .ColHeaderDesc(4) = "Book"
                .ColWidth(4) = 70
                .ColJustification(4) = HorizontalAlignment.Right

                .ColHeaderDesc(5) = "Adjust"
                .ColWidth(5) = 70
                .ColJustification(5) = HorizontalAlignment.Right

                .ColHeaderDesc(6) = "Overallowance"
                .ColWidth(6) = 70
                .ColJustification(6) = HorizontalAlignment.Right

                .ColHeaderDesc(7) = "Price Paid"
                .ColWidth(7) = 70
                .ColJustification(7) = HorizontalAlignment.Right
            End With

            ' An empty SalesOrder field 19 means no part exchange, so the grid is left with
            ' headers only.
            If m_Vehicle.DmsObject.data("SalesOrder", 19, 0, 0) = "" Then Exit Sub

            Dim pxVehicle As New Vehicle
            Dim Loop1 As Integer
            Dim ArrayString As DynamicArray

            ' One row is added per value of field 19. The description and registration come from
            ' subvalues 2 and 3 of the same value of field 23. The stock number comes from
            ' subvalue Loop1 of value 1 of Vehicle field 37, cut at the first dot.
            For Loop1 = 1 To m_Vehicle.DmsObject.DCount("SalesOrder", 19, 0)
                ArrayString = New DynamicArray
                ArrayString.Replace(1, m_Vehicle.DmsObject.data("SalesOrder", 23, Loop1, 2))
                ArrayString.Replace(2, m_Vehicle.DmsObject.data("SalesOrder", 23, Loop1, 3))
                ArrayString.Replace(3, m_Vehicle.DmsObject.data("Vehicle", 37, 1, Loop1).Split("."c)(0))
                ArrayString.Replace(4, m_Vehicle.DmsObject.DataMr2("SalesOrder", 20, Loop1, 0))
                ArrayString.Replace(5, m_Vehicle.DmsObject.DataMr2("SalesOrder", 21, Loop1, 0))
                ArrayString.Replace(6, m_Vehicle.DmsObject.DataMr2("SalesOrder", 22, Loop1, 0))
                ' Price paid is book less adjustment plus overallowance. For example, 500000 -
                ' 20000 + 30000 = 510000, shown as 5100.00.
                ArrayString.Replace(7, dms.Oconv(m_Vehicle.DmsObject.DataNumeric("SalesOrder", 20, Loop1, 0) - m_Vehicle.DmsObject.DataNumeric("SalesOrder", 21, Loop1, 0) + m_Vehicle.DmsObject.DataNumeric("SalesOrder", 22, Loop1, 0), "MR2"))

                TablePx.AddRow(ArrayString, False, False)
            Next
            pxVehicle.Dispose()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.BuildPxAnalysis - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is used directly as the subvalue index into value 1 of Vehicle field 37, matching the
    ''' order in which BuildPxAnalysis added the rows. The status window opens for the unshortened
    ''' value stored there.
    ''' </summary>
    Private Sub TablePx_RowSelected(ByVal RowNo As Integer) Handles TablePx.RowSelected
        Try
            Dim statusForm As New FrmViewVehicleStatus(m_Vehicle.DmsObject.data("Vehicle", 37, 1, RowNo))
            statusForm.Show()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.TablePx_RowSelected - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            ' The print button is hidden and the window set to Normal at 900 by 700 only for the
            ' print. The restore steps sit in the Finally, so they run even when NewPrintForm
            ' fails.
            btnPrint.Visible = False
            WindowState = FormWindowState.Normal
            Refresh()
            Size = New Size(900, 700)
            NewPrintForm(True, True)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.btnPrint_Click - Error: " & ex.Message, Nothing)
            Exit Sub
        Finally
            btnPrint.Visible = True
            ' The window always ends maximized, whatever state it had before printing.
            WindowState = FormWindowState.Maximized
        End Try
    End Sub

    Private Sub VehicleSalesAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub TableAnalysis_RowSelected(ByVal RowNo As Integer) Handles TableAnalysis.RowSelected

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.btnClose_Click - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The vehicle is disposed and cleared when the form closes. After this, any use of m_Vehicle,
    ''' such as setting StockNo again, throws and is only logged.
    ''' </summary>
    Private Sub VehicleSalesAnalysis_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            m_Vehicle.Dispose()
            m_Vehicle = Nothing
        Catch ex As Exception
            WriteDiagnostics("QualaVel.VehicleSalesAnalysis.VehicleSalesAnalysis_Closing - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub

    Private Sub btnSummaryAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSummaryAnalysis.Click
        Try
            ' The summary window receives the full stock number, including any part after the dot
            ' that the text box hides.
            Dim win As New frmSummaryAnalysis(m_StockNo)
            win.Show()
        Catch ex As Exception
            WriteDiagnostics("VehicleSalesAnalysis_btnSummaryAnalysis_Click - Error: " & ex.Message, Nothing)
            Exit Sub
        End Try
    End Sub
End Class
