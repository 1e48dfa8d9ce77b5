' Captures one purchase ledger invoice at a time in the in-memory "Invoice" record, splits its net
' amount across nominal lines, and posts it through the WIN.PL.POST.INVOICE program. It then
' clears the invoice-specific fields so the next invoice can be keyed into the same batch. Field
' edits raise DmsUpdated handlers that recompute VAT and the unallocated remainder through
' UpdateNomAmount, which also switches btnPost between "Post" and "Finish". Nominal lines live as
' parallel multi-valued fields 11 to 15 of "Invoice" and are mirrored in tableNominal, which
' ResetNominalTable rebuilds from the record. Selecting an account runs LoadAccount, which reads
' the "Account" record, offers its shortcut nominal codes and checks for an already-posted invoice
' number. Callers can prefill the form from a PlInvoice with LoadInvoice, or blank it, account
' included, with ClearForNoSelection.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase

Public Class frmPurchaseLedgerInvoicePost

    'Set DocArchive visible 
    Public Event InvoicePosted()
    ''' <summary>
    ''' Batch number returned by the posting program in Result field 2; it stays empty until the
    ''' first successful post, so the batch print on completion is skipped before then.
    ''' </summary>
    Dim _BatchNo As String
    ''' <summary>
    ''' True while the fields were prefilled by LoadInvoice; it suppresses the separator and
    ''' end-page print in btnPost_Click and is set back to False after each post.
    ''' </summary>
    Dim documentImport As Boolean = False
    Sub New()
        MyBase.New()

        InitializeComponent()

        ' Field 2 of "Invoice" is the nominal date, defaulted to today; field 7, the invoice date,
        ' is later copied from it.
        dms.CreateRecordOnly("Invoice")
        dms.set_data("Invoice", 2, 0, 0, DorleVo.clsDmsData.Date())
        dms.CreateRecordOnly("Nominal")
        ' Starts the grid with its four column headers and no rows, because the new Invoice record
        ' has no nominal lines yet.
        ResetNominalTable()
        DmsNewFileLibrary1.Visible = True
        lblDocArchive.Visible = True
    End Sub

    Private Sub frmPurchaseLedgerInvoicePost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The nominal date is the first field to be entered, since the invoice date is
            ' defaulted from it.
            Me.txtNominalDate.Focus()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        Try
            ' VAT is only calculated when field 9 is still empty, so a VAT figure the user typed
            ' is never overwritten by a change to the total.
            If dms.get_data("Invoice", 9, 0, 0) = "" Then
                ' Account field 9 value 12 is the same flag LoadAccount shows as the EC Import
                ' label; for those accounts VAT is forced to zero.
                If dms.get_data("Account", 9, 12, 0) <> "" Then
                    ' do not calculate vat
                    dms.set_datanumeric("Invoice", 9, 0, 0, 0)
                Else

                    Dim VatRate As Decimal

                    VatRate = dmsuser.Parameter("StandardVatRate")
                    ' Extracts the VAT contained in a VAT-inclusive total: total * rate / (1 +
                    ' rate), floored by Int. With a rate of 0.2 and a total of 12001, 12001 * 0.2
                    ' / 1.2 = 2000.17, which is stored as 2000.
                    dms.set_datanumeric("Invoice", 9, 0, 0, Int(dms.get_datanumeric("Invoice", 8, 0, 0) * VatRate / (1 + VatRate)))
                End If
            End If
            UpdateNomAmount()
            ' The match-to-invoice button is offered only for a negative total.
            If dms.get_datanumeric("Invoice", 8, 0, 0) < 0 Then
                btnMatchToInv.Visible = True
            Else
                btnMatchToInv.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTextBox7_DmsUpdate() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Derives the remaining net amount still to be allocated as total (field 8) minus VAT (field
    ''' 9) minus the sum of the line amounts (field 12). It then puts that figure where the next
    ''' nominal line and the post check can use it.
    ''' </summary>
    Private Sub UpdateNomAmount()
        Try
            ' Pre-fills the next line's amount with the remainder. For example, 12000 - 2000 -
            ' 7000 = 3000, so adding a line with the default amount balances the invoice.
            dms.set_datanumeric("Nominal", 2, 0, 0, dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0) - dms.get_sumdata("Invoice", 12, 0, 0))
            dms.RefreshControls()
            ' The invoice counts as complete only when the lines exactly match the net amount and
            ' the account, invoice number, invoice date and total are all filled. Then Enter
            ' posts; otherwise Enter adds another line and the button reads "Finish".
            If ((dms.get_sumdata("Invoice", 12, 0, 0)) = (dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0))) _
            And dms.get_data("Invoice", 4, 0, 0) <> "" _
            And dms.get_data("Invoice", 5, 0, 0) <> "" _
            And dms.get_data("Invoice", 7, 0, 0) <> "" _
            And dms.get_data("Invoice", 8, 0, 0) <> "" Then
                Me.AcceptButton = btnPost
                btnPost.Text = "Post"
            Else

                Me.AcceptButton = btnAdd
                btnPost.Text = "Finish"
            End If
            ' Field 20 keeps the same remainder for the allocation check at the start of
            ' btnPost_Click.
            dms.set_datanumeric("Invoice", 20, 0, 0, dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0) - _
          dms.get_sumdata("Invoice", 12, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.UpdateNomAmount() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox8_DmsUpdated() Handles DmsTextBox8.DmsUpdated
        Try
            Dim VatRate As Decimal
            VatRate = dmsuser.Parameter("StandardVatRate")
            ' Prompts when the typed VAT differs from the calculated VAT by more than 0.2 percent
            ' of the total. With a total of 12000 the calculated VAT is 2000: an entry of 2030
            ' gives 30 / 12000 * 100 = 0.25 and prompts, while 2020 gives 0.17 and passes
            ' silently.
            If dms.get_datanumeric("Invoice", 9, 0, 0) <> 0 AndAlso Math.Abs((CInt(Int(dms.get_datanumeric("Invoice", 8, 0, 0) * VatRate / (1 + VatRate))) - dms.get_datanumeric("Invoice", 9, 0, 0)) / dms.get_datanumeric("Invoice", 8, 0, 0) * 100) > 0.2 Then
                If DmsMsgbox("VAT is not " & Decimal.Multiply(VatRate, 100) & "% - Accept?", MsgBoxStyle.YesNo, "Purchase Ledger Invoice") = MsgBoxResult.No Then
                    ' Declining empties field 9 and returns focus to the VAT box so a new value
                    ' can be typed.
                    dms.set_data("Invoice", 9, 0, 0, "")
                    DmsTextBox8.Focus()
                End If
            End If
            UpdateNomAmount()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTextBox8_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox9_DmsUpdated() Handles txtNomCode.DmsUpdated
        Try
            ' Once a nominal code has been typed, Enter adds the line instead of posting.
            Me.AcceptButton = btnAdd
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTExtBox9_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddNominal()
    End Sub

    ''' <summary>
    ''' Appends the pending "Nominal" entry (code in field 1, amount in field 2, reference in field
    ''' 3) as a new line in the grid and at the next value position of the Invoice line fields.
    ''' </summary>
    Private Sub AddNominal()
        Try
            ' check blank account number
            If dms.get_data("Nominal", 1, 0, 0) = "" Then Exit Sub
            tableNominal.AddRow(New String() {dms.get_data("Nominal", 1, 0, 0), _
                                 dms.get_datamr2("Nominal", 2, 0, 0), _
                                dms.get_data("Nominal", 3, 0, 0)}, False, False)
            Dim mrc As Integer
            ' Value positions are 1-based, so the new line goes one past the current count of
            ' field 11. Fields 11, 12, 13 and 14 must all be written at this same position to stay
            ' aligned.
            mrc = dms.get_Dcount("Invoice", 11, 0) + 1
            dms.set_data("Invoice", 11, mrc, 0, dms.get_data("Nominal", 1, 0, 0))
            dms.set_data("Invoice", 12, mrc, 0, dms.get_data("Nominal", 2, 0, 0))
            dms.set_data("Invoice", 13, mrc, 0, "1")
            dms.set_data("Invoice", 14, mrc, 0, dms.get_data("Nominal", 3, 0, 0))

            ' When the account has shortcut codes (Account field 6), the selected code is kept so
            ' the next line reuses it; otherwise the code box is cleared for a fresh entry.
            If dms.get_data("Account", 6, 0, 0) = "" Then dms.set_data("Nominal", 1, 0, 0, "")
            dms.set_data("Nominal", 3, 0, 0, "")
            UpdateNomAmount()
            ' Focus moves to Post once the lines exactly equal total minus VAT, and otherwise back
            ' to the code box for another line.
            If dms.get_sumdata("Invoice", 12, 0, 0) = dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0) Then
                btnPost.Focus()
            Else
                txtNomCode.Focus()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnAdd_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles txtNominalDate.DmsUpdated
        Try
            ' Each change of nominal date resets the invoice date to match; DmsTextBox6_DmsUpdated
            ' later keeps the invoice date from going past it.
            dms.set_data("Invoice", 7, 0, 0, dms.get_data("Invoice", 2, 0, 0))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTextBox2_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Try
            'check for allocation
            If dms.get_data("Invoice", 20, 0, 0) > 0 And dms.get_data("Invoice", 20, 0, 0) <> dmsuser.StaffNo Then
                DmsMsgbox("Amount has not been fully allocated!", MsgBoxStyle.Critical, "Invalid Allocation")
                Exit Sub
            End If

            ' The account's deleted flag is checked again here, because the account may have been
            ' loaded before the flag was set. The invoice record is reset when the flag is found.
            If dms.get_data("Account", 25, 1, 0) = ("1") Then
                DevExpress.XtraEditors.XtraMessageBox.Show("The selected account has been marked as deleted.", "Cannot post invoice!", Windows.Forms.MessageBoxButtons.OK)
                dms.resetrecord("Invoice")
                Exit Sub
            End If

            ' Allocates a filing reference from the PURCHASE.LEDGER.OUR.NUMBER sequence if account
            ' selection has not already done so.
            If dms.get_data("Invoice", 6, 0, 0) = "" Then
                dms.set_data("Invoice", 6, 0, 0, dms.get_GetNextNumber("PURCHASE.LEDGER.OUR.NUMBER"))
            End If
            btnPost.Enabled = False
            ' Same completeness test as UpdateNomAmount. When it fails, the button is acting as
            ' "Finish" and the user is asked whether to close the batch.
            If ((dms.get_sumdata("Invoice", 12, 0, 0)) = (dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0))) _
           And dms.get_data("Invoice", 4, 0, 0) <> "" _
           And dms.get_data("Invoice", 5, 0, 0) <> "" _
           And dms.get_data("Invoice", 7, 0, 0) <> "" _
           And dms.get_data("Invoice", 8, 0, 0) <> "" Then
                btnPost.Enabled = True
            Else

                If DmsMsgbox("Complete Batch?", MsgBoxStyle.YesNo, "Purchase Ledger Invoice") = MsgBoxResult.Yes Then
                    ' The batch analysis is printed only when the Batch flag is non-zero and at
                    ' least one invoice has been posted in this session.
                    If dms.get_datanumeric("Batch", 1, 0, 0) AndAlso _BatchNo <> "" Then
                        ' print batch
                        Dim fnc As New DmsObjects.Functions
                        With fnc
                            .Printer = DmsObjects.Functions.PrintType.PL_Analysis

                            .GetDocument("BATCH", _BatchNo, False, _
                              dmsuser.BranchNo, False, 5, 1, True)
                        End With

                    End If

                    ' if currently logged on to iMagePL then show cover page otherwise print standard Image separator
                    If dmsuser.HasLicence("1MAGE_PL") And DmsNewFileLibrary1.NoOfDocuments = 0 And Not documentImport Then
                        Dim frmDms As New EvlaTo.DmsForm
                        EvlaTo.DmsForm.DownLoadForm("iMagePlEndPage")

                        frmDms.PrintForm("iMagePlEndPage" & dmsuser.BranchNo, { _
                                             "FilingRef", _
                                             "AccountNo", _
                                             "SupplierName", _
                                             "InvoiceNo", _
                                             "Date"}, _
                                             {dms.get_data("Invoice", 6, 0, 0), _
                                             dms.get_data("Invoice", 4, 0, 0), _
                                             DmsAccountList1.AccountRecord.Extract(1), _
                                             dms.get_data("Invoice", 5, 0, 0), _
                                             dms.get_dataDate("Invoice", 7, 0, 0)})
                    End If
                    ' Completing the batch closes the form; answering No re-enables the button and
                    ' leaves everything as it is.
                    Me.Close()
                Else
                    btnPost.Enabled = True
                End If
                Exit Sub
            End If
            ' Post invoice 
            dms.CreateRecordOnly("Result")
            ' Branch and staff number are written into the record so the posting program receives
            ' them as part of the Invoice record.
            dms.set_data("Invoice", 19, 0, 0, dmsuser.BranchNo)
            dms.set_data("Invoice", 20, 0, 0, dmsuser.StaffNo)
            dms.set_record("Result", dms.CallProg("WIN.PL.POST.INVOICE", dms.get_record("Invoice")))
            ' Result field 1 of "0" signals a failed post, with the message in field 2. The form
            ' keeps its data and Post is re-enabled so the user can correct and retry.
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Information, "Purchase Invoice Posting")
                btnPost.Enabled = True
                Exit Sub
            End If
            ' if currently logged on to iMagePL then show cover page otherwise print standard Image separator
            If dmsuser.HasLicence("1MAGE_PL") And DmsNewFileLibrary1.NoOfDocuments = 0 And Not documentImport Then

                Dim frmDms As New EvlaTo.DmsForm
                EvlaTo.DmsForm.DownLoadForm("iMagePlSeperator")

                frmDms.PrintForm("iMagePlSeperator" & dmsuser.BranchNo, { _
                                     "FilingRef", _
                                     "AccountNo", _
                                     "SupplierName", _
                                     "InvoiceNo", _
                                     "Date"}, _
                                     {dms.get_data("Invoice", 6, 0, 0), _
                                     dms.get_data("Invoice", 4, 0, 0), _
                                     DmsAccountList1.AccountRecord.Extract(1), _
                                     dms.get_data("Invoice", 5, 0, 0), _
                                     dms.get_dataDate("Invoice", 7, 0, 0)})
            End If


            ' On success Result field 2 is the batch number; storing it in Invoice field 1 makes
            ' later invoices in this form post into the same batch.
            _BatchNo = dms.get_data("Result", 2, 0, 0)
            dms.set_data("Invoice", 1, 0, 0, dms.get_data("Result", 2, 0, 0))


            ' Events are suppressed while fields are blanked, so handlers such as VAT
            ' recalculation and the date checks do not fire on the intermediate empty values.
            dms.NoEvents = True
            ' Adds this invoice's gross total to the running batch total.
            dms.set_datanumeric("BatchTot", 1, 0, 0, dms.get_datanumeric("BatchTot", 1, 0, 0) + dms.get_datanumeric("Invoice", 8, 0, 0))
            Dim i As Integer
            ' Fields 5 to 18 (invoice number to line data), plus 25, 28 and 29, are cleared.
            ' Fields 1 to 4 (batch, nominal date and account) are kept for the next invoice, and
            ' field 10 is reset to "0".
            For i = 5 To 18

                dms.set_data("Invoice", i, 0, 0, "")
            Next
            dms.set_data("Invoice", 25, 0, 0, "")
            dms.set_data("Invoice", 29, 0, 0, "")
            dms.set_data("Invoice", 28, 0, 0, "")
            dms.set_data("Invoice", 10, 0, 0, "0")
            dms.NoEvents = False
            dms.RefreshControls()
            ResetNominalTable()
            ' Nominal date and reference are locked after the first post so later invoices in the
            ' batch share them.
            txtNominalDate.Enabled = False
            txtReference.Enabled = False
            ' The invoice date for the next invoice defaults back to the kept nominal date.
            dms.set_data("Invoice", 7, 0, 0, dms.get_data("Invoice", 2, 0, 0))
            btnPost.Text = "Finish"
            lblDueDate.Visible = False
            txtDueDate.Visible = False
            lblEcImport.Visible = False
            DmsAccountList1.Focus()
            btnPost.Enabled = True
            documentImport = False

            RaiseEvent InvoicePosted()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnPost_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the Invoice record. Grid row N always shows value position N of
    ''' fields 11, 12, 14 and 15, which tableNominal_RowSelected relies on when it deletes by row
    ''' number.
    ''' </summary>
    Private Sub ResetNominalTable()
        Try
            With tableNominal
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Nominal Code"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Amount"
                .ColWidth(2) = 80
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Reference"
                .ColWidth(3) = 100
                .ColHeaderDesc(4) = "GI No."
                .ColWidth(4) = 100
                Dim j As Integer
                ' Loops from 1 to the count of field 11; on zero lines the grid is left with
                ' headers only.
                For j = 1 To dms.get_Dcount("Invoice", 11, 0)

                    tableNominal.AddRow(New String() {dms.get_data("Invoice", 11, j, 0), _
                                        dms.get_datamr2("Invoice", 12, j, 0), _
                                            dms.get_data("Invoice", 14, j, 0), _
                                            dms.get_data("Invoice", 15, j, 0)}, False, False)
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.ResetNominalTable() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated
        Try
            ' Dates are compared as numbers, so a later invoice date is simply a larger value; an
            ' invoice date after the nominal date is replaced by the nominal date.
            If dms.get_datanumeric("Invoice", 7, 0, 0) > dms.get_datanumeric("Invoice", 2, 0, 0) Then
                DmsMsgbox("Invoice Date is after Nominal Date!", MsgBoxStyle.Exclamation, "Invoice Date")
                dms.set_data("Invoice", 7, 0, 0, dms.get_data("Invoice", 2, 0, 0))
                Exit Sub
            End If
            ' The difference from today is counted in the same numeric date units. Values over 90
            ' ask for confirmation, and declining replaces the invoice date with the nominal date.
            If DorleVo.clsDmsData.Date() - dms.get_datanumeric("Invoice", 7, 0, 0) > 90 Then
                If DmsMsgbox("Invoice Date is more than 90 days ago! Continue?", MsgBoxStyle.YesNo, "Invoice Date") = MsgBoxResult.No Then
                    dms.set_data("Invoice", 7, 0, 0, dms.get_data("Invoice", 2, 0, 0))
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTextBox6_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnCyronia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCyronia.Click
        Try
            ' Does nothing when the lines already balance the net amount and the total is not "0";
            ' a zero or unbalanced invoice opens the dialog.
            If (dms.get_sumdata("Invoice", 12, 0, 0)) = (dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0)) And dms.get_data("Invoice", 8, 0, 0) <> "0" Then
                Exit Sub
            End If
            ' The dialog works on a copy of the Invoice record and hands back its Invoice
            ' property, which replaces the whole record. The grid and remainder are then rebuilt
            ' from it.
            Dim z As New frmPurchaseLedgerCyroniaPost(dms.get_record("Invoice"))
            z.ShowDialog()
            dms.set_record("Invoice", z.Invoice)
            z.Dispose()
            z = Nothing
            ResetNominalTable()
            UpdateNomAmount()
            If dms.get_sumdata("Invoice", 12, 0, 0) = dms.get_datanumeric("Invoice", 8, 0, 0) - dms.get_datanumeric("Invoice", 9, 0, 0) Then
                btnPost.Focus()
            Else
                txtNomCode.Focus()
            End If
            ' Clears the pending nominal code so no code is left over from before the dialog.
            dms.set_data("Nominal", 1, 0, 0, "")
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnCyronia_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            ' A filing reference is allocated as soon as an account is chosen, so the document
            ' archive list can be keyed by it straight away.
            If dms.get_data("Invoice", 6, 0, 0) = "" Then
                ' no invoice number then load next filing number
                dms.set_data("Invoice", 6, 0, 0, dms.get_GetNextNumber("PURCHASE.LEDGER.OUR.NUMBER"))
            End If
            'Refresh list as new account selected
            DmsNewFileLibrary1.refershList(dms.get_data("Invoice", 6, 0, 0))
            DmsNewFileLibrary1.DefaultDescription = "Invoice"
            LoadAccount()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsAccountList1_AccountSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the account named by Invoice field 4 and configures the nominal code entry, EC Import
    ''' label, due date box and duplicate check from it.
    ''' </summary>
    Private Sub LoadAccount()
        dms.NoEvents = False
        Try
            ' The account key is the company number concatenated directly with the account number
            ' from Invoice field 4.
            dms.createrecord("Account", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.get_data("Invoice", 4, 0, 0), DorleVo.clsDmsData.ReadAction.Read)
            If dms.get_data("Account", 25, 1, 0) = ("1") Then
                DevExpress.XtraEditors.XtraMessageBox.Show("The selected account has been marked as deleted.", "Cannot post invoice!", Windows.Forms.MessageBoxButtons.OK)
                Exit Sub
            End If
            ' Account field 6 lists shortcut nominal codes and field 8 their descriptions at
            ' matching value positions. A non-empty list replaces the free-text code box with a
            ' dropdown.
            If dms.get_data("Account", 6, 0, 0) <> "" Then
                Dim strNames() As String
                Dim strKeys() As String
                ReDim strNames((dms.get_Dcount("Account", 6, 0) - 1))
                ReDim strKeys((dms.get_Dcount("Account", 6, 0) - 1))
                Dim i As Integer
                For i = 1 To dms.get_Dcount("Account", 6, 0)

                    strNames(i - 1) = dms.get_data("Account", 8, i, 0) _
                        & "(" & dmsuser.CompanyNo & "." _
                        & dms.get_data("Account", 6, i, 0) & ")"
                    ' Each key is the 1-based value position, which txtShortCut_DmsChanged uses to
                    ' look the code back up in Account field 6.
                    strKeys(i - 1) = i
                Next
                txtShortCut.Description = strNames
                txtShortCut.Value = strKeys
                txtShortCut.Visible = True
                txtNomCode.Visible = False
                dms.CreateRecordOnly("ShortCut")
                ' The first shortcut is preselected, and Nominal field 1 gets its code in the form
                ' companyNo.code.
                dms.set_data("ShortCut", 1, 0, 0, 1)
                dms.RefreshControls()
                dms.set_data("Nominal", 1, 0, 0, dmsuser.CompanyNo & "." _
                    & dms.get_data("Account", 6, 1, 0))
                btnAdd.Enabled = True
                ' When Account field 7 is zero the user may switch to free entry through
                ' btnSelectCode; otherwise a line with the first shortcut code and the current
                ' remainder is added at once.
                If dms.get_datanumeric("Account", 7, 0, 0) = "0" Then
                    btnSelectCode.Visible = True
                Else
                    btnSelectCode.Visible = False
                    btnAdd.PerformClick()
                End If

            Else
                txtShortCut.Description = Nothing
                txtShortCut.Value = Nothing
                dms.set_data("Nominal", 1, 0, 0, "")
                txtShortCut.Visible = False
                txtNomCode.Visible = True
                btnSelectCode.Visible = False
                txtNomCode.Text = ""
            End If
            If dms.get_data("Account", 9, 12, 0) <> "" Then ' check for EC Import
                lblEcImport.Visible = True
            Else
                lblEcImport.Visible = False
            End If
            If dms.get_data("Account", 9, 18, 0) = "1" Then ' check if Invoice Due Date Required
                lblDueDate.Visible = True
                txtDueDate.Visible = True
            Else
                lblDueDate.Visible = False
                txtDueDate.Visible = False
            End If

            ' The duplicate check runs here as well as on edits to the invoice number box, because
            ' either the account or the number can be entered last.
            CheckInvoicePostedAlready()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsAccountList1_AccountSelected() - Error: " & ex.Message, Nothing)
        End Try
        dms.NoEvents = False
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        CheckInvoicePostedAlready()
    End Sub
    ''' <summary>
    ''' Asks the WIN.PL.CHECK.INVOICE.POSTED program whether this account and invoice number pair
    ''' already exists. It only runs when both are filled.
    ''' </summary>
    Private Sub CheckInvoicePostedAlready()
        Try
            If dms.get_data("Invoice", 4, 0, 0) = "" Then Exit Sub
            If dms.get_data("Invoice", 5, 0, 0) = "" Then Exit Sub
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo & dms.get_data("Invoice", 4, 0, 0))
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Invoice", 5, 0, 0))
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.PL.CHECK.INVOICE.POSTED", dms.get_record("tmp")))
            ' A Result field 1 of "1" means a match was found. The full result record goes to the
            ' dialog, and cancelling it clears the invoice number so a different one must be
            ' keyed.
            If dms.get_data("Result", 1, 0, 0) = "1" Then

                Dim frminvpostchk As New frmPurchaseLedgerCheckPosted(dms.get_record("Result"))
                If frminvpostchk.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    dms.set_data("Invoice", 5, 0, 0, "")
                    DmsTextBox4.Focus()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.DmsTextBox4_DmsUpdated() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableNominal_RowSelected(ByVal RowNo As Integer) Handles tableNominal.RowSelected
        Try
            If DmsMsgbox("Remove Nominal Ledger Entry", MsgBoxStyle.YesNo, "Purchase Ledger Invoice") = MsgBoxResult.Yes Then

                ' Each parallel line field is deleted at the same position so the remaining lines
                ' stay aligned. The grid is then rebuilt from the record rather than trusted after
                ' DeleteRow.
                dms.Delete("Invoice", 11, RowNo, 0)
                dms.Delete("Invoice", 12, RowNo, 0)
                dms.Delete("Invoice", 13, RowNo, 0)
                dms.Delete("Invoice", 14, RowNo, 0)
                dms.Delete("Invoice", 17, RowNo, 0)
                dms.Delete("Invoice", 15, RowNo, 0)
                tableNominal.DeleteRow(RowNo)
                ResetNominalTable()
                UpdateNomAmount()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.tableNominal_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtShortCut_DmsChanged() Handles txtShortCut.DmsChanged
        Try
            ' ShortCut field 1 holds the 1-based position set up as the dropdown key in
            ' LoadAccount.
            dms.set_data("Nominal", 1, 0, 0, dmsuser.CompanyNo & "." _
                    & dms.get_data("Account", 6, CInt(dms.get_datanumeric("ShortCut", 1, 0, 0)), 0))
            btnAdd.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.txtShortCut_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub 'txtShortCut_DmsChanged
    Private Sub btnSelectCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCode.Click
        Try
            ' Switches from the shortcut dropdown to free nominal code entry for this account.
            txtShortCut.Visible = False
            txtNomCode.Visible = True
            btnSelectCode.Visible = False
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnSelectCode_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReject.Click
        Try
            ' set invoice date to blank so new is forced in to date
            DmsTextBox6.Type = 0
            DmsTextBox6.ResetText()
            ' Rejecting clears the same per-invoice fields as a successful post, minus field 28,
            ' without calling any program. The account list is also reset.
            If DmsMsgbox("Reject Posting?", MsgBoxStyle.YesNo, "Reject Posting") = MsgBoxResult.Yes Then
                Dim i As Short
                For i = 5 To 18

                    dms.set_data("Invoice", i, 0, 0, "")
                Next
                dms.set_data("Invoice", 25, 0, 0, "")
                dms.set_data("Invoice", 29, 0, 0, "")
                dms.NoEvents = False
                dms.RefreshControls()
                ResetNominalTable()
                ' return invoice date to date selection processing
                DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.CalculationDate
                DmsAccountList1.ResetText()
                DmsAccountList1.Focus()
                btnPost.Text = "Finish"
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnReject_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnMatchToInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatchToInv.Click
        Try

            ' The match dialog gets the account number and the (negative) total. Only an OK result
            ' stores the chosen line number in field 29.
            Dim z As New frmPurchaseLedgerMatchToInvoice _
                 (dms.get_data("Invoice", 4, 0, 0), dms.get_data("Invoice", 8, 0, 0))
            If z.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.set_data("Invoice", 29, 0, 0, z.LineNo)
            End If
            z.Dispose()
            z = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmPurchaseLedgerInvoicePost.btnMatchToInv_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Prefills the form from a PlInvoice, but only when it has an invoice number; otherwise
    ''' nothing changes.
    ''' </summary>
    Public Sub LoadInvoice(ByVal Inv As PlInvoice)
        If Inv.InvoiceNo <> "" Then
            Dim i As Short
            For i = 5 To 18

                dms.set_data("Invoice", i, 0, 0, "")
            Next
            dms.set_data("Invoice", 25, 0, 0, "")
            dms.set_data("Invoice", 29, 0, 0, "")
            dms.resetrecord("Shortcut")
            dms.resetrecord("Nominal")
            dms.RefreshControls()
            txtShortCut.Visible = False
            txtNomCode.Visible = True
            btnSelectCode.Visible = False
            ResetNominalTable()
            txtReference.Enabled = False
            dms.set_data("Invoice", 7, 0, 0, dms.get_data("Invoice", 2, 0, 0))
            btnPost.Text = "Post"
            lblDueDate.Visible = False
            txtDueDate.Visible = False
            lblEcImport.Visible = False
            DmsAccountList1.Focus()
            btnPost.Enabled = True

            ' A supplied filing reference is kept; without one the next number in the
            ' PURCHASE.LEDGER.OUR.NUMBER sequence is used.
            If Inv.FileRef = "" Then
                dms.set_data("Invoice", 6, 0, 0, dms.get_GetNextNumber("PURCHASE.LEDGER.OUR.NUMBER"))
            Else
                dms.set_data("Invoice", 6, 0, 0, Inv.FileRef)
            End If
            dms.set_data("Invoice", 5, 0, 0, Inv.InvoiceNo)

            dms.set_data("Invoice", 7, 0, 0, Inv.Date)
            dms.set_data("Invoice", 8, 0, 0, Inv.InvoiceTotalIncVat)
            dms.set_data("Invoice", 9, 0, 0, Inv.Vat)
            ' The net amount is staged in Nominal field 2, so the line added below takes that
            ' amount.
            dms.set_data("Nominal", 2, 0, 0, Inv.InvoiceTotalExcVat)
            If Inv.AccountNo <> "" Then
                dms.set_data("Invoice", 4, 0, 0, Inv.AccountNo)
                ' The account must be loaded before AddNominal runs, because AddNominal clears or
                ' keeps the code depending on the account's shortcut list.
                LoadAccount()
            Else
                dms.set_data("Invoice", 4, 0, 0, "")
            End If
            If Inv.NominalCode <> "" Then
                dms.set_data("Nominal", 1, 1, 0, Inv.NominalCode)
                AddNominal()
            Else
                dms.set_data("Nominal", 1, 1, 0, "")
            End If
            btnPost.Text = "Post"

            ' Marks the invoice as prefilled so the separator print is skipped when it is posted.
            documentImport = True
            dms.RefreshControls()
        End If
    End Sub

    Private Sub grpInvoice_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grpInvoice.Paint

    End Sub

    ''' <summary>
    ''' Blanks every invoice field from the account (field 4) onwards, plus the remainder in field
    ''' 20, leaving batch and nominal date in place. It also returns the controls to free code entry
    ''' with no lines.
    ''' </summary>
    Public Sub ClearForNoSelection()
        Try


            ' Events stay off while the fields are emptied so no update handlers run on the
            ' partial state.
            dms.NoEvents = True
            Dim i As Integer
            For i = 4 To 18

                dms.set_data("Invoice", i, 0, 0, "")
            Next
            dms.set_data("Invoice", 20, 0, 0, "")
            dms.set_data("Invoice", 25, 0, 0, "")
            dms.set_data("Invoice", 28, 0, 0, "")
            dms.set_data("Invoice", 29, 0, 0, "")
            dms.set_data("Nominal", 1, 0, 0, "")
            dms.set_data("Nominal", 2, 0, 0, "")
            dms.resetrecord("Shortcut")
            dms.resetrecord("Nominal")
            txtShortCut.Visible = False
            txtNomCode.Visible = True
            btnSelectCode.Visible = False
            lblEcImport.Visible = False
            lblDueDate.Visible = False
            txtDueDate.Visible = False
            btnPost.Text = "Post"
            Me.AcceptButton = btnAdd
            ResetNominalTable()
            dms.NoEvents = False
            dms.RefreshControls()
            ' Invalidate, Update and Refresh together force the form and its child controls to
            ' repaint at once with the cleared values.
            Me.Invalidate(True)
            Me.Update()
            Me.Refresh()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseLedgerInvoicePost.ClearForNoSelection - " & ex.Message, Nothing)
        End Try
    End Sub
End Class
