' Creates a new hire agreement or loads an existing one into the shared dms record "Hire", shows
' its charges, payments, invoices and the selected driver's offences and accidents in tables, and
' saves it through a server program. The constructor used decides whether the Shown handler calls
' CreateNew or LoadAgreement. Both paths call SetButtons, set dms.NoEvents to False and then
' refresh the bound controls. Closing runs TestClose validation and then SaveNoTest, which writes
' the returned agreement number back into the record. Field 49 of Hire is a status code that
' decides which buttons and input areas are available.
Imports DmsObjects
Imports DorleVo
Partial Public Class frmNewHireAgreement
    Inherits TalvoTia.frmDmsBase

    Dim _driverVmc As Integer = 1
    ''' <summary>
    ''' Set the first time TestClose shows the "Confirm Booking ?" prompt, so the prompt appears at
    ''' most once for the life of the form, even though btnClose_ItemClick and save each call
    ''' TestClose.
    ''' </summary>
    Dim _ConfirmBookingAsked As Boolean = False
    ''' <summary>
    ''' Re-entry guard for DmsCheckBox2_CheckedChanged: while it is True, any CheckedChanged raised
    ''' during the handler's own work is ignored.
    ''' </summary>
    Dim _NoRecalc As Boolean = False
    ''' <summary>
    ''' Set only by the agreement-number constructor; the Shown handler reads it together with
    ''' _agreementNo to choose between loading and creating.
    ''' </summary>
    Dim _loadAg As Boolean = False
    Dim _agreementNo As String = ""
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Loading is deferred to the Shown event, so a failure during load is caught there, logged,
    ''' and closes the form.
    ''' </summary>
    Public Sub New(AgreementNo As String)
        ' This call is required by the designer.
        InitializeComponent()
        _loadAg = True
        _agreementNo = AgreementNo
    End Sub
    Private Sub frmNewHireAgreement_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            If _loadAg = True Then
                LoadAgreement(_agreementNo)
            Else
                CreateNew()

            End If

            ' These run only after CreateNew or LoadAgreement has replaced the Hire record, so the
            ' address controls read the current agreement.
            Me.DmsAddress2.GetAddress()
            Me.txtDriverAddress.GetAddress()
        Catch ex As Exception
            ' Errors during load are logged, and the form is closed.
            MyBase.WriteDiagnostics("frmNewHireAgreement_Shown - Error: " & ex.Message, Nothing)
            Me.Close()
        End Try
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' The form closes only when validation passes and the save reports success; a failed save
        ' has already closed the form inside SaveNoTest.
        If TestClose() = True Then
            If (save() = True) Then
                Me.Close()
            End If
        End If
    End Sub
    Private Function save() As Boolean
        If Me.TestClose() = False Then
            Return False
        Else
            SaveNoTest()
            ' Result field 1 equal to "0" is the only failure signal, so any other value,
            ' including an empty one, counts as success.
            Return dms.get_data("Result", 1, 0, 0) <> "0"
        End If
    End Function
    Private Sub SaveNoTest()

        ' The driver address is a multi-value list in DriverAddress field 1; changing each VM mark
        ' to SVM lets the whole list fit in one value position (the selected driver's) of Hire
        ' field 29. For example, "Line1<VM>Line2" is stored as "Line1<SVM>Line2". LoadAgreement
        ' reverses this.
        dms.set_data("Hire", 29, txtDriverNo.Vmc, 0, dms.get_data("DriverAddress", 1, 0, 0).Replace(clsDmsData.VM, clsDmsData.SVM))
        ' Result is created before each call, and the whole record returned by the save program
        ' replaces it.
        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("WIN.HIRE.AGREEMENT.SAVE", dms.get_record("Hire")))
        ' On failure, field 2 carries the message text; the form closes without storing an
        ' agreement number.
        If dms.get_data("Result", 1, 0, 0) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Error Updating Agreement")
            Me.Close()
            Exit Sub
        End If
        ' On success, field 2 is the agreement number; it is stored in Id and in Hire field 1,
        ' which reLoadAgreement, printAgreement and viewAgreement all read.
        dms.set_data("Id", 1, 0, 0, dms.get_data("Result", 2, 0, 0))
        dms.set_data("Hire", 1, 0, 0, dms.get_data("Result", 2, 0, 0))
    End Sub
    ''' <summary>
    ''' Runs the checks in order, shows the message for the first one that fails and returns False.
    ''' It returns True only after all checks pass, and it may click btnCalculate or change the
    ''' status to "B" as side effects.
    ''' </summary>
    Private Function TestClose() As Boolean
        ' Moving focus to btnCalculate takes it off the control being edited before any field is
        ' read.
        btnCalculate.Focus()
        If dms.get_data("Hire", 68, 3, 0) = "" Then
            clsDmsData.DmsMsgbox("Must enter customer details!", MsgBoxStyle.Exclamation, "Unable to save")
            Return False
        End If
        ' The deposit rule applies only when Hire field 13 and field 52 value 1 are both empty and
        ' the status is "B". Field 13 is filled from the customer record by the customer search.
        If dms.get_data("Hire", 13, 0, 0) = "" Then
            If dms.get_data("Hire", 52, 1, 0) = "" Then
                If dms.get_data("Hire", 49, 0, 0) = "B" Then
                    clsDmsData.DmsMsgbox("Deposit must be entered for Cash Agreements", MsgBoxStyle.Exclamation, "Unable to save")
                    Return False
                End If
            End If
        End If
        If dms.get_data("Hire", 6, 0, 0) = "" Or dms.get_data("Hire", 7, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Plan and Group must be selected!", MsgBoxStyle.Exclamation, "Unable to save")
            Return False
        End If
        If dms.get_data("Hire", 11, 0, 0) = "" Then
            If dms.get_data("Hire", 68, 3, 0) = "" Then
                clsDmsData.DmsMsgbox("Customer must be selected!", MsgBoxStyle.Exclamation, "Unable to save")
                Return False
            End If
        End If
        If dms.get_data("Hire", 70, 1, 0) = "" Then
            clsDmsData.DmsMsgbox("Customer Telephone number is required!", MsgBoxStyle.Exclamation, "Unable to save")
            Return False
        End If
        'Calculate 
        If dms.get_data("Hire", 41, 0, 0) = "" Then
            btnCalculate.PerformClick()
        End If


        ' A status of "Q" or empty is asked about once. Yes sets the status to "B" before the
        ' save. No leaves it unchanged, and the save still goes ahead.
        If dms.get_data("Hire", 49, 0, 0) = "Q" Or dms.get_data("Hire", 49, 0, 0) = "" Then
            If _ConfirmBookingAsked = False Then
                _ConfirmBookingAsked = True
                If clsDmsData.DmsMsgbox("Confirm Booking ?", MsgBoxStyle.YesNo, "Quotation Confirmation") = MsgBoxResult.Yes Then
                    dms.set_data("Hire", 49, 0, 0, "B")
                End If
            End If
        End If


        Return True
    End Function

    Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged
        ' The insurance panel follows Hire field 36 ("1" shows it). The insurance tab is selected
        ' only when field 37 is still empty, and Recalculate runs while the guard is held.
        If _NoRecalc = False Then
            _NoRecalc = True
            If dms.get_data("Hire", 36, 0, 0) = "1" Then
                pnlInsurance.Visible = True
                If dms.get_data("Hire", 37, 0, 0) = "" Then
                    TabControl1.SelectedTabPage = tabInsurance
                End If
            Else
                pnlInsurance.Visible = False
            End If
            Recalculate()
            _NoRecalc = False
        End If
    End Sub
    Private Sub CreateNew()
        dms.CreateRecordOnly("Hire")
        dms.set_data("Hire", 2, 0, 0, clsDmsData.Date())
        dms.set_data("Hire", 3, 0, 0, clsDmsData.Time())
        ' Field 4 is set one unit past the start date held in field 2. Field 6 is preset to 1, so
        ' of the two fields TestClose requires, only field 7 still needs input.
        dms.set_data("Hire", 4, 0, 0, clsDmsData.Date + 1)
        dms.set_data("Hire", 5, 0, 0, clsDmsData.Time())
        dms.set_data("Hire", 6, 0, 0, 1)
        dms.set_data("Hire", 51, 0, 0, dmsuser.BranchNo)
        dms.set_data("Hire", 61, 0, 0, dmsuser.BranchNo)
        dms.set_data("Hire", 14, 0, 0, dmsuser.StaffNo)
        SetButtons()
        ' Events are turned back on only after every default is written, and then the bound
        ' controls are redrawn from the finished record.
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub
    Private Sub LoadAgreement(AgreementNo As String)
        ' The load program takes a record whose field 1 is the agreement number and returns the
        ' full Hire record.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, AgreementNo)
        dms.CreateRecordOnly("Hire")
        dms.set_record("Hire", dms.CallProg("WIN.HIRE.AGREEMENT.LOAD", dms.get_record("tmp")))
        dms.set_data("DriverAddress", 1, 0, 0, dms.get_data("Hire", 29, 1, 0).Replace(clsDmsData.SVM, clsDmsData.VM))
        ' The staff number is always replaced with the current user's, even on an existing
        ' agreement.
        dms.set_data("Hire", 14, 0, 0, dmsuser.StaffNo)
        populate()
        dms.CreateRecordOnly("Payments")
        ' Payments field 1 holds the sum of every payment amount in Hire field 56, the same
        ' amounts listed in tblPayments.
        dms.set_data("Payments", 1, 0, 0, dms.get_sumdata("Hire", 56, 0, 0))
        SetButtons()
        lblAccountMessage.Text = dms.get_data("Hire", 74, 1, 0)
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub
    ''' <summary>
    ''' Rebuilds every table from the Hire record. Each table is cleared first, so calling this
    ''' again after a reload does not duplicate rows. Row counts come from get_Dcount on one field
    ''' of each group.
    ''' </summary>
    Private Sub populate()
        Dim lines As Integer
        Dim ptr As Integer
        'charges
        lines = dms.get_Dcount("Hire", 41, 0)
        With tblCharges
            .ClearTable()
            .Cols = 7
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Price"
            .ColWidth(2) = 100
            .ColJustification(2) = HorizontalAlignment.Right
            .ColHeaderDesc(3) = "Qty"
            .ColWidth(3) = 100
            .ColJustification(3) = HorizontalAlignment.Right
            .ColHeaderDesc(4) = "Net Total"
            .ColWidth(4) = 100
            .ColJustification(4) = HorizontalAlignment.Right
            .ColHeaderDesc(5) = "Vat"
            .ColWidth(5) = 100
            .ColJustification(5) = HorizontalAlignment.Right
            .ColHeaderDesc(6) = "Total"
            .ColWidth(6) = 100
            .ColJustification(6) = HorizontalAlignment.Right
            .ColWidth(7) = 100
            .ColJustification(7) = HorizontalAlignment.Left
            .ColHeaderDesc(7) = "Billed?"
            .resizeTable()
            Dim chrgbill As String
            For ptr = 1 To lines
                ' A non-empty subvalue 3 of the quantity field marks the charge as billed, shown
                ' by a "*" after the quantity.
                If dms.get_data("Hire", 42, ptr, 3) <> "" Then
                    chrgbill = "*"
                Else
                    chrgbill = ""
                End If
                ' Net is price (field 43) times quantity (field 42) divided by 100, and Total adds
                ' the VAT from field 45. For example, 2500 and 2 give 2500 * 2 / 100 = 50 before
                ' currency formatting.
                .AddRow({dms.get_data("Hire", 41, ptr, 1), _
                         dms.get_datamr2("Hire", 43, ptr, 1), _
                        dms.get_data("Hire", 42, ptr, 1) & chrgbill, _
                        dms.FormatCurrency(dms.get_datanumeric("Hire", 43, ptr, 1) * dms.get_datanumeric("Hire", 42, ptr, 1) / 100), _
                        dms.get_datamr2("Hire", 45, ptr, 1), _
                        dms.FormatCurrency(dms.get_datanumeric("Hire", 43, ptr, 1) * dms.get_datanumeric("Hire", 42, ptr, 1) / 100 + dms.get_datamr2("Hire", 45, ptr, 1)), _
                         dms.get_data("Hire", 75, ptr, 1)})

            Next
        End With
        'Payments
        With tblPayments
            ' total holds the payment method name for each row, not an amount.
            Dim total As String = ""
            Dim tmp As String
            .ClearTable()
            .Cols = 4
            .ColHeaderDesc(1) = "Date"
            .ColHeaderDesc(2) = "Method"
            .ColHeaderDesc(3) = "Ref"
            .ColHeaderDesc(4) = "Amount"
            .ColWidth(1) = 100
            .ColWidth(2) = 150
            .ColWidth(3) = 250
            .ColWidth(4) = 100
            .ColJustification(4) = HorizontalAlignment.Right
            .resizeTable()
            lines = dms.get_Dcount("Hire", 53, 0)
            For ptr = 1 To lines
                tmp = dms.get_data("Hire", 54, ptr, 1)
                ' Method codes: "1" is Card, "2" is Cash and "3" is Cheque. Any other code,
                ' including empty, shows a blank method.
                Select Case tmp
                    Case "2"
                        total = "Cash"
                    Case "3"
                        total = "Cheque"
                    Case "1"
                        total = "Card"
                    Case Else
                        total = ""
                End Select
                .AddRow({dms.get_dataDate("Hire", 53, ptr, 0), total, _
                         dms.get_data("Hire", 55, ptr, 1), _
                         dms.get_datamr2("Hire", 56, ptr, 1)})

            Next
        End With

        'invoices
        With tblInvoices
            .ClearTable()
            .Cols = 3
            .ColHeaderDesc(1) = "Invoice No"
            .ColHeaderDesc(2) = "Date"
            .ColHeaderDesc(3) = "Amount"
            .ColWidth(1) = 50
            .ColWidth(2) = 50
            .ColWidth(3) = 50
            .ColJustification(3) = HorizontalAlignment.Right
            .resizeTable()
            lines = dms.get_Dcount("Hire", 64, 0)
            For ptr = 1 To lines
                ' Invoice rows use value positions of fields 64 to 66 with subvalue 0, one value
                ' per invoice.
                .AddRow({dms.get_data("Hire", 64, ptr, 0), dms.get_dataDate("Hire", 65, ptr, 0), _
                        dms.get_datamr2("Hire", 66, ptr, 0)})

            Next
        End With

        'Offences
        populateOffenses()

        'Accidents
        populateAccidents()


    End Sub
    Private Sub populateOffenses()
        Dim ptr As Integer
        Dim lines As Integer
        ' Offences are stored under the selected driver's value position, one subvalue per
        ' offence, so the table follows whichever driver txtDriverNo points to.
        Dim vmc As Integer = Me.txtDriverNo.Vmc
        lines = dms.get_Dcount("Hire", 23, vmc)
        With tblOffences
            .ClearTable()
            .Cols = 5
            .ColHeaderDesc(1) = "Code"
            .ColHeaderDesc(2) = "Date"
            .ColHeaderDesc(3) = "Points"
            .ColHeaderDesc(4) = "Fine"
            .ColHeaderDesc(5) = "Ban"
            .ColWidth(1) = 10
            .ColWidth(2) = 10
            .ColWidth(3) = 10
            .ColWidth(4) = 10
            .ColWidth(5) = 10

            .resizeTable()
            For ptr = 1 To lines
                .AddRow({dms.get_data("Hire", 23, vmc, ptr), dms.get_dataDate("Hire", 24, vmc, ptr), _
                         dms.get_data("Hire", 80, vmc, ptr), _
                         dms.get_datamr2("Hire", 81, vmc, ptr), _
                         dms.get_data("Hire", 82, vmc, ptr)})

            Next
        End With
    End Sub
    Private Sub populateAccidents()
        Dim ptr As Integer
        Dim lines As Integer
        ' Accidents use the same layout as offences: value position vmc for the driver, one
        ' subvalue per accident.
        Dim vmc As Integer = Me.txtDriverNo.Vmc
        lines = dms.get_Dcount("Hire", 83, vmc)
        With tblAccidents
            .ClearTable()
            .Cols = 5
            .ColHeaderDesc(1) = "Date"
            .ColHeaderDesc(2) = "Description"
            .ColHeaderDesc(3) = "Own Claim"
            .ColHeaderDesc(4) = "Party Claim"
            .ColHeaderDesc(5) = "Fault"
            .ColWidth(1) = 10
            .ColWidth(2) = 10
            .ColWidth(3) = 10
            .ColWidth(4) = 10
            .ColWidth(5) = 10

            .resizeTable()
            For ptr = 1 To lines
                Dim fault As String
                ' Only "1" counts as at fault; every other value, including empty, shows "No".
                If dms.get_data("Hire", 87, vmc, ptr) = "1" Then
                    fault = "Yes"
                Else
                    fault = "No"
                End If
                .AddRow({dms.get_dataDate("Hire", 83, vmc, ptr), dms.get_data("Hire", 84, vmc, ptr), _
                         dms.get_datamr2("Hire", 85, vmc, ptr), _
                         dms.get_datamr2("Hire", 86, vmc, ptr), fault})

            Next
        End With
    End Sub
    ''' <summary>
    ''' Sets controls from the status in Hire field 49. Confirm is enabled only for empty or "Q",
    ''' Book Out only for "B", and Cancel for "Q" or "B". Close Agreement is enabled only for "C" or
    ''' "H", and "I" locks most of the form. At the top, only btnSearchVehicle's text,
    ''' btnCloseAgreement and btnCalculate are reset; controls switched off for "H", "C" or "I" are
    ''' not switched back on here.
    ''' </summary>
    Private Sub SetButtons()
        btnSearchVehicle.Text = "Search"
        btnCloseAgreement.Enabled = True
        btnCloseAgreement.Enabled = True
        btnCalculate.Visible = True
        If dms.get_data("Hire", 49, 0, 0) <> "" AndAlso dms.get_data("Hire", 49, 0, 0) <> "Q" Then
            btnConfirmBooking.Enabled = False
        Else
            btnConfirmBooking.Enabled = True
        End If
        If dms.get_data("Hire", 49, 0, 0) = "B" Then
            btnBookOutVehicle.Enabled = True
        Else
            btnBookOutVehicle.Enabled = False
        End If
        If dms.get_data("Hire", 49, 0, 0) = "Q" Or dms.get_data("Hire", 49, 0, 0) = "B" Then
            btnCancelAppointment.Enabled = True
        Else
            btnCancelAppointment.Enabled = False
        End If
        If dms.get_data("Hire", 49, 0, 0) <> "C" AndAlso dms.get_data("Hire", 49, 0, 0) <> "H" Then
            btnCloseAgreement.Enabled = False
        End If
        If dms.get_data("Hire", 49, 0, 0) = "I" Then
            btnCalculate.Visible = False
            btnCloseAgreement.Enabled = False

            GroupBox1.Enabled = False
            tabCustomer.Enabled = False
            Me.tabInsurance.Enabled = False
            tblCharges.Enabled = False
            tabDrivers.Enabled = False
            GroupBox4.Enabled = False
            GroupBox2.Enabled = False
        End If
        If dms.get_data("Hire", 49, 0, 0) = "H" Or dms.get_data("Hire", 49, 0, 0) = "C" Or dms.get_data("Hire", 49, 0, 0) = "I" Then
            btnRemoveDriver.Visible = False
            txtRegNo.Enabled = False
            txtDateFrom.Enabled = False
            txtTimeFrom.Enabled = False
            btnCustomerSearch.Visible = False
            ' For "H", the vehicle button stays available but is relabelled "Replace"; for "C" and
            ' "I" it is hidden.
            If dms.get_data("Hire", 49, 0, 0) = "H" Then
                btnSearchVehicle.Visible = True
                btnSearchVehicle.Text = "Replace"
            Else
                Me.btnSearchVehicle.Visible = False
            End If
            txtVehicleGroup.Enabled = False
            txtPlanCode.Enabled = False
            txtDeposit.Enabled = False
        End If

        ' Availability is shown only for a quotation that also has Hire field 63 filled.
        If dms.get_data("Hire", 49, 0, 0) = "Q" And dms.get_data("Hire", 63, 0, 0) <> "" Then
            btnViewAvailability.Visible = True
        Else
            btnViewAvailability.Visible = False
        End If
        ' Payments are blocked whenever Hire field 13, copied from the customer record, is filled.
        If dms.get_data("Hire", 13, 0, 0) <> "" Then
            btnPayment.Enabled = False
        Else
            btnPayment.Enabled = True
        End If

    End Sub

    Private Sub btnCustomerSearch_Click(sender As Object, e As EventArgs) Handles btnCustomerSearch.Click
        Dim custsearch As New JalriTo.Customer
        Dim custId As String = custsearch.SearchCustomerHire()
        ' An empty id means the search was cancelled, and the record is left untouched.
        If custId = "" Then Exit Sub
        dms.set_data("Hire", 11, 0, 0, custId)
        If dms.get_data("Hire", 11, 0, 0) <> "" Then
            dms.set_data("Hire", 12, 0, 0, custsearch.CustomerName)
        End If
        ' The customer is read from CUSTOMERS first. If its field 1 value 3 is empty, it is read
        ' again from CUSTOMERS.BUSINESS, whose single field 1 goes into Hire field 68 value 3.
        dms.createrecord("Customer", "CUSTOMERS", custsearch.CustomerMainId, clsDmsData.ReadAction.Silent)
        If dms.get_data("Customer", 1, 3, 0) <> "" Then
            dms.set_data("Hire", 68, 1, 0, dms.get_data("Customer", 1, 1, 0))
            dms.set_data("Hire", 68, 2, 0, dms.get_data("Customer", 1, 2, 0))
            dms.set_data("Hire", 68, 3, 0, dms.get_data("Customer", 1, 3, 0))
            dms.set_data("Hire", 69, 0, 0, dms.get_data("Customer", 2, 0, 0))
            ' The two subvalues are joined with a space; for example, "A" and "B" become "A B".
            dms.set_data("Hire", 70, 0, 0, dms.get_data("Customer", 4, 1, 1) & " " & dms.get_data("Customer", 4, 1, 2))
            dms.set_data("Hire", 13, 0, 0, dms.get_data("Customer", 6, 0, 0))
        Else
            dms.createrecord("Customer", "CUSTOMERS.BUSINESS", custsearch.CustomerMainId, clsDmsData.ReadAction.Silent)
            dms.set_data("Hire", 68, 3, 0, dms.get_data("Customer", 1, 0, 0))
            dms.set_data("Hire", 69, 0, 0, dms.get_data("Customer", 2, 0, 0))
            dms.set_data("Hire", 70, 0, 0, dms.get_data("Customer", 4, 1, 1) & " " & dms.get_data("Customer", 4, 1, 2))
            dms.set_data("Hire", 13, 0, 0, dms.get_data("Customer", 6, 0, 0))
        End If
        ' The address control is re-read after the customer fields change so that it shows the new
        ' customer.
        DmsAddress2.GetAddress()
        DmsAddress2.RefreshComponents()
    End Sub

    Private Sub reLoadAgreement()
        ' Reloads using the agreement number that SaveNoTest wrote into Hire field 1.
        LoadAgreement(dms.get_data("Hire", 1, 0, 0))

    End Sub
    Private Sub printAgreement()
        Dim rep As New Functions
        rep.Printer = Functions.PrintType.InvoicePrinter
        ' The HIREAGREEMENT document is keyed by the agreement number and the user's branch;
        ' printing sends it to the invoice printer, while viewAgreement sets no printer and passes
        ' True as the third argument.
        rep.GetDocument("HIREAGREEMENT", dms.get_data("Hire", 1, 0, 0), False, dmsuser.BranchNo, False, 5, 2, True)

    End Sub
    Private Sub viewAgreement()
        Dim rep As New Functions
        rep.GetDocument("HIREAGREEMENT", dms.get_data("Hire", 1, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    ''' <summary>
    ''' Any change to the driver number reruns LookupDriver.
    ''' </summary>
    Private Sub txtDriverNo_DmsUpdated() Handles txtDriverNo.DmsUpdated
        LookupDriver()
    End Sub

End Class
