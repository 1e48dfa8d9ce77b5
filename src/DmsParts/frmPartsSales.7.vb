' Runs the parts sales screen's order, credit and job-card actions. Each action reads and writes
' numbered fields of named records through dms and then calls AddPart to put a line on the
' invoice. Customer orders go out through a dialog and come back through RetrieveOrder, which
' sends the order number to a named program and rebuilds every returned line as a part. Credit
' exchanges and job-card credits both build lines with a negative or credited quantity and share
' the "O-U-R " description prefix. The longer procedures build procLog during the call and write
' it out in Finally, and they log and rethrow any exception so the caller still receives it.
Imports DorleVo
Imports TalvoTia
Imports GalnoTra
Imports PrilaTec
Imports MinoZa
Imports QualaVel
Imports JalriTo
Imports Navigator.Core.Common
Imports DevExpress.XtraEditors

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "Order Part"

    Private Sub OrderPart()

        ' procLog collects entries joined by AM; the Finally block splits it back on AM for
        ' LogMemberEvents, so an error text appended in Catch is logged even though the exception
        ' is rethrown.
        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        Try
            ' A non-empty field 32 on the current detail marks a kit part, and kit parts are
            ' refused before any record is touched.
            If dms.data("PartDetail", 32) <> "" Then
                DmsMsgbox("Unable to Order Kit Parts!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Kit Part!")
                Exit Sub
            End If

            ' Field 35 of the invoice holds the part numbers already ordered on this sale; a
            ' positive locate result means this part number is already there, so a second order
            ' line is refused.
            If dms.locate("PartsInvoice", dms.data("PartDetail", 2), 35, 0) > 0 Then
                DmsMsgbox("Cannot order the same part twice on a single order", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Order Part")
                Exit Sub
            End If

            Dim saleQty As Integer = CInt(dms.data("Part", 3))
            ' The unit price passed to the order dialog comes from Part field 6 in retail (_epos)
            ' mode and from Part field 4 otherwise; exactly one of these two lines runs.
            If _epos Then dms.set_data("PartDetail", 4, 0, 0, dms.data("Part", 6))
            If Not _epos Then dms.set_data("PartDetail", 4, 0, 0, dms.data("Part", 4))
            Dim orderform As New frmCustomerOrder(dms.record("PartDetail"), CStr(saleQty), Epos, dms.record("Part"))

            ' Nothing is written unless the dialog returns OK, so a cancelled order leaves the
            ' invoice and part records as they were, apart from the price copied into PartDetail
            ' field 4 above.
            If orderform.ShowDialog() = DialogResult.OK Then 'order created
                'Update Invoicing Part list so job is not job completed
                Dim no As Integer = dms.Dcount("PartsInvoice", 35) + 1
                ' Using the current count of field 35 plus one as the index appends the order
                ' after any existing entries; for example, with two parts already ordered every
                ' field from 35 to 66 is written at index 3, keeping the fields aligned by
                ' position.
                dms.set_data("PartsInvoice", 35, no, 0, dms.data("PartDetail", 2))      'part no
                dms.set_data("PartsInvoice", 36, no, 0, orderform.Qty)                  'qty
                dms.set_data("PartsInvoice", 37, no, 0, orderform.Supplier)             'supplier
                dms.set_data("PartsInvoice", 38, no, 0, orderform.OrderCategory)        'order code
                dms.set_data("PartsInvoice", 65, no, 0, orderform.SecondCategory)       'second order code
                dms.set_datamr2("PartsInvoice", 39, no, 0, orderform.ExpectedCost)      'estimated cost
                dms.set_data("PartsInvoice", 40, no, 0, orderform.OrderDate)            'order date

                ' Every Chr(253) in the dialog text is replaced with Chr(252) before storing, so
                ' the text written to fields 63 and 66 carries no Chr(253) characters.
                dms.set_data("PartsInvoice", 63, no, 0, orderform.OrderInfo.Replace(Chr(253), Chr(252))) 'order info
                dms.set_data("PartsInvoice", 66, no, 0, orderform.Notes.Replace(Chr(253), Chr(252))) 'order notes
                'Add Deposit to Invoice
                dms.set_data("PartDetail", 7, 0, 0, "DEPOSIT")
                ' The current line is turned into a deposit line: type "DEPOSIT", field 22 set to
                ' "1", and its description prefixed with "DEP ", so a description "BRAKE PAD"
                ' becomes "DEP BRAKE PAD".
                dms.set_data("PartDetail", 22, 0, 0, "1")
                dms.set_data("PartDetail", 3, 0, 0, "DEP " & dms.data("PartDetail", 3))

                If _epos Then
                    dms.set_datamr2("Part", 6, 0, 0, orderform.Deposit)
                    dms.set_datamr2("Part", 4, 0, 0, orderform.Deposit)
                    ' PartDetail field 4 still holds the value copied from Part field 6 before the
                    ' dialog, and this removes the rate in field 6 from it; with 120 and a rate of
                    ' 20 the result is 120*100/(100+20) = 100.
                    dms.set_datanumeric("PartDetail", 4, 0, 0, New Decimal(dms.datanumeric("PartDetail", 4) * 100) / (New Decimal(100) + CDec(dms.data("PartDetail", 6))))
                End If

                If Not _epos Then
                    dms.set_datamr2("Part", 4, 0, 0, orderform.Deposit)
                    ' In non-retail mode the deposit is the figure before the rate, and field 6 is
                    ' derived by adding the rate; a deposit of 50 at a rate of 20 gives
                    ' 50*(100+20)/100 = 60.
                    dms.set_datanumeric("Part", 6, 0, 0, (New Decimal(dms.datanumeric("Part", 4)) * (New Decimal(100) + CDec(dms.data("PartDetail", 6)))) / New Decimal(100))
                End If

                ' AddPart adds the deposit line built above; the mail-order and receipt buttons
                ' are then disabled while this sale holds an ordered part.
                AddPart()
                BtnMailOrder.Enabled = False
                BtnCompleteReceipt2.Enabled = False
            End If
            ' The dialog is disposed only on the normal path; if an exception is thrown the Catch
            ' block rethrows before reaching this line.
            orderform.Dispose()
            orderform = Nothing

        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try
    End Sub

#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DmsMsgbox("Cancel Sale?", MsgBoxStyle.YesNo, "Cancel Sale") = MsgBoxResult.Yes Then
            ResetScreen()
        End If
    End Sub

    Private Sub mnuViewCustomerOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        viewOrders()
    End Sub

    Private Sub viewOrders()

        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        Dim frm As New frmViewCustomerOrders

        ' The list dialog is told whether the screen is in retail mode before it is shown.
        frm.Retail = _epos
        Try
            If frm.ShowDialog = DialogResult.OK Then 'Customer Order Selected
                'If order being retrieved to be cancelled
                If frm.CancelOrder Then
                    ' Passing 1 asks RetrieveOrder to bring the order in for cancellation, and the
                    ' cancellation flag is set only after RetrieveOrder returns without throwing.
                    RetrieveOrder(frm.OrderNo, 1)
                    _ActiveOrderCancellation = True
                Else
                    RetrieveOrder(frm.OrderNo)
                End If
            End If
            frm.Dispose()
            frm = Nothing

        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try
    End Sub

    ''' <summary>
    ''' Retrieve Order from Order File
    ''' </summary>
    ''' <param name="OrderNo"></param>
    ''' <param name="CancelOrder"></param>
    ''' <remarks></remarks>
    Public Sub RetrieveOrder(OrderNo As String, Optional CancelOrder As Integer = 0)

        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        'Modification to allow order numbers to be entered, Compare to a special orders / order list ref
        Try
            ' The Order record is used first as the request (order number, branch and cancel flag
            ' in fields 1 to 3) and is then overwritten with the reply returned by CallProg.
            dms.CreateRecordOnly("Order")
            dms.set_data("Order", 1, 0, 0, OrderNo)
            dms.set_data("Order", 2, 0, 0, dmsUser.BranchNo)
            'To indicate that order to be cancelled being brought in
            dms.set_datanumeric("Order", 3, 0, 0, CancelOrder)
            WriteDiagnostics("Getting order via WIN.PARTS.RECALL.ORDER - orderno=" & OrderNo)
            dms.set_record("Order", dms.CallProg("WIN.PARTS.RECALL.ORDER", dms.record("Order")))

            ' After the call, field 1 equal to "1" means the recall succeeded and field 2 then
            ' holds one value per order line; any other result leaves field 2 holding the message
            ' shown in the Else branch.
            If dms.data("Order", 1) = "1" Then
                For i As Integer = 1 To dms.Dcount("Order", 2)
                    ' Part and PartDetail are reset for each order line so that no value from the
                    ' previous line carries into the next AddPart call.
                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetail")
                    dms.set_data("Part", 1, 0, 0, dms.data("Order", 2, i, 0))
                    dms.set_data("PartDetail", 3, 0, 0, dms.data("Order", 6, i, 0))
                    dms.set_data("Part", 3, 0, 0, dms.data("Order", 3, i, 0))
                    dms.set_data("PartDetail", 4, 0, 0, dms.data("Order", 8, i, 0))
                    dms.set_data("Part", 4, 0, 0, dms.data("Order", 4, i, 0))
                    dms.set_data("Part", 5, 0, 0, dms.data("Order", 5, i, 0))
                    dms.set_data("Part", 6, 0, 0, dms.data("Order", 16, i, 0))
                    ' An empty Part field 5 is stored as "NONE" instead of being left blank.
                    If dms.data("Part", 5) = "" Then dms.set_data("Part", 5, 0, 0, "NONE")
                    dms.set_data("PartDetail", 7, 0, 0, dms.data("Order", 7, i, 0))
                    dms.set_data("PartDetail", 6, 0, 0, dms.data("Order", 9, i, 0))
                    dms.set_data("PartDetail", 1, 0, 0, "1")
                    dms.set_data("PartDetail", 20, 0, 0, dms.data("Order", 14, i, 0))
                    ' The line quantity from Order field 3 is written both to Part field 3 and to
                    ' PartDetail field 11.
                    dms.set_data("PartDetail", 11, 0, 0, dms.data("Order", 3, i, 0))
                    AddPart()
                Next

                ' The invoice type is set only after every line has been added, and the customer
                ' fields are written after that.
                setInvoiceType(dms.data("Order", 10))

                ' Order field 11 keeps the first three customer values as sub-values of its first
                ' value; they are copied into values 1 to 3 of invoice field 25.
                dms.set_data("PartsInvoice", 25, 1, 0, dms.data("Order", 11, 1, 1))
                dms.set_data("PartsInvoice", 25, 2, 0, dms.data("Order", 11, 1, 2))
                dms.set_data("PartsInvoice", 25, 3, 0, dms.data("Order", 11, 1, 3))

                dms.set_data("PartsInvoice", 26, 0, 0, dms.data("Order", 12, 0, 0))
                dms.set_data("PartsInvoice", 27, 0, 0, dms.data("Order", 13, 0, 0))
                dms.set_data("PartsInvoice", 28, 0, 0, dms.data("Order", 17, 0, 0))

                ' Invoice field 49 is written only when the order has something in field 15, so an
                ' empty field 15 leaves field 49 as it was.
                If dms.data("Order", 15) <> "" Then
                    dms.set_data("PartsInvoice", 49, -1, 0, dms.data("Order", 15, 0, 0))
                End If

            Else
                DmsMsgbox("Error: " & dms.data("Order", 2), MsgBoxStyle.Exclamation, "Recall Order")
            End If
        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try
    End Sub

#Region "Add Parts To Invoice From Job Card"

    Private Sub setJob(ByVal JobNo As String)
        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        Try
            WriteDiagnostics("Setting Job - JobNo=" & JobNo)
            ' The job number is stored in _jobNo as passed in, and the row dialog in
            ' tablePartsOnJob_RowSelected later reads it from there.
            _jobNo = JobNo
            dms.CreateRecordOnly("Jobcard")
            dms.set_data("Jobcard", 1, 0, 0, JobNo)
            dms.set_data("Part", 8, 0, 0, JobNo)
            ' A job number whose first character is "." gets the branch appended; for example
            ' ".4512" on branch 3 becomes ".4512.3". Part field 8 and invoice field 26 keep the
            ' job number as passed in.
            If dms.data("Jobcard", 1).IndexOf(".") = 0 Then
                dms.set_data("Jobcard", 1, 0, 0, dms.data("Jobcard", 1) & "." & dmsUser.BranchNo)
            End If
            dms.set_data("PartsInvoice", 26, 0, 0, JobNo)
            ' The job card is loaded by replacing the record with the program's reply, and invoice
            ' field 25 value 1 is then taken from field 1 of the returned job card.
            dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("Jobcard")))
            dms.set_data("PartsInvoice", 25, 1, 0, dms.data("Jobcard", 1))

            ' DmsTextBox5 can be edited only when job card field 131 holds a value; its update
            ' handler sends that field back.
            If dms.data("Jobcard", 131) = "" Then
                DmsTextBox5.Enabled = False
            Else
                DmsTextBox5.Enabled = True
            End If

            Dim tableCount = dms.Dcount("JobCard", 56)

            With TablePartsOnJob
                .ClearTable()
                .Cols = 5
                .ColHeaderDesc(1) = "Part No"
                .ColHeaderDesc(2) = "Description"
                .ColHeaderDesc(3) = "Qty"
                .ColHeaderDesc(4) = "Retail"
                .ColHeaderDesc(5) = "Selling Price"

                .ColWidth(1) = 100
                .ColWidth(2) = 150
                .ColWidth(3) = 80
                .ColWidth(4) = 80
                .resizeTable()

                ' Job card fields 56 to 60 hold one value per part, and the values are placed in
                ' column order: part number (56), description (58), quantity (57), retail (60) and
                ' selling price (59).
                For i As Integer = 1 To tableCount
                    TablePartsOnJob.AddRow _
                        (New String() {dms.data("Jobcard", 56, i, 0), dms.data("Jobcard", 58, i, 0), dms.data("Jobcard", 57, i, 0), dms.datamr2("Jobcard", 60, i, 0), dms.datamr2("Jobcard", 59, i, 0)}, False)
                Next
            End With

            ' Any earlier job list is disposed before a new one is built and sized against
            ' TabJobcard, so each call to setJob leaves only the newest list bound to dms.
            If Not IsNothing(_jl) Then _jl.Dispose()
            _jl = New DmsJobList With _
            {
                .DmsDataControl = dms,
                .Top = 80,
                .Height = TabJobcard.Height - 130,
                .Width = TabJobcard.Width - 50,
                .Left = 25,
                .TechniciansOnly = True,
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right,
                .RecordName = "JobCard"
            }
            TabJobcard.Controls.Add(_jl)
            TabControl1.TabPages.Add(TabJobcard)
            TabControl1.TabPages.Add(TabServiceHistory)

            PopulateServiceHistory()

            ' When _isVhcPartPricing is set, the job card tab is not selected and the parts-on-job
            ' tab is not added.
            If _isVhcPartPricing = False Then
                TabControl1.SelectedTabPage = TabJobcard
                TabControl1.TabPages.Add(TabPartsOnJob)
            End If

            dms.RefreshControls()
        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try

    End Sub

    Private Sub mnuCreateSpecialOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SpecialOrder()
    End Sub

    Private Sub SpecialOrder()
        Using frm As New frmCreateSpecialOrder
            frm.ShowDialog()
        End Using
    End Sub

#End Region

    Private Sub mnuCreditExchange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreditExchangeUnit()
    End Sub

    Private Sub CreditExchangeUnit()
        ' Before the dialog opens, Part field 3 is set to a quantity of -1 and field 7 to "1", so
        ' the dialog starts from a credit line.
        dms.set_data("Part", 3, 0, 0, "-1")
        dms.set_data("Part", 7, 0, 0, "1")
        Dim form As New frmCreditNoteRef(dms.record("Part"))
        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        Try
            If form.ShowDialog() = DialogResult.OK Then
                ' On OK the Part and PartDetail records are replaced wholesale by the ones the
                ' dialog returns, and the steps below adjust that copy.
                dms.set_record("Part", form.PartRecord)
                dms.set_record("PartDetail", form.PartDetailRecord)

                If form.CustomerId <> "" Then dms.set_data("PartsInvoice", 25, 1, 0, form.CustomerId)
                If form.CustomerType <> "" Then dms.set_data("PartsInvoice", 25, 2, 0, form.CustomerType)
                If form.SaleType <> "" Then setInvoiceType(form.SaleType)
                If Not String.IsNullOrWhiteSpace(form.Price) Then dms.set_data("Part", 4, 0, 0, form.Price)
                If form.InvoiceNo <> "" Then dms.set_data("Part", 5, 0, 0, form.InvoiceNo) 'Original Invoice No.
                ' A job number takes precedence over the invoice number, because Part field 5 is
                ' then overwritten with "J" followed by the job number.
                If form.JobNo <> "" Then
                    dms.set_data("PartsInvoice", 26, 0, 0, form.JobNo)
                    dms.set_data("Part", 5, 0, 0, "J" & form.JobNo) 'Original Invoice No.
                End If

                If form.HandlingCharge <> "" Then
                    ' The exchange line is saved into tmpPart and tmpPartDetail so that a separate
                    ' handling-charge line can be built in the same records, added with AddPart,
                    ' and the exchange line then restored. As a result the handling charge goes on
                    ' the invoice before the exchange line.
                    dms.CreateRecordOnly("tmpPart")
                    dms.CreateRecordOnly("tmpPartDetail")
                    dms.record("tmpPart").StringVal = dms.record("Part").StringVal
                    dms.record("tmpPartDetail").StringVal = dms.record("PartDetail").StringVal
                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetail")

                    dms.set_data("Part", 1, 0, 0, "HANDLE CHARGE")
                    dms.set_data("PartDetail", 3, 0, 0, "HANDLING CHARGE")

                    dms.set_data("Part", 3, 0, 0, "1")
                    If Not _epos Then
                        dms.set_data("PartDetail", 4, 0, 0, form.HandlingCharge)
                        dms.set_data("Part", 4, 0, 0, form.HandlingCharge)
                    Else
                        dms.set_data("Part", 6, 0, 0, form.HandlingCharge)
                    End If


                    dms.set_data("Part", 5, 0, 0, "")
                    dms.set_data("PartDetail", 7, 0, 0, "HANDLE")
                    ' The standard rate parameter is multiplied by 100 before being stored, so a
                    ' parameter of 0.2 is stored as 20.
                    dms.set_data("PartDetail", 6, 0, 0, dmsUser.Parameter("StandardVatRate") * 100)
                    dms.set_data("PartDetail", 1, 0, 0, "1")
                    dms.set_data("PartDetail", 22, 0, 0, "1")
                    AddPart()
                    dms.record("Part").StringVal = dms.record("tmpPart").StringVal
                    dms.record("PartDetail").StringVal = dms.record("tmpPartDetail").StringVal
                End If


                If form.AccountNo <> "" Then dms.set_data("PartsInvoice", 25, 3, 0, form.AccountNo)


                ' The "O-U-R " prefix is added to the part description and copied into the detail
                ' description. CheckIfOldUnitIsReturnedCreditFromJob matches the same prefix on
                ' job table rows.
                dms.set_data("Part", 2, 0, 0, "O-U-R " & dms.data("Part", 2))
                dms.set_data("PartDetail", 3, 0, 0, dms.data("Part", 2))
                dms.set_data("PartDetail", 7, 0, 0, "EXCHANGE")

                ' A positive PartDetail field 20 selects the dialog price for Part field 4. In
                ' retail mode it also marks the sale as an epos credit note and copies field 20
                ' into Part field 6.
                If dms.datamr2("PartDetail", 20, 0, 0) > 0 Then
                    dms.set_data("Part", 4, 0, 0, form.Price)
                    If _epos Then
                        _eposCreditNote = True
                        dms.set_data("Part", 6, 0, 0, dms.data("PartDetail", 20, 0, 0))
                    End If
                End If


                ' Field 20 is cleared only after being read above, and PartDetail field 4 is then
                ' synced with whatever Part field 4 ended up holding.
                dms.set_data("PartDetail", 20, 0, 0, 0)
                dms.set_data("PartDetail", 4, 0, 0, dms.data("Part", 4))
                If dms.data("Part", 5) = "" Then dms.set_data("Part", 5, 0, 0, "UNKNOWN")
                ' _credEx is True only for the duration of this AddPart call, so AddPart can tell
                ' a credit exchange line apart from a normal sale.
                _credEx = True
                AddPart()
                _credEx = False
            End If
            form.Dispose()
        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try
    End Sub

    Private Sub mnuVanDeliverySheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintVanSheets()
    End Sub

    Private Sub PrintVanSheets()
        Using vanSheet As New frmVanDeliverySheet
            vanSheet.ShowDialog()
        End Using
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

        Dim pressedButtonTag As Object = e.Button.Tag

        ' The button tag is compared as a string; tag "4", or any value not listed, does nothing.
        Select Case pressedButtonTag
            Case "0"
                SpecialOrder()
            Case "1"
                viewOrders()
            Case "2"
                CreditExchangeUnit()
            Case "3"
                PrintVanSheets()
            Case "5"
                Me.Close()
            Case "6"
                Logout(False)
            Case "7"
                ReverseInvoice()
        End Select

    End Sub

    Private Sub mnuSaleVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CompleteVehicleSale()
    End Sub

    Private Sub mnuLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        partSalesLogout()
    End Sub

    Private Sub partSalesLogout()
        Dim userId As String = dmsUser.StaffNo
        Dim branchNo As String = dmsUser.BranchNo

        dmsUser.Logout(True, False)
        ' The empty loop keeps calling Login with the same staff and branch numbers until it
        ' returns True, so the form closes only after a successful login.
        Do
        Loop Until dmsUser.Login(userId, branchNo, True)

        Me.Close()
    End Sub

    Private Sub ReverseInvoice()
        Dim PROCNAME As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim procLog As String = "Enter " & PROCNAME & "()"

        Try

            Dim frm As New frmPartsReverseInvoice

            If frm.ShowDialog() = DialogResult.OK Then
                ' The reversed invoice replaces the whole PartsInvoice record; the table is
                ' rebuilt from it before the invoice type is set from field 24.
                dms.set_record("PartsInvoice", frm.Invoice)
                ReloadTableFromInvoice()
                setInvoiceType(dms.data("PartsInvoice", 24))
            End If

            frm.Dispose()
            frm = Nothing

        Catch ex As Exception
            'Add any error handling code here
            procLog &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & PROCNAME, procLog.Split(AM))
            WriteDiagnostics("in " & PROCNAME)
        End Try
    End Sub

    Private Sub tablePartsOnJob_RowSelected(ByVal RowNo As Integer) Handles TablePartsOnJob.RowSelected
        Dim frm As New frmJobPartsLine(_jobNo, CStr(RowNo), True)
        frm.ShowDialog()
        If frm.CreditClicked Then
            ' A credit reloads the part from column 1 of the selected row and then negates the
            ' row's quantity; a row quantity of 3 becomes -3.
            dms.set_data("Part", 1, 0, 0, TablePartsOnJob.data(RowNo, 1, 1))
            LoadPart(False)
            dms.set_data("Part", 3, 0, 0, TablePartsOnJob.data(RowNo, 3, 1) * -1)
            ' The old-unit check runs only for lines with a non-zero field 20 that are not deposit
            ' lines.
            If dms.datanumeric("PartDetail", 20) <> 0 And dms.data("PartDetail", 7) <> "DEPOSIT" Then
                CheckIfOldUnitIsReturnedCreditFromJob(TablePartsOnJob.data(RowNo, 2, 1))
            End If

            _partCreditedFromJob = True
            ' AddPart runs only when the negated quantity is below zero, so a row with quantity 0
            ' adds no line, although the row is still deleted.
            If dms.data("Part", 3) < 0 Then AddPart()
            TablePartsOnJob.DeleteRow(RowNo)
        Else
            ' Without a credit, only the selling price column of the row is updated from the
            ' dialog.
            TablePartsOnJob.set_data(RowNo, 5, 1, frm.PartsPrice)
        End If
        ' Both flags are cleared on either path, so they hold only while this row is being
        ' handled.
        _oldUnitToBeReturnedFromJob = False
        _partCreditedFromJob = False
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Scans every row of the job table for a description equal to "O-U-R " plus partText, and sets
    ''' the flag when any row matches. There is no early exit, and the flag is reset to False first.
    ''' </summary>
    Private Sub CheckIfOldUnitIsReturnedCreditFromJob(partText As String)
        _oldUnitToBeReturnedFromJob = False
        Dim numberOfParts As Integer = TablePartsOnJob.RowCount

        For counter As Integer = 1 To numberOfParts
            Dim oldUnitText As String = "O-U-R " & partText
            If TablePartsOnJob.data(counter, 2, 1) = oldUnitText Then
                _oldUnitToBeReturnedFromJob = True
            End If
        Next

    End Sub

    Private Sub btnVrmLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVrmLookup.Click

        _hpi.DescriptiveCheck(dms.data("Vrm", 1), False, True)
        dms.CreateRecordOnly("VrmRecord")
        ' The temporary record keys are built from "tmp" plus the machine name, so each
        ' workstation uses its own key.
        dms.set_record("VrmRecord", _hpi.BuildCustomerRecord("tmp" & Environment.MachineName))

        dms.createrecord("VrmTemp", "CUSTOMERS.VEHICLES", "tmp" & Environment.MachineName, clsDmsData.ReadAction.DMSINSERT)

        Try
            ' Any failure while deleting the temporary vehicle record is ignored, and the controls
            ' are refreshed either way.
            dms.DeleteRecord("VrmTemp")
        Catch
        End Try

        dms.RefreshControls()

    End Sub


    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        PartChanged()
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated

        ' Job card fields 47 and 131 are sent to the prepick box update program, and its reply is
        ' not used.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, dms.data("Jobcard", 47))
        dms.set_data("tmp", 2, 0, 0, dms.data("Jobcard", 131))
        dms.CallProg("WIN.WORKS.UPDATE.PREPICK.BOX", dms.record("tmp"))

    End Sub

    Private Sub frmKits_KitSelected(ByVal KitNo As String) Handles FrmKits.KitSelected
        ' The selected kit is added with a quantity of 1, and the invoice tab is then brought to
        ' the front.
        AddKit(KitNo, 1, "")
        TabControl1.SelectedTabPage = TabInvoice
    End Sub


End Class
