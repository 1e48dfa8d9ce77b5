' Handles the vehicle status form's buttons and menu items, and its helpers, all working on the
' shared "Vehicle" record held in dms and on small scratch records created per action. Most
' actions follow one pattern. UpdateData pushes the form's edits into the Vehicle record, a modal
' dialog or a server program called through CallProg does the work, and PopulateData reloads the
' form. Server replies come back as a record whose attribute 1 signals success ("1") or failure
' ("0"), with attribute 2 holding the error text. Vehicle attributes 15, 25 and 29 decide which of
' two opposite actions a menu item runs, and VehicleBak is the baseline for spotting a chassis
' change.
Imports TalvoTia
Imports DmsObjects
Imports PrideRel
Imports DorleVo
Imports DorleVo.clsDmsData
Imports JalriTo
Imports EvlaTo
Imports PrilaTec
Imports DevExpress.XtraBars
Imports MinoZa

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Asks the server program to look up an appraisal for a stock key and returns the ID from
    ''' attribute 1 of findres, empty when nothing matched. The findargs and findres scratch records
    ''' are created only when missing. As a side effect, _enquiryNo is set to the search key read
    ''' back from findargs, and ViewAppraisal later uses that value to read the enquiry.
    ''' </summary>
    Private Function FindAppraisal(ByVal SearchStockNo As String) As String
        If Not dms.RecordExists("findargs") Then
            dms.CreateRecordOnly("findargs")
        End If
        If Not dms.RecordExists("findres") Then
            dms.CreateRecordOnly("findres")
        End If
        dms.data("findargs", 1, 0, 0) = SearchStockNo
        _enquiryNo = dms.data("findargs", 1)
        ' The whole findres record is replaced by the record the program returns.
        dms.record("findres") = dms.CallProg("WIN.FIND.PX.APPRAISAL", dms.record("findargs"))
        '!! SERVER SIDE SEARCH FOR NOW
        Dim appraisalID As String
        appraisalID = dms.data("findres", 1)

        Return appraisalID
    End Function

    Private Sub BtnPxViewAppraisal_Click(sender As Object, e As EventArgs) Handles btnPxViewAppraisal2.ItemClick
        Try
            ' Builds the key from value _pxNo of attribute 80 plus the user's branch, so "1234" on
            ' branch "2" gives "1234.2". An empty ID opens nothing, and any exception is only
            ' logged.
            Dim stockNo As String = dms.data("Vehicle", 80, _pxNo) & "." & dmsuser.BranchNo
            Dim appraisalId As String = Me.FindAppraisal(stockNo)

            If appraisalId <> "" Then _
                Me.ViewOnlyAppraisal(appraisalId)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.btnPxViewAppraisal_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ViewOnlyAppraisal(appraisalId As String)
        ' An ID starting with "N" goes to frmAppraisalNew with the prefix removed, so "N57" opens
        ' "57". Any other ID opens frmAppraisal with appraisalViewOnly set. Both forms are modal
        ' and are disposed when they close.
        If appraisalId.StartsWith("N") Then
            Using x As New JalriTo.frmAppraisalNew(appraisalId.Remove(0, 1))
                x.ShowDialog()
            End Using
        Else

            Using px As New JalriTo.frmAppraisal("", appraisalId) With {.appraisalViewOnly = True}
                px.ShowDialog()
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Shows the subsidies group only when attribute 141 is non-zero as a number, then rebuilds a
    ''' two-column table. Each row pairs a value of attribute 139 with the value at the same
    ''' position in attribute 140, formatted by datamr2. If 141 is non-zero but 139 holds no values,
    ''' the group shows an empty table.
    ''' </summary>
    Private Sub PopulateReceiptsSubsidy()
        If dms.datanumeric("Vehicle", 141) = 0 Then grpReceiptsSubsidies.Visible = False : Exit Sub
        grpReceiptsSubsidies.Visible = True
        With tblReceiptsSubsidies
            ' Clearing first means a repeated call rebuilds the rows rather than appending to
            ' them.
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 200
            .ColHeaderDesc(2) = "Subsidy"
            .ColWidth(2) = 80
            .ColJustification(2) = HorizontalAlignment.Right
            .resizeTable()
            ' Dcount gives the number of values in attribute 139, so a count of 0 adds no rows.
            For n As Integer = 1 To dms.Dcount("Vehicle", 139)
                .AddRow(New String() {dms.data("Vehicle", 139, n), dms.datamr2("Vehicle", 140, n)}, False)
            Next
        End With
    End Sub
    Private Sub btnChangeColour_Click(sender As Object, e As EventArgs) Handles btnChangeColour2.ItemClick
        ' The edits are saved into the Vehicle record before that record is handed to the colour
        ' dialog, so the dialog sees the current values. PopulateData afterwards shows whatever
        ' the dialog changed.
        UpdateData()
        Using dlg As New frmVehicleColourChange(dms.record("Vehicle"))
            dlg.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub dmsBtnEquipment_Click(sender As Object, e As EventArgs)
        MessageBox.Show("This feature is not yet available", "New Feature", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Opens the appraisal linked to the enquiry in _enquiryNo in read-only mode, then keeps the
    ''' appraisal the form ends with in the "Appraisal" record. Several records must be loaded in
    ''' order first: the enquiry, then the customer built from it, the salesman named in it, and a
    ''' lookup record for the vehicle.
    ''' </summary>
    Private Sub ViewAppraisal()
        Using CustomerAtSales As New JalriTo.Customer

            Dim MyEvent As String = String.Empty
            Me.WriteDiagnostics("ViewVehicleStatus -> View Appraisal...")

            Using hpiLookup As Hpi = New Hpi
                Dim vehicleInfo As VehicleIdentity

                ' The lookup is keyed on attribute 6 of the Vehicle record, and its results feed
                ' both vehicleInfo and the HpiVehicle record below.
                hpiLookup.RetrieveHPI(dms.data("Vehicle", 6))

                dms.createrecord("Enquiry", "ENQUIRY.LOG", _enquiryNo, clsDmsData.ReadAction.Read)
                ' An enquiry not found in the open file is retried in the closed file. An empty
                ' attribute 1 is what counts as "not found".
                If dms.data("Enquiry", 1) = "" Then dms.createrecord("Enquiry", "ENQUIRY.LOG,CLOSED", _enquiryNo, clsDmsData.ReadAction.Read)

                vehicleInfo = hpiLookup?.QualaVelData
                Dim appraisalNo As String = dms.data("Enquiry", 65)

                MyEvent &= AM & "Enquiry Number: " & _enquiryNo
                CustomerAtSales.CustomerId = dms.data("Vehicle", 20)
                MyEvent &= AM & "Customer Identity: " & CustomerAtSales.CustomerId

                ' This must run after the enquiry read above, because PopulateCustomer picks
                ' business or personal contact fields from attribute 2 of the Enquiry record.
                Me.PopulateCustomer(CustomerAtSales)

                ' The salesman is re-read, without a lock, only when no Salesman record exists or
                ' the one loaded is not the staff member named in attribute 5 of the enquiry.
                ' Otherwise the cached record is reused.
                If dms.RecordExists("Salesman") = False Or dms.Id("Salesman") <> dms.data("Enquiry", 5) Then _
                    dms.createrecord("Salesman", "STAFF", dms.data("Enquiry", 5), clsDmsData.ReadAction.ReadNoLock)

                dms.CreateRecordOnly("HpiVehicle")

                ' The lookup builds a customer record keyed on "tmp" plus the machine name, for
                ' example "tmpPC01", so each workstation gets its own key.
                dms.record("HpiVehicle") = hpiLookup.BuildCustomerRecord("tmp" & Environment.MachineName)

                Dim appraisalForm As JalriTo.frmAppraisal

                ' When the enquiry's stored appraisal number (attribute 65) differs from
                ' _appraisalNumber, the enquiry is pointed at _appraisalNumber and the form opens
                ' that appraisal by number. CInt throws if _appraisalNumber is not numeric. When
                ' the two match, the form is built from the prepared records instead.
                If appraisalNo <> _appraisalNumber Then
                    dms.data("Enquiry", 65) = _appraisalNumber
                    appraisalForm = New JalriTo.frmAppraisal(dms.record("Enquiry"), CInt(_appraisalNumber))
                Else
                    appraisalForm = New JalriTo.frmAppraisal(dms.record("HpiVehicle"),
                                                                 dms.record("Salesman"),
                                                                 dms.record("Customer"),
                                                                 _enquiryNo,
                                                                 dms.record("Enquiry"),
                                                                 vehicleInfo)
                End If

                ' Privilege "12001" is passed to the form as its sales manager flag, while
                ' IsReadOnly stays set in both cases.
                appraisalForm.SalesmanagerFlag = dmsuser.HasPrivilege("12001")
                appraisalForm.IsReadOnly = True

                MyEvent &= AM & "HPI Record: " & dms.record("HpiVehicle").ToString

                MyEvent &= AM & "Instantiating JalriTo.frmAppraisal..."

                appraisalForm.ShowDialog()

                ' Read after ShowDialog returns, so the record holds the appraisal as the form
                ' left it.
                dms.CreateRecordOnly("Appraisal") : dms.record("Appraisal") = appraisalForm.Appraisal

                MyEvent &= AM & "Appraisal Record: " & dms.record("Appraisal").ToString

                ' The form is not in a Using block, so it is disposed explicitly once its
                ' Appraisal has been copied.
                appraisalForm.Dispose()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Rebuilds the Customer scratch record with four fields: name, telephone, mobile and email.
    ''' Enquiry attribute 2 equal to "2" selects the business set of properties, and any other
    ''' value, including empty, selects the personal set.
    ''' </summary>
    Private Sub PopulateCustomer(Customer As JalriTo.Customer)
        dms.CreateRecordOnly("Customer")

        If dms.data("Enquiry", 2) = "2" Then
            dms.data("Customer", 1) = Customer.BusinessName
            dms.data("Customer", 2) = Customer.BusinessTelephoneNo
            dms.data("Customer", 3) = Customer.BusinessMobileNo
            dms.data("Customer", 4) = Customer.BusinessEmail
        Else
            dms.data("Customer", 1) = Customer.CustomerName
            dms.data("Customer", 2) = Customer.CustomerTelephoneNo
            dms.data("Customer", 3) = Customer.CustomerMobileNo
            dms.data("Customer", 4) = Customer.CustomerEmail
        End If
    End Sub

    Private Sub dmsBtnEmailImages_Click(sender As Object, e As EventArgs) Handles btnEmailImages.ItemClick
        Try
            ' The Vehicle record is split on the attribute mark into an array of attributes and
            ' passed with _stockNo. The images are disposed only on the branch that showed the
            ' email dialog.
            Dim vehImages As New JalriTo.VehicleImages(dms.record("Vehicle").StringVal.Split(CChar(AM)), _stockNo)
            If vehImages.Count > 0 Then
                Using frm As New JalriTo.frmEmailStockImages(vehImages)
                    frm.ShowDialog()
                End Using
                vehImages.DisposeMe()
            Else
                DmsMsgbox("There are currently no images attached to this vehicle", MsgBoxStyle.Information, "No Images Found")
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.dmsBtnEmailImages_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreateSubContract_Click(sender As Object, e As EventArgs) Handles btnCreatePurchaseOrder2.ItemClick
        ' Does nothing while attribute 29 is set. The same attribute makes the close-deal menu
        ' reopen the deal instead, so no purchase order can be created on a vehicle in that state.
        If (dms.data("Vehicle", 29) <> "") Then
            Exit Sub
        End If
        UpdateData()
        Using dlg As New frmVehiclePurchaseOrder(_stockNo)
            dlg.ShowDialog()

        End Using
        PopulateData()
    End Sub

    ''' <summary>
    ''' Prints a blank filing separator sheet. It downloads the form template, asks for a
    ''' description, has the server return a description code for this stock number and description,
    ''' and then fills the template with all three values.
    ''' </summary>
    Private Sub DmsButton6_Click(sender As Object, e As EventArgs) Handles btnFilingSheet.ItemClick
        Using fileForms As New EvlaTo.DmsForm
            Dim descCode As String

            DmsForm.DownLoadForm("iMageStockBlankSeperator1")
            Dim InputText As String = dms.InputBox("Enter Description", "Navigator Document Storage", "")
            descCode = String.Empty

            dms.CreateRecordOnly("in") : dms.CreateRecordOnly("out")
            dms.data("in", 1) = _stockNo : dms.data("in", 2) = InputText
            ' The "out" record is replaced by the program's reply, and only attribute 1, the code,
            ' is used.
            dms.record("out") = dms.CallProg("WIN.LIBRARY.FILES.DESCRIPTION", dms.record("in"))
            descCode = dms.data("out", 1)

            ' Field names and values are matched by position, so both arrays must stay in the same
            ' order.
            fileForms.PrintForm("iMageStockBlankSeperator1",
                               {"StockNo", "Description", "DescCode"},
                               {_stockNo, InputText, descCode})
        End Using
    End Sub

    Private Sub btnPXViewDetails_Click(sender As Object, e As EventArgs) Handles btnPXViewDetails.Click

        Using hostDealForm As New frmViewHostDeal
            ' Expects value 1 of attribute 38 to hold a colon followed by text with a space. The
            ' stock number is the text after the first colon, up to the first space, so
            ' "Stock:5678 Host" gives "5678".
            Dim parts As String() = dms.data("Vehicle", 38, 1).Split(":"c)
            hostDealForm.StockNo = parts(1).Substring(0, parts(1).IndexOf(" ")).Trim
            hostDealForm.ShowDialog()

        End Using
    End Sub

    ''' <summary>
    ''' Posts the vehicle's finance commission to a sales ledger account the user chooses, then
    ''' adjusts attribute 79 on success. If attribute 79 is already non-zero, the user must confirm
    ''' a repeat posting first.
    ''' </summary>
    Private Sub btnTransferToSl_Click(sender As Object, e As EventArgs) Handles btnTransferToSl2.ItemClick
        Dim fcAmount As Integer
        If dms.datanumeric("Vehicle", 79) <> 0 Then
            If DorleVo.clsDmsData.DmsMsgbox("Credit Payment already made to Sales Ledger", MsgBoxStyle.YesNo, "Credit Finance Commission") = vbNo Then
                Exit Sub
            End If
        End If
        Using selectAccount As New frmSelectAccount()
            selectAccount.ShowDialog()
            If selectAccount.Ok Then
                Dim accountNo As String = selectAccount.AccountNo
                Dim companyNo As String = dmsuser.CompanyNo
                dms.CreateRecordOnly("POST.SL")
                dms.CreateRecordOnly("Result")
                ' The posting record holds a fixed code "66" in attribute 1, company number plus
                ' account number in 2, the amount in 3 and the stock number in 5.
                dms.data("POST.SL", 1) = "66"
                dms.data("POST.SL", 2) = companyNo & accountNo
                dms.data("POST.SL", 3) = dms.data("Vehicle", 78)
                dms.data("POST.SL", 5) = _stockNo
                ' With attribute 79 at 150, the code posts -150 and, on success, adds -150 to 79,
                ' leaving 0. With 79 at 0 and 78 at 200, it posts 200 and, on success, adds 0 -
                ' 200, leaving -200.
                If dms.datanumeric("Vehicle", 79) <> 0 Then

                    fcAmount = dms.data("Vehicle", 79) * -1
                    dms.datanumeric("POST.SL", 3) = dms.datanumeric("Vehicle", 79) * -1
                Else

                    fcAmount = dms.data("Vehicle", 79) - dms.data("Vehicle", 78)
                    dms.data("POST.SL", 3) = dms.data("Vehicle", 78)
                End If

                dms.record("Result") = dms.CallProg("VEHICLES.FINANCE.COMMISSION.POST.SL", dms.record("POST.SL"))
                ' Attribute 79 is changed only when the program reports "1". Any other reply shows
                ' attribute 2 as the error.
                If dms.data("Result", 1) = "1" Then
                    dms.data("Vehicle", 79) += fcAmount
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Error transferring commission to account " & dms.data("Result", 2))
                End If
            End If
        End Using
        ' Runs whether or not the account dialog was confirmed, so the bound controls show the
        ' current values of the record.
        dms.RefreshControls()
    End Sub

    Private Sub btnReprintPurchaseOrder_Click(sender As Object, e As EventArgs) Handles btnReprintPurchaseOrder2.ItemClick
        ' Fetches one purchase invoice document for each value of attribute 80, each keyed as
        ' value plus "." plus the user's branch.
        Dim qty As Integer = dms.Dcount("Vehicle", 80)
        Dim num As Integer
        Dim docFunctions As New Functions
        For num = 1 To qty
            docFunctions.GetDocument("VEHICLEPURCHASEINVOICE", dms.data("Vehicle", 80, num) & "." & dmsuser.BranchNo, _
                                  True, dmsuser.BranchNo, True, 5, 1, True)
        Next
    End Sub

    Private Sub rMnuAccept_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rMnuAccept.ItemClick
        ' Attribute 15 being set means the vehicle is accepted, so the same menu item toggles
        ' between accept and un-accept.
        If dms.data("Vehicle", 15) <> "" Then
            UnAcceptVehicle()
        Else
            AcceptVehicle()
        End If
    End Sub

    Private Sub rMnuDeliver_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rMnuDeliver.ItemClick
        Deliver()
    End Sub

    Private Sub rmnuCloseDeal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuCloseDeal.ItemClick
        ' Attribute 29 being set means the deal is closed, so this menu item either reopens or
        ' closes the deal.
        If dms.data("Vehicle", 29) <> "" Then
            ReOpenDeal()
        Else
            CloseDeal()
        End If
    End Sub

    Private Sub rmnuCreditInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuCreditInvoice.ItemClick
        CreateCreditNote()
    End Sub

    Private Sub rmnuDealerTransfer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuDealerTransfer.ItemClick
        DealerTransfer()
    End Sub

    Private Sub rmnuSupplementary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuSupplementary.ItemClick
        UpdateData()
        Dim docFunctions As New Functions
        ' The sales order class is loaded by name from DmsSalesOrder.dll at run time and given the
        ' Vehicle record just updated. PopulateData then reloads the form.
        DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing).SupplementaryInvoice(dms.record("Vehicle"))
        PopulateData()
    End Sub

    Private Sub rmnnuConfigureSplit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnnuConfigureSplit.ItemClick
        ' An invoiced vehicle (attribute 25 set) cannot have its split configured. It must be
        ' credited first.
        If String.IsNullOrEmpty(dms.data("Vehicle", 25)) = False Then
            DmsMsgbox("Vehicle is Invoiced! Credit to Split.", MsgBoxStyle.Exclamation, "Configure Split")
            Exit Sub
        End If
        UpdateData()
        Using dlg As New frmVehicleSplitInvoice(_stockNo)
            dlg.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub rmnuProcessTradeSale_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuProcessTradeSale.ItemClick
        UpdateData()
        Using dlg As New frmVehiclesTradeSale(_stockNo)
            dlg.ShowDialog()
        End Using
        PopulateData()
    End Sub

    Private Sub rmnuSalesSheet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuSalesSheet.ItemClick
        UpdateData()
        Using dmsFormView As New DmsForm
            ' The PARAMETERS item "JUNK" is read, or created if missing, to carry the request.
            ' Attribute 1 holds the stock key from Vehicle attribute 100, and the program's reply
            ' replaces the record before it is viewed.
            dms.createrecord("Form", "PARAMETERS", "JUNK", clsDmsData.ReadAction.ReadOrCreate)
            dms.data("Form", 1) = dms.data("Vehicle", 100)
            dms.record("Form") = dms.CallProg("WIN.VEHICLES.GET.SALES.SHEET", dms.record("Form"))
            dmsFormView.ViewForm(dms.record("Form"))
        End Using
        PopulateData()
    End Sub

    Private Sub rmnuCostsAnalysis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuCostsAnalysis.ItemClick
        DisplayCostsAnalysis()
    End Sub

    Private Sub rMnuInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rMnuInvoice.ItemClick
        ' Once the vehicle is invoiced (attribute 25 set), a single invoice number in attribute 24
        ' is reprinted directly, while more than one opens the copy dialog. An uninvoiced vehicle
        ' is invoiced instead.
        If dms.data("Vehicle", 25) <> "" Then
            If dms.Dcount("Vehicle", 24) = 1 Then
                Dim docFunctions As New Functions
                docFunctions.GetDocument("INVOICE", _
                                      dms.data("Vehicle", 24), _
                                      True, dmsuser.BranchNo, _
                                      True, 5, 1, True)
            Else
                Using copyDlg As New frmVehicleCopyInvoice(_stockNo)
                    copyDlg.ShowDialog()
                End Using
            End If

        Else
            CreateInvoice()
        End If

    End Sub

    Private Sub rmnuViewSalesOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuViewSalesOrder.ItemClick
        Try
            ViewOrder()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.mnuViewSalesOrder_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuViewProfitAnalysis_ItemClick(sender As Object, e As ItemClickEventArgs) Handles mnuViewProfitAnalysis.ItemClick
        ShowProfAnalysis()
    End Sub

    Private Sub rmnuStatementofAccount_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuStatementofAccount.ItemClick
        Dim docFunctions As New Functions
        ' Unlike the invoice reprints, this call passes False as the fifth argument to
        ' GetDocument.
        docFunctions.GetDocument("STATEMENT_OF_ACCOUNT", _stockNo, True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub rmnuViewAppraisal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuViewAppraisal.ItemClick
        ViewOnlyAppraisal(_appraisalNumber)
    End Sub

    Private Sub rmnuViewAudit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuViewAudit.ItemClick
        ' The audit form is shown modeless and is not disposed here, so it stays open alongside
        ' this form.
        Dim auditForm As New frmVehicleAudit(_stockNo)
        auditForm.Show()
    End Sub

    Private Sub rmnuPostConsignment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuPostConsignment.ItemClick
        PostConsignment()
    End Sub

    Private Sub rmnuPostBonus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuPostBonus.ItemClick
        PostBonus()
    End Sub

    Private Sub rmnuPostInvoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuPostInvoice.ItemClick
        PostPurchaseInv()
    End Sub

    Private Sub rmnuPostReceipt_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuPostReceipt.ItemClick
        PostReceipt()
    End Sub

    Private Sub rmnuWriteDown_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuWriteDown.ItemClick
        ' Unlike the other dialogs, the write-down dialog runs before UpdateData, so the form's
        ' edits are saved only after it closes.
        Using dlg As New frmVehicleWriteDown(_stockNo)
            dlg.ShowDialog()
        End Using
        UpdateData()
        PopulateData()
    End Sub

    Private Sub rmnuSplit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuSplit.ItemClick
        Try
            UpdateData()
            Using dlg As New frmVehicleSplit(_stockNo)
                dlg.ShowDialog()
            End Using
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.mnuSplit_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rmnuMerge_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuMerge.ItemClick
        Using vehicleSearchDialog As New Vehicle
            ' Merges this stock record into one the user picks, after confirming. The form stays
            ' open on a "No" answer or a "0" reply. Me.Close after the Using block is reached only
            ' when the merge succeeds.
            Dim stockNoToMergeInto As String = vehicleSearchDialog.ChooseVehicle(False)
            If DorleVo.clsDmsData.DmsMsgbox("Merge this stock record into stock no : " &
                                                stockNoToMergeInto & "?", MsgBoxStyle.YesNo, "Merge Vehicle") = MsgBoxResult.No Then
                Exit Sub
            End If
            dms.CreateRecordOnly("Result") : dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _stockNo
            dms.data("tmp", 2) = stockNoToMergeInto
            dms.data("tmp", 3) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.VEHICLES.MERGE", dms.record("tmp"))
            If dms.data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error:" & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Merge Vehicle")
                Exit Sub
            Else
                clsDmsData.DmsMsgbox("Vehicle Merged to stock no " & dms.data("tmp", 2), MsgBoxStyle.Information, "Merge Vehicle")
            End If
        End Using
        Me.Close()
    End Sub

    Private Sub rmnuCreateWorkshopOrder_ItemClick(sender As Object, e As ItemClickEventArgs)
        CreateWorkshopOrder()
    End Sub

    Private Sub rmnuTransferBranch_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuTransferBranch.ItemClick
        ' Branch transfer is refused while attribute 95 equals 1 as a number.
        If dms.datanumeric("Vehicle", 95) = 1 Then
            clsDmsData.DmsMsgbox("Vehicle must have costs allocated prior to changing Branches!", MsgBoxStyle.Exclamation, "Branch Transfer")
            Exit Sub
        End If

        UpdateData()
        Using dlg As New frmVehicleTransferBranch(dms.record("Vehicle"), _stockNo)
            ' After a confirmed transfer, _stockNo is cleared and VehicleBak is made a copy of
            ' Vehicle before the form closes. This leaves the two records equal.
            If dlg.ShowDialog() = DialogResult.OK Then
                _stockNo = ""
                dms.record("VehicleBak") = dms.record("Vehicle")
                Me.Close()
            End If
        End Using
    End Sub

    Private Sub rmnuDeleteStockRecord_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuDeleteStockRecord.ItemClick
        Try
            ' Sends the full key from attribute 100 and its branch part after the first dot, so
            ' "1234.2" gives "2", along with the user's staff number. A key with no dot throws
            ' when indexed, and the exception is only logged.
            If clsDmsData.DmsMsgbox("Delete Stock Record?", MsgBoxStyle.YesNo, "Stock Record") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("Result")
                dms.data("Result", 1) = dms.data("Vehicle", 100)
                dms.data("Result", 2) = dms.data("Vehicle", 100).Split("."c)(1)
                dms.data("Result", 4) = dmsuser.StaffNo
                ' The form's edits are saved into the Vehicle record before the server deletes the
                ' deal.
                UpdateData()
                dms.record("Result") = dms.CallProg("WIN.VEHICLES.DELETE.DEAL", dms.record("Result"))

                If dms.data("Result", 1) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Delete Stock Record")
                    Exit Sub
                Else

                    ' The form is hidden before Close, so it disappears at once after a successful
                    ' delete.
                    Me.Hide()

                    Me.Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.ViewVehicleStatus.mnuDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rmnuClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuClose.ItemClick, btnCloseDetails.ItemClick, btnCloseDebtors.ItemClick, btnClosePurchase.ItemClick, btnClosePreparation.ItemClick, btnCloseUtilities.ItemClick
        ' Moving focus to another control first lets the control being edited lose focus, so its
        ' leave and validation handling runs before the form closes.
        DmsTextBox5.Focus()
        Me.Close()
    End Sub

    Private Sub rmenuSalesOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmenuSalesOrder.ItemClick
        ViewOrder()
    End Sub

    Private Sub btnChangeLocation_Click(sender As Object, e As EventArgs) Handles btnChangeLocation.Click
        ' Stores the description of the chosen location, not its code, in attribute 48.
        dms.data("Vehicle", 48) = dms.PopupTableSelectorReturningDescription("Location", "VEHICLE.LOCATION")

    End Sub

    Private Sub txtMarginPurchase_DmsUpdated() Handles txtMarginPurchase.DmsUpdated

        ' Only warns, once the vehicle is invoiced (attribute 25 set), that the margin change will
        ' post a VAT adjustment. Nothing is blocked.
        If dms.data("Vehicle", 25) <> "" Then
            clsDmsData.DmsMsgbox("updating the Margin Price will post a VAT adjustment!",
                                  vbInformation, "Margin VAT Adjustment")
        End If

    End Sub

    Private Sub rmnuCancelOrder_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rmnuCancelOrder.ItemClick
        CancelOrder()
    End Sub

    Private Sub btnEnquiries_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEnquiries.ItemClick
        Using dlg As New frmVehicleEnquiriesMade(_stockNo)
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub DmsTextBox2_Enter(sender As Object, e As EventArgs) Handles DmsTextBox2.Enter
        ' Entering this text box runs the spec update button's click handler.
        btnUpdateSpec2.PerformClick()
    End Sub

    Private Sub DmsCheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox26.CheckedChanged
        CheckSpareKey()
    End Sub

    ''' <summary>
    ''' Shows the spare key notes only when value 1 of attribute 211 is "1". In every other case it
    ''' hides them and clears value 2, so notes do not survive the flag being unset.
    ''' </summary>
    Private Sub CheckSpareKey()
        If dms.data("Vehicle", 211, 1) = "1" Then
            lblSpareKeyNotes.Visible = True : txtSpareKeyNotes.Visible = True
        Else
            lblSpareKeyNotes.Visible = False : txtSpareKeyNotes.Visible = False
            dms.data("Vehicle", 211, 2) = ""
        End If
    End Sub

    ''' <summary>
    ''' Reacts to a change of the chassis number (attribute 8) by comparing it with VehicleBak.
    ''' Nothing happens when the backup is empty or the value is unchanged. On confirmation, the
    ''' server rebuilds the service history from the old number to the new one, and success saves
    ''' the form. A failure or a "No" answer puts the old chassis number back.
    ''' </summary>
    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        If dms.data("VehicleBak", 8) <> "" Then
            If dms.data("VehicleBak", 8) = dms.data("Vehicle", 8) Then
                Exit Sub
            End If
            If DorleVo.clsDmsData.DmsMsgbox("Updating the Chassis No will trigger a service history update process." & vbCrLf &
                                                "Continue?", vbYesNo, "Reminder") = vbYes Then
                dms.CreateRecordOnly("rebuidChassisHistory")
                dms.data("rebuidChassisHistory", 1) = dms.data("VehicleBak", 8)
                dms.data("rebuidChassisHistory", 2) = dms.data("Vehicle", 8)
                dms.record("rebuidChassisHistory") = dms.CallProg("WIN.VEHICLE.CHASSIS.CHANGED", dms.record("rebuidChassisHistory"))
                If dms.data("rebuidChassisHistory", 1) = "1" Then
                    UpdateData()
                    DorleVo.clsDmsData.DmsMsgbox("Service history rebuilt successfully.", MsgBoxStyle.OkOnly, "")
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Service history rebuild failed!", MsgBoxStyle.OkOnly, "")
                    dms.data("Vehicle", 8) = dms.data("VehicleBak", 8)
                End If
            Else
                dms.data("Vehicle", 8) = dms.data("VehicleBak", 8)
            End If

        End If
    End Sub

    Private Sub FrmViewVehicleStatus_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' These three service setups run once the form is first displayed rather than while it
        ' loads.
        InitiliazeValuationService()
        InitializeFordServices()
        SetCapVehicleOptionsRetriverService()
    End Sub


End Class
