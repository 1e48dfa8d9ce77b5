' Posts a supplier purchase invoice against one stock vehicle. Setting StockNo loads the vehicle
' record through WIN.VEHICLE.DETAILS and builds an editable cost grid from it. Amounts entered in
' the grid's To Post column, or filled in by AutoAllocate, are copied into the shared "Data"
' record by updateVehicleData. btnPost_Click requires the amountToAllocate balance to be zero
' before it sends a copy of "Data" to WIN.VEHICLES.POST.COSTS. The "Data" and "Vehicle" records on
' dms act as the state shared by every handler, so the Vehicle record must be loaded before
' PopulateData or the allocation routines run.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia

Partial Public Class frmPostVehiclePurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Assigning a stock number loads that vehicle, rebuilds the grid and option list, and moves
    ''' the navigation pane to its second page.
    ''' </summary>
    Public Property StockNo() As String
        Get
            Return _StockNo
        End Get
        Set(ByVal value As String)
            _StockNo = value

            ' Three records are created here: "StockNo" holds the key, "tmp" is the argument
            ' record for the server call, and "Vehicle" receives that call's reply.
            dms.CreateRecordOnly("StockNo")
            dms.Data("StockNo", 1) = _StockNo

            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = _StockNo

            dms.CreateRecordOnly("Vehicle")
            dms.Record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.Record("tmp"))

            ' The stock number also goes into field 1 of "Data", the record that is later copied
            ' and posted.
            dms.Data("Data", 1) = _StockNo

            ' PopulateData reads only the "Vehicle" record, so it must run after the CallProg
            ' above has filled it.
            PopulateData()
            navSelectVehicle.SelectedPage = NavigationPage2
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the dealer option list from multivalued field 60 of "Vehicle" and builds a fresh
    ''' dataset for the cost grid. Any exception is only logged, which can leave the grid unbound.
    ''' </summary>
    Private Sub PopulateData()
        Try
            ' Unbinding first keeps the grid from showing the old dataset while dsVehicle is
            ' replaced.
            rptVehicle.DataSource = Nothing
            rptVehicle.DataMember = Nothing
            Dim count = dms.Dcount("Vehicle", 60)

            With tblOptions
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Dealer Option"
                ' Five pixels narrower than the table.
                .ColWidth(1) = tblOptions.Width - 5

                For i = 1 To count
                    .AddRow({dms.Data("Vehicle", 60, i)})
                Next

            End With

            Dim tvehicleinvoice As New DataTable
            Dim tvehicleinvoicerow As DataRow

            dsVehicle = New DataSet()
            tvehicleinvoice = dsVehicle.Tables.Add()
            tvehicleinvoice.TableName = "Vehicle"
            tvehicleinvoice.Columns.Add("Line", GetType(String))
            tvehicleinvoice.Columns.Add("SubLine", GetType(String))
            tvehicleinvoice.Columns.Add("Description", GetType(String))
            tvehicleinvoice.Columns.Add("Expected Cost", GetType(Decimal))
            tvehicleinvoice.Columns.Add("Posted", GetType(Decimal))
            tvehicleinvoice.Columns.Add("To Post", GetType(Decimal))

            tvehicleinvoicerow = tvehicleinvoice.NewRow()
            tvehicleinvoicerow("Line") = "1"
            tvehicleinvoicerow("Description") = "Vehicle"
            tvehicleinvoicerow("Expected Cost") = dms.Datamr2("Vehicle", 51)
            tvehicleinvoicerow("Posted") = dms.Datamr2("Vehicle", 52)
            tvehicleinvoicerow("To Post") = "0"
            tvehicleinvoice.Rows.Add(tvehicleinvoicerow)

            ' One grid row is added for each value of field 3, with its expected and posted
            ' amounts taken from the same position in fields 53 and 54.
            count = dms.Dcount("Vehicle", 3)
            For i = 1 To count
                tvehicleinvoicerow = tvehicleinvoice.NewRow()
                tvehicleinvoicerow("Line") = "2"
                tvehicleinvoicerow("SubLine") = i
                tvehicleinvoicerow("Description") = dms.Data("Vehicle", 3, i)
                tvehicleinvoicerow("Expected Cost") = dms.Datamr2("Vehicle", 53, i)
                tvehicleinvoicerow("Posted") = dms.Datamr2("Vehicle", 54, i)
                tvehicleinvoicerow("To Post") = "0"
                tvehicleinvoice.Rows.Add(tvehicleinvoicerow)
            Next

            tvehicleinvoicerow = tvehicleinvoice.NewRow()
            tvehicleinvoicerow("Line") = "4"
            tvehicleinvoicerow("Description") = "Delivery"
            tvehicleinvoicerow("Expected Cost") = dms.Datamr2("Vehicle", 55)
            tvehicleinvoicerow("Posted") = dms.Datamr2("Vehicle", 56)
            tvehicleinvoicerow("To Post") = "0"
            tvehicleinvoice.Rows.Add(tvehicleinvoicerow)

            tvehicleinvoicerow = tvehicleinvoice.NewRow()
            tvehicleinvoicerow("Line") = "5"
            tvehicleinvoicerow("Description") = "Additional Costs"
            ' The only expected cost built by summing field 58 and dividing by 100. Every other
            ' amount is read with Datamr2.
            tvehicleinvoicerow("Expected Cost") = dms.Sumdata("Vehicle", 58) / 100
            tvehicleinvoicerow("Posted") = dms.Datamr2("Vehicle", 59)
            tvehicleinvoicerow("To Post") = "0"
            tvehicleinvoice.Rows.Add(tvehicleinvoicerow)

            dvVehicle = dsVehicle.Tables("Vehicle").DefaultView
            rptVehicle.DataSource = dvVehicle
            rptVehicle.DataMember = "Vehicle"

            ' Hides the Line and SubLine columns. Their values are still used to route amounts.
            rptVehicle.Splits(0).DisplayColumns(0).Visible = False
            rptVehicle.Splits(0).DisplayColumns(1).Visible = False

            ' A non-empty field 29 on the vehicle shows the closed-deal label.
            If dms.Data("Vehicle", 29) <> "" Then
                lblClosedDeal.Visible = True
            Else
                lblClosedDeal.Visible = False
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.PopulateData() - " _
            & "Error: " & ex.Message)
        End Try

    End Sub

    Private Sub frmPostPurchaseInvoice_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Try

            ' The margin box is hidden when field 4 contains "New". Otherwise it can be edited
            ' only while field 25 is empty.
            If dms.Data("Vehicle", 4).IndexOf("New") <> -1 Then
                lblMargin.Visible = False
                txtNargin.Visible = False
            Else
                lblMargin.Visible = True
                txtNargin.Visible = True
                If dms.Data("Vehicle", 25) = "" Then
                    txtNargin.Enabled = True
                Else
                    txtNargin.Enabled = False
                End If
            End If

            dms.RefreshControls()

            ' When an invoice number is already present, the Post button gets focus.
            If dms.Data("Data", 3) <> "" Then btnPost.Focus()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.frmPostPurchaseInvoice_Load - " _
                       & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Validates the header, checks that the allocation balances, then posts. The server can answer
    ''' 0 (error), 2 (warning that needs confirmation) or any other value, which is treated as done.
    ''' </summary>
    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click

        Try

            If dms.Data("Data", 2) = "" Then
                DmsMsgbox("No Supplier Entered!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub

            ElseIf dms.Data("Data", 3) = "" And dms.Data("Data", 4) = "" Then
                DmsMsgbox("Either an invoice or delivery note no must be entered!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub
            ElseIf dms.Data("Data", 6) = "" Then
                DmsMsgbox("No Invoice Value Entered!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub
            ElseIf dms.Data("Data", 7) = "" And dms.Data("Data", 3) <> "" Then
                DmsMsgbox("No VAT Value Entered!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub
            ElseIf dms.Data("Data", 5) = "" Then
                DmsMsgbox("No Date Entered!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub
            End If

            ' Grid amounts must be copied into "Data" before amountToAllocate is read. Without
            ' this step the balance check would use stale fields.
            updateVehicleData()
            If amountToAllocate <> 0 Then
                DmsMsgbox("Invoice not fully allocated!", vbOKOnly + vbExclamation, "Post Purchase Invoice")
                Exit Sub

            End If

            dms.createrecord("Data2", "PARAMETERS", "JUNK", ReadAction.OpenAndLeaveOpen)
            ' The posted copy has SVM separators replaced by VM, and its supplier field is
            ' prefixed with the company number.
            dms.Record("Data2").StringVal = dms.Record("Data").StringVal.Replace(SVM, VM)

            dms.Data("Data2", 2) = dmsuser.CompanyNo & dms.Data("Data", 2)
            dms.Data("Data2", 21) = dmsuser.StaffNo
            dms.createrecord("Result", "PARAMETERS", "JUNK", ReadAction.OpenAndLeaveOpen)

            While True
                dms.Record("Result") = dms.CallProg("WIN.VEHICLES.POST.COSTS", dms.Record("Data2"))

                If dms.Data("Result", 1) = "0" Then
                    DmsMsgbox("Error: " & dms.Data("Result", 2), vbOKOnly + vbExclamation, "Post Purchase Invoice")
                    Exit Sub
                ElseIf dms.Data("Result", 1) = "2" Then
                    ' When the user confirms a warning, field 16 is set to "1" and the call is
                    ' repeated. If the user declines, the loop is also left and the code below
                    ' still runs.
                    If DmsMsgbox(dms.Data("Result", 2) & vbCrLf & "Post Invoice?", vbYesNo, "Post Purchase Invoice") = vbYes Then
                        dms.Data("Data2", 16) = "1"
                        Continue While
                    End If
                End If
                Exit While
            End While

            ' A top-level form closes. An embedded form resets "Data", clears the stock number and
            ' raises InvoicePosted instead.
            If TopLevel Then
                Close()
            Else
                dms.resetrecord("Data")
                _StockNo = ""

                rptVehicle.DataSource = Nothing
                rptVehicle.DataMember = Nothing

                ' This rebuilds the option table from the "Vehicle" record that is still loaded,
                ' in the same way as PopulateData.
                Dim count = dms.Dcount("Vehicle", 60)

                With tblOptions
                    .ClearTable()
                    .Cols = 1
                    .ColHeaderDesc(1) = "Dealer Option"
                    .ColWidth(1) = tblOptions.Width - 5

                    For i = 1 To count
                        .AddRow({dms.Data("Vehicle", 60, i)})
                    Next

                End With

                dms.RefreshControls()

                navSelectVehicle.SelectedPage = NavigationPage2
                XtraTabControl1.SelectedTabPage = XtraTabPage1

                RaiseEvent InvoicePosted()
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnPost_Click - " _
            & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds up allocated fields 11, 12, 13, 14 and 22, then subtracts invoice value (6) minus VAT
    ''' (7). For example, allocations totalling 10000 against an invoice of 12000 with VAT 2000 give
    ''' 10000 - 10000 = 0, which counts as fully allocated.
    ''' </summary>
    Private ReadOnly Property amountToAllocate As Double
        Get
            Return dms.Sumdata("Data", 11) + dms.Sumdata("Data", 12) + dms.Sumdata("Data", 13) + dms.Sumdata("Data", 14) - (dms.Datanumeric("Data", 6) - dms.Datanumeric("Data", 7)) + dms.Sumdata("Data", 22)
        End Get
    End Property

    ''' <summary>
    ''' Copies the grid's To Post column into "Data" by line code. Field 10 value 1 is set to "1"
    ''' when any row has a non-zero amount.
    ''' </summary>
    Private Sub updateVehicleData()

        Try
            Dim dr As DataRow
            Dim dt = dsVehicle.Tables("Vehicle")

            ' Clears the first value of fields 10 to 14 before refilling them. Field 22 is not
            ' cleared here.
            dms.Data("Data", 10, 1) = ""
            dms.Data("Data", 11, 1) = ""
            dms.Data("Data", 12, 1) = ""
            dms.Data("Data", 13, 1) = ""
            dms.Data("Data", 14, 1) = ""

            For Each dr In dt.Rows

                If dr("To Post") <> "0" Then dms.Data("Data", 10, 1) = "1"

                Select Case dr("Line")
                    Case "1" ' vehicle
                        dms.Datamr2("Data", 11, 1) = dr("To Post")
                    Case "2" ' parts
                        dms.Datamr2("Data", 12, 1, -1) = dr("To Post")
                    Case "3" ' labour
                        dms.Datamr2("Data", 14, 1, -1) = dr("To Post")
                    Case "4" ' delivery
                        dms.Datamr2("Data", 13, 1) = dr("To Post")
                    Case "5" ' additional
                        dms.Datamr2("Data", 22, 1) = dr("To Post")
                End Select

            Next

            ' For each value i5 of field 11 and each of its subvalues j6, the matching position in
            ' field 10 is set to i5. The loop runs from the last value down to the first.
            For i5 = dms.Dcount("Data", 11) To 1 Step -1
                For j6 = 1 To dms.Dcount("Data", 11, i5)
                    dms.Data("Data", 10, i5, j6) = i5
                Next
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.updateVehicleData - " _
            & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Points the option detail controls at the clicked row, then records the row number in field
    ''' 17 value 2 at subvalue RowNo.
    ''' </summary>
    Private Sub tblOptions_RowClick(RowNo As Integer) Handles tblOptions.RowClick
        Try
            txtOptEstCost.Vmc = RowNo
            txtOptionDesc.Vmc = RowNo
            txtOptPostToDate.Vmc = RowNo
            txtOptToPost.Svmc = RowNo

            dms.Data("Data", 17, 2, RowNo) = RowNo

            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.tblOptions_RowClick - " _
            & "Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnAutoAllocateVehicle_Click(sender As Object, e As EventArgs) Handles btnAutoAllocateVehicle.Click
        Try
            AutoAllocate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnAutoAllocateVehicle_Click - " _
                       & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub AutoAllocate()
        Try
            Dim dr As DataRow
            Dim dt As DataTable
            Dim outstanding As Double
            Dim amounttopost As Double

            ' amountToAllocate reflects the fields last written by updateVehicleData, so its
            ' negation is the amount still to spread over the rows.
            outstanding = -amountToAllocate
            dt = dsVehicle.Tables("Vehicle")

            For Each dr In dt.Rows
                If dr("Line") = "5" Then
                    dr("To Post") = Format(outstanding / 100, "0.00")
                Else
                    Try
                        amounttopost = dr("Expected Cost") - dr("Posted")
                    Catch
                        amounttopost = 0
                    End Try
                    dr("To Post") = Format(amounttopost, "0.00")
                    outstanding -= amounttopost * 100
                End If


            Next
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.AutoAllocate - " _
                       & "Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Whether an invoice number is present decides if the value includes VAT. Without one, VAT is
    ''' disabled and field 7 is cleared.
    ''' </summary>
    Private Sub txtInvNo_DmsUpdated() Handles txtInvNo.DmsUpdated

        Try
            If dms.Data("Data", 3) <> "" Then
                lblInvoiceNote.Text = "(including V.A.T)"
                txtVat.Enabled = True
            Else
                lblInvoiceNote.Text = "(excluding V.A.T)"
                txtVat.Enabled = False
                dms.Data("Data", 7) = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtInvNo_DmsUpdated - " _
                        & "Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtDate_DmsUpdated() Handles txtDate.DmsUpdated
        Try
            ' A future date is replaced with today's date. The date is also copied to the payment
            ' due date (field 15) whenever that box is shown.
            If dms.Datanumeric("Data", 5) > [Date]() Then
                DmsMsgbox("Future Dates not allowed!", vbOKOnly + vbExclamation, "Vehicle Purchase Invoice")
                dms.Data("Data", 5) = [Date]()
            End If

            If txtPaymentDueDate.Visible Then
                dms.Data("Data", 15) = dms.Data("Data", 5)
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtDate_DmsUpdated - " _
                        & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptVehicle_RowSelected(RowNo As Integer)

    End Sub

    Private Sub txtNargin_DmsChanged()
        Try
            ' Copies field 93 of the vehicle into field 24 of "Data".
            dms.Data("Data", 24) = dms.Data("Vehicle", 93)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.txtNargin_DmsChanged - " _
                      & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            ' Reads the supplier's purchase-ledger record, keyed by company number plus supplier
            ' code. Subvalue 18 of field 9 equal to 1 enables a payment due date.
            dms.createrecord("Pl", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.Data("Data", 2))

            If dms.Datanumeric("Pl", 9, 18) = 1 Then

                lblPaymentDueDate.Visible = True
                txtPaymentDueDate.Visible = True

                If dms.Data("Data", 5) <> "" Then
                    ' The due date starts as the invoice date when one is already entered.
                    dms.Data("Data", 15) = dms.Data("Data", 5)
                End If
            Else

                lblPaymentDueDate.Visible = False
                txtPaymentDueDate.Visible = False
                dms.Data("Data", 15) = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.DmsAccountList1_AccountSelected - " _
                       & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLookup_Click(sender As Object, e As EventArgs)
        Try
            lookupInvoice()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.btnLookup_Click - " _
                      & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Asks for an invoice number if none is present and sends it with the branch number to
    ''' WIN.IMPORT.DELIVERY.INVOICE. A reply of "0" in field 1 means the number was not found.
    ''' </summary>
    Private Sub lookupInvoice()
        Try
            If dms.Data("Data", 3) = "" Then
                dms.Data("Data", 3) = dms.InputBox("Invoice No", "Invoice No", "")
            End If

            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dms.Data("Data", 3)
            dms.Data("tmp", 2) = dmsuser.BranchNo

            dms.Record("tmp") = dms.CallProg("WIN.IMPORT.DELIVERY.INVOICE", dms.Record("tmp"))

            If dms.Data("tmp", 1) = "0" Then
                DmsMsgbox("Invalid Invoice No!", vbOKOnly + vbExclamation, "Invoice Lookup")
                Exit Sub
            End If

            dms.Data("Data", 2) = dms.Data("tmp", 2)
            dms.Data("Data", 7) = dms.Datanumeric("tmp", 5)
            ' Field 6 of the reply plus its field 5 (the VAT) gives the invoice value, so a net of
            ' 100 with VAT of 20 stores 120.
            dms.Data("Data", 6) = dms.Datanumeric("tmp", 6) + dms.Datanumeric("tmp", 5)
            ' The invoice date is set to the day before today.
            dms.Data("Data", 5) = [Date]() - 1

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.lookupInvoice - " _
                      & "Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Works like lookupInvoice but also sends _Make. It takes the date and invoice number from the
    ''' reply rather than from today and the input.
    ''' </summary>
    Private Sub lookupInvoiceByMake()
        Try
            If dms.Data("Data", 3) = "" Then
                dms.Data("Data", 3) = dms.InputBox("Invoice No", "Invoice No", "")
            End If

            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dms.Data("Data", 3)
            dms.Data("tmp", 2) = dmsuser.BranchNo
            dms.Data("tmp", 3) = _Make

            dms.Record("tmp") = dms.CallProg("WIN.IMPORT.DELIVERY.INVOICE", dms.Record("tmp"))

            If dms.Data("tmp", 1) = "0" Then
                DmsMsgbox("Invalid Invoice No!", vbOKOnly + vbExclamation, "Invoice Lookup")
                Exit Sub
            End If

            dms.Data("Data", 2) = dms.Data("tmp", 2)
            dms.Data("Data", 7) = dms.Datanumeric("tmp", 5)
            dms.Data("Data", 6) = dms.Datanumeric("tmp", 6) + dms.Datanumeric("tmp", 5)
            dms.Data("Data", 5) = dms.Datanumeric("tmp", 7)
            dms.Data("Data", 3) = dms.Data("tmp", 8)

            ' The first three values of field 30 are copied across from the reply as numbers.
            dms.Data("Data", 30, 1) = dms.Datanumeric("tmp", 30, 1)
            dms.Data("Data", 30, 2) = dms.Datanumeric("tmp", 30, 2)
            dms.Data("Data", 30, 3) = dms.Datanumeric("tmp", 30, 3)


        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.lookupInvoice - " _
                      & "Error: " & ex.Message)
        End Try

    End Sub

End Class
