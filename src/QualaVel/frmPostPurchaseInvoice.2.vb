' Builds and posts a purchase invoice against a stock vehicle. The form works on two shared `dms`
' records: "Vehicle" supplies expected and already-posted costs, and "Data" holds the invoice
' header and the allocations. PopulateData turns the vehicle costs into the editable `dsVehicle`
' grid, and AutoAllocate can fill its "To Post" column. On posting, updateVehicleData copies the
' grid back into "Data", the header fields are validated, and amountToAllocate must come to zero.
' "Data" is then flattened into a parameter record and sent to the posting program, which may ask
' for confirmation and be called again.
Imports DevExpress.XtraEditors
Imports DorleVo

Partial Public Class frmPostPurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ' =======================================================================================
    ' PopulateData:
    ' =======================================================================================
    Private Sub PopulateData()
        ' Rebuilds the option list and the cost grid from the current "Vehicle" record, so it runs
        ' again after a reprice to pick up the reloaded values.
        Try
            Dim vehicleCount As Integer
            Dim optionCounter As Integer
            ' Clear Report
            rptVehicle.DataSource = Nothing
            ' Detaching the grid first lets `dsVehicle` be replaced below without the grid still
            ' bound to the old view.
            rptVehicle.DataMember = Nothing
            ' The option list gets one row for each value held in Vehicle field 60.
            vehicleCount = dms.Dcount("Vehicle", 60)
            With tblOptions
                ' Set Up Table
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Dealer Option"
                .ColWidth(1) = tblOptions.Width - 5
                ' For all  Options
                For optionCounter = 1 To vehicleCount
                    .AddRow({dms.data("Vehicle", 60, optionCounter)})
                Next
            End With

            ' =======================================================================================
            ' Now Populate Invoice Values
            ' =======================================================================================
            Dim dt As DataTable = New DataTable
            Dim dr As DataRow
            dsVehicle = New DataSet
            ' The table is created inside the new `dsVehicle` because updateVehicleData and
            ' AutoAllocate later find it there by the name "Vehicle".
            dt = dsVehicle.Tables.Add
            dt.TableName = "Vehicle"
            ' CREATE COLUMNS
            dt.Columns.Add("Line", GetType(String))
            dt.Columns.Add("SubLine", GetType(String))
            dt.Columns.Add("Description", GetType(String))
            dt.Columns.Add("Expected Cost", GetType(Decimal))
            dt.Columns.Add("Posted", GetType(Decimal))
            dt.Columns.Add("To Post", GetType(Decimal))
            ' VEHICLE'
            dr = dt.NewRow
            dr.Item("Line") = "1"
            dr.Item("Description") = "Vehicle"
            dr.Item("Expected Cost") = dms.datamr2("Vehicle", 51)
            dr.Item("Posted") = dms.datamr2("Vehicle", 52)
            ' Every grid row starts with "To Post" at 0, so any nonzero value in that column was
            ' entered or auto-allocated after loading.
            dr.Item("To Post") = "0"
            dt.Rows.Add(dr)
            ' OPTIONS'
            vehicleCount = dms.Dcount("Vehicle", 3)
            For optionCounter = 1 To vehicleCount
                dr = dt.NewRow
                dr.Item("Line") = "2"
                dr.Item("SubLine") = optionCounter
                dr.Item("Description") = dms.data("Vehicle", 3, optionCounter)
                dr.Item("Expected Cost") = dms.datamr2("Vehicle", 53, optionCounter)
                dr.Item("Posted") = dms.datamr2("Vehicle", 54, optionCounter)
                dr.Item("To Post") = "0"
                dt.Rows.Add(dr)
            Next
            ' DELIVERY'
            dr = dt.NewRow
            ' Rows are added in the order 1, 2…, 4, 5, so the Additional Costs row is always last,
            ' and AutoAllocate relies on that.
            dr.Item("Line") = "4"
            dr.Item("Description") = "Delivery"
            dr.Item("Expected Cost") = dms.datamr2("Vehicle", 55)
            dr.Item("Posted") = dms.datamr2("Vehicle", 56)
            dr.Item("To Post") = "0"
            dt.Rows.Add(dr)
            ' ADDITIONAL COSTS'
            dr = dt.NewRow
            dr.Item("Line") = "5"
            dr.Item("Description") = "Additional Costs"
            ' Unlike the other rows, the expected additional cost is the total of Vehicle field 58
            ' divided by 100.
            dr.Item("Expected Cost") = dms.sumdata("Vehicle", 58) / 100
            dr.Item("Posted") = dms.datamr2("Vehicle", 59)
            dr.Item("To Post") = "0"
            dt.Rows.Add(dr)
            ' POPULATE INVOICE'
            dvVehicle = dsVehicle.Tables("Vehicle").DefaultView
            rptVehicle.DataSource = dvVehicle
            rptVehicle.DataMember = "Vehicle"
            ' Columns 0 and 1 are Line and SubLine; they stay in the data for updateVehicleData
            ' but are hidden from the user.
            rptVehicle.Splits(0).DisplayColumns(0).Visible = False
            rptVehicle.Splits(0).DisplayColumns(1).Visible = False

            ' IF THE VEHICLE IS PAID THEN DON'T ALLOW REPRICE & STOCK PLAN
            If dms.datanumeric("Vehicle", 41) = 1 Or dms.datanumeric("Vehicle", 43) = 1 Then
                btnReprice.Enabled = False
            Else
                btnReprice.Enabled = True
            End If
            If dms.data("Vehicle", 29) <> "" Then
                lblClosedDeal.Visible = True
            Else
                lblClosedDeal.Visible = False
            End If
        Catch ex As Exception
            ' Any failure is only logged, so the grid can be left partly built or still unbound.
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.PopulateData() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmPostPurchaseInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' When Vehicle field 4 contains "New", both margin controls are hidden; otherwise the
            ' margin can be edited only while Vehicle field 25 is blank.
            If dms.data("Vehicle", 4).IndexOf("New") <> -1 Then
                lblMargin.Visible = False
                txtNargin.Visible = False
            Else
                lblMargin.Visible = True
                txtNargin.Visible = True
                If dms.data("Vehicle", 25) = "" Then
                    txtNargin.Enabled = True
                Else
                    txtNargin.Enabled = False
                End If
            End If

            dms.RefreshControls()
            ' If an invoice number is already present in Data field 3, focus moves straight to the
            ' Post button.
            If dms.data("Data", 3) <> "" Then btnPost.Focus()
            txtVat.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.frmPostPurchaseInvoice_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            ' Validation runs in a fixed order and stops at the first failure, so only one message
            ' is shown per click.
            CheckInvoicePostedAlready()
            If _InvalidInvoice Then
                clsDmsData.DmsMsgbox("Please enter a invoice ID that hasnt been posted!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            If dms.data("Data", 2) = "" Then
                clsDmsData.DmsMsgbox("No Supplier Entered!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            If dms.data("Data", 3) = "" And dms.data("Data", 4) = "" Then
                clsDmsData.DmsMsgbox("Either an invoice or delivery note no must be entered!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            If dms.data("Data", 6) = "" Then
                clsDmsData.DmsMsgbox("No Invoice Value Entered!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            ' VAT is required only when an invoice number is present, which matches
            ' txtInvNo_DmsUpdated clearing Data field 7 when there is no invoice number.
            If dms.data("Data", 7) = "" And dms.data("Data", 3) <> "" Then
                clsDmsData.DmsMsgbox("No VAT Value Entered!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            If dms.data("Data", 5) = "" Then
                clsDmsData.DmsMsgbox("No Date Entered!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If
            ' =======================================================================================
            ' Update Data Record With Costs
            ' =======================================================================================
            updateVehicleData()

            ' =======================================================================================
            ' Check Vehicle Is Fully Allocated
            ' =======================================================================================
            If amountToAllocate Then
                clsDmsData.DmsMsgbox("Invoice not fully allocated!", MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                Exit Sub
            End If

            ' If Data 11.1 is positive and differs from Vehicle field 51, the user is asked, and a
            ' Yes copies it into Data field 33 so it is posted with the invoice.
            If dms.data("Vehicle", 93) <> "0" Then
                If dms.datanumeric("Data", 11, 1) > 0.0 Then
                    If dms.datanumeric("Data", 11, 1) <> dms.datanumeric("Vehicle", 51) Then
                        If clsDmsData.DmsMsgbox("The Margin Price has been changed, do you want to update the vehicle?", MsgBoxStyle.YesNo, "Update Vehicle") = MsgBoxResult.Yes Then
                            dms.data("Data", 33) = dms.data("Data", 11, 1)
                        End If
                    End If
                End If
            End If

            '===================================
            ' CREATE PARAMETER RECORD
            '===================================
            dms.CreateRecord("Data2", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            ' The parameter record is a copy of "Data" with subvalue marks replaced by value
            ' marks, so multi-level allocations arrive as one flatter list.
            dms.record("Data2").StringVal = dms.record("Data").StringVal.Replace(clsDmsData.SVM, clsDmsData.VM)
            ' The supplier code is sent with the company number in front of it, the same key
            ' DmsAccountList1_AccountSelected uses to read the ledger.
            dms.data("Data2", 2) = dmsuser.CompanyNo & dms.data("Data", 2)
            dms.data("Data2", 21) = dmsuser.StaffNo
            '===================================
            ' CALL PROGRAM
            '===================================
            dms.CreateRecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            ' Result field 1 controls the loop: "0" is an error and stops, "2" is a warning that,
            ' if confirmed, sets Data2 field 16 to "1" and calls again; any other value means
            ' posting is finished.
            Do
                dms.record("Result") = dms.CallProg("WIN.VEHICLES.POST.COSTS", dms.record("Data2"))
                If dms.data("Result", 1) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Post Purchase Invoice")
                    Exit Sub
                ElseIf dms.data("Result", 1) = "2" Then
                    If clsDmsData.DmsMsgbox(dms.data("Result", 2) & vbCrLf & "Post Invoice?", MsgBoxStyle.YesNo, "Post Purchase Invoice") = MsgBoxResult.Yes Then
                        dms.data("Data2", 16) = "1"
                    Else
                        Exit Do
                    End If
                Else
                    Exit Do
                End If
            Loop
            ' The self-billing dialog opens only after a successful post; leaving the loop because
            ' a warning was refused skips the error exit and also reaches here and closes the
            ' form.
            If chkSelfBilling.Checked Then
                With New frmVehicleSelfBillingInvoice(_StockNo)
                    .ShowDialog()
                    Try : .Dispose() : Catch : End Try
                End With
            End If
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnPost_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the allocated total minus the net invoice value. Example: Data 6 = 1200, Data 7 =
    ''' 200 and allocations of 1000 across fields 11–14 and 22 give 1000 − (1200 − 200) = 0, which
    ''' is fully allocated.
    ''' </summary>
    Private ReadOnly Property amountToAllocate() As Double
        Get
            Return dms.sumdata("Data", 11) + dms.sumdata("Data", 12) + dms.sumdata("Data", 13) + dms.sumdata("Data", 14) - (dms.datanumeric("Data", 6) - dms.datanumeric("Data", 7)) + dms.sumdata("Data", 22)
        End Get
    End Property

    ''' <summary>
    ''' Writes the grid's "To Post" values back into "Data", keyed by each row's Line, replacing
    ''' whatever updateVehicleData wrote before.
    ''' </summary>
    Private Sub updateVehicleData()
        Dim dr As DataRow
        Dim dt As DataTable
        Dim index As Integer
        Dim j As Integer
        Try
            dt = dsVehicle.Tables("Vehicle")
            dms.data("Data", 10, 1) = ""    ' ADDITION COST GROUP FLAG
            dms.data("Data", 11, 1) = ""    ' NETT MARGIN
            dms.data("Data", 12, 1) = ""    ' OPTIONS COST
            dms.data("Data", 13, 1) = ""    ' DELIVERY COST
            dms.data("Data", 14, 1) = ""    ' X & Y CODES
            For Each dr In dt.Rows
                ' IF ANY ROWS HAVE BEEN ALLOCATED THEN ADDITION COST GROUP FLAG
                If dr.Item("To Post") <> "0" Then dms.data("Data", 10, 1) = "1"
                Select Case dr.Item("Line")
                    Case "1"
                        dms.datamr2("Data", 11, 1) = dr.Item("To Post")
                    Case "2"
                        ' Single-cost lines overwrite position 1, while the repeated option rows
                        ' write through position −1 of their field.
                        dms.datamr2("Data", 12, 1, -1) = dr.Item("To Post")
                    Case "3"
                        dms.datamr2("Data", 14, 1, -1) = dr.Item("To Post")
                    Case "4"
                        dms.datamr2("Data", 13, 1) = dr.Item("To Post")
                    Case "5"
                        dms.datamr2("Data", 22, 1) = dr.Item("To Post")
                End Select
            Next
            ' Stamps each subvalue of Data field 11 with its own value number in field 10.
            ' Example: two values holding 1 and 3 subvalues give field 10 = (1),(2,2,2).
            For index = dms.Dcount("Data", 11) To 1 Step -1
                For j = 1 To dms.Dcount("Data", 11, index)
                    dms.data("Data", 10, index, j) = index
                Next
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.updateVehicleData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblOptions_RowClick(RowNo As Integer) Handles tblOptions.RowClick
        Try
            ' Points the option detail controls at the clicked row's value position; the To Post
            ' box uses a subvalue position instead.
            txtOptEstCost.Vmc = RowNo
            txtOptionDesc.Vmc = RowNo
            txtOptPostToDate.Vmc = RowNo
            txtOptToPost.Svmc = RowNo
            ' The row number is also stored in Data field 17, value 2, at that row's position,
            ' before the controls are refreshed.
            dms.data("Data", 17, 2, RowNo) = RowNo
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.tblOptions_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAutoAllocateVehicle_Click(sender As Object, e As EventArgs) Handles btnAutoAllocateVehicle.Click
        Try
            AutoAllocate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnAutoAllocateVehicle_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub AutoAllocate()
        Try
            Dim newAmount As Double
            Dim amount As Double
            newAmount = -amountToAllocate()
            Dim dr As DataRow
            Dim dt As DataTable
            dt = dsVehicle.Tables("Vehicle")
            For Each dr In dt.Rows
                If dr.Item("Line") = "5" Then
                    dr.Item("To Post") = Format(newAmount / 100, "0.00")
                Else
                    Try
                        ' If the expected or posted cell cannot be subtracted (for example an
                        ' empty cell), that row is allocated 0 and nothing is taken off the
                        ' remainder.
                        amount = dr.Item("Expected Cost") - dr.Item("Posted")
                    Catch
                        amount = 0
                    End Try
                    dr.Item("To Post") = Format(amount, "0.00")
                    newAmount = newAmount - amount * 100
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.AutoAllocate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtInvNo_DmsUpdated() Handles txtInvNo.DmsUpdated
        Try
            ' An invoice number means the value entered includes VAT; with no invoice number, VAT
            ' is disabled and Data field 7 is blanked so the btnPost_Click VAT check does not
            ' apply.
            If dms.data("Data", 3) <> "" Then
                lblInvoiceNote.Text = "(including V.A.T)"
                txtVat.Enabled = True
            Else
                lblInvoiceNote.Text = "(excluding V.A.T)"
                txtVat.Enabled = False
                dms.data("Data", 7) = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtInvNo_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtDate_DmsUpdated() Handles txtDate.DmsUpdated
        Try

            Dim previousYearDate As String

            ' The nominal-date display is reset on each change and shown again only when the date
            ' falls before the period boundary below.
            txtInvoiceDate.Visible = False
            DmsLabel3.Visible = False
            dms.data("Data", 32) = Nothing
            Label4.Text = "Date"
            '===================================
            ' LOG BACK POSTED ACCOUNTS
            '===================================
            dms.CreateRecordOnly("BackPostingLog")
            dms.data("BackPostingLog", 3) = dmsuser.StaffNo
            dms.data("BackPostingLog", 5) = "Posting An Invoice"
            ' Accounting period dates are read once and cached per company; value 20 is used as
            ' the cut-off date.
            dms.CreateRecord("AccountDates", "PARAMETERS", "ACCOUNTING.PERIOD.DATES." & dmsuser.CompanyNo, clsDmsData.ReadAction.ReadandCache)
            previousYearDate = dms.data("AccountDates", 1, 20)
            ' With no cut-off stored, 1 is used, so only a blank or zero date counts as earlier.
            If previousYearDate = "" Then previousYearDate = 1
            If dms.datanumeric("Data", 5) < previousYearDate Then
                txtInvoiceDate.Visible = True
                DmsLabel3.Visible = True
                Label4.Text = "Nominal Date"
                ' The entered date is kept in Data field 32 so the earlier date is posted
                ' alongside it.
                dms.data("Data", 32) = dms.data("Data", 5)
            End If
            '===================================
            '    DO NOT ALLOW FUTURE DATES
            '===================================
            If dms.datanumeric("Data", 5) > clsDmsData.Date Then
                clsDmsData.DmsMsgbox("Future Dates not allowed!", MsgBoxStyle.Exclamation, "Vehicle Purchase Invoice")
                dms.data("Data", 5) = clsDmsData.Date
            End If
            '===================================
            ' DUE DATE
            '===================================
            If txtPaymentDueDate.Visible = True Then
                dms.data("Data", 15) = dms.data("Data", 5)
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtDate_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    ' REPRICE VEHICLE
    Private Sub btnReprice_Click(sender As Object, e As EventArgs) Handles btnReprice.Click
        Try
            ' =======================================================================================
            ' Reprice Vehicle #######################################################################
            ' =======================================================================================
            Dim f As New frmUpdateVehicleSpecAndPrice(_StockNo, dms.record("Vehicle"))
            f.ShowDialog()
            Try : f.Dispose() : Catch : End Try
            ' After the reprice dialog closes, the vehicle record is fetched again and the grid is
            ' rebuilt, so any "To Post" values entered earlier go back to 0.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _StockNo
            dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("tmp"))
            PopulateData()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnReprice_Click - Error: " & ex.Message)
        End Try
    End Sub

    ' STOCK PLAN BUTTON
    ' ======================================================================================
    Private Sub btnStockPlan_Click(sender As Object, e As EventArgs) Handles btnStockPlan.Click
        Try
            Dim f As New frmStockPlan(dms.record("Vehicle"))
            f.ShowDialog()
            ' Unlike btnReprice_Click, this Dispose call has no Try of its own, so an error there
            ' reaches the outer handler.
            f.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnStockPlan_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptVehicle_RowSelected(RowNo As Integer) Handles rptVehicle.RowSelected
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
    End Sub

    Private Sub txtNargin_DmsChanged() Handles txtNargin.DmsChanged
        Try
            ' Any edit to the margin control copies Vehicle field 93 into Data field 24.
            dms.data("Data", 24) = dms.data("Vehicle", 93)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtNargin_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            '===================================
            ' GET PAYMENT TERMS
            '===================================
            dms.CreateRecord("Pl", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.data("Data", 2), clsDmsData.ReadAction.ReadRecord)
            If dms.datanumeric("Pl", 9, 18) = 1 Then
                lblPaymentDueDate.Visible = True
                txtPaymentDueDate.Visible = True
                If dms.data("Data", 5) <> "" Then
                    dms.data("Data", 15) = dms.data("Data", 5)
                End If
            Else
                lblPaymentDueDate.Visible = False
                txtPaymentDueDate.Visible = False
                dms.data("Data", 15) = ""
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.DmsAccountList1_AccountSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnLookup_Click(sender As Object, e As EventArgs) Handles btnLookup.Click
        Try
            lookupInvoice()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnLookup_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lookupInvoice()
        Try
            ' An invoice number that is already posted ends the lookup quietly here, unlike
            ' btnPost_Click, which shows a message.
            CheckInvoicePostedAlready()
            If _InvalidInvoice Then
                Exit Sub
            End If
            If dms.data("Data", 3) = "" Then
                ' INPUT BOX GETS INVOICE NO
                dms.data("Data", 3) = dms.InputBox("Invoice No", "Invoice No", "")
            End If
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dms.data("Data", 3)
            dms.data("tmp", 2) = dmsuser.BranchNo
            ' The returned record replaces "tmp"; field 1 = "0" marks an unknown invoice, and
            ' otherwise fields 2, 5 and 6 give the supplier, the VAT and the net amount.
            dms.record("tmp") = dms.CallProg("WIN.IMPORT.DELIVERY.INVOICE", dms.record("tmp"))
            If dms.data("tmp", 1) = "0" Then
                clsDmsData.DmsMsgbox("Invalid Invoice No!", MsgBoxStyle.Exclamation, "Invoice Lookup")
                Exit Sub
            End If
            dms.data("Data", 2) = dms.data("tmp", 2)
            dms.data("Data", 7) = dms.datanumeric("tmp", 5)
            ' The invoice value is stored gross, so it matches amountToAllocate. Example: net 1000
            ' and VAT 200 give Data 6 = 1200 and Data 7 = 200, a net of 1000 to allocate.
            dms.data("Data", 6) = dms.datanumeric("tmp", 6) + dms.datanumeric("tmp", 5)
            ' The invoice date is set one day before the current date.
            dms.data("Data", 5) = clsDmsData.Date - 1
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.lookupInvoice - Error: " & ex.Message)
        End Try
    End Sub

End Class
