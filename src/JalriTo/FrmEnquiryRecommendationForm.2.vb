' Drives the enquiry recommendation form. A "Recommendation" record held in dms is created or
' loaded through server programs, recalculated on the form, and sent back to be saved, with the
' outcome returned in a "Result" record. Figures come in pairs: 11/12 extended warranty, 13/14
' purchases, 15/16 deposit and 17/18 loan amount. As CalculateDeposit and CalculateLoanAmount use
' them, the lower index holds the recommendation and the higher one the actual figure. Recommended
' results are copied into the actual fields unless the custom warranty month, warranty type or
' breakdown cover flags are set. Deposit figures feed the loan amount, which in turn triggers the
' funding, repayment and rental calculations.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports Navigator.Plugins.Finance

Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    Private _extWarrantyEligible As Boolean = True
    Private _brkCoverEligible As Boolean = True
    Private _ourFreeWarrantyEligible As Boolean = True
    Private _gapInsuranceEligible As Boolean = True
    Private _servicePlanSvmc As Integer = 0
    Private _servicePlanVm As Integer = 0

    'Deposit Related Toggles:

    Public Property EnquiryId As String
    Public Property CustomerId As String
    Public Property RecommendationId As String
    Public Property CisId As String

    ''' <summary>
    ''' Both working records must exist before any set_data or set_record call, so they are created
    ''' here before any load, create or save runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        dms.CreateRecordOnly("Recommendation")
        dms.CreateRecordOnly("Result")
    End Sub

    ''' <summary>
    ''' Fills the "settings" and "warranties" records that later code reads. The maximum extended
    ''' warranty is settings field 10, and the total cap adds settings value 1.1 to it. For example,
    ''' 24 plus 36 gives 60.
    ''' </summary>
    Private Sub ReadSettings()

        Dim errString As String

        errString = dms.createrecord("settings", "PARAMETERS", "ENQUIRY.RECOMMENDATION.SETTINGS", clsDmsData.ReadAction.Read)
        errString = dms.createrecord("warranties", "MODEL.DATA", "GENERAL.WARRANTIES", clsDmsData.ReadAction.Read)
        _maxExtWarrMonths = dms.get_datanumeric("settings", 10) 'Max Warranty Months
        _totMaxWarrVeh = _maxExtWarrMonths + dms.get_datanumeric("settings", 1, 1) 'Max Warranty Months + Vehicle Total Factory Warranty

    End Sub

    ''' <summary>
    ''' Users with privilege "12001" can edit the two text edits. For everyone else they keep the
    ''' ReadOnly setting from the designer.
    ''' </summary>
    Private Sub SetSalesManType()

        'Set SalesMan Type (Salesman/Salesman Manager)
        If dmsuser.HasPrivilege("12001") Then

            DmsXtraTextEdit2.ReadOnly = False
            DmsXtraTextEdit3.ReadOnly = False

        End If

    End Sub

    ''' <summary>
    ''' The record is replaced by whatever the LOAD program returns for the id put in field 1.
    ''' Change-cycle caps are applied first, before the dependent components are set. On any
    ''' exception the error is logged and a message is shown, and the form keeps whatever state it
    ''' reached.
    ''' </summary>
    Private Sub LoadRecommendation()
        Try

            dms.set_data("Recommendation", 1, 0, 0, RecommendationId)
            dms.set_record("Recommendation", dms.CallProg("WIN.ENQUIRY.RECOMMENDATION.LOAD", dms.get_record("Recommendation")))

            _annualMileage = dms.get_data("Recommendation", 7, 4, 0)
            _changeCycle = dms.get_data("Recommendation", 7, 5, 0)
            _originalPxVal = dms.get_data("Recommendation", 15, 1, 0)
            _originalPxSettlement = dms.get_data("Recommendation", 15, 2, 0)

            ' This relies on the "settings" record that ReadSettings has already read.
            CheckIfChangeCycleIsLessThanMaxRecWarr()
            SetCustomerTypeComponents(dms.get_data("Recommendation", 7, 3, 0))
            CheckIfWarrantyValuesAreDifferent()
            CheckIfDepositIsDifferent()
            SetFreeGapInsuranceComponents()
            SetFreeInsuranceComponents()

        Catch ex As Exception
            WriteDiagnostics($"FrmEnquiryRecommendationForm.vb_LoadRecommendation() - Error: {ex.Message}")
            clsDmsData.DmsMsgbox("Error loading recommendation." & vbNewLine & "Please contact Navigator helpdesk.")
        End Try
    End Sub

    ''' <summary>
    ''' Seeds fields 1 to 4 and asks the CREATE program for a fresh record. Unlike
    ''' LoadRecommendation it has no Try, so exceptions pass to the caller. After creation it
    ''' computes vehicle age and warranty values and resets the actual values.
    ''' </summary>
    Private Sub CreateRecommendation()
        dms.set_data("Recommendation", 1, 0, 0, EnquiryId)
        dms.set_data("Recommendation", 2, 0, 0, CustomerId)
        dms.set_data("Recommendation", 3, 0, 0, CisId)
        dms.set_data("Recommendation", 4, 0, 0, dmsuser.StaffNo)

        dms.set_record("Recommendation", dms.CallProg("WIN.ENQUIRY.RECOMMENDATION.CREATE", dms.get_record("Recommendation")))

        _annualMileage = dms.get_data("Recommendation", 7, 4, 0)
        _changeCycle = dms.get_data("Recommendation", 7, 5, 0)
        _originalPxVal = dms.get_data("Recommendation", 15, 1, 0)
        _originalPxSettlement = dms.get_data("Recommendation", 15, 2, 0)

        CheckIfChangeCycleIsLessThanMaxRecWarr()
        CalculateVehicleAge()
        CalculateManufacturerWarrantyMonthLeft()
        CalculateOurWarranty()
        CalculateWarranty(False)
        ResetAllActualValues()
        SetCustomerTypeComponents(dms.get_data("Recommendation", 7, 3, 0))
        SetFreeGapInsuranceComponents()
        SetFreeInsuranceComponents()
    End Sub

    ''' <summary>
    ''' The whole Recommendation record is sent to SAVE. Only a "0" in the first field of Result
    ''' counts as failure, and any other reply is silent.
    ''' </summary>
    Private Sub SaveRecommendation()

        dms.set_record("Result", dms.CallProg("WIN.ENQUIRY.RECOMMENDATION.SAVE", dms.get_record("Recommendation")))

        If dms.get_data("Result", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error saving recommendation." & vbNewLine & "Please contact Navigator helpdesk.")
        End If
    End Sub

    ''' <summary>
    ''' Caps both warranty limits at the change cycle when it is shorter than the settings total.
    ''' With settings 24 and 36 (total 60), a cycle of 48 sets both caps to 48. A cycle of 72
    ''' restores 24 and 60.
    ''' </summary>
    Private Sub CheckIfChangeCycleIsLessThanMaxRecWarr()
        If _changeCycle < dms.get_datanumeric("settings", 10) + dms.get_datanumeric("settings", 1, 1) Then
            _totMaxWarrVeh = _changeCycle
            _maxExtWarrMonths = _changeCycle
        Else
            _maxExtWarrMonths = dms.get_datanumeric("settings", 10)
            _totMaxWarrVeh = _maxExtWarrMonths + dms.get_datanumeric("settings", 1, 1)
        End If
    End Sub

    ''' <summary>
    ''' Field 8.3 is the first registration date, and field 8.5 receives the age from
    ''' MonthDifference up to today. An empty date gives an age of 0.
    ''' </summary>
    Private Sub CalculateVehicleAge()
        If Not dms.get_data("Recommendation", 8, 3, 0).IsNullOrEmpty Then
            Dim fstRegDate As Date = dms.get_dataDate("Recommendation", 8, 3, 0)
            Dim vehAge As Integer = MonthDifference(fstRegDate, DateTime.Now.Date)
            dms.set_data("Recommendation", 8, 5, 0, vehAge)
        Else
            dms.set_data("Recommendation", 8, 5, 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Radio selections are restored only from non-empty fields, so a blank value leaves the
    ''' current selection in place.
    ''' </summary>
    Private Sub LoadStaticComponent()
        If dms.get_data("Recommendation", 26, 9, 0) <> String.Empty Then
            rdgActualSourceOfFunds.SelectedIndex = dms.get_datanumeric("Recommendation", 26, 9, 0)
        End If

        If dms.get_data("Recommendation", 26, 1, 0) <> String.Empty Then
            rdgActualFundingType.SelectedIndex = dms.get_datanumeric("Recommendation", 26, 1, 0)
        End If
    End Sub

    ''' <summary>
    ''' The caption starts as "Show Actual" and becomes "Hide Actual" if at least one pair differs.
    ''' Each whole field is compared, so a change to any subvalue reveals its group. For example, if
    ''' only 15 and 16 differ, only GcActualDeposit is shown.
    ''' </summary>
    Private Sub SetActualVisibility()
        BtnShowHideActual.Caption = "Show Actual"

        If (dms.get_data("Recommendation", 11, 0, 0) <> dms.get_data("Recommendation", 12, 0, 0)) Then
            GcActualExtendedWarranty.Visible = True
            BtnShowHideActual.Caption = "Hide Actual"
        Else
            GcActualExtendedWarranty.Visible = False
        End If

        If (dms.get_data("Recommendation", 13, 0, 0) <> dms.get_data("Recommendation", 14, 0, 0)) Then
            GcActualPurchases.Visible = True
            BtnShowHideActual.Caption = "Hide Actual"
        Else
            GcActualPurchases.Visible = False
        End If

        If (dms.get_data("Recommendation", 15, 0, 0) <> dms.get_data("Recommendation", 16, 0, 0)) Then
            GcActualDeposit.Visible = True
            BtnShowHideActual.Caption = "Hide Actual"
        Else
            GcActualDeposit.Visible = False
        End If

        If (dms.get_data("Recommendation", 17, 0, 0) <> dms.get_data("Recommendation", 18, 0, 0)) Then
            GcActualLoanAmount.Visible = True
            BtnShowHideActual.Caption = "Hide Actual"
        Else
            GcActualLoanAmount.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows all four groups regardless of their values and leaves the button caption as it is.
    ''' </summary>
    Private Sub ShowAllActualComponents()
        GcActualExtendedWarranty.Visible = True
        GcActualPurchases.Visible = True
        GcActualDeposit.Visible = True
        GcActualLoanAmount.Visible = True
    End Sub

    Private Sub SaveStaticComponent()
        dms.set_data("Recommendation", 26, 9, 0, rdgActualSourceOfFunds.SelectedIndex)
        dms.set_data("Recommendation", 26, 1, 0, rdgActualFundingType.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The progress panel covers only the construction of the CIS dialog and is closed before the
    ''' dialog is shown modally. Using disposes the dialog once it closes.
    ''' </summary>
    Private Sub ViewCIS()

        ShowProgressPanel()
        Using f As New frmEnquiryCIS(EnquiryId, CustomerId, CisId)
            CloseProgressPanel()

            f.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' A restart builds a new record through CREATE from the enquiry, customer and CIS ids, rather
    ''' than reloading by RecommendationId.
    ''' </summary>
    Private Sub RestartRecommendationForm()
        If clsDmsData.DmsMsgbox("Are you sure you want to restart the form?", MsgBoxStyle.YesNo, "Warning!") = MsgBoxResult.Yes Then

            ShowProgressPanel()

            Try
                dms.resetrecord("Recommendation")

                dms.NoEvents = True
                CreateRecommendation()
                SetActualVisibility()

            Catch ex As Exception
                WriteDiagnostics($"FrmEnquiryRecommendationForm.vb_RestartRecommendationForm - Error: {ex.Message}")
            End Try

            ' This runs after the Catch has handled any failure, so NoEvents is always cleared and
            ' the controls are always refreshed.
            dms.NoEvents = False
            dms.RefreshControls()

            CloseProgressPanel()
        End If
    End Sub

    ''' <summary>
    ''' Index 15 is the recommended deposit and 16 the actual one. Subvalue 1 is the part-exchange
    ''' value, 2 the settlement, 6 the cash deposit, and 3, 4 and 5 the results.
    ''' </summary>
    Private Sub CalculateDeposit(actual As Boolean)

        Dim index As Integer

        If actual Then
            index = 16
        Else
            index = 15
        End If

        If actual Then

            ' If the user has customised the warranty or breakdown cover, the actual deposit
            ' breakdown is not recalculated and only the loan amount is refreshed.
            If _isCustomExtWarrantyMonth = True Or _isCustomWarrantyType = True Or _breakDownCoverChanged = True Then
                CheckIfDepositIsDifferent()
                GoTo RecalculateLoanAmount
            Else
                txtDepositDifference.Visible = False
            End If

        End If

        Dim pxVal As Double = dms.get_datanumeric("Recommendation", index, 1) + 0
        Dim pxSettlement As Double = dms.get_datanumeric("Recommendation", index, 2) + 0
        Dim cashDeposit As Double = dms.get_datanumeric("Recommendation", index, 6) + 0
        Dim cashBackToYou As Double
        Dim npv As Double
        Dim addedToLoan As Double

        ' With equity of 10000 minus 6000, which is 4000, and a cash deposit of 3000, the result
        ' is 1000 cash back, 3000 added and an npv of 0. With a 5000 deposit it is 4000 added and
        ' an npv of 1000. In both branches 4 plus 5 equals the cash deposit.
        If (pxVal - pxSettlement) > cashDeposit Then
            cashBackToYou = (pxVal - pxSettlement) - cashDeposit
            addedToLoan = cashDeposit
        Else
            addedToLoan = (pxVal - pxSettlement)
            npv = cashDeposit - addedToLoan
        End If

        dms.set_data("Recommendation", index, 3, 0, cashBackToYou)
        dms.set_data("Recommendation", index, 4, 0, addedToLoan)
        dms.set_data("Recommendation", index, 5, 0, npv)

RecalculateLoanAmount:
        CalculateLoanAmount(actual)


        'Set Actual deposit to follow Recommendation deposit if no changes has been made
        If actual = False Then

            ' Fields 1 to 5 are mirrored from the recommended deposit into the actual one only
            ' while no customisation flag is set.
            If _isCustomExtWarrantyMonth = False And _isCustomWarrantyType = False And _breakDownCoverChanged = False Then
                dms.set_data("Recommendation", 16, 1, 0, dms.get_data("Recommendation", 15, 1, 0))
                dms.set_data("Recommendation", 16, 2, 0, dms.get_data("Recommendation", 15, 2, 0))
                dms.set_data("Recommendation", 16, 3, 0, dms.get_data("Recommendation", 15, 3, 0))
                dms.set_data("Recommendation", 16, 4, 0, dms.get_data("Recommendation", 15, 4, 0))
                dms.set_data("Recommendation", 16, 5, 0, dms.get_data("Recommendation", 15, 5, 0))
            End If

            If _pxSettlementChanged = True Or _pxValChanged = True Then
                dms.set_data("Recommendation", 16, 1, 0, dms.get_data("Recommendation", 15, 1, 0))
                dms.set_data("Recommendation", 16, 2, 0, dms.get_data("Recommendation", 15, 2, 0))

                If _cashBackToYouChanged Then
                    ' When cash back has been changed, the actual equity (16.1 minus 16.2) becomes
                    ' 16.4 and 16.6 is rebuilt as 4 plus 5. The actual loan is then recomputed so
                    ' that 18.1 uses the new 16.6 instead of the value copied from 17.1.
                    dms.set_data("Recommendation", 16, 4, 0, dms.get_datanumeric("Recommendation", 16, 1) - dms.get_datanumeric("Recommendation", 16, 2))
                    dms.set_data("Recommendation", 16, 6, 0, dms.get_datanumeric("Recommendation", 16, 4) + dms.get_datanumeric("Recommendation", 16, 5))
                    CalculateLoanAmount(True)
                Else
                    dms.set_data("Recommendation", 16, 3, 0, dms.get_data("Recommendation", 15, 3, 0))
                    dms.set_data("Recommendation", 16, 4, 0, dms.get_data("Recommendation", 15, 4, 0))
                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' Loan amount is gross purchases (13.7 or 14.7) minus the deposit total (15.6 or 16.6). For
    ''' example, 20000 minus 4000 gives 16000. Funding is recalculated on every call. Repayments,
    ''' rentals and mirroring into 18.1 happen only for the recommended side.
    ''' </summary>
    Private Sub CalculateLoanAmount(actual As Boolean)

        Dim loanAmountIndex As Integer
        Dim purchasesTotGrossIndex As Integer
        Dim depositTotNetIndex As Integer

        If actual = True Then
            loanAmountIndex = 18
            purchasesTotGrossIndex = 14
            depositTotNetIndex = 16
        Else
            loanAmountIndex = 17
            purchasesTotGrossIndex = 13
            depositTotNetIndex = 15
        End If

        dms.set_data("Recommendation", loanAmountIndex, 1, 0, dms.get_datanumeric("Recommendation", purchasesTotGrossIndex, 7) - dms.get_datanumeric("Recommendation", depositTotNetIndex, 6))

        CalculateActualFunding()

        If actual = False Then
            CalculateAllFinanceRepayments()
            CalculateAllRentals()
            If _isCustomExtWarrantyMonth = False And _isCustomWarrantyType = False And _breakDownCoverChanged = False Then
                dms.set_data("Recommendation", 18, 1, 0, dms.get_data("Recommendation", 17, 1, 0))
            End If
        End If

    End Sub

End Class
