' Receives a supplier delivery into stock. Parts from a retrieved order or pack note are loaded
' from the multivalued GoodsNote record into the grid table ds.Tables(0), and calctots keeps the
' Totals record in step with that table. btnFinished_Click checks the GoodsNote header, writes
' every grid row back into GoodsNote and posts it with WIN.PARTS.GOODS.IN. After posting it prints
' or shows the note number, can book the parts out, and can print barcode labels before clearing
' the screen. _DefaultOrderRef, set by the retrieve methods, and the Totals values, set by
' calctots, must be current before Finished is pressed, because the posting path reads both.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DmsManufacturerInterfaces.ManInter
Imports DmsObjects.Functions
Imports DmsObjects.User


Partial Public Class frmPartsGoodsIn
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' blnPosted turns True only once the server accepts the note, so the outer Catch clears the
    ''' screen only for a note that was really posted.
    ''' </summary>
    Private Sub btnFinished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinished.Click
        Dim blnPosted As Boolean = False
        Try

            Dim blnBarCode As Boolean = False
            ' Header checks run in order and stop at the first gap. A supplier (1) and a date (4)
            ' are required, while either an invoice number (2) or a delivery note number (3) is
            ' enough.
            If dms.data("GoodsNote", 1) = "" Then
                Call dms.DmsMsgbox("No Supplier Entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            If dms.data("GoodsNote", 2) = "" And dms.data("GoodsNote", 3) = "" Then
                Call dms.DmsMsgbox("No Invoice or Delivery Note No entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            If dms.data("GoodsNote", 4) = "" Then
                Call dms.DmsMsgbox("No Date entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If

            ' The direct-post dialog appears only when there is an invoice number, the staff
            ' record flag (17, value 2) is "1", and the cost plus surcharge totals from calctots
            ' exceed zero. For example, cost 120.00 plus surcharge 5.00 gives a GoodsTotal of
            ' 125.00.
            If dms.data("GoodsNote", 2) <> "" And dmsuser.StaffRecord.Extract(17, 2) = "1" And (dms.datanumeric("Totals", 2) + dms.datanumeric("Totals", 3)) > 0 Then
                'Invoice No and Vat setting
                Dim frm As New frmPartsGoodsInDirectPost

                frm.GoodsTotal = dms.datanumeric("Totals", 2) + dms.datanumeric("Totals", 3)

                Dim dlg As DialogResult = frm.ShowDialog

                If dlg = DialogResult.Cancel Then
                    frm.Dispose()
                    Exit Sub
                End If

                ' On OK the note is flagged (30) and stores the invoice value (31), the VAT (32)
                ' and the net amount (33). For example, 150 and 25 give 125. A result other than
                ' OK or Cancel goes on to post with no flag and no Yes/No prompt.
                If dlg = DialogResult.OK Then
                    dms.data("GoodsNote", 30) = "1"
                    dms.data("GoodsNote", 31) = frm.InvoiceValue
                    dms.data("GoodsNote", 32) = frm.VAT
                    dms.data("GoodsNote", 33) = CDbl((frm.InvoiceValue)) - CDbl((frm.VAT))
                End If
                frm.Dispose()
            Else
                If dms.DmsMsgbox("Complete Goods In?", MsgBoxStyle.YesNo, "Goods In") = MsgBoxResult.No Then Exit Sub
            End If
            dms.PleaseWait("Completing Goods In")

            ' Attribute 6 is copied to 20 before the branch number overwrites it, so a failed post
            ' can restore it.
            dms.data("GoodsNote", 20) = dms.data("GoodsNote", 6)

            dms.data("GoodsNote", 6) = "" & dmsuser.BranchNo
            dms.data("GoodsNote", 7) = dmsuser.StaffNo
            ' The per-line attributes are emptied here so the loop below refills them from the
            ' grid alone.
            dms.data("GoodsNote", 10) = ""
            dms.data("GoodsNote", 11) = ""
            dms.data("GoodsNote", 12) = ""
            dms.data("GoodsNote", 8) = ""
            dms.data("GoodsNote", 17) = ""
            dms.data("GoodsNote", 19) = ""
            dms.data("GoodsNote", 21) = ""

            ' l is the 1-based value position. Grid row n becomes value n of attributes 10, 11 and
            ' 12, and its two bin locations become subvalues 1 and 2 of attribute 14.
            Dim l As Integer = 0
            For Each dr As DataRow In ds.Tables(0).Rows
                l += 1
                dms.data("GoodsNote", 10, l) = dr("PartNo")
                dms.data("GoodsNote", 11, l) = dr("Qty")
                dms.datamr2("GoodsNote", 12, l) = dr("Cost")
                dms.data("GoodsNote", 14, l, 1) = dr("BinLocation")
                dms.data("GoodsNote", 14, l, 2) = dr("BinLocation 2")
                ' Each optional column has its own empty Try, so a missing column or a bad value
                ' drops only that field for that line.
                Try
                    dms.data("GoodsNote", 22, l) = dr("ClaimNo")
                Catch
                End Try

                Try
                    dms.data("GoodsNote", 8, l) = dr("Order_Ref")
                Catch
                End Try
                Try
                    dms.data("GoodsNote", 19, l) = dr("OrderQty")
                Catch
                End Try
                Try
                    dms.data("GoodsNote", 21, l) = dr("EstCost")
                Catch
                End Try

                ' blnBarCode becomes True if any line has a non-empty barcode, and only then are
                ' labels offered after posting.
                Try
                    If Not IsNothing(dr("BarCode")) Then
                        dms.data("GoodsNote", 17, l) = dr("BarCode")
                        If Not IsDBNull(dr("BarCode")) AndAlso dr("BarCode").ToString <> "" Then blnBarCode = True
                    End If
                Catch
                End Try

            Next

            dms.CreateRecordOnly("Result")
            ' The server reply replaces Result. "0" in attribute 1 means failure, with the text in
            ' attribute 2. On success, attribute 3 holds the goods-in note number used below.
            dms.record("Result") = dms.CallProg("WIN.PARTS.GOODS.IN", dms.record("GoodsNote"))
            If dms.data("Result", 1) = "0" Then
                dms.PleaseWaitClear()
                ' Putting the saved attribute 6 back leaves the note as it was before this
                ' attempt, so the user can correct it and press Finished again.
                dms.data("GoodsNote", 6) = dms.data("GoodsNote", 20)
                Call dms.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            blnPosted = True

            'Print document
            If dms.datanumeric("Print", 1) = 1 Then
                ' The Print record decides the output: 1 prints the GOODSIN document for the new
                ' note, and any other value only shows the number.
                Dim objDoc As New DmsObjects.Functions
                Call objDoc.GetDocument("GOODSIN", dms.data("Result", 3), False, dmsuser.BranchNo, False, 5, 1, True)
            Else
                Call dms.DmsMsgbox("Goods In Note No is: " & dms.data("Result", 3), MsgBoxStyle.Information, "Goods In Complete")
            End If

            dms.PleaseWaitClear()

            ' A job number takes precedence: the parts are raised as a sale. Otherwise, only a
            ' note that came from an order offers to book the parts out against _DefaultOrderRef.
            If _JobNo <> "" Then
                Me.AutoRaisePartSale(dms.data("Result", 3))
            Else
                'If it was retrieved from an order then book the parts out on the order
                If _DefaultOrderRef <> "" Then
                    If DmsMsgbox("Book Parts Out?", MsgBoxStyle.YesNo, "Book Receipted Parts Out?") = MsgBoxResult.Yes Then
                        Dim frm As New FrmPartsSales(True)
                        frm.OrderNo = _DefaultOrderRef
                        frm.ShowDialog()
                        frm.Dispose()
                    End If
                End If
            End If
            If blnBarCode Then
                If DmsMsgbox("Print BarCode Labels for relevant Parts?", MsgBoxStyle.YesNo, "Bar Code Labels") = MsgBoxResult.Yes Then
                    ' Labels are printed per row. _bcodepars with more than one element is passed
                    ' on, together with Diag when it is set. Otherwise the default overload is
                    ' used. A failure on one row skips only that label.
                    For Each dr As DataRow In ds.Tables(0).Rows
                        Try
                            If Not IsDBNull(dr("BarCode")) AndAlso dr("BarCode").ToString <> "" Then

                                If Not _bcodepars Is Nothing Then
                                    If _bcodepars.Length > 1 Then
                                        If IsNothing(Diag) Then
                                            Call Parts.PrintBarCode(dr("PartNo"), dr("BarCode"), dr("BinLocation"), dr("RetailIncVat"), dr("Qty"), dr("Description"), _bcodepars)
                                        Else
                                            Call Parts.PrintBarCode(dr("PartNo"), dr("BarCode"), dr("BinLocation"), dr("RetailIncVat"), dr("Qty"), dr("Description"), _bcodepars, Diag)
                                        End If
                                    Else
                                        Call Parts.PrintBarCode(dr("PartNo"), dr("BarCode"), dr("BinLocation"), dr("RetailIncVat"), dr("Qty"), dr("Description"))
                                    End If
                                Else
                                    Call Parts.PrintBarCode(dr("PartNo"), dr("BarCode"), dr("BinLocation"), dr("RetailIncVat"), dr("Qty"), dr("Description"))

                                End If
                            End If
                        Catch
                        End Try
                    Next
                End If
            End If
            ClearPostedGoodsIn()
            If _CloseAfterOne Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnFinished_Click - Error: " & ex.Message)
            Try
                dms.PleaseWaitClear()
                Call dms.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Goods In")
                ' The screen is cleared only if the exception came after posting, so an unposted
                ' note stays on screen for another try.
                If blnPosted Then ClearPostedGoodsIn()
            Catch ex2 As Exception
                WriteDiagnostics("frmPartsGoodsIn_btnFinished_Click - Error: " & ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Resets the screen, only after a successful posting. The supplier box is enabled again
    ''' because a retrieved order or pack note disables it, and the date goes back to today.
    ''' </summary>
    Private Sub ClearPostedGoodsIn()
        dms.resetrecord("GoodsNote")
        dms.resetrecord("Part")
        dms.resetrecord("PartsDetail")
        Me.txtSupplier.Enabled = True
        dms.data("GoodsNote", 4) = [Date]()
        ' The grid table is rebuilt empty, the same call PopulateParts makes before adding rows.
        CreateDataView()
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' The server returns a whole GoodsNote record that replaces the current one. Unlike the
    ''' overload below, this does not lock the supplier box.
    ''' </summary>
    Private Sub RetrieveOrder()
        Try
            Dim frm As New frmRetrieveOrder
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = frm.OrderNo
                dms.data("tmp", 2) = dmsuser.BranchNo
                dms.record("GoodsNote") = dms.CallProg("WIN.PARTS.RETRIEVE.ORDER", dms.record("tmp"))

                ' A zero or empty attribute 6 is set to "1".
                If dms.datanumeric("GoodsNote", 6) = 0 Then dms.datanumeric("GoodsNote", 6) = "1"

                'populate  Defualt Order Ref
                If IsNumeric(dms.data("GoodsNote", 8, 1)) Then
                    _DefaultOrderRef = dms.data("GoodsNote", 8, 1)
                Else
                    _DefaultOrderRef = ""
                End If

                PopulateParts()
                calctots()
                txtDeliveryNote.Focus()
            End If
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_RetrieveOrder - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An empty order number does nothing. GoodsNote is recreated before the call, and when the
    ''' reply carries a supplier the supplier box is disabled so the supplier cannot differ from the
    ''' order's.
    ''' </summary>
    Private Sub RetrieveOrder(ByVal orderNo As String)
        Try
            If orderNo = "" Then Exit Sub

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("GoodsNote")
            dms.data("tmp", 1) = orderNo
            dms.data("tmp", 2) = dmsuser.BranchNo
            dms.record("GoodsNote") = dms.CallProg("WIN.PARTS.RETRIEVE.ORDER", dms.record("tmp"))
            dms.record("GoodsNote").StringVal.Split(AM)

            If dms.datanumeric("GoodsNote", 6) = 0 Then dms.datanumeric("GoodsNote", 6) = "1"

            'populate  Defualt Order Ref
            If IsNumeric(dms.data("GoodsNote", 8, 1)) Then
                _DefaultOrderRef = dms.data("GoodsNote", 8, 1)
            Else
                _DefaultOrderRef = ""
            End If

            If dms.data("GoodsNote", 1) <> "" Then
                Me.txtSupplier.Enabled = False
            End If

            PopulateParts()
            calctots()
            txtDeliveryNote.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_RetrieveOrder - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as RetrieveOrder, but for a pack note. A cancelled dialog or an empty
    ''' pack note number leaves the screen unchanged.
    ''' </summary>
    Private Sub RetrievePackNote()
        Try
            Dim frm As New DmsManufacturerInterfaces.frmPackNoteReport
            If frm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                frm.Dispose()
                Exit Sub
            End If
            Dim strSelectedPackNote As String = frm.PackNoteNo
            frm.Dispose()
            frm = Nothing
            If strSelectedPackNote = "" Then Exit Sub

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = strSelectedPackNote
            dms.data("tmp", 2) = dmsuser.BranchNo
            dms.record("GoodsNote") = dms.CallProg("WIN.PARTS.RETRIEVE.PACKNOTE", dms.record("tmp"))
            If dms.datanumeric("GoodsNote", 6) = 0 Then dms.datanumeric("GoodsNote", 6) = "1"

            'populate  Defualt Order Ref
            If IsNumeric(dms.data("GoodsNote", 8, 1)) Then
                _DefaultOrderRef = dms.data("GoodsNote", 8, 1)
            Else
                _DefaultOrderRef = ""
            End If

            If dms.data("GoodsNote", 1) <> "" Then
                Me.txtSupplier.Enabled = False
            End If

            PopulateParts()
            calctots()
            txtDeliveryNote.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_RetrievePackNote - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from GoodsNote. The number of part numbers in attribute 10 sets the row
    ''' count, and value i of each attribute fills row i.
    ''' </summary>
    Private Sub PopulateParts()
        Try
            Me.CreateDataView()
            'Now populate parts in dataset
            Dim intCount As Integer = dms.Dcount("GoodsNote", 10)
            For i As Integer = 1 To intCount
                Dim dr As DataRow = ds.Tables(0).NewRow
                dr("PartNo") = dms.data("GoodsNote", 10, i)
                dr("ManPartNo") = dms.data("GoodsNote", 21, i)
                dr("Description") = dms.data("GoodsNote", 13, i)
                dr("BinLocation") = dms.data("GoodsNote", 14, i, 1)
                dr("BinLocation 2") = dms.data("GoodsNote", 14, i, 2)
                dr("Qty") = dms.data("GoodsNote", 11, i)
                dr("Cost") = dms.datamr2("GoodsNote", 12, i)
                dr("Retail") = dms.datamr2("GoodsNote", 15, i)
                dr("Surcharge Cost") = dms.datamr2("GoodsNote", 16, i)
                ' The line total uses the raw cost (12) times the quantity, divided by 100. For
                ' example, 1250 × 4 = 5000, and 5000 / 100 gives "50.00".
                dr("Cost (Total)") = Format(((CDec(dms.data("GoodsNote", 12, i)) * CDec(dms.data("GoodsNote", 11, i))) / 100), "0.00")
                dr("Order_Ref") = dms.data("GoodsNote", 8, i)

                dr("BarCode") = dms.data("GoodsNote", 17, i)
                dr("RetailIncVat") = dms.datamr2("GoodsNote", 18, i)
                ' Each optional column has its own Try, so a table without that column still gets
                ' the row added.
                Try
                    dr("OrderQty") = dms.data("GoodsNote", 19, i)
                Catch
                End Try
                Try
                    dr("EstCost") = dms.data("GoodsNote", 20, i)
                Catch
                End Try
                ds.Tables(0).Rows.Add(dr)
            Next

        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_PopulateParts - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a grid line back into the Part editor. The row's quantity, cost and order reference
    ''' are read first, and the part is loaded with addPart(True). The row's values then overwrite
    ''' the loaded ones, and the line is removed from the grid.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try

            dms.data("Part", 1) = DmsReport1.item(RowNo, "PartNo")
            Dim strQty As String = DmsReport1.item(RowNo, "Qty")
            Dim strCost As String = DmsReport1.item(RowNo, "Cost")
            Dim strOrderRef As String = DmsReport1.item(RowNo, "Order_Ref")
            addPart(True)
            dms.data("Part", 5) = strQty
            dms.datamr2("Part", 3) = strCost
            dms.data("Part", 40) = strOrderRef
            dms.data("Part", 41) = DmsReport1.item(RowNo, "BinLocation")
            dms.data("Part", 41, 2) = DmsReport1.item(RowNo, "BinLocation 2")
            ' A bin location from the row replaces the part's own bin (4) only when it is
            ' non-empty.
            If dms.data("Part", 41, 1) <> "" Then dms.data("Part", 4, 1) = dms.data("Part", 41, 1)
            If dms.data("Part", 41, 2) <> "" Then dms.data("Part", 4, 2) = dms.data("Part", 41, 2)
            dms.data("Part", 42) = DmsReport1.item(RowNo, "EstCost")
            Try
                dms.data("Part", 43) = DmsReport1.item(RowNo, "OrderQty")
            Catch
            End Try
            ' Quotes are doubled for the filter, so A'B becomes 'A''B'. Only the first matching
            ' row is deleted. If no row matches, indexing (0) throws and the Catch logs it,
            ' leaving the totals unchanged.
            ds.Tables(0).Select("PartNo='" & Replace(dms.data("Part", 1), "'", "''") & "'")(0).Delete()
            ds.AcceptChanges()
            calctots()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums cost × qty, surcharge × qty and retail × qty over the grid. A row whose value will not
    ''' convert drops out of that one total only. For example, rows of 2.50 × 4 and 1.00 × 3 give a
    ''' cost of 13.00.
    ''' </summary>
    Private Sub calctots()
        Try
            Dim decTotal As Decimal
            Dim decTotalRet As Decimal
            Dim decTotalSur As Decimal
            For Each dr As DataRow In ds.Tables(0).Rows
                Try
                    decTotal += (CDec(dr("Cost")) * CDec(dr("Qty")))
                Catch
                End Try
                Try
                    If Not IsNothing(dr("Surcharge Cost")) Then decTotalSur += (CDec(dr("Surcharge Cost")) * CDec(dr("Qty")))
                Catch
                End Try
                Try
                    decTotalRet += (CDec(dr("Retail")) * CDec(dr("Qty")))
                Catch ex As Exception

                End Try

            Next
            ' Totals 2 and 3 feed the direct-post check and GoodsTotal in btnFinished_Click.
            dms.datamr2("Totals", 1) = decTotalRet 'retail
            dms.datamr2("Totals", 2) = decTotal 'cost
            dms.datamr2("Totals", 3) = decTotalSur 'surcharge
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_calctots - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' addPart(False) runs after the dialog closes, whatever the dialog returned, so the Part
    ''' editor shows the part as it now stands.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Dim frm As New frmViewPart(dms.data("Part", 1))
            frm.ShowDialog()
            addPart(False)
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnUpdate_Click - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' PartsDetail is copied to PartBak before the supersede dialog. On OK the new part is loaded,
    ''' and attributes 4, 5, 40 and 41 come from the backup so the receipt details carry over to the
    ''' replacement part.
    ''' </summary>
    Private Sub btnSupercede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupercede.Click
        Try
            dms.CreateRecordOnly("PartBak")
            dms.record("PartBak") = dms.record("PartsDetail")

            Dim frm As New frmPartsSupercede(dms.data("PartsDetail", 2))
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.CreateRecordOnly("Part")
                dms.data("Part", 1) = frm.NewPartNo
                addPart(False)
                dms.data("PartsDetail", 4) = dms.data("PartBak", 4)
                dms.data("PartsDetail", 5) = dms.data("PartBak", 5)
                dms.data("PartsDetail", 40) = dms.data("PartBak", 40)
                dms.data("PartsDetail", 41) = dms.data("PartBak", 41)

            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnSupercede_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only sets _BinLocChanged when the bin location box reports an update.
    ''' </summary>
    Private Sub DmsTextBox8_DmsUpdated() Handles txtBinLocation.DmsUpdated
        Try
            _BinLocChanged = True
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_DmsTextBox8_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub
End Class
