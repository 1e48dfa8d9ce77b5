' Turns the part currently loaded in the "Part" and "PartDetail" records into priced lines on a
' parts sale, quotation or EPOS till, and keeps the invoice totals in step. CreateDataSet builds
' the in-memory table that the RptInvoice grid shows. AddPart checks the entry, then appends the
' part line and any exchange-unit lines to that table. CalculateTotals then sums every row into
' the goods, VAT and total boxes and into the PartsInvoice record. The dms record buffers, _ds and
' flags such as _epos and _eposCreditNote are shared state that these methods read and reset
' between entries.
Imports DorleVo
Imports TalvoTia
Imports VB = Microsoft.VisualBasic
Imports DmsPartsInterfaces
Imports PrideRel.PickUtilities
Imports Navigator.Core.Common.clsNavigatorException
Imports DmsBrands
Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

#End Region

#Region "Properties"

#End Region

#Region "Module Level Variables"
#End Region

#Region "Methods"

    ''' <summary>
    ''' Returns the value of the lines it added, in hundredths, or 0 when the entry is refused,
    ''' diverted to a kit or stock order, or fails. Any value entered in field 3 is treated as the
    ''' quantity and written into every line.
    ''' </summary>
    Private Function AddPart() As Integer
        Try
            DmsButton2.Visible = False

            ' A zero quantity is refused only on a real sale; VHC pricing and quotations let it
            ' through.
            If dms.data("Part", 3) = "0" AndAlso Not (_isVhcPartPricing Or IsQuotation) Then
                WriteDiagnostics("No quantity entered!")
                clsDmsData.DmsMsgbox("Please enter a quantity to book out!", MsgBoxStyle.Exclamation, "Zero Parts Quantity")
                Return 0
            ElseIf dmsuser.HasPrivilege("13205") And dms.data("Part", 3) < 0 And _jobNo IsNot String.Empty Then
                clsDmsData.DmsMsgbox($"Unable to add negative part qty to job, {dmsuser.StaffName} is not allowed to credit parts on a job!", MsgBoxStyle.Exclamation, "Part Credit Not Allowed")
                Return 0
            End If

            ' Loads the current user's staff record so their margin field can be read below.
            dms.createrecord("Staff", "STAFF", dmsuser.StaffNo, clsDmsData.ReadAction.CREATE)

            ' An empty margin becomes 0, so the numeric comparison on the next line works on a
            ' number.
            If String.IsNullOrEmpty(dms.data("Staff", 58)) Then dms.data("Staff", 58) = 0
            ' Refuses a price below PartDetail field 5 when the staff margin is 10000, which the
            ' message reports as 100%.
            If dms.datanumeric("Part", 4) < dms.datanumeric("PartDetail", 5) And dms.data("Staff", 58) = 10000 Then
                clsDmsData.DmsMsgbox($"Unable to discount part, staff member {dmsuser.StaffName}'s parts margin is set to 100%!", MsgBoxStyle.Exclamation, "Parts Margin Is 100%")
                Return 0
            End If

            ' A credit with no original invoice number must pass CheckCreditNote, or nothing is
            ' added.
            If dms.data("Part", 3) < 0 And dms.data("Part", 5) = "" Then
                WriteDiagnostics("Checking for credit note...")
                If Not (CheckCreditNote()) Then Return 0
            End If

            Dim Total As Integer = 0


            ' A non-empty kit field hands the whole entry to AddKit and returns 0, so this method
            ' adds no rows and doesn't recalculate totals for kits.
            If dms.data("PartDetail", 32) <> "" Then
                'Part is a kit add it use a different routine
                WriteDiagnostics("Part  is Kit!, diverting to AddKit")
                AddKit(dms.data("PartDetail", 32), dms.data("Part", 3), dms.datamr2("Part", 4))
                Return 0
            End If

            ' Duplicate and stock checks apply only to real sales. Any exception inside them is
            ' caught and ignored, and the part is still added.
            If Me.IsQuotation = False And _isVhcPartPricing = False Then
                WriteDiagnostics("Not a quote!")
                Try
                    ' Deposit parts and EPOS sales may repeat a part number; other duplicates must
                    ' be edited in the existing line.
                    If CheckStock() = True And dms.data("PartDetail", 7) <> "DEPOSIT" And Not _epos Then
                        clsDmsData.DmsMsgbox("This part is already in this list! If you want to change quantity, just double click on it.")
                        Return 0
                    End If

                    ' Applies only to positive quantities above the stock in field 11. Credits and
                    ' deposits skip it.
                    If CDec(dms.data("PartDetail", 11)) < CDec(dms.data("Part", 3)) And dms.data("Part", 3) > 0 And dms.data("PartDetail", 7) <> "DEPOSIT" Then
                        ' When field 22 is "0", the sale is refused: the user either places an
                        ' order through OrderPart or cancels, and both return 0. Any other value
                        ' lets the sale continue below stock.
                        If dms.data("PartDetail", 22) = "0" Then

                            If clsDmsData.DmsMsgbox("Insufficient Stock! Order Parts for Customer?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                WriteDiagnostics("Insufficient stock, diverting to stock order!")
                                OrderPart()
                                Return 0
                            Else

                                Return 0
                            End If
                        Else
                            'OK to sell on back order
                            WriteDiagnostics("-VE stock sale!")
                            clsDmsData.DmsMsgbox("Negative Stock Sale!", MsgBoxStyle.Information, "Negative Stock")
                        End If
                    End If
                Catch

                End Try

            End If
            WriteDiagnostics("Adding part to Invoice table...")

            Dim NewRec As DataRow
            NewRec = _ds.Tables(0).NewRow
            Dim dbParts As String()
            Dim dbPartsDetail As String()
            dbParts = dms.record("Part").StringVal.Split(clsDmsData.AM)
            dbPartsDetail = dms.record("PartDetail").StringVal.Split(clsDmsData.AM)

            ' Runs after the stock prompts, so a part whose field 1 is not "1" can still have
            ' shown them, yet it adds nothing and returns 0.
            If dms.data("PartDetail", 1) <> "1" Then
                Return 0
            End If

            NewRec.Item("Part_No") = dms.data("Part", 1)
            NewRec.Item("Description") = dms.data("PartDetail", 3)
            NewRec.Item("Qty") = dms.data("Part", 3)
            NewRec.Item("Retail") = dms.datamr2("PartDetail", 4)
            NewRec.Item("Price") = dms.datamr2("Part", 4)
            NewRec.Item("Note") = dms.data("PartDetail", 41)
            ' A zero price would divide by zero, so the margin is shown as 0% instead.
            If dms.datanumeric("Part", 4) = 0 Then
                NewRec.Item("Margin") = "0%"
            Else
                ' Margin is (price minus PartDetail field 15) over price, floored by Int. For
                ' example, 1000 against 750 gives 25%; a negative result floors further, so -12.5
                ' becomes -13%.
                NewRec.Item("Margin") = Int((dms.datanumeric("Part", 4) - dms.datanumeric("PartDetail", 15)) / (dms.datanumeric("Part", 4)) * 100) & "%"
            End If
            ' Amounts from datanumeric are in hundredths. For ordinary sales, VAT is added on top
            ' of the net price.
            If _epos = False Then
                WriteDiagnostics("Ordinary Sale!")
                If dms.data("Part", 3) > 0 Then
                    ' VAT = price × qty × rate / 100, still in hundredths. Half a hundredth is
                    ' added, or subtracted for credits on the next branch, so the offset points
                    ' away from zero before conversion. For example, 1000 × 2 at 20% gives 400.5
                    ' and then 4.005.
                    NewRec.Item("Vat") = dms.FormatCurrency((dms.datanumeric("Part", 4) * CDec(dms.data("Part", 3)) * CDec(dms.data("PartDetail", 6)) / 100 + 0.5) / 100)
                Else
                    NewRec.Item("Vat") = dms.FormatCurrency((dms.datanumeric("Part", 4) * CDec(dms.data("Part", 3)) * CDec(dms.data("PartDetail", 6)) / 100 - 0.5) / 100)
                End If
                ' Total is net plus VAT, with VAT rounded to whole hundredths by CInt. Price
                ' 10.00, qty 2 and VAT 4.00 give 24.00.
                NewRec.Item("Total") = dms.FormatCurrency(dms.datanumeric("Part", 4) * CDec(dms.data("Part", 3)) / 100 + CInt(CDec(NewRec.Item("Vat")) * 100) / 100)
                ' Total accumulates in hundredths because the caller receives an integer.
                Total = Total + CInt(NewRec.Item("Total") * 100)
            Else
                WriteDiagnostics("EPOS Sale!")
                ' EPOS prices in field 6 include VAT, so VAT is extracted as price × rate / (100 +
                ' rate). For example, 1200 at 20% gives 200 per unit, or 2.00 after the final
                ' division.
                NewRec.Item("Vat") = (CDbl(dms.FormatCurrency((dms.datanumeric("Part", 6) * CDec(dms.data("PartDetail", 6))) / (100 + CDec(dms.data("PartDetail", 6))) * dms.data("Part", 3)))) / 100
                If _eposCreditNote = True Then
                    ' Field 6 holds the net exchange surcharge here, so VAT is added on top, as on
                    ' the E/U line. For example, 1000 at 20% gives 2.00 VAT and 12.00 per unit.
                    NewRec.Item("Vat") = Format(dms.datanumeric("Part", 6) * CDec(dms.data("PartDetail", 6)) / 10000 * dms.data("Part", 3), "N")
                    NewRec.Item("Total") = Format((dms.datanumeric("Part", 6) * (100 + CDec(dms.data("PartDetail", 6))) / 10000) * dms.data("Part", 3), "N")
                Else
                    ' When the entered price differs from the list price, the entered price is
                    ' used; otherwise the till price in field 6 is.
                    If dms.datamr2("Part", 4) <> dms.datamr2("PartDetail", 4) Then
                        NewRec.Item("Total") = dms.FormatCurrency(dms.datanumeric("Part", 4) * CDec(dms.data("Part", 3)) / 100)
                    Else
                        'epos totals use till price
                        NewRec.Item("Total") = dms.FormatCurrency(dms.datanumeric("Part", 6) * CDec(dms.data("Part", 3)) / 100)
                    End If

                End If
                Total = Total + CInt(NewRec.Item("Total") * 100)
            End If
            WriteDiagnostics("Total=" & NewRec.Item("Total"))

            ' The bin location is stored on the line so CheckStock and the exchange test can
            ' recognise DEPOSIT lines later.
            NewRec.Item("BinLocation") = dms.data("PartDetail", 7)
            NewRec.Item("VatRate") = dms.data("PartDetail", 6)
            NewRec.Item("OriginalInvNo") = dms.data("Part", 5)

            _ds.Tables(0).Rows.Add(NewRec)

            WriteDiagnostics("OriginalInvoice=" & dms.data("PartDetail", 5))

            'Do we need an Exchange Unit Line?
            If dms.datanumeric("PartDetail", 20) <> 0 And dms.data("PartDetail", 7) <> "DEPOSIT" Then
                NewRec = _ds.Tables(0).NewRow
                NewRec.Item("Part_No") = dms.data("Part", 1)
                NewRec.Item("Description") = "E/U " & dms.data("PartDetail", 3)
                NewRec.Item("Qty") = dms.data("Part", 3)
                NewRec.Item("Retail") = dms.datamr2("PartDetail", 20)
                NewRec.Item("Price") = dms.datamr2("PartDetail", 20)
                NewRec.Item("VAT") = Format(((dms.datanumeric("PartDetail", 20) * CDec(dms.data("PartDetail", 6)) / 10000 * dms.data("Part", 3))), "N")
                NewRec.Item("Total") = Format(((dms.datanumeric("PartDetail", 20) * (100 + CDec(dms.data("PartDetail", 6))) / 10000) * dms.data("Part", 3)), "N")
                Total = Total + CInt(NewRec.Item("Total") * 100)
                NewRec.Item("BinLocation") = "EXCHANGE"
                NewRec.Item("VatRate") = dms.data("PartDetail", 6)
                NewRec.Item("OriginalInvNo") = dms.data("Part", 5)
                NewRec.Item("Note") = dms.data("PartDetail", 41)
                _ds.Tables(0).Rows.Add(NewRec)
                ' For parts credited from a job, the returned-unit answer comes from
                ' _oldUnitToBeReturnedFromJob and the user isn't asked.
                If _partCreditedFromJob Then
                    If _oldUnitToBeReturnedFromJob Then
                        ' The O-U-R line negates the quantity, VAT and total of the E/U line, so
                        ' the two lines cancel when the old unit comes back.
                        NewRec = _ds.Tables(0).NewRow
                        NewRec.Item("Part_No") = dms.data("Part", 1)
                        NewRec.Item("Description") = "O-U-R " & dms.data("PartDetail", 3)
                        NewRec.Item("Qty") = dms.data("Part", 3) * -1
                        NewRec.Item("Retail") = dms.datamr2("PartDetail", 20)
                        NewRec.Item("Price") = dms.datamr2("PartDetail", 20)
                        NewRec.Item("VAT") = Format(((dms.datanumeric("PartDetail", 20) * CDec(dms.data("PartDetail", 6)) / 10000 * dms.data("Part", 3) * -1)), "N")
                        NewRec.Item("Total") = Format(((dms.datanumeric("PartDetail", 20) * (100 + CDec(dms.data("PartDetail", 6))) / 10000) * dms.data("Part", 3) * -1), "N")
                        Total = Total + CInt(NewRec.Item("Total") * 100)
                        NewRec.Item("BinLocation") = "EXCHANGE"
                        NewRec.Item("VatRate") = dms.data("PartDetail", 6)
                        NewRec.Item("OriginalInvNo") = dms.data("Part", 5)
                        _ds.Tables(0).Rows.Add(NewRec)
                    End If
                Else
                    ' Outside the job-credit path the user decides; answering No leaves the
                    ' exchange charge in place.
                    If clsDmsData.DmsMsgbox("Has Old Unit been Returned?", MsgBoxStyle.YesNo, "Old Unit Return") = MsgBoxResult.Yes Then
                        NewRec = _ds.Tables(0).NewRow
                        NewRec.Item("Part_No") = dms.data("Part", 1)
                        NewRec.Item("Description") = "O-U-R " & dms.data("PartDetail", 3)
                        NewRec.Item("Qty") = dms.data("Part", 3) * -1
                        NewRec.Item("Retail") = dms.datamr2("PartDetail", 20)
                        NewRec.Item("Price") = dms.datamr2("PartDetail", 20)
                        NewRec.Item("VAT") = Format(((dms.datanumeric("PartDetail", 20) * CDec(dms.data("PartDetail", 6)) / 10000 * dms.data("Part", 3) * -1)), "N")
                        NewRec.Item("Total") = Format(((dms.datanumeric("PartDetail", 20) * (100 + CDec(dms.data("PartDetail", 6))) / 10000) * dms.data("Part", 3) * -1), "N")
                        Total = Total + CInt(NewRec.Item("Total") * 100)
                        NewRec.Item("BinLocation") = "EXCHANGE"
                        NewRec.Item("VatRate") = dms.data("PartDetail", 6)
                        NewRec.Item("OriginalInvNo") = dms.data("Part", 5)
                        _ds.Tables(0).Rows.Add(NewRec)
                    End If
                End If

            End If
            ' Cleared after every successful add, so the credit-note pricing applies to one part
            ' only.
            _eposCreditNote = False
            ' Totals are recomputed from every row rather than from Total, so lines added by any
            ' path are counted.
            CalculateTotals()

            If _isVhcPartPricing Then
                BtnAddPart.Enabled = False
                AddPartToVhcItem()
                PopulateVhcDetails()
            End If

            ' The Part and PartDetail buffers are recreated and reset so the next entry starts
            ' blank. Quantity then defaults to 1.
            dms.CreateRecordOnly("Part")
            dms.CreateRecordOnly("PartDetail")

            dms.resetrecord("Part")
            dms.resetrecord("PartDetail")

            LblSurcharge.Visible = False
            TxtSurcharge.Visible = False
            dms.data("Part", 3) = "1"

            dms.RefreshControls()
            LblMessage.Text = ""
            BtnInvoiceNote.Enabled = False
            TxtPartNo.Focus()
            WriteDiagnostics("Returning Price [" & Total & "]")
            Return Total

        Catch ex As Exception
            ' Any error is logged, and 0 is returned, even if rows were already added to the
            ' table.
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, Reflection.MethodBase.GetCurrentMethod.Name))
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Scans the grid's rows, not _ds directly, and ignores DEPOSIT lines so deposits never count
    ''' as duplicates.
    ''' </summary>
    Private Function CheckStock() As Boolean
        'Checks if part code already exists in list of sold parts
        'returns True if it does

        Dim NewPart As String
        Dim ix As Integer

        NewPart = dms.data("Part", 1)
        For ix = 0 To RptInvoice.DataRowCount - 1
            If NewPart = RptInvoice.Item(ix, "Part_No") And RptInvoice.Item(ix, "BinLocation") <> "DEPOSIT" Then
                Return True
            End If
        Next ix
        Return False
    End Function
    ''' <summary>
    ''' Copies by the source table's column names, so the target row must have every one of those
    ''' columns.
    ''' </summary>
    Private Sub CopyDataRow(ByRef Exisiting As DataRow, ByRef CopyTo As DataRow)
        Dim Column As DataColumn
        For Each Column In Exisiting.Table.Columns
            CopyTo(Column.ColumnName) = Exisiting(Column.ColumnName)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the invoice table from scratch, discarding any lines already entered, and binds its
    ''' default view to the grid.
    ''' </summary>
    Private Sub CreateDataSet()
        Dim DataCols As DataTable
        Try
            'set up dataset
            RptInvoice.DataSource = Nothing
            ' The grid is detached first so it doesn't render against the old dataset while the
            ' new one is built.
            RptInvoice.DataMember = ""
            RptInvoice.ReportFont = New Font("Microsoft Sans Serif", 14)

            _ds = New DataSet()

            DataCols = _ds.Tables.Add("Data")
            WriteDiagnostics("Setting up data.datatable...")
            With DataCols.Columns
                ' Column order matters: the DisplayColumns indexes below are positions in this
                ' list. Index 9 is OriginalInvNo, 10 is Margin and 11 is Note.
                .Add("Part_No", GetType(String))
                .Add("Description", GetType(String))
                .Add("Qty", GetType(Decimal))
                .Add("Retail", GetType(Decimal))
                .Add("Price", GetType(Decimal))
                .Add("VAT", GetType(Decimal))
                .Add("Total", GetType(Decimal))
                .Add("BinLocation", GetType(String))
                .Add("VatRate", GetType(Decimal))
                .Add("OriginalInvNo", GetType(String))
                .Add("Margin", GetType(String))
                .Add("Note", GetType(String))
            End With
            DataCols.AcceptChanges()

            _dv = _ds.Tables(0).DefaultView
            RptInvoice.AllowSort = False
            RptInvoice.AlternatingRows = False

            'set invoice doc fields
            dms.CreateRecordOnly("PartsInvoice")
            dms.CreateRecordOnly("PartsOrder")
            RptInvoice.Visible = True
            RptInvoice.Refresh()

            RptInvoice.DataSource = _dv
            RptInvoice.Splits(0).DisplayColumns(9).Visible = False

            ' EPOS mode widens the part, description, quantity and total columns and hides the
            ' price, VAT, bin, rate and margin columns.
            Dim eposFactor As Integer
            If Me.Epos Then
                eposFactor = 1
            Else
                eposFactor = 0
            End If
            RptInvoice.Splits(0).DisplayColumns(0).Width = 180 + (eposFactor * 50)
            RptInvoice.Splits(0).DisplayColumns(1).Width = 230 + (eposFactor * 100)
            RptInvoice.Splits(0).DisplayColumns(2).Width = 80 + (eposFactor * 50)
            RptInvoice.Splits(0).DisplayColumns(3).Width = 90
            RptInvoice.Splits(0).DisplayColumns(4).Width = 90
            RptInvoice.Splits(0).DisplayColumns(5).Width = 90
            RptInvoice.Splits(0).DisplayColumns(6).Width = 90 + (eposFactor * 50)
            RptInvoice.Splits(0).DisplayColumns(10).Width = 90
            RptInvoice.Splits(0).DisplayColumns(11).Visible = False
            If Me.Epos Then
                RptInvoice.Splits(0).DisplayColumns(3).Visible = False
                RptInvoice.Splits(0).DisplayColumns(4).Visible = False
                RptInvoice.Splits(0).DisplayColumns(5).Visible = False
                RptInvoice.Splits(0).DisplayColumns(7).Visible = False
                RptInvoice.Splits(0).DisplayColumns(8).Visible = False
                RptInvoice.Splits(0).DisplayColumns(10).Visible = False
                RptInvoice.Font = New Font("Microsoft Sans Serif", 18, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            End If

        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, Reflection.MethodBase.GetCurrentMethod.Name))
        Finally
            ' Runs even after an error, so the grid is always visible and refreshed.
            RptInvoice.Visible = True
            RptInvoice.Refresh()
            WriteDiagnostics("in CreateDataSet")
        End Try
    End Sub

    ''' <summary>
    ''' Net is summed as Price × Qty. VAT and Total are summed from the stored line values, so the
    ''' invoice totals carry the per-line rounding made in AddPart.
    ''' </summary>
    Private Sub CalculateTotals()

        Dim MethodName As String = "Enter CalcTots()"
        Dim InvNet As Decimal
        Dim InvVat As Decimal
        Dim InvTotal As Decimal
        Dim CurLine As DataRow

        Try
            For Each CurLine In _ds.Tables(0).Rows
                InvNet += CDec(CurLine("Price")) * CurLine("Qty")
                InvVat += CDec(CurLine("VAT"))
                InvTotal += CDec(CurLine("Total"))
                WriteDiagnostics("Running Total=" & InvTotal)
            Next

            TxtGoods.Text = Format(InvNet, "N")
            TxtVat.Text = Format(InvVat, "N")
            TxtTotal.Text = Format(InvTotal, "N")

            ' The invoice total is also written into PartsInvoice field 44 for use by other parts
            ' of the form.
            dms.datamr2("PartsInvoice", 44) = InvTotal
            LblNoOfLines.Text = _ds.Tables(0).Rows.Count & " Lines"
            WriteDiagnostics("Number of Lines=" & _ds.Tables(0).Rows.Count)
        Catch ex As Exception
            ' The error text is appended with the AM separator, so the logging in Finally records
            ' it as a separate entry.
            MethodName &= DorleVo.clsDmsData.AM & "Error: " & ex.Message

            LogException(New DmsNavigatorException(ex.Message, ex, "DmsParts", dms.dbVersion, dms.navUser, Reflection.MethodBase.GetCurrentMethod.Name))
        Finally
            ' Runs on success and failure alike, logging either the entry marker alone or the
            ' marker plus the error.
            LogMemberEvents(CLSID, ".CalcTots", MethodName.Split(DorleVo.clsDmsData.AM))
            WriteDiagnostics("in CalcTots")
        End Try
    End Sub

#End Region

#Region "Form Event Handlers"

    ''' <summary>
    ''' Hands the receipt step over to CompleteReceipt once the lines have been entered.
    ''' </summary>
    Private Sub btnCompleteReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WriteDiagnostics("Compiling receipt...")
        CompleteReceipt()
    End Sub
#End Region

End Class
