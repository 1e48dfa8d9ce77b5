' Code-behind for the hire agreement form, driving the agreement from driver and vehicle lookup
' through booking, book-out, payment and invoicing. Every step reads and writes fields of the
' in-memory "Hire" record through dms.data, sends small "tmp" records to server programs with
' CallProg, and calls reLoadAgreement afterwards to show the values the server computed. The
' status in Hire field 49 moves between "Q", "B", "H", "C" and "I" as the buttons run. Date and
' time edits are validated and then trigger Recalculate, which saves the record and asks the
' server to price it.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports JalriTo
Imports MinoZa
Imports DmsObjects
Partial Public Class frmNewHireAgreement
    Inherits TalvoTia.frmDmsBase


    Private Sub LookupDriver()
        ' Builds a one-field request holding the driver number found at the driver text box's
        ' value position in Hire field 15, then replaces the "Driver" record with the lookup
        ' result.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("Hire", 15, txtDriverNo.Vmc, 0)
        dms.CreateRecordOnly("Driver")
        dms.record("Driver") = dms.CallProg("WIN.HIRE.DRIVER.LOOKUP", dms.record("tmp"))
        ' A non-empty Driver field 4 is taken as a successful lookup; otherwise the hire fields
        ' are left unchanged.
        If dms.data("Driver", 4, 0, 0) <> "" Then
            btnUseHirer.Visible = False
            Dim Vmc As Integer = txtDriverNo.Vmc
            ' Copies Driver fields 2 to 21 into Hire fields 16 to 35 at this driver's value
            ' position (for example Driver 2 goes to Hire 16). VM is turned into SVM so
            ' multi-valued driver data nests under the single driver value.
            For V As Integer = 1 To 20
                dms.data("Hire", V + 15, Vmc, 0) = dms.data("Driver", V + 1, 0, 0).Replace(VM, SVM)
            Next
            ' The displayed address is rebuilt from sub-values 1 and 2 of Hire field 29 for this
            ' driver, joined by a value mark.
            dms.data("DriverAddress", 1, 0, 0) = dms.data("Hire", 29, Vmc, 1) & VM & dms.data("Hire", 29, Vmc, 2)
            dms.RefreshControls()
            populateOffenses()
        End If
        ' When Hire field 18 is empty, tries to fill Licence field 7 from the characters of
        ' LicenceId field 1. Any failure, such as a string that is too short or a non-numeric
        ' month, is caught and leaves the field unchanged.
        If dms.data("Hire", 18, 0, 0) = "" Then
            Try
                Dim S As String = dms.data("LicenceId", 1, 0, 0)
                ' Worked trace: characters 8 and 9 give the day, 6 and 7 the month, and 5 and 10
                ' the last two digits of a "19" year. Month "62" starts with 6, so 50 is taken off
                ' to give 12; "51" gives 1, which is padded to "01".
                Dim DayExpire As String = S(8) & S(9)
                Dim MonthExpire As String = S(6) & S(7)
                If S(6) = "5" Or S(6) = "6" Then
                    MonthExpire = CInt(MonthExpire) - 50
                    If MonthExpire < 10 Then MonthExpire = "0" & MonthExpire
                End If
                Dim Year As String = "19" & S(5) & S(10)
                Dim Dat As String = DayExpire & "/" & MonthExpire & "/" & Year
                ' The dd/mm/yyyy string is converted to the internal date form with the "d/4"
                ' conversion.
                dms.data("Licence", 7, 0, 0) = dms.Iconv(Dat, "d/4")
            Catch
            End Try
        End If
        ' These blocks fill the hire's offence and accident fields for _driverVmc only while the
        ' hire fields are still empty, so values already on the agreement are never overwritten;
        ' the matching grid is then repopulated.
        If dms.data("Driver", 21, 0, 0) <> "" AndAlso dms.data("Hire", 80, _driverVmc, 0) = "" Then
            dms.data("Hire", 80, _driverVmc, 0) = dms.data("Driver", 22, 0, 0)
            dms.data("Hire", 81, _driverVmc, 0) = dms.data("Driver", 23, 0, 0)
            dms.data("Hire", 82, _driverVmc, 0) = dms.data("Driver", 24, 0, 0)
            populateOffenses()
        End If
        If dms.data("Driver", 23, 0, 0) <> "" AndAlso dms.data("Hire", 83, _driverVmc, 0) = "" Then
            dms.data("Hire", 83, _driverVmc, 0) = dms.data("Driver", 25, 0, 0)
            dms.data("Hire", 84, _driverVmc, 0) = dms.data("Driver", 26, 0, 0)
            dms.data("Hire", 85, _driverVmc, 0) = dms.data("Driver", 27, 0, 0)
            dms.data("Hire", 86, _driverVmc, 0) = dms.data("Driver", 28, 0, 0)
            dms.data("Hire", 87, _driverVmc, 0) = dms.data("Driver", 29, 0, 0)
            populateAccidents()
        End If
        ' Unlike the blocks above, fields 88 and 89 are overwritten on every lookup.
        dms.data("Hire", 88, _driverVmc, 0) = dms.data("Driver", 30, 0, 0)
        dms.data("Hire", 89, _driverVmc, 0) = dms.data("Driver", 31, 0, 0)
    End Sub

    Private Sub btnSearchVehicle_Click(sender As System.Object, e As System.EventArgs) Handles btnSearchVehicle.Click
        Dim Dat As String
        ' By default the search is for vehicles available from the hire start date.
        Dat = dms.data("Hire", 2, 0, 0)
        ' On an agreement already out on hire ("H"), the search runs from today instead and first
        ' records the return mileage of the vehicle being swapped.
        If dms.data("Hire", 49, 0, 0) = "H" Then
            Dat = [Date]()
            Dim Mil As String = dms.InputBox("Mileage", "Return Mileage on Original Vehicle", "")
            If Not IsNumeric(Mil) Then
                DmsMsgbox("Mileage must be numeric", MsgBoxStyle.Exclamation, "Mileage invalid")
                Exit Sub
            End If
            ' A return mileage below mileage out (field 57) needs explicit confirmation; choosing
            ' No abandons the search with nothing changed.
            If CInt(Mil) < dms.data("Hire", 57, 0, 0) Then
                If DmsMsgbox("Mileage in less than mileage out! Continue?", MsgBoxStyle.YesNo, "Mileage too low") = vbNo Then
                    Exit Sub
                End If
            End If
            ' Field 78 keeps the outgoing vehicle (value 1) and its return mileage (value 2)
            ' before fields 8, 9 and 57 are replaced by the new choice.
            dms.data("Hire", 78, 1, 0) = dms.data("Hire", 9, 0, 0)
            dms.data("Hire", 78, 2, 0) = Mil
        End If
        ' The search is given Hire field 7, the chosen date and the hire end date in field 4.
        Dim F As New frmAssetSearch(dms.data("Hire", 7, 0, 0), Dat, dms.data("Hire", 4, 0, 0))
        Select Case F.ShowDialog
            Case System.Windows.Forms.DialogResult.OK
                dms.data("Hire", 8, 0, 0) = F.AssetNo
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = F.AssetNo
                dms.CreateRecordOnly("Asset")
                ' Loads the chosen asset so its fields 3, 172 and 19 can be copied into Hire
                ' fields 9, 10 and 57 (mileage out).
                dms.record("Asset") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))
                dms.data("Hire", 9, 0, 0) = dms.data("Asset", 3, 0, 0)
                dms.data("Hire", 10, 0, 0) = dms.data("Asset", 172, 0, 0)
                dms.data("Hire", 57, 0, 0) = dms.data("Asset", 19, 0, 0)
            Case Else
                ' VB's And binds tighter than Or, so removal is offered when a vehicle is shown
                ' and the status is either "B", or "Q" with an asset number set.
                If dms.data("Hire", 9, 0, 0) <> "" AndAlso (dms.data("Hire", 49, 0, 0) = "B" Or dms.data("Hire", 49, 0, 0) = "Q" And dms.data("Hire", 8, 0, 0) <> "") Then
                    If DmsMsgbox("Remove allocated vehicle?", MsgBoxStyle.YesNo, "Remove Vehicle") = vbYes Then
                        dms.CreateRecordOnly("tmp")
                        ' The asset and hire numbers are copied into the request before the hire
                        ' fields are cleared, because clearing first would send empty keys to the
                        ' server.
                        dms.data("tmp", 1, 0, 0) = dms.data("Hire", 8, 0, 0)
                        dms.data("tmp", 2, 0, 0) = dms.data("Hire", 1, 0, 0)
                        dms.data("Hire", 8, 0, 0) = ""
                        dms.data("Hire", 9, 0, 0) = ""
                        dms.data("Hire", 57, 0, 0) = ""
                        dms.CallProg("WIN.HIRE.REMOVE.VEHICLE", dms.record("tmp"))
                    End If
                End If
        End Select
    End Sub

    Private Sub BtnConfirmBooking_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnConfirmBooking.ItemClick
        btnCalculate.Focus()

        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.HIRE.CHECK.AVAILABLE", dms.record("Hire"))
        ' The availability check returns 0 in field 1 when the booking cannot be confirmed, with
        ' the reason in field 2; the status is not changed in that case.
        If dms.data("Result", 1, 0, 0) = 0 Then
            DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Cannot Confirm Booking")
            Exit Sub
        End If

        ' The status is set to "B" before saving so the saved record carries it.
        dms.data("Hire", 49, 0, 0) = "B"


        If save() Then
            reLoadAgreement()
            If dms.datanumeric("Hire", 52, 2, 0) <> 0 Then
                ' The server-set value in field 52 value 2 is applied to field 48 and divided by
                ' 10000. For example, 50000 with a rate of 1000 gives 5000, which is offered
                ' through the payment form.
                Dim PayBack As Decimal = dms.datanumeric("Hire", 48, 0, 0) * dms.datanumeric("Hire", 52, 2, 0) / 100 / 100
                Dim F As New frmHirePayment(dms.data("Hire", 1, 0, 0), PayBack)
                F.ShowDialog()
                reLoadAgreement()
            End If
        End If

    End Sub

    Private Sub btnBookOutVehicle_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBookOutVehicle.ItemClick
        btnCalculate.Focus()
        ' Book-out goes through a fixed run of checks; any failure exits before the status becomes
        ' "H", so nothing is saved.
        If Not TestClose() Then Exit Sub
        If dms.data("Hire", 2, 0, 0) <> [Date]() Then
            If DmsMsgbox("Rental not for today. Continue?", MsgBoxStyle.YesNo, "Not todays booking") = vbNo Then Exit Sub
        End If
        ' With no field 13 set and an amount due (field 62) above zero, the payment form is opened
        ' once and the amount is re-read after reloadAgreement refreshes it.
        If dms.data("Hire", 13, 0, 0) = "" AndAlso dms.datanumeric("Hire", 62, 0, 0) > 0 Then
            PostPayment()
            If dms.data("Hire", 13, 0, 0) = "" AndAlso dms.datanumeric("Hire", 62, 0, 0) > 0 Then
                DmsMsgbox("Payments must exceed the Hire value plus the deposit", MsgBoxStyle.Exclamation, "Unable to Hire")
                Exit Sub
            End If
        End If
        If dms.data("Hire", 8, 0, 0) = "" Then
            DmsMsgbox("Vehicle must be selected!", MsgBoxStyle.Exclamation, "Unable to Hire")
            Exit Sub
        End If
        If dms.data("Hire", 57, 0, 0) = "" Then
            DmsMsgbox("Mileage Out must be entered!", MsgBoxStyle.Exclamation, "Unable to Hire")
            Exit Sub
        End If
        If CheckDriver() = False Then Exit Sub
        If dms.data("Hire", 36, 0, 0) = "1" And dms.data("Hire", 37, 0, 0) = "" Then
            DmsMsgbox("Insurance Details must be entered if customer using own insurance!", MsgBoxStyle.Exclamation, "Unable to Hire")
            Exit Sub
        End If
        ' Field 74 value 2 selects an authority level, and the required code is stored in
        ' PARAMETERS AUTHORITY.NUMBERS field 24 plus that level (level 2 reads field 26).
        If dms.data("Hire", 74, 2, 0) <> "" Then
            dms.createrecord("Keyword", "PARAMETERS", "AUTHORITY.NUMBERS")
            If dms.data("Keyword", 24 + dms.datanumeric("Hire", 74, 2, 0), 0, 0) <> "" Then
                ' A code that does not match exits silently, with no message; a level whose
                ' keyword field is empty needs no code.
                If dms.InputBox("Authority to book out (" & dms.data("Hire", 74, 1, 0) & ")", "Authority Required", True) <> dms.data("Keyword", 24 + dms.datanumeric("Hire", 74, 2, 0), 0, 0) Then
                    Exit Sub
                End If
            End If
        End If
        dms.data("Hire", 49, 0, 0) = "H"

        ' The agreement is printed only after a successful save, using the reloaded record.
        If save() Then
            reLoadAgreement()
            printAgreement()
        End If
    End Sub

    Private Function CheckDriver() As Boolean
        ' A main driver is required unless field 36 is zero; the book-out check separately needs
        ' insurance details when field 36 is "1".
        If dms.data("Hire", 15, 0, 0) = "" And dms.datanumeric("Hire", 36, 0, 0) = "0" Then
            DmsMsgbox("Driving Licence Details of main driver must be entered!", MsgBoxStyle.Exclamation, "Unable to Hire")
            Return False
        End If
        If dms.data("Hire", 15, 0, 0) <> "" Then
            ' Each driver is one value of Hire field 15, and every one must pass all tests; the
            ' first failure stops book-out.
            Dim No_Of_Drivers As Integer = dms.Dcount("Hire", 15)
            For X As Integer = 1 To No_Of_Drivers
                Dim TestOK As Boolean = True
                If dms.data("Hire", 16, X, 0) = "" Then TestOK = False
                If dms.data("Hire", 17, X, 0) = "" Then TestOK = False
                If dms.data("Hire", 18, X, 0) = "" Then TestOK = False
                If dms.data("Hire", 19, X, 0) = "" Then TestOK = False
                If dms.data("Hire", 21, X, 0) = "" Then TestOK = False
                If dms.data("Hire", 30, X, 0) = "" And dms.data("Hire", 31, X, 0) = "" And dms.data("Hire", 32, X, 0) = "" Then TestOK = False
                If dms.data("DriverAddress", 1, 0, 0) = "" Then TestOK = False
                If TestOK = False Then
                    DmsMsgbox("All Driving Licence Details of main driver must be entered!", MsgBoxStyle.Exclamation, "Unable to Hire")
                    Return False
                End If
                'Test if driver NOT Allowed to hire
                If dms.datanumeric("Hire", 25, X, 0) <> 1 Then
                    DmsMsgbox("Driver is not allowed to Hire Vehicles!", MsgBoxStyle.Exclamation, "Unable to Hire")
                    Return False
                End If
                'Test if underage
                If dms.datanumeric("Hire", 10, 2, 0) > 0 Then
                    ' The age in whole years is today minus field 18 as a day count, divided by
                    ' 365 and truncated. A difference of 6570 days gives 18.
                    Dim AgeOfDriver As Integer = Int(([Date]() - dms.datanumeric("Hire", 18, X, 0)) / 365)
                    If AgeOfDriver < dms.datanumeric("Hire", 10, 2, 0) Then
                        ' Being under age only warns; answering Yes lets the loop carry on to the
                        ' next driver.
                        If DmsMsgbox("Driver is not yet " & dms.data("Hire", 10, 2, 0) & " years old! Continue with Hire?", MsgBoxStyle.YesNo, "Driver underage") = vbNo Then
                            Return False
                        End If
                    End If
                End If
            Next
        End If
        Return True
    End Function

    Private Sub DmsTextBox2_DmsUpdated() Handles txtDateFrom.DmsUpdated
        ' Changing the start date clears field 45 before the dates are checked and the price is
        ' recalculated.
        dms.data("Hire", 45, 0, 0) = ""
        CheckDates()
        SetButtons()
        Recalculate()
    End Sub

    Private Sub btnPrintAgreement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintAgreement.ItemClick
        ' Unsaved changes are saved first so the viewed agreement matches the record.
        If save() Then
            viewAgreement()
        End If
    End Sub

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs)
        Calculate()
    End Sub

    Private Sub Calculate()
        ' The record is saved first because the pricing program works on the stored agreement,
        ' identified only by hire number (field 1) and company; reLoadAgreement then pulls back
        ' the prices it wrote.
        SaveNoTest()
        dms.CreateRecordOnly("Id")
        dms.data("Id", 1, 0, 0) = dms.data("Hire", 1, 0, 0)
        dms.data("Id", 4, 0, 0) = frmDmsBase.dmsuser.CompanyNo
        dms.CallProg("WIN.HIRE.CALC.PRICE", dms.record("Id"))
        reLoadAgreement()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        If DmsMsgbox("Cancel and Lose all Updates?", MsgBoxStyle.YesNo, "Cancel Hire Agreement Updates") = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
        PostPayment()
    End Sub

    Private Sub PostPayment()
        SaveNoTest()
        ' Saves first so the payment form sees the current agreement, passing the amount due from
        ' field 62; the reload picks up payments made there.
        Dim F As New frmHirePayment(dms.data("Hire", 1, 0, 0), dms.datamr2("Hire", 62, 0, 0))
        F.ShowDialog()
        reLoadAgreement()
    End Sub

    Private Sub btnCloseAgreement_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseAgreement.ItemClick
        ' Field 73 "1" sends closing through partial billing; any other value invoices the whole
        ' agreement.
        If dms.data("Hire", 73, 0, 0) = "1" Then
            CreatePartialInvoice()
        Else
            CreateFullInvoice()
        End If
    End Sub

    Private Sub CreateFullInvoice()
        Dim F As New frmHireAgreementClose(dms.record("Hire"))
        If F.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The close form returns an amended copy of the agreement, which replaces the record
            ' before the status becomes "C" and is saved.
            dms.record("Hire") = F.HireAgreement
            dms.data("Hire", 49, 0, 0) = "C"
            SaveNoTest()
            reLoadAgreement()
            ' With no field 13 set, the payments tab is shown and payment is taken at once.
            If dms.data("Hire", 13, 0, 0) = "" Then
                TabControl1.SelectedTabPage = tabPayments
                PostPayment()
            End If
            ' If money is still due after that, the status goes back to "H" and is saved, so the
            ' agreement stays open and no invoice is raised.
            If dms.datanumeric("Hire", 62, 0, 0) <> "0" And dms.data("Hire", 13, 0, 0) = "" Then
                DmsMsgbox("Cannot invoice, amount due not zero!", MsgBoxStyle.OkOnly, "Invoice")
                dms.data("Hire", 49, 0, 0) = "H"
                SaveNoTest()
                reLoadAgreement()
                Exit Sub
            End If
            FullBilling()

        End If
    End Sub


    Private Sub CreatePartialInvoice()
        Dim F2 As New Functions()
        ' An agreement already at status "C" skips the dialog and is billed in full.
        If dms.data("Hire", 49, 0, 0) <> "C" Then
            Dim F As New frmHirePartialBilling(dms.record("Hire"))
            Select Case F.ShowDialog
                Case System.Windows.Forms.DialogResult.Cancel
                Case Else
                    dms.CreateRecordOnly("Result")
                    dms.CreateRecordOnly("tmp")
                    dms.data("tmp", 1, 0, 0) = dms.data("Hire", 1, 0, 0)
                    If F.CloseAgreement = True Then
                        CreateFullInvoice()
                        Exit Sub
                    End If
                    If dms.data("Hire", 13, 0, 0) = "" Then
                        If F.CloseAgreement = False Then
                            'Backup
                            dms.CreateRecordOnly("HireBak")
                            ' The whole record is copied to "HireBak" so the original end date and
                            ' time can be restored after pricing the extension.
                            dms.record("HireBak").StringVal = dms.record("Hire").StringVal
                            'Extend agreement
                            dms.data("Hire", 4, 0, 0) = F.ExtendToDate
                            dms.data("Hire", 5, 0, 0) = F.ExtendToTime
                            Calculate()
                        End If
                        TabControl1.SelectedTabPage = tabPayments
                        PostPayment()
                        If F.CloseAgreement = False Then
                            'replace back
                            dms.data("Hire", 4, 0, 0) = dms.data("HireBak", 4, 0, 0)
                            dms.data("Hire", 5, 0, 0) = dms.data("HireBak", 5, 0, 0)
                            Calculate()

                        End If
                    End If
                    If F.CloseAgreement = True And dms.datanumeric("Hire", 62, 0, 0) <> "0" And dms.data("Hire", 13, 0, 0) = "" Then
                        DmsMsgbox("Cannot invoice, amount due not zero!", MsgBoxStyle.OkOnly, "Invoice")
                        dms.data("Hire", 49, 0, 0) = "H"
                        SaveNoTest()
                        reLoadAgreement()
                        Exit Sub
                    End If
                    If F.CloseAgreement = False Then
                        ' Type "2" marks a partial invoice; FullBilling sends "1".
                        dms.data("tmp", 2, 0, 0) = "2"
                    End If
                    dms.data("tmp", 3, 0, 0) = frmDmsBase.dmsuser.StaffNo
                    dms.data("tmp", 4, 0, 0) = frmDmsBase.dmsuser.BranchNo
                    ' The partial invoice covers up to the date and time picked in the billing
                    ' form.
                    dms.data("tmp", 5, 0, 0) = F.InvoiceToDate
                    dms.data("tmp", 6, 0, 0) = F.InvoiceToTime
                    dms.CreateRecordOnly("Invoice")
                    dms.record("Invoice") = dms.CallProg("WIN.HIRE.INVOICE", dms.record("tmp"))
                    reLoadAgreement()
                    ' Field 1 "0" means the invoice program failed and field 2 holds the message;
                    ' otherwise field 2 is the invoice number used to fetch the document.
                    If dms.data("Invoice", 1, 0, 0) = "0" Then
                        DmsMsgbox("Error : " & dms.data("Invoice", 2, 0, 0))
                        Exit Sub
                    End If
                    F2.GetDocument("INVOICE", dms.data("Invoice", 2, 0, 0), , frmDmsBase.dmsuser.BranchNo, , 5, 1)
                    If F.CloseAgreement = True Then
                        dms.data("Hire", 73, 0, 0) = "0"
                        dms.data("Hire", 49, 0, 0) = "I"
                        dms.data("Hire", 4, 0, 0) = F.InvoiceToDate
                        dms.data("Hire", 5, 0, 0) = F.InvoiceToTime
                    Else
                        ' After a partial invoice the agreement runs on to the extension date and
                        ' time, and the closing Calculate saves and reprices it.
                        dms.data("Hire", 4, 0, 0) = F.ExtendToDate
                        dms.data("Hire", 5, 0, 0) = F.ExtendToTime
                    End If
                    Calculate()
            End Select
        Else
            FullBilling()
        End If
    End Sub

    Private Sub FullBilling()
        Dim F2 As New Functions()
        dms.CreateRecordOnly("Result")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dms.data("Hire", 1, 0, 0)
        ' Type "1" asks the server for a full invoice covering the whole agreement for this staff
        ' member and branch.
        dms.data("tmp", 2, 0, 0) = "1"
        dms.data("tmp", 3, 0, 0) = frmDmsBase.dmsuser.StaffNo
        dms.data("tmp", 4, 0, 0) = frmDmsBase.dmsuser.BranchNo
        dms.record("Result") = dms.CallProg("WIN.HIRE.INVOICE", dms.record("tmp"))
        ' On failure the error text in field 2 is shown and the agreement is not reloaded.
        If dms.data("Result", 1, 0, 0) = "0" Then
            DmsMsgbox("Error : " & dms.data("Result", 2, 0, 0))
            Exit Sub
        End If
        F2.GetDocument("INVOICE", dms.data("Result", 2, 0, 0), , frmDmsBase.dmsuser.BranchNo, , 5, 1)
        reLoadAgreement()

    End Sub

    Private Sub btnInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCloseAgreement.ItemClick
    End Sub

    Private Sub btnAddAdditional_Click(sender As Object, e As EventArgs)
        Dim F As New frmHireAdditonalItems(dms.record("Hire"))
        F.ShowDialog()
        ' The items form works on a copy of the agreement, and its returned record replaces the
        ' form's record before repricing.
        dms.record("Hire") = F.HireAgreement
        btnCalculate.PerformClick()
    End Sub

    Private Sub Recalculate()
        ' Pricing runs only once both dates and both times (fields 2 to 5) and fields 6 and 7 are
        ' all filled; otherwise it does nothing.
        If dms.data("Hire", 2, 0, 0) <> "" AndAlso
        dms.data("Hire", 3, 0, 0) <> "" AndAlso
        dms.data("Hire", 4, 0, 0) <> "" AndAlso
        dms.data("Hire", 5, 0, 0) <> "" AndAlso
        dms.data("Hire", 6, 0, 0) <> "" AndAlso
        dms.data("Hire", 7, 0, 0) <> "" Then
            Calculate()
        End If
    End Sub
    Private Sub CheckDates()
        ' Dates are checked only when both are present; times only when both times are also
        ' present.
        If dms.data("Hire", 2, 0, 0) = "" Or dms.data("Hire", 4, 0, 0) = "" Then Exit Sub
        If dms.datanumeric("Hire", 2, 0, 0) > dms.datanumeric("Hire", 4, 0, 0) Then
            DmsMsgbox("Error: Hire from cannot be after hire to!", MsgBoxStyle.Exclamation, "Hire Dates Incorrect")
            ' A start after the end moves the end to the day after the start.
            dms.datanumeric("Hire", 4, 0, 0) = dms.datanumeric("Hire", 2, 0, 0) + 1
        End If
        If dms.data("Hire", 3, 0, 0) = "" Or dms.data("Hire", 5, 0, 0) = "" Then Exit Sub
        ' On a same-day hire with the start time after the end time, the end time is set to the
        ' start time plus 3600.
        If dms.datanumeric("Hire", 2, 0, 0) = dms.datanumeric("Hire", 4, 0, 0) AndAlso
            dms.datanumeric("Hire", 3, 0, 0) > dms.datanumeric("Hire", 5, 0, 0) Then
            DmsMsgbox("Error: Hire from cannot be after hire to!", MsgBoxStyle.Exclamation, "Hire Dates Incorrect")
            dms.datanumeric("Hire", 5, 0, 0) = dms.datanumeric("Hire", 3, 0, 0) + 3600
        End If
    End Sub

    Private Sub txtDateTo_DmsUpdated() Handles txtTimeTo.DmsUpdated, txtTimeFrom.DmsUpdated, txtDateTo.DmsUpdated
        ' An end more than 365 days after the start is reset to the day after the start; otherwise
        ' the normal date checks run.
        If dms.data("Hire", 2, 0, 0) <> "" AndAlso dms.datanumeric("Hire", 4, 0, 0) > dms.datanumeric("Hire", 2, 0, 0) + 365 Then
            DmsMsgbox("Error: Can only book up to a year in advance!", MsgBoxStyle.Exclamation, "Hire Dates Incorrect")
            dms.datanumeric("Hire", 4, 0, 0) = dms.datanumeric("Hire", 2, 0, 0) + 1
        Else
            CheckDates()
        End If
        Recalculate()
    End Sub

    Private Sub tblInvoices_RowSelected(RowNo As Integer) Handles tblInvoices.RowSelected
        Dim F2 As New Functions()
        ' Column 1 of the selected row holds the invoice number to open.
        F2.GetDocument("INVOICE", tblInvoices.data(RowNo, 1, 1), True, frmDmsBase.dmsuser.BranchNo, , 5, 1)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        ' History is fetched again on every visit to the tab, with the hire number as the only
        ' key, and loads asynchronously into the grid.
        If TabControl1.SelectedTabPage Is tabHistory Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Hire", 1, 0, 0)
            rptHistory.PopulateCallAsync("WIN.HIRE.AGREEMENT.HISTORY", dms.record("tmp"), False)
        End If
    End Sub
End Class
