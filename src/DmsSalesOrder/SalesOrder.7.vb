' Computes finance figures for a sales order (credit-insurance premium and commission, dealer
' finance commission and monthly repayments) and handles receipt subsidies, delivery scheduling
' and customer checks. All values are read from and written back into the shared "SalesOrder"
' record in _dms, mostly field 17, with rates taken from a "Finance" parameter record. That record
' is loaded on demand through "FinCoList", keyed by the finance-company index in 17,5. Commission
' and repayment methods send the order to the PCP variants when a future value is present in
' 17,18. Both repayment paths measure the rate through APR, which turns a monthly cash-flow stream
' into an annual IRR.
Imports Plugins.Master
Imports DorleVo
Imports DmsObjects
Imports DMSCAP
Imports QualaVel
Imports EvlaTo
Imports Signable.Api
Imports MinoZa.ThirdParty
Imports DmsContracts
Imports Navigator.Core.Common

Partial Public Class SalesOrder

#Region "Fields"

#End Region

#Region "Properties"

    ''' <summary>
    ''' False when no finance company is selected; otherwise maps Finance field 12 "1"/"0" to
    ''' True/False, and any other value falls through to the Boolean default of False.
    ''' </summary>
    Public ReadOnly Property FinanceAllowPCP() As Boolean
        Get
            If _dms.data("SalesOrder", 17, 5, 0) = "" Then

                Return 0
            End If


            Select Case _dms.data("Finance", 12, 0, 0)
                Case "1"
                    Return True
                Case "0"
                    Return False
            End Select

        End Get

    End Property

#End Region

    ''' <summary>
    ''' Fills the lookup with one entry per CPI option in Finance field 10: descriptions are the
    ''' option texts and values are their one-based positions as strings ("1", "2", …), which
    ''' CPIPremium later uses as the index in 17,11.
    ''' </summary>
    Public Function FinancePopulateCPIList(ByVal Tb As DmsLookup) As DmsLookup


        ' The Finance record is loaded only once a company is chosen: 17,5 indexes the branch's
        ' company list, and field 3 of that list gives the FINANCE.<key> parameter record to read.
        If Not _dms.RecordExists("Finance") And _dms.data("SalesOrder", 17, 5, 0) <> "" Then

            _dms.createrecord("FinCoList",
                              "PARAMETERS",
                              "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo,
                              clsDmsData.ReadAction.Read)
            _dms.createrecord("Finance",
                              "PARAMETERS",
                              "FINANCE." & _dms.datanumeric("FinCoList",
                                                            3,
                                                            _dms.datanumeric("SalesOrder", 17, 5, 0),
                                                            0),
                              clsDmsData.ReadAction.Read)

        End If

        'make descriptions for dropdown box
        Dim cpiCount As Integer = _dms.Dcount("Finance", 10, 0)
        ' With a count of zero both arrays are declared with an upper bound of -1, i.e. empty, and
        ' the loop does not run.
        Dim tempList(cpiCount - 1) As String
        Dim tempList2(cpiCount - 1) As String
        For f = 1 To cpiCount
            tempList(f - 1) = _dms.data("Finance", 10, f, 0)
            tempList2(f - 1) = f
        Next
        Tb.Description = tempList
        Tb.Value = tempList2

        Return Tb

    End Function

    ''' <summary>
    ''' Getter with side effects: every read also writes the chosen option's description to 17,12
    ''' and the premium to 17,13, so CPICommission and the commission methods refresh these fields
    ''' whenever they use it.
    ''' </summary>
    Public ReadOnly Property CPIPremium() As String

        Get

            If _dms.data("SalesOrder", 17, 11, 0) = "" Then
                Return "0.00"
            End If

            Try
                Dim premium As String
                ' The premium percentage comes from Finance field 11 at the position held in
                ' 17,11; e.g. 8000 financed at 6 gives 8000*6/100 = "480.00".
                premium = Format(CDec(TotalAmountFinanced) * CDec(_dms.data("Finance",
                                                                           11,
                                                                           _dms.datanumeric("SalesOrder", 17, 11, 0),
                                                                           0)) / 100, "N")
                _dms.data("SalesOrder", 17, 12, 0) = _dms.data("Finance",
                                                               10,
                                                               _dms.datanumeric("SalesOrder", 17, 11, 0),
                                                               0)
                _dms.datamr2("SalesOrder", 17, 13, 0) = premium

                Return premium

            Catch Ex As Exception

                ' Assigning to the property name sets its return value, so a non-numeric amount or
                ' rate yields "0.00" and whatever the failing line had not yet written stays as it
                ' was.
                CPIPremium = "0.00"

            End Try

        End Get

    End Property

    Public ReadOnly Property CPICommission() As String
        Get

            If _dms.data("SalesOrder", 17, 11, 0) = "" Then
                Return "0.00"
            End If

            Try
                Dim commission As Decimal
                ' Commission is a percentage of the premium taken from Finance field 12; e.g. a
                ' premium of 480 at 25 gives 120.
                commission = CDec(CPIPremium) * CDec(_dms.data("Finance", 12, 0, 0)) / 100
                Return CType(commission, String)

            Catch Ex As Exception

                CPICommission = "0.00"

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Copies the branch's DEFAULT.FINANCE record onto the order when its field 1 is set: field 1
    ''' becomes the company reference, field 2 goes to 17,1 (the term the commission and repayment
    ''' methods use as loan period) and field 3 to 17,15.
    ''' </summary>
    Private Sub SetDefaultFinance()

        _dms.createrecord("DefaultFinance",
                          "PARAMETERS",
                          "DEFAULT.FINANCE." & _dmsUser.BranchNo,
                          clsDmsData.ReadAction.Read)

        If _dms.data("DefaultFinance", 1, 0, 0) <> "" Then

            FinanceCompanyRef = _dms.data("DefaultFinance", 1, 0, 0)

            _dms.data("SalesOrder", 17, 1, 0) = _dms.data("DefaultFinance", 2, 0, 0)

            _dms.data("SalesOrder", 17, 15, 0) = _dms.data("DefaultFinance", 3, 0, 0)


        End If
    End Sub

    Public Function CalcFinanceCommission() As String

        ' When a future value is present in 17,18 the PCP formula replaces all of the logic below.
        If _dms.data("SalesOrder", 17, 18, 0) <> "" Then

            Return CalcPcpFinanceCommission()

        End If

        ' A manual commission in 17,17 overrides the calculation and is stored as the result in
        ' 17,9.
        If _dms.data("SalesOrder", 17, 17, 0) <> "" Then

            _dms.data("SalesOrder", 17, 9, 0) = _dms.data("SalesOrder", 17, 17, 0)

            Return _dms.datamr2("SalesOrder", 17, 9, 0)

        End If

        If Not _dms.RecordExists("Finance") And _dms.data("SalesOrder", 17, 5, 0) <> "" Then

            _dms.createrecord("FinCoList",
                              "PARAMETERS",
                              "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo,
                              clsDmsData.ReadAction.Read)

            _dms.createrecord("Finance",
                              "PARAMETERS",
                              "FINANCE." & _dms.datanumeric("FinCoList", 3, _dms.datanumeric("SalesOrder", 17, 5, 0), 0),
                              clsDmsData.ReadAction.Read)

        End If

        ' Without Finance rates, a sales rate or an amount financed, there is nothing to compute
        ' and "0.00" is returned.
        If _dms.data("Finance", 1, 0, 0) = "" Then
            Return "0.00"
        End If

        If _dms.data("SalesOrder", 17, 8, 0) = "" Then
            Return "0.00"
        End If

        If TotalAmountFinanced = "" Then
            Return "0.00"
        End If

        ' The term from 17,1 is capped by Finance field 10 when that is positive and shorter.
        Dim loanPeriod As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
        If _dms.datanumeric("Finance", 10, 0, 0) > 0 And _dms.datanumeric("Finance", 10, 0, 0) < loanPeriod Then
            loanPeriod = _dms.datanumeric("Finance", 10, 0, 0)
        End If

        ' Rates are in hundredths of a percent and money is scaled by 100, so each term divides by
        ' 10000. This tier applies when the sales rate in 17,8 reaches Finance field 1: a share
        ' (field 2) of the margin above field 1, pro rata per year, e.g. 10000 financed, share
        ' 5000, rate 900 over 700, 36 months gives 1,000,000*5000/10000*200/10000*3 = 30,000.
        If _dms.datanumeric("SalesOrder", 17, 8, 0) >= _dms.datanumeric("Finance", 1, 0, 0) Then

            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng(((((CDec(TotalAmountFinanced)) * 100 * _dms.datanumeric(
                               "Finance", 2, 0, 0) / 10000) * (_dms.datanumeric(
                               "SalesOrder", 17, 8, 0) - _dms.datanumeric(
                               "Finance", 1, 0, 0))) / 10000) * (loanPeriod / 12))
            ' Adds a flat fee of Finance field 3 on the amount; with 100 that adds
            ' 1,000,000*100/10000 = 10,000, giving 40,000.
            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng(_dms.datanumeric("SalesOrder", 17, 9, 0) + (((CDec(TotalAmountFinanced)) * 100 *
                                  _dms.datanumeric("Finance", 3, 0, 0)) / 10000))

        ElseIf _dms.datanumeric("SalesOrder", 17, 8, 0) >= _dms.datanumeric("Finance", 4, 0, 0) Then

            ' Middle tier: simple interest on the margin above Finance field 4, e.g. rate 800 over
            ' 500 for 36 months gives 1,000,000*300/10000*36/12 = 90,000.
            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng(((((CDec(TotalAmountFinanced)) * 100 *
                             (_dms.datanumeric("SalesOrder", 17, 8, 0) - _dms.datanumeric(
                             "Finance", 4, 0, 0))) / 10000) * loanPeriod) / 12)

        Else

            ' Below Finance field 4 the result is negative: the ratio of the two growth factors
            ' shrinks the amount, e.g. rate 400, field 4 500, 24 months gives
            ' 1,000,000*10800/11000 - 1,000,000 = -18,182.
            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng((((CDec(TotalAmountFinanced)) * 100) * (10000 + _dms.datanumeric(
                               "SalesOrder", 17, 8, 0) * loanPeriod / 12) /
                             (10000 + _dms.datanumeric("Finance", 4, 0, 0) * loanPeriod / 12)) -
                            (CDec(TotalAmountFinanced) * 100))

        End If

        ' Finance field 11, when set, is an upper limit on the commission.
        If _dms.data("Finance", 11, 0, 0) <> "" Then
            If _dms.datanumeric("Finance", 11, 0, 0) < _dms.datanumeric("SalesOrder", 17, 9, 0) Then
                _dms.datanumeric("SalesOrder", 17, 9, 0) = _dms.datanumeric("Finance", 11, 0, 0)
            End If
        End If

        ' CPI commission is added last, scaled by 100 to match the units stored in 17,9.
        _dms.data("SalesOrder", 17, 9, 0) = CType(CDbl(_dms.data("SalesOrder", 17, 9, 0)) + (CDec(CPICommission) * 100), String)

        Return _dms.datamr2("SalesOrder", 17, 9, 0)

    End Function

    ''' <summary>
    ''' Uses the same override, record loading, guards, cap and CPI addition as
    ''' CalcFinanceCommission; only the tier formulas differ.
    ''' </summary>
    Public Function CalcPcpFinanceCommission() As String

        If _dms.data("SalesOrder", 17, 17, 0) <> "" Then

            _dms.data("SalesOrder", 17, 9, 0) = _dms.data("SalesOrder", 17, 17, 0)

            Return _dms.datamr2("SalesOrder", 17, 9, 0)

        End If

        If Not _dms.RecordExists("Finance") And _dms.data("SalesOrder", 17, 5, 0) <> "" Then

            _dms.createrecord("FinCoList",
                              "PARAMETERS",
                              "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo,
                              clsDmsData.ReadAction.Read)

            _dms.createrecord("Finance",
                              "PARAMETERS",
                              "FINANCE." & _dms.datanumeric("FinCoList", 3, _dms.datanumeric("SalesOrder", 17, 5, 0), 0),
                              clsDmsData.ReadAction.Read)

        End If

        If _dms.data("Finance", 1, 0, 0) = "" Then
            Return "0.00"
        End If

        If _dms.data("SalesOrder", 17, 8, 0) = "" Then
            Return "0.00"
        End If

        If TotalAmountFinanced = "" Then
            Return "0.00"
        End If

        Dim loanPeriod As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
        If _dms.datanumeric("Finance", 10, 0, 0) > 0 And _dms.datanumeric("Finance", 10, 0, 0) < loanPeriod Then
            loanPeriod = _dms.datanumeric("Finance", 10, 0, 0)
        End If

        ' The top tier pays a share (field 2) of the extra monthly repayment the customer makes at
        ' the sales rate compared with the rate in Finance field 1, over every month of the term,
        ' plus the field 3 flat fee. Calling the parameterless repayment here also rewrites 17,10.
        If _dms.datanumeric("SalesOrder", 17, 8, 0) >= _dms.datanumeric("Finance", 1, 0, 0) Then

            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng((((CDec(CalcFinancePCPRepayment()) - CDec(CalcFinancePCPRepayment(_dms.datanumeric("Finance", 1, 0, 0) / 10000))) *
                                 _dms.datanumeric(
                                     "SalesOrder", 17, 1, 0) * 100 * _dms.datanumeric(
                                     "Finance", 2, 0, 0)) / 10000))

            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng(_dms.datanumeric("SalesOrder", 17, 9, 0) + ((CDec(TotalAmountFinanced) * 100 * _dms.datanumeric(
                                                           "Finance", 3, 0, 0)) / 10000))

        Else

            ' Every rate below Finance field 1 uses the simple-interest margin over field 4, so
            ' with no separate branch a rate under field 4 gives a negative value.
            _dms.datanumeric("SalesOrder", 17, 9, 0) = CLng(((((CDec(TotalAmountFinanced)) * 100 * (_dms.datanumeric(
                                "SalesOrder", 17, 8, 0) - _dms.datanumeric(
                                "Finance", 4, 0, 0))) / 10000) * loanPeriod) / 12)

        End If

        If _dms.data("Finance", 11, 0, 0) <> "" Then
            If _dms.datanumeric("Finance", 11, 0, 0) < _dms.datanumeric("SalesOrder", 17, 9, 0) Then
                _dms.datanumeric("SalesOrder", 17, 9, 0) = _dms.datanumeric("Finance", 11, 0, 0)
            End If
        End If

        _dms.data("SalesOrder", 17, 9, 0) = CType(CDbl(_dms.data("SalesOrder", 17, 9, 0)) + (CDec(CPICommission) * 100), String)

        Return _dms.datamr2("SalesOrder", 17, 9, 0)

    End Function

    ''' <summary>
    ''' Orders with a future value in 17,18 take the PCP repayment instead.
    ''' </summary>
    Public Function CalcFinanceRepayment() As String
        If _dms.data("SalesOrder", 17, 18, 0) <> "" Then
            Return Me.CalcFinancePCPRepayment()
        End If

        If Not _dms.RecordExists("Finance") And _dms.data("SalesOrder", 17, 5, 0) <> "" Then

            _dms.createrecord("FinCoList",
                              "PARAMETERS",
                              "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo,
                              clsDmsData.ReadAction.Read)

            _dms.createrecord("Finance",
                              "PARAMETERS",
                              "FINANCE." & _dms.datanumeric("FinCoList", 3, _dms.datanumeric("SalesOrder", 17, 5, 0), 0),
                              clsDmsData.ReadAction.Read)

        End If

        If _dms.data("Finance", 1, 0, 0) = "" Then
            Return "0.00"
        End If

        If _dms.data("SalesOrder", 17, 8, 0) = "" Then
            Return "0.00"
        End If

        If TotalAmountFinanced = "" Then
            Return "0.00"
        End If

        Dim loanPeriod As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
        Dim paymentDue As Integer

        ' When Finance 8,2 is zero the first payment falls at month 1 rather than month 0, and the
        ' stream gets one extra month.
        If _dms.datanumeric("Finance", 8, 2, 0) = 0 Then
            loanPeriod = loanPeriod + 1
            paymentDue = 1
        End If

        Try

            Dim loanTerm As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
            Dim financeRate As Decimal = CDbl(Me.FinanceSalesRate()) / 10000
            Dim loanTotal As Double = CDec(TotalAmountFinanced) + CDec(CPIPremium)
            ' Flat-rate monthly rental, used only to build the cash flow that APR measures; e.g.
            ' 10000 at 0.065 over 12 months gives 10000*1.065/12 = 887.50.
            Dim rental As Double = ((loanTotal * (1 + ((financeRate * loanPeriod) / 12))) / loanPeriod)

            Dim calcAPR As Double
            Dim calcAPR12 As Double

            ' APR gives an annual effective rate; this converts it to the equivalent monthly rate,
            ' and the next line converts back so the discount factor can use the term in years.
            calcAPR = ((APR(loanTotal, 0, paymentDue, rental, loanPeriod, 1, 0, 0) + 1) ^ (1 / 12)) - 1
            calcAPR12 = ((calcAPR + 1) ^ 12) - 1
            Dim loanRepayment As Double
            ' Standard annuity payment at the monthly rate over the unextended term, multiplied by
            ' one period of interest when paymentDue is 1.
            loanRepayment = loanTotal * (1 + calcAPR) ^ paymentDue / ((1 - (1 + calcAPR12) ^ (-(loanTerm / 12))) / calcAPR)
            _dms.datamr2("SalesOrder", 17, 10, 0) = CType(loanRepayment, String)

        Catch Ex As Exception
            ' Any failure here, including one raised inside APR, returns "0.00" and leaves 17,10
            ' unchanged.
            Return "0.00"
        End Try
        Return _dms.datamr2("SalesOrder", 17, 10, 0)
    End Function

    Private Function CalcFinancePCPRepayment() As String
        If Not _dms.RecordExists("Finance") And _dms.data("SalesOrder", 17, 5, 0) <> "" Then

            _dms.createrecord("FinCoList",
                              "PARAMETERS",
                              "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo,
                              clsDmsData.ReadAction.Read)

            _dms.createrecord("Finance",
                              "PARAMETERS",
                              "FINANCE." & _dms.datanumeric("FinCoList", 3, _dms.datanumeric("SalesOrder", 17, 5, 0), 0),
                              clsDmsData.ReadAction.Read)

        End If

        If _dms.data("Finance", 1, 0, 0) = "" Then
            Return "0.00"
        End If

        If _dms.data("SalesOrder", 17, 8, 0) = "" Then
            Return "0.00"
        End If

        If TotalAmountFinanced = "" Then
            Return "0.00"
        End If

        ' Repayment at the order's own sales rate, converted from hundredths of a percent to a
        ' fraction and stored in 17,10.
        _dms.datamr2("SalesOrder", 17, 10, 0) = CType(CalcFinancePCPRepayment(CDbl(Me.FinanceSalesRate()) / 10000), String)

        Return _dms.datamr2("SalesOrder", 17, 10, 0)
    End Function

    ''' <summary>
    ''' Rate-parameterised PCP repayment, also called by CalcPcpFinanceCommission with the Finance
    ''' field 1 rate; it returns a value without writing the order.
    ''' </summary>
    Private Function CalcFinancePCPRepayment(ByVal FinanceRate As Decimal)
        Dim loanPeriod As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
        Dim paymentDue As Integer

        If _dms.datanumeric("Finance", 8, 2, 0) = 0 Then
            loanPeriod = loanPeriod + 1
            paymentDue = 1
        End If

        Try

            Dim loanTerm As Integer = _dms.datanumeric("SalesOrder", 17, 1, 0)
            Dim loanTotal As Double = CDec(TotalAmountFinanced) + CDec(CPIPremium)
            Dim futureValue As Double = CDec(_dms.datamr2("SalesOrder", 17, 18, 0))

            ' Only the amount minus the future value is amortised through the flat-rate rental.
            Dim finAmount As Double = loanTotal - futureValue
            Dim rental As Double = (finAmount * (1 + ((FinanceRate * loanPeriod) / 12))) / loanPeriod

            Dim calcAPR As Double
            Dim fee2 As Double

            calcAPR = APR(finAmount, 0, paymentDue, rental, loanPeriod, 1, 0, 0)
            ' Reduces to futureValue*calcAPR/12, a month of interest at the annual rate on the
            ' deferred balance, added to each rental.
            fee2 = ((futureValue * ((calcAPR * loanTerm) / 12)) / loanTerm)

            Dim repayment As Double
            repayment = rental + fee2
            ' The value is passed through a scratch record so that datamr2 gives it the same form
            ' as the stored figures.
            _dms.CreateRecordOnly("tmpFinRepayment")
            _dms.datamr2("tmpFinRepayment", 1, 0, 0) = repayment
            Return _dms.datamr2("tmpFinRepayment", 1, 0, 0)
        Catch Ex As Exception
            Return "0.00"
        End Try

    End Function

    ''' <summary>
    ''' Builds monthly cash flows for IRR: the loan paid out at month 0, n rentals from startMonth,
    ''' fee1 at fee1Month and fee2 in the last rental month, then annualises the monthly IRR as
    ''' (1+r)^12-1.
    ''' </summary>
    Private Function APR(ByVal loan As Double,
                         ByVal fee1 As Double,
                         ByVal fee1Month As Integer,
                         ByVal rental As Double,
                         ByVal n As Integer,
                         ByVal startMonth As Integer,
                         ByVal rV As Double,
                         ByVal fee2 As Double) As Double

        ' Indices 0 to 150 hold the stream, so startMonth+n-1 beyond 150 throws; months past the
        ' last rental stay zero.
        Dim aprstream(150) As Double

        aprstream(0) = -loan
        Dim loop0 As Integer

        For loop0 = startMonth To startMonth + n - 1
            aprstream(loop0) = aprstream(loop0) + rental
        Next

        aprstream(fee1Month) = aprstream(fee1Month) + fee1
        aprstream(startMonth + n - 1) = aprstream(startMonth + n - 1) + fee2
        ' 0.005 is the starting guess for IRR's monthly-rate search.
        Return (1 + IRR(aprstream, 0.005)) ^ 12 - 1

    End Function

    ''' <summary>
    ''' True once a Finance record with field 1 is loaded.
    ''' </summary>
    Function FinanceRates() As Boolean

        If _dms.data("Finance", 1, 0, 0) = "" Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Raw sales rate from 17,8, in the same hundredths-of-a-percent units the calculations divide
    ''' by 10000.
    ''' </summary>
    Function FinanceSalesRate() As String

        Return _dms.data("SalesOrder", 17, 8, 0)

    End Function

    ''' <summary>
    ''' The dialog edits a copy of the order record; the edited record replaces the live one after
    ''' it closes, and RefreshFigures tells listeners to recompute totals.
    ''' </summary>
    Public Sub ShowReceiptSubsidies()

        Dim frm As New frmReceiptsSubsidy(_dms.record("SalesOrder"))
        frm.ShowDialog()
        _dms.record("SalesOrder") = frm.SalesOrder
        frm.Dispose()
        RaiseEvent RefreshFigures()
    End Sub

    Public Function TotalReceiptSubsidies() As String

        ' Sums every value of field 132, held as hundredths, and formats it as currency.
        TotalReceiptSubsidies = _dms.FormatCurrency(CStr(_dms.sumdata("SalesOrder", 132, 0, 0) / 100))

    End Function

    Public Function HasReceiptSubsidies() As Boolean
        ' Subsidies are present when field 131 has any value.
        If _dms.data("SalesOrder", 131, 0, 0) = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Property InvoiceToAccount As String
        Get
            Return _dms.data("SalesOrder", 17, 19, 0)
        End Get
        Set(ByVal value As String)
            _dms.data("SalesOrder", 17, 19, 0) = value
        End Set
    End Property

    ''' <summary>
    ''' Zeros the order-level price fields and fields 6, 35 and 31 of every factory option.
    ''' </summary>
    Public Sub MakeCommissionOnly()

        Try

            _dms.data("SalesOrder", 4, 0, 0) = CStr(0)
            _dms.data("SalesOrder", 14, 1, 0) = CStr(0)
            _dms.data("SalesOrder", 35, 0, 0) = CStr(0)
            _dms.data("SalesOrder", 30, 0, 0) = CStr(0)
            _dms.data("SalesOrder", 34, 0, 0) = CStr(0)
            'Factory Options
            For c = 1 To factoryOptionCount
                _dms.data("SalesOrder", 6, c, 0) = CStr(0)
                _dms.data("SalesOrder", 35, c, 0) = CStr(0)
                _dms.data("SalesOrder", 31, c, 0) = CStr(0)
            Next
            ' The flag is set only when every field was zeroed. Errors are logged and rethrown,
            ' so the caller can tell the user; some fields may already be zero.
            _commissionAdopted = True

        Catch x As Exception

            WriteDiagnostics("SalesOrder_MakeCommissionOnly - Error: " & x.Message)
            Throw

        End Try


    End Sub

    Public ReadOnly Property CO2Emmissions As String
        Get
            ' Emissions are looked up only when Vehicle field 8 is not "0"; the CUSTOMERS.VEHICLES
            ' record is read once per order and reused afterwards.
            If _vehicle.DmsObject.data("Vehicle", 8, 0, 0) <> "0" Then

                If Not _dms.RecordExists("Vehicle63") Then

                    _dms.createrecord("Vehicle63",
                                      "CUSTOMERS.VEHICLES",
                                      "VL." & StockNo,
                                      clsDmsData.ReadAction.Read)

                    Return _dms.data("Vehicle63", 75, 15, 0)

                Else
                    Return _dms.data("Vehicle63", 75, 15, 0)
                End If


            Else
                Return ""
            End If

        End Get
    End Property

    Public ReadOnly Property isDelivered As Boolean
        Get
            Return _vehicle.IsDelivered()
        End Get
    End Property

    ''' <summary>
    ''' Only an OK result writes the booking: the scheduled flag in 26,2, the date in 26,1 and the
    ''' time in 18,4.
    ''' </summary>
    Public Sub ScheduleDelivery()

        Using frm As New QualaVel.frmVehicleHandoverCalendar(True)
            If frm.ShowDialog() = DialogResult.OK Then
                _dms.data("SalesOrder", 26, 2, 0) = CStr(1)
                _dms.dataDate("SalesOrder", 26, 1, 0) = frm.ScheduledDate
                _dms.dataTime("SalesOrder", 18, 4, 0) = frm.ScheduledTime
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Re-reads the stored quote and copies its delivery time, date and flag back, so any unsaved
    ''' scheduling is replaced.
    ''' </summary>
    Public Sub ReloadDeliveryDate()
        _dms.createrecord("tmpSalesOrder", "VEHICLES.QUOTES", Id, clsDmsData.ReadAction.Read)

        _dms.record("SalesOrder").StringVal.Split(clsDmsData.AM)

        _dms.data("SalesOrder", 18, 4, 0) = _dms.data("tmpSalesOrder", 18, 4, 0)
        _dms.data("SalesOrder", 26, 1, 0) = _dms.data("tmpSalesOrder", 26, 1, 0)
        _dms.data("SalesOrder", 26, 2, 0) = _dms.data("tmpSalesOrder", 26, 2, 0)
    End Sub

    Public Function CustomerHasAllInfoNeeded() As Boolean
        Dim customerEmail = _customer.emailAddress
        ' When 18,12 is "66" the business email is checked in place of the personal one.
        If _dms.data("SalesOrder", 18, 12, 0) = "66" Then
            customerEmail = _customer.BusinessEmail
        End If
        ' The email is checked before the name, and only the first missing item is reported.
        If customerEmail = String.Empty Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Customer does not have an email!", "Hold on!", MessageBoxButtons.OK)
            Return False
        ElseIf _customer.CustomerName = String.Empty Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Customer name is empty!", "Hold on!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

End Class
