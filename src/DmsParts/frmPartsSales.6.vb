' Utility routines for the parts point-of-sale screen, all working on the shared dms records
' "Part", "PartDetail", "PartsInvoice" and "Receipt" and on the grid DataSet _ds. ResetScreen
' starts a blank sale. UpdatePrice and CheckCreditNote change the price and invoice fields of the
' part being entered. rptInvoice_RowSelected and ReloadTableFromInvoice move lines between the
' invoice record and the grid. InvoicePrint, PrintReceipt and PickNotePrint send the finished sale
' to a printer or to email. Most methods wrap their work in the same pattern: on error they log a
' DmsNavigatorException and rethrow, and in Finally they write member events and diagnostics.
' Shared flags such as _epos/Epos, _discountNextPart, _creditOverride and _localOrderNo carry
' state between these calls.
#Region " Imports "
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports TalvoTia
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraBars
Imports WIN = DmsObjects
Imports EvlaTo
Imports MinoZa
Imports JalriTo
Imports GalnoTra
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
#End Region

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region " DECLARATIONS "

#End Region

#Region " METHODS "

#Region " Utility Methods "
    ''' <summary>
    ''' Returns the form to a blank sale. It clears quotation, job and local order state, rebuilds
    ''' the dataset and totals, re-creates the tab pages and resets the Part, PartDetail and
    ''' PartsInvoice records. Any error is logged and rethrown, and the Finally block writes
    ''' diagnostics either way.
    ''' </summary>
    Private Sub ResetScreen()
        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"

        Try
            IsQuotation = False
            _QuoteRef = Nothing

            BtnCompleteReceipt2.Enabled = True
            btnNewPart.Visible = False
            ' Reset VHC vehicle button visibility
            ApplyVhcPartButtonVisibility(False)

            LblMessage.Text = ""

            ' The awning button is enabled only when the user parameter "Awnings" is exactly "1";
            ' any other value, including empty, disables it.
            If TalvoTia.frmDmsBase.dmsuser.Parameter("Awnings") = "1" Then
                BtnPxAwning.Enabled = True
            Else
                BtnPxAwning.Enabled = False
            End If
            _jobNo = ""

            ' CreateDataSet runs before CalculateTotals so the totals are worked out from the
            ' rebuilt table, not from the previous sale's rows.
            CreateDataSet()
            CalculateTotals()

            ' Reset Local order no
            _localOrderNo = ""

            Text = "Parts E.P.O.S"

            ' The tabs are cleared and re-added in a fixed order (Invoice, Kits, PickList), so
            ' every reset gives the same tab layout.
            TabControl1.TabPages.Clear()

            ' The kits form is embedded into TabKits only on the first reset; once the tab holds
            ' controls, later resets reuse it instead of embedding it again.
            If TabKits.Controls.Count = 0 Then
                FrmKits.AllowNew = False
                FrmKits.MakeContained(Me.TabKits)
                FrmKits.Show()
            End If

            TabControl1.TabPages.Add(Me.TabInvoice)
            TabControl1.TabPages.Add(Me.TabKits)
            TabControl1.TabPages.Add(Me.TabPickList)

            ' After the reset, Part field 3 (the quantity, as rptInvoice_RowSelected also uses it)
            ' defaults to "1" for the next part entered.
            dms.resetrecord("Part")
            dms.resetrecord("PartDetail")
            dms.resetrecord("PartsInvoice")
            dms.data("Part", 3, 0, 0) = "1"
            BtnMailOrder.Enabled = dmsuser.HasLicence("MailOrder")
            BtnCompleteCustomer2.Enabled = True
            BtnCompleteReceipt2.Enabled = True
            BarButtonItem1.Enabled = True
            BtnCompleteTransfer2.Enabled = True
            BtnWorkshop2.Enabled = True
            BtnAlternates.Visible = False

            BtnLastInvValue.Visible = False

            BtnSelectCustomer2.Caption = "Customer (F4)"

            ' When the screen is reset, focus should be on Part number box
            TxtPartNo.Focus()

            ResetVhcScreen()

        Catch ex As Exception
            ' The error is appended with the AM separator so that DiagsData.Split(AM) in Finally
            ' logs it as a separate entry.
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try
    End Sub

    Private Sub btnCompleteWorkshop_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CompleteWorkshop()
    End Sub

    Private Sub btnCompleteCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CompleteCustomer()
    End Sub

    ''' <summary>
    ''' There are two paths. For an EPOS sale whose PartsInvoice field 52 is empty (CheckCreditNote
    ''' stores a card transaction number there), it prints a till receipt and may email the invoice.
    ''' Otherwise it calls Print.PrintInvoice when the print flag (25.6) is not "0" or the email
    ''' flag (25.7) is "1".
    ''' </summary>
    Private Sub InvoicePrint(ByVal invoiceNo As String)
        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"

        Try
            If Epos And dms.data("PartsInvoice", 52, 0, 0) = "" Then
                WriteDiagnostics("EPOS - Printing Receipt [Invoice=" & invoiceNo & "]...")

                PrintReceipt(invoiceNo)
                Dim functions As New DmsObjects.Functions
                ' The email is sent only when address 25.5 is non-empty and flag 25.7 is "1"; the
                ' document number passed is the _invoiceNo field.
                If dms.data("PartsInvoice", 25, 5, 0) <> "" And dms.data("PartsInvoice", 25, 7, 0) = "1" Then
                    functions.EmailDocument("INVOICE", _invoiceNo, dmsuser.BranchNo, dms.data("PartsInvoice", 25, 5, 0), "Invoice No: " & _invoiceNo, "Please find invoice attached", True, "")
                End If
            Else
                ' Example: with 25.6 = "0" and 25.7 = "1", PrintInvoice still runs, gets the
                ' address from 25.5 and is passed False as its last argument.
                If dms.data("PartsInvoice", 25, 6, 0) <> "0" Or dms.data("PartsInvoice", 25, 7, 0) = "1" Then 'IF Print Invoice To Customer = Yes Then Print Invoice
                    Dim email As String = ""
                    If dms.data("PartsInvoice", 25, 7, 0) = "1" Then
                        email = dms.data("PartsInvoice", 25, 5, 0)
                    End If
                    Dim p As New Print
                    p.PrintInvoice(invoiceNo, _localOrderNo, email, If(dms.data("PartsInvoice", 25, 6, 0) <> "0", True, False))
                End If
                If dms.data("PartsInvoice", 25, 7, 0) = "1" Then
                    Dim functions As New DmsObjects.Functions
                End If
            End If

        Catch ex As Exception
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try

    End Sub

    ''' <summary>
    ''' This uses the current _localOrderNo, so it must run before ResetScreen clears that value to
    ''' "".
    ''' </summary>
    Private Sub PickNotePrint(ByVal InvoiceNo As String)
        Dim p As New Print
        p.PrintPickNote(InvoiceNo, _localOrderNo)
    End Sub

    Private Sub btnUpdatePrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdatePrice.Click
        UpdatePrice()
    End Sub

    ''' <summary>
    ''' The Part number box gets focus when no part is loaded (Part field 1 empty); otherwise the
    ''' Add Part button does.
    ''' </summary>
    Private Sub setFocus()
        If (dms.data("Part", 1, 0, 0) = "") Then
            TxtPartNo.Focus()
        Else
            BtnAddPart.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A part whose PartDetail field 29 is 1 is refused before any logging starts. If no price is
    ''' loaded yet, the request is deferred with _discountNextPart. Otherwise frmPartDiscount is
    ''' shown for the PartDetail record and its result is written back into the Part record.
    ''' </summary>
    Private Sub UpdatePrice()
        If dms.datanumeric("PartDetail", 29, 0, 0) = 1 Then
            MsgBox("Part not allowed to be discounted!", MsgBoxStyle.Exclamation, "Discount Not Allowed")
            Return
        End If

        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"
        Dim d As frmPartDiscount
        Try

            ' An empty Part field 4 means no price has been loaded yet. Exit Sub inside Try still
            ' runs Finally, so the member-event log is written.
            If dms.data("Part", 4, 0, 0) = "" Then
                _discountNextPart = True

                Exit Sub
            End If

            _discountNextPart = False

            d = New frmPartDiscount(dms.record("PartDetail"), Epos)

            d.ShowDialog()

            ' In EPOS mode the price is kept including VAT in Part field 6; otherwise it is kept
            ' net in field 4. CheckCreditNote follows the same split.
            If _epos = True Then
                dms.datamr2("Part", 6, 0, 0) = d.SalePriceIncVat
            Else
                dms.datamr2("Part", 4, 0, 0) = d.SalePrice
            End If

            d.Dispose()
            d = Nothing

        Catch ex As Exception
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try
    End Sub

    ''' <summary>
    ''' Builds and prints a till receipt. The server routine WIN.INVOICE.PRINT.TILL is called with
    ''' the invoice number (field 1) and the EPOS flag (field 2 = "1"). Its returned record replaces
    ''' "Receipt" and is turned into printable text for the receipt printer.
    ''' </summary>
    Private Sub PrintReceipt(ByVal invNo As String)
        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"
        Dim receipt As String = ""
        Try

            dms.CreateRecordOnly("Receipt")

            dms.data("Receipt", 1, 0, 0) = invNo
            If Epos Then
                dms.data("Receipt", 2, 0, 0) = "1"

            End If
            WriteDiagnostics("Calling RPC [WIN.INVOICE.PRINT.TILL]")
            dms.record("Receipt") = dms.CallProg("WIN.INVOICE.PRINT.TILL", dms.record("Receipt"))
            Dim counter As Integer
            Dim data As String
            ' Each position is used only when it is greater than -1. In that case the branch's
            ' header or footer image file replaces that field's contents.
            Dim headerCounter As Integer = dms.record("Receipt").Locate("HEADER_IMAGE")
            Dim footerCounter As Integer = dms.record("Receipt").Locate("FOOTER_IMAGE")
            Dim encoding As System.Text.Encoding

            If headerCounter > -1 Then
                Try
                    ' The file name is built from the branch number, e.g. branch 3 reads
                    ' "ReceiptHeader_3" with no extension. A missing file shows a message, but the
                    ' receipt still prints.
                    Dim rawData = dms.ReadFile(System.IO.Path.Combine(FolderHelper.ServerImagesDirectory, "ReceiptHeader_" & dmsuser.BranchNo.ToString))
                    encoding = System.Text.Encoding.UTF8
                    dms.data("Receipt", headerCounter, 0, 0) = encoding.GetString(rawData)
                Catch ex As Exception
                    DmsMsgbox("Header Image Not Found")
                End Try
            End If
            If footerCounter > -1 Then
                Try
                    Dim rawData = dms.ReadFile(System.IO.Path.Combine(FolderHelper.ServerImagesDirectory, "ReceiptFooter_" & dmsuser.BranchNo.ToString))
                    encoding = System.Text.Encoding.UTF8
                    dms.data("Receipt", footerCounter, 0, 0) = encoding.GetString(rawData)
                Catch ex As Exception
                    DmsMsgbox("Footer Image Not Found")
                End Try
            End If

            ' Each Chr(254) in the record text becomes a CRLF and every other character is copied
            ' as is. For example, "A" & Chr(254) & "B" prints as two lines, "A" and "B".
            Dim itemCount As Integer = dms.record("Receipt").StringVal.Length()
            data = dms.record("Receipt").StringVal
            WriteDiagnostics("Receipt=" & data)

            For counter = 0 To itemCount - 1
                If data(counter) = Chr(254) Then
                    'chracters to implement line feed
                    receipt += vbCrLf
                Else
                    receipt += data(counter)
                End If
            Next counter

            ' this is epson specic control code. Control code are obtained from printer manual.

            ''Do not cut receipt
            receipt += Chr(27) & "p" & Chr(0) & Chr(10) & vbCrLf 'do not cut

            ' Both control sequences are appended after the receipt text so they reach the printer
            ' after the last printed line.
            receipt += Chr(27) & "p" & Chr(0) & Chr(48) & vbCrLf

            ' The receipt printer is selected before the string is sent, so the raw text goes to
            ' that device.
            Dim p As New DmsRawPrint
            p.SelectReceiptPrinter()
            p.SendStringToPrinter(receipt)


        Catch ex As Exception
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a grid row takes that line back for editing. The row's part and quantity are read,
    ''' the row is removed from the grid, and fields 35 to 40 are cleared at the part's position in
    ''' PartsInvoice. The totals are then recalculated and the part is reloaded into the Part record
    ''' with the same quantity. RowNo is used directly as a table index, so grid row order must
    ''' match _ds row order.
    ''' </summary>
    Private Sub rptInvoice_RowSelected(ByVal RowNo As Integer) Handles RptInvoice.RowSelected
        Dim part As String
        Dim qty As String
        ' get highlighted row      

        part = _ds.Tables(0).Rows(RowNo)("Part_No")
        qty = _ds.Tables(0).Rows(RowNo)("Qty")
        Dim counter As Integer

        ' retrieve part that is selected
        Dim itemCount As Integer = dms.Locate("PartsInvoice", part, 35, 0)

        ' AcceptChanges makes the Delete final, so the row is removed from the table rather than
        ' left marked as deleted.
        _ds.Tables(0).Rows(RowNo).Delete()
        _ds.AcceptChanges()

        ' When Locate returns 0 or less, no invoice values are cleared and only the grid row is
        ' removed.
        If itemCount > 0 Then
            ' clear line of array        
            For counter = 35 To 40
                dms.Delete("PartsInvoice", counter, itemCount, 0)
            Next counter
        End If

        ' get new total
        CalculateTotals()

        ' set up info to reload part
        dms.data("Part", 1, 0, 0) = part
        dms.data("Part", 3, 0, 0) = qty

        ' reload same part
        LoadPart(True)

        TxtPartNo.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from PartsInvoice, adding one row per value of field 1 and reading fields
    ''' 1 to 9 at that position. PartsInvoice is copied to tmpPartsInvoice and restored around
    ''' CreateDataSet so the rebuild does not lose the invoice being shown.
    ''' </summary>
    Private Sub ReloadTableFromInvoice()
        Dim iCount As Integer
        Dim itemCount As Integer
        Dim NewRow As DataRow

        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"

        dms.CreateRecordOnly("tmpPartsInvoice")
        dms.record("tmpPartsInvoice") = dms.record("PartsInvoice")
        CreateDataSet()
        dms.record("PartsInvoice") = dms.record("tmpPartsInvoice")

        ' The accessory price is read from field 64 in hundredths, and any conversion error leaves
        ' it at 0. It is added only to the VAT and Total of the last line.
        Dim accessory_price As Integer = 0

        Try
            accessory_price = dms.datanumeric("PartsInvoice", 64, 0, 0)
        Catch ex As Exception
            accessory_price = 0
        End Try

        Try
            itemCount = dms.Dcount("PartsInvoice", 1, 0)

            For iCount = 1 To itemCount

                NewRow = _ds.Tables(0).NewRow()

                NewRow("Part_No") = dms.data("PartsInvoice", 1, iCount, 0)
                NewRow("Description") = dms.data("PartsInvoice", 2, iCount, 0)
                NewRow("Qty") = dms.data("PartsInvoice", 3, iCount, 0)

                Try
                    ' Stored amounts are in hundredths, so "1250" shows as 12.50. If the division
                    ' fails, the datamr2 value is used instead.
                    NewRow("Retail") = Format(dms.data("PartsInvoice", 4, iCount, 0) / 100, "N")
                Catch
                    NewRow("Retail") = dms.datamr2("PartsInvoice", 4, iCount, 0)
                End Try
                Try
                    NewRow("Price") = Format(dms.data("PartsInvoice", 5, iCount, 0) / 100, "N")
                Catch
                    NewRow("Price") = dms.datamr2("PartsInvoice", 5, iCount, 0)
                End Try

                If iCount = itemCount Then
                    ' Add the custom pack awning accessory price to the last line
                    NewRow("VAT") = dms.datamr2("PartsInvoice", 6, iCount, 0) + (accessory_price / 100)
                Else
                    NewRow("VAT") = dms.datamr2("PartsInvoice", 6, iCount, 0)
                End If

                NewRow("VatRate") = dms.data("PartsInvoice", 7, iCount, 0)
                NewRow("BinLocation") = dms.data("PartsInvoice", 8, iCount, 0)


                ' An empty stored VAT is recalculated as Price × Qty × VatRate / 100. Example:
                ' 12.50 × 2 × 20 = 500 → 5.00. On the last line this replaces the
                ' accessory-adjusted VAT set above.
                If dms.data("PartsInvoice", 6, iCount, 0) = "" Then
                    NewRow("VAT") = Format(Math.Round(NewRow("Price") * NewRow("Qty") * NewRow("VatRate")) / 100, "N")
                End If

                ' The EPOS total uses the raw hundredths values: (price × qty + VAT) / 100.
                ' Example: (1250 × 2 + 500) / 100 = 30.00. On the last line an accessory price of
                ' 1000 is added, giving 40.00.
                If _epos Then
                    NewRow("Total") = Format(Math.Round((dms.data("PartsInvoice", 5, iCount, 0) _
                                        * dms.data("PartsInvoice", 3, iCount, 0)) _
                                        + dms.data("PartsInvoice", 6, iCount, 0)) / 100, "N")

                    ' Add the custom pack awning accessory price to the last line
                    If itemCount = iCount Then
                        NewRow("Total") = Format(Math.Round((dms.data("PartsInvoice", 5, iCount, 0) _
                                            * dms.data("PartsInvoice", 3, iCount, 0)) _
                                            + dms.data("PartsInvoice", 6, iCount, 0) _
                                            + accessory_price) / 100, "N")
                    End If
                Else
                    ' The non-EPOS total uses the formatted price: Price × Qty × (100 + VatRate) /
                    ' 100. Example: 12.50 × 2 × 120 = 3000 → 30.00. On the last line the accessory
                    ' price in hundredths is added before dividing, so 3000 + 1000 gives 40.00.
                    If itemCount = iCount Then
                        NewRow("Total") = Format(Math.Round(((NewRow("Price") * NewRow("Qty")) _
                                                                * (100 + NewRow("VatRate"))) + accessory_price) / 100, "N")
                    Else
                        NewRow("Total") = Format(Math.Round((NewRow("Price") * NewRow("Qty")) _
                                                                * (100 + NewRow("VatRate"))) / 100, "N")
                    End If
                End If

                NewRow("OriginalInvNo") = dms.data("PartsInvoice", 9, iCount, 0)

                _ds.Tables(0).Rows.Add(NewRow)


            Next iCount

            ' The totals are recalculated once, after every row has been added.
            CalculateTotals()

        Catch ex As Exception
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try
    End Sub

    ''' <summary>
    ''' Collects credit note details for the current part. If the dialog is cancelled, it returns
    ''' False and nothing changes. If it returns OK, each non-empty value from the dialog is copied
    ''' into the Part or PartsInvoice fields, and empty values leave the existing fields as they
    ''' are.
    ''' </summary>
    Private Function CheckCreditNote() As Boolean
        Dim MethodIdent As String = System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim DiagsData As String = "Enter " & MethodIdent & "()"
        ' Part numbers starting with "AWP" skip the dialog and count as accepted. This return
        ' happens before the Try block, so no member events are logged for them.
        If dms.data("Part", 1, 0, 0).StartsWith("AWP") Then
            Return True
        End If
        Try
            Using t As New frmCreditNoteRef(dms.record("Part"))

            If t.ShowDialog = Windows.Forms.DialogResult.OK Then

                If t.CustomerId <> "" Then
                    dms.data("PartsInvoice", 25, 1, 0) = t.CustomerId
                End If

                If t.CustomerType <> "" Then
                    dms.data("PartsInvoice", 25, 2, 0) = t.CustomerType
                End If

                If t.SaleType <> "" Then
                    Me.setInvoiceType(t.SaleType)
                End If

                ' The override flag is set on every OK, so an override from an earlier credit does
                ' not carry over.
                If t.Override Then
                    _creditOverride = True
                Else
                    _creditOverride = False
                End If

                ' Without EPOS, the net price goes into Part field 4 unless the part was credited
                ' from a job. With EPOS, it goes into field 6 unless Override is ticked.
                If t.Price <> "" Then
                    If Not _epos Then
                        If Not _partCreditedFromJob Then
                            dms.data("Part", 4, 0, 0) = t.Price
                        End If
                    Else
                        ' Dont change price if override is ticked
                        If Not t.Override Then
                            dms.data("Part", 6, 0, 0) = t.Price
                        End If
                    End If

                End If

                ' This runs after the block above, so in EPOS mode a non-empty PriceIncVat
                ' overwrites Part field 6 whatever Override is set to.
                If _epos And t.PriceIncVat <> "" Then
                    dms.data("Part", 6, 0, 0) = t.PriceIncVat
                End If

                If t.InvoiceNo <> "" Then
                    dms.data("Part", 5, 0, 0) = t.InvoiceNo
                End If

                If t.JobNo <> "" Then
                    dms.data("PartsInvoice", 26, 0, 0) = t.JobNo
                End If

                If t.AccountNo <> "" Then
                    dms.data("PartsInvoice", 25, 3, 0) = t.AccountNo
                End If

                If t.StockNo <> "" Then
                    dms.data("PartsInvoice", 27, 0, 0) = t.StockNo
                End If

                If t.CreditCardTransactionNo <> "" Then
                    dms.data("PartsInvoice", 52, 0, 0) = t.CreditCardTransactionNo
                End If

                ' A handling charge is added as its own invoice line. The current Part and
                ' PartDetail are saved into tmp records, the records are filled with the charge
                ' line (quantity 1) and passed to AddPart, and then the originals are restored so
                ' the caller carries on with the credited part.
                If t.HandlingCharge <> "" Then
                    dms.CreateRecordOnly("tmpPart")
                    dms.CreateRecordOnly("tmpPartDetail")

                    dms.record("tmpPart").StringVal = dms.record("Part").StringVal
                    dms.record("tmpPartDetail").StringVal = dms.record("PartDetail").StringVal
                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetail")
                    dms.data("Part", 1, 0, 0) = "HANDLE CHARGE"
                    dms.data("PartDetail", 3, 0, 0) = "HANDLING CHARGE"
                    dms.data("Part", 3, 0, 0) = "1"
                    If Not _epos Then
                        dms.data("PartDetail", 4, 0, 0) = t.HandlingCharge
                        dms.data("Part", 4, 0, 0) = t.HandlingCharge
                    Else
                        dms.data("Part", 6, 0, 0) = t.HandlingCharge
                    End If
                    dms.data("Part", 5, 0, 0) = ""
                    dms.data("PartDetail", 7, 0, 0) = "HANDLE"
                    ' The VAT rate is stored as a percentage, e.g. a StandardVatRate of 0.2 gives
                    ' "20", which matches the VatRate column used in ReloadTableFromInvoice.
                    dms.data("PartDetail", 6, 0, 0) = CStr(dmsuser.Parameter("StandardVatRate") * 100)
                    dms.data("PartDetail", 1, 0, 0) = "1"
                    dms.data("PartDetail", 22, 0, 0) = "1"

                    Me.AddPart()

                    dms.record("Part").StringVal = dms.record("tmpPart").StringVal
                    dms.record("PartDetail").StringVal = dms.record("tmpPartDetail").StringVal
                End If

                Return True
            Else
                Return False
            End If
            End Using
        Catch ex As Exception
            DiagsData = DiagsData & AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException( _
                                ex.Message, _
                                ex, _
                                "DmsParts", _
                                dms.dbVersion, _
                                dms.navUser, _
                                Reflection.MethodBase.GetCurrentMethod().Name))
            Throw
        Finally
            LogMemberEvents(CLSID, "." & MethodIdent, DiagsData.Split(AM))
            WriteDiagnostics("in " & MethodIdent)
        End Try
    End Function

    Private Sub btnQty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQty.Click
        ChangeQty()
    End Sub

    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOrder.Click
        OrderPart()
    End Sub


#End Region

#End Region

End Class
