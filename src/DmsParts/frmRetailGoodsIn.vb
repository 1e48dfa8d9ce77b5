' Drives a goods-in screen where received parts are gathered into a delivered grid, which can be
' seeded from a retrieved order, and then posted to the backend in one call. Typing, searching or
' superseding a part goes through AddPart, which loads the part's details into the PartsDetail
' record and fills defaults into the Part record. BtnAddLine_Click then writes the Part values as
' a row of the delivered table. CreateDataView builds two tables with the same columns, ordered
' and delivered, and rows move between them through row selection, Add All and Delete Line.
' CalcTots recomputes the Totals record after each change, and BtnFinished_Click flattens the
' delivered rows into the GoodsNote record and posts it.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports PrideRel
Imports DmsObjects
''' <summary>
''' Form state lives in named dms records (Part, PartsDetail, GoodsNote, Totals, and the short-lived
''' Bin, tmp, Result and PartBak), addressed by field, value and subvalue number, plus the two
''' in-memory tables declared below.
''' </summary>
Public Class frmRetailGoodsIn
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Part")
        dms.CreateRecordOnly("Totals")
    End Sub

#End Region

    ''' <summary>
    ''' Changed only through the Retail property, so the cost box, the update button and the label
    ''' stay in step with it.
    ''' </summary>
    Private _retail As Boolean = False
    ''' <summary>
    ''' Barcode print settings for the user's branch, loaded once on form load; BtnFinished_Click
    ''' passes them to PrintBarCode only when more than one element came back.
    ''' </summary>
    Private _bcodepars() As String
    ''' <summary>
    ''' Lines that will be posted; rows arrive from Add Line or are moved in from the ordered table,
    ''' and Finish iterates every row.
    ''' </summary>
    Private _dsDelivered As DataSet
    Private _dvDelivered As DataView

    ''' <summary>
    ''' Lines of a retrieved order that have not been received yet; AddPart removes the first row
    ''' with a matching part number when that part is loaded.
    ''' </summary>
    Private _dsOrdered As DataSet
    Private _dvOrdered As DataView
    ''' <summary>
    ''' First order reference of the retrieved order, kept only when numeric and empty until
    ''' RetrieveOrder runs. Add Line uses it for lines that have no order reference, and Finish
    ''' offers to book parts out against it.
    ''' </summary>
    Private _defaultOrderRef As String
    ''' <summary>
    ''' Set when the bin location box is edited, cleared each time AddPart loads a part, and read by
    ''' Add Line to decide whether to send a bin update.
    ''' </summary>
    Private _binLocChanged As Boolean = False


    '-------------------------------------------------------------------------------------------
    '   Name:       Property
    '   Purpose:    Accessor for Retail False (Default) / Fleet True
    '-------------------------------------------------------------------------------------------
    Public Property Retail() As Boolean
        Get
            Retail = _retail
        End Get
        Set(value As Boolean)
            Me._retail = value
            ' In retail mode the cost cannot be typed, product maintenance is not offered and the
            ' label reads Supplier; the other mode reverses all three.
            If _retail Then
                Me.TXTcOST.Enabled = False
                btnUpdate.Visible = False
                lblFranchise.Text = "Supplier"
            Else
                Me.TXTcOST.Enabled = True
                btnUpdate.Visible = True
                lblFranchise.Text = "Franchise"
            End If
        End Set
    End Property

    '-------------------------------------------------------------------------------------------
    '   Name:       Method
    '   Purpose:    Displays this form as a dialog
    '-------------------------------------------------------------------------------------------
    Public Sub DmsShowDialog()
        ' Modal, so the caller resumes only after the form closes.
        Me.ShowDialog()
    End Sub
    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Initialize on load form event
    '-------------------------------------------------------------------------------------------
    Private Sub FrmPartsGoodsIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Built first so that every later handler finds both tables.
            CreateDataView()
            ' The goods note date defaults to today; DmsTextBox3_DmsUpdated later stops it from
            ' moving past today.
            dms.set_data("GoodsNote", 4, 0, 0, CStr(clsDmsData.Date()))
            _bcodepars = Parts.GetBarcodePars(CStr(dmsuser.BranchNo))
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_frmPartsGoodsIn_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Populate part details on part no update
    '-------------------------------------------------------------------------------------------
    Dim _rewritingPartNo As Boolean
    ''' <summary>
    ''' _rewritingPartNo stops this handler re-entering while it rewrites the part number itself.
    ''' </summary>
    Private Sub TxtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try
            If _rewritingPartNo Then Exit Sub
            If dms.get_data("Part", 1, 0, 0) = "" Then Exit Sub
            ' Upper-cased before AddPart runs, so the lookup and the stored row both use the
            ' upper-case form.
            dms.set_data("Part", 1, 0, 0, dms.get_data("Part", 1, 0, 0).ToUpper())

            _rewritingPartNo = True
            AddPart()
            ' After AddPart, the box shows PartsDetail field 2 as the lookup returned it; the
            ' guard set above keeps this write from running the handler again.
            dms.set_data("Part", 1, 0, 0, dms.get_data("PartsDetail", 2, 0, 0))
            _rewritingPartNo = False
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_txtPartNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Add Part to Record structure and call backend to get part details
    '   Parms:      NoCheck - Bypass the check for already 'added' parts (Used by UPDATE button)
    '-------------------------------------------------------------------------------------------
    Private Sub AddPart(Optional ByVal NoCHeck As Boolean = False)
        Try

            'First Check part not already on GoodsIn
            If Not NoCHeck Then
                ' Compares the part number with every delivered row; the first match stops the
                ' load, so a part appears only once on the note.
                For Each row As DataRow In _dsDelivered.Tables(0).Rows
                    If row("PartNo") = dms.get_data("Part", 1, 0, 0) Then
                        DmsMsgbox("Part already on Goods In, update existing quantity!", MsgBoxStyle.Exclamation, "Goods In")
                        dms.set_data("Part", 1, 0, 0, "")
                        dms.resetrecord("PartsDetail")
                        Me.txtPartNo.Focus()
                        Exit Sub 'Exit if already on GoodsIn
                    End If
                Next

            End If
            ' The branch goes into Part field 2 before the whole Part record is sent as the lookup
            ' request.
            dms.set_data("Part", 2, 0, 0, CStr(dmsuser.BranchNo))
            dms.CreateRecordOnly("PartsDetail")
            dms.set_record("PartsDetail", dms.CallProg("WIN.PARTS.GET.DETAIL", dms.get_record("Part")))
            'Cannot goods in a part kit
            If dms.get_data("PartsDetail", 90, 0, 0) <> "" Then
                DmsMsgbox("This part is a code for a KIT and cannot be goods'd in!", MsgBoxStyle.Exclamation, "Kit Part")
                dms.set_data("Part", 1, 0, 0, "")
                dms.resetrecord("PartsDetail")
                Me.txtPartNo.Select()
                Exit Sub
            End If


            'Part not exists, now offer chance to create sh
            If dms.get_data("PartsDetail", 1, 0, 0) = "0" Then
                dms.set_record("PartsDetail", CreatePart())
                If dms.get_data("PartsDetail", 1, 0, 0) = "0" Then 'Part has nto been crated properly
                    ' Resetting Part clears the typed number, so Add Line's empty-number test
                    ' ignores a later click.
                    dms.resetrecord("Part")
                    Me.txtPartNo.Focus()
                    Exit Sub
                End If

            End If
            ' Defaults for Add Line: quantity 1, cost from details field 13, bin values 1 and 2
            ' from details field 34, and surcharge from field 18. A reopened line overwrites these
            ' afterwards with its stored values.
            dms.set_data("Part", 5, 0, 0, "1")
            dms.set_data("Part", 3, 0, 0, dms.get_data("PartsDetail", 13, 0, 0))
            dms.set_data("Part", 4, 1, 0, dms.get_data("PartsDetail", 34, 1, 0))
            dms.set_data("Part", 4, 2, 0, dms.get_data("PartsDetail", 34, 2, 0))
            dms.set_data("Part", 6, 0, 0, dms.get_data("PartsDetail", 18, 0, 0))

            ' The surcharge box is shown only for parts that carry a surcharge, which matches Add
            ' Line filling Surcharge Cost only in that case.
            If dms.get_data("Part", 6, 0, 0) = "" Then
                Me.lblSurcharge.Visible = False
                Me.txtSurcharge.Visible = False
            Else
                Me.lblSurcharge.Visible = True
                Me.txtSurcharge.Visible = True
            End If

            ' Cleared after the bin values are copied in, so only a bin edit made after this point
            ' triggers a bin update on Add Line.
            _binLocChanged = False
            ' Only the first ordered row with this part number is removed, and AcceptChanges drops
            ' it from the table at once, so a second order line for the same part stays on the
            ' ordered tab. Leaving the loop right after Delete also keeps For Each from continuing
            ' over a table it has just changed.
            For Each row As DataRow In _dsOrdered.Tables(0).Rows
                If row("PartNo") = dms.get_data("Part", 1, 0, 0) Then
                    row.Delete()
                    _dsOrdered.Tables(0).AcceptChanges()

                    Exit For 'Exit if already on ordered

                End If
            Next
            ' Enter now adds the line; Add Line switches it back to Finished afterwards.
            Me.AcceptButton = Me.btnAddLine
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_addPart - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    '   Name:       Function
    '   Purpose:    Create Part Executes Part short dialog
    '-------------------------------------------------------------------------------------------
    Private Function CreatePart() As DynamicArray
        ' On OK the dialog's record is returned as it is. On cancel a fresh PartsDetail with field
        ' 1 set to "0" is built and returned, so AddPart reads a cancel the same way as an unknown
        ' part. On an exception, Nothing is returned.
        Try
            Dim Dlg As New frmCreatePartShortRetail(dms.get_data("Part", 1, 0, 0))
            If Dlg.ShowDialog() = DialogResult.OK Then
                CreatePart = Dlg.PartsRecord
                Dlg.Dispose()
                Dlg = Nothing
            Else
                dms.CreateRecordOnly("PartsDetail")
                dms.set_data("PartsDetail", 1, 0, 0, CStr(0))
                Dlg.Dispose()
                Dlg = Nothing
                CreatePart = dms.get_record("PartsDetail")
            End If
            Exit Function
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_createPart - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function
    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Add goods in line to delivered list
    '-------------------------------------------------------------------------------------------
    Private Sub BtnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
        ' Turns the current Part and PartsDetail records into a delivered row. It first resolves
        ' the order reference, checks a credit against stock, and reuses an existing row for the
        ' same part number. It then posts a bin change if the bin box was edited, clears both
        ' records and recalculates the totals.
        Try

            If dms.get_data("Part", 1, 0, 0) = "" Then Exit Sub
            ' An order reference that is already set, for instance by a reopened ordered line,
            ' skips the cross-order check.
            If dms.get_data("Part", 40, 0, 0) = "" Then
                'Check that this part isnt already being delivered against an order,
                'Perhaps from another order.
                Dim fr As New frmGoodsInCheckOrder(dms.get_record("PartsDetail"), "")
                If fr.DisplayRequired Then
                    fr.ShowDialog()
                    'set the order no and customer ref (if available)
                    If fr.OrderRef <> "" Then
                        dms.set_data("Part", 40, 0, 0, fr.OrderRef)
                        dms.set_data("Part", 34, 0, 0, fr.CustomerRef)
                    End If
                End If
                fr.Dispose()
            End If

            'Check if there is a defaultorderref, that if so part is being received 
            'against that order.
            If dms.get_data("Part", 40, 0, 0) = "" And _defaultOrderRef <> "" Then
                dms.set_data("Part", 40, 0, 0, _defaultOrderRef)
            End If

            'If doing a credit, now check we have enough to credit!
            If dms.get_datanumeric("Part", 5, 0, 0) < 0 Then
                If (dms.get_datanumeric("PartsDetail", 50, 0, 0) < (dms.get_datanumeric("Part", 5, 0, 0) * -1)) Then
                    clsDmsData.DmsMsgbox("Insufficient parts in stock to credit this quantity!", MsgBoxStyle.OkOnly, Nothing)
                    Exit Sub
                End If
                Dim pcred As New frmPartCreditGoodsIn(dms.get_data("Part", 1, 0, 0), CInt(dms.get_data("Part", 5, 0, 0)))
                If pcred.ShowDialog() = DialogResult.OK Then
                    dms.set_datamr2("Part", 3, 0, 0, pcred.Cost)
                    dms.set_data("Part", 40, 0, 0, pcred.OrderNo)
                    If dms.get_data("GoodsNote", 8, 1, 0) = "" Then dms.set_data("GoodsNote", 8, 1, 0, pcred.OrderNo)

                End If
                pcred.Dispose()
            End If


            ' When the part is already delivered, that row is reused and every column below is
            ' overwritten, so the new quantity replaces the earlier one rather than adding to it.
            Dim fl As Boolean = False 'Flag Set if this is an addition
            Dim gTotline As DataRow = Nothing
            Dim Trow As DataRow
            For Each trow In _dsDelivered.Tables(0).Rows
                Try
                    If trow("PartNo") = dms.get_data("Part", 1, 0, 0) Then
                        gTotline = trow
                    End If
                Catch
                    'Doing nothing with an error here as if it errors probably blank line from KITT stuff
                End Try
            Next

            If IsNothing(gTotline) Then
                gTotline = _dsDelivered.Tables(0).NewRow
                fl = True
            End If

            gTotline("PartNo") = dms.get_data("Part", 1, 0, 0)
            gTotline("ManPartNo") = dms.get_data("Part", 87, 0, 0)
            gTotline("Description") = dms.get_data("PartsDetail", 3, 0, 0)
            gTotline("BinLocation") = dms.get_data("Part", 4, 1, 0)
            gTotline("BinLocation 2") = dms.get_data("Part", 4, 2, 0)
            gTotline("Qty") = dms.get_data("Part", 5, 0, 0)
            gTotline("Cost") = dms.get_datamr2("Part", 3, 0, 0)
            gTotline("Retail") = dms.get_datamr2("PartsDetail", 6, 0, 0)
            ' Raw cost times quantity, divided by 100 and formatted with "N". Example: cost 1250
            ' and quantity 4 give 5000 / 100 = 50.00. A credit line gives a negative total.
            gTotline("Cost (Total)") = Format((dms.get_datanumeric("Part", 3, 0, 0) * dms.get_datanumeric("Part", 5, 0, 0)) / 100, "N")
            gTotline("Order_Ref") = dms.get_data("Part", 40, 0, 0)
            ' Fields 42 and 43 are filled only when a line is reopened from a grid. A new line has
            ' no estimate, so the line cost is used for EstCost.
            Try
                If dms.get_data("Part", 42, 0, 0) <> "" Then
                    gTotline("EstCost") = dms.get_data("Part", 42, 0, 0)
                Else
                    gTotline("EstCost") = dms.get_datamr2("Part", 3, 0, 0)
                End If

            Catch
                'Doing nothing with an error here as if it errors probably wasnt from a replacing order.
            End Try
            ' For a new line field 43 is empty and the Int32 column rejects the empty string, so
            ' the catch leaves OrderQty as DBNull (a reused row keeps its earlier value), and
            ' Finish then sends nothing for it.
            Try
                gTotline("OrderQty") = dms.get_data("Part", 43, 0, 0)
            Catch
                'Doing nothing with an error here as if it errors probably wasnt from a replacing order.
            End Try
            ' A barcode is stored only when PartsDetail field 84 is 1. It uses field 83, or the
            ' part number itself when that is empty. Finish offers labels only for rows that have
            ' a barcode.
            If dms.get_datanumeric("PartsDetail", 84, 0, 0) = 1 Then
                If dms.get_data("PartsDetail", 83, 0, 0) <> "" Then
                    gTotline("BarCode") = dms.get_data("PartsDetail", 83, 0, 0)
                Else
                    gTotline("BarCode") = dms.get_data("Part", 1, 0, 0)
                End If

            End If
            If dms.get_data("Part", 6, 0, 0) <> "" Then gTotline("Surcharge Cost") = dms.get_datamr2("Part", 6, 0, 0)
            gTotline("RetailIncVat") = dms.get_datamr2("PartsDetail", 85, 0, 0)
            ' A new row is appended; an existing row was edited in place, and AcceptChanges
            ' commits it.
            If fl Then
                _dsDelivered.Tables(0).Rows.Add(gTotline)
            Else
                _dsDelivered.Tables(0).AcceptChanges()
            End If
            gTotline = Nothing

            'Create a bin change if necessary
            If _binLocChanged Then
                dms.CreateRecordOnly("Bin")
                dms.set_data("Bin", 1, 0, 0, dms.get_data("Part", 1, 0, 0))
                dms.set_data("Bin", 2, 0, 0, dms.get_data("Part", 4, 0, 0))
                dms.set_data("Bin", 3, 0, 0, CStr(dmsuser.BranchNo))
                dms.set_data("Bin", 4, 0, 0, dmsuser.StaffNo)
                dms.CallProg("WIN.PARTS.BIN.UPDATE", dms.get_record("Bin"))
            End If
            ' Both records are cleared so the next entry starts empty; Enter then finishes the
            ' note until another part is loaded.
            dms.resetrecord("Part")
            dms.resetrecord("PartsDetail")
            dms.RefreshControls()
            txtPartNo.Focus()
            Me.AcceptButton = Me.btnFinished
            CalcTots()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnAddLine_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Create DataView for DmsReport
    '   Called by:  FrmPartsGoodsIn_Load, PopulateParts
    '-------------------------------------------------------------------------------------------
    Private Sub CreateDataView()
        ' Replaces both tables with new, empty ones and binds them to the two grids, so any rows
        ' already on either tab are discarded. Both tables need the same column list in the same
        ' order, because rows move between them by ItemArray, which is matched by position.
        Try
            _dsOrdered = New DataSet
            Dim dt As DataTable
            dt = _dsOrdered.Tables.Add("Data")
            dt.Columns.Add("Ok?", GetType(System.Boolean))
            dt.Columns.Add("PartNo", GetType(System.String))
            dt.Columns.Add("ManPartNo", GetType(System.String))
            dt.Columns.Add("Description", GetType(System.String))
            dt.Columns.Add("BinLocation", GetType(System.String))
            dt.Columns.Add("BinLocation 2", GetType(System.String))
            dt.Columns.Add("Retail", GetType(System.Decimal))
            dt.Columns.Add("Cost", GetType(System.Decimal))
            dt.Columns.Add("Surcharge Cost", GetType(System.Decimal))
            dt.Columns.Add("Qty", GetType(System.Int32))
            dt.Columns.Add("Cost (Total)", GetType(System.Decimal))
            dt.Columns.Add("Order_Ref", GetType(System.String))
            dt.Columns.Add("BarCode", GetType(System.String))
            dt.Columns.Add("RetailIncVat", GetType(System.Decimal))
            dt.Columns.Add("OrderQty", GetType(System.Int32))
            dt.Columns.Add("EstCost", GetType(System.Decimal))
            dt.AcceptChanges()
            _dvOrdered = _dsOrdered.Tables(0).DefaultView
            Me.DmsReport1.DataSource = _dvOrdered
            DmsReport1.Splits(0).DisplayColumns(0).Visible = False ' <- Make OK? column invisible to report
            ' Counting positions in the order the columns are added above, the hidden columns are
            ' Ok?, Cost, Cost (Total), Order_Ref, BarCode, RetailIncVat and OrderQty; EstCost and
            ' the others stay visible.
            DmsReport1.Splits(0).DisplayColumns(14).Visible = False
            DmsReport1.Splits(0).DisplayColumns(10).Visible = False
            DmsReport1.Splits(0).DisplayColumns(11).Visible = False
            DmsReport1.Splits(0).DisplayColumns(12).Visible = False
            DmsReport1.Splits(0).DisplayColumns(13).Visible = False
            DmsReport1.Splits(0).DisplayColumns(7).Visible = False

            _dsDelivered = New DataSet
            Dim dtD As DataTable
            dtD = _dsDelivered.Tables.Add("Data")
            dtD.Columns.Add("Ok?", GetType(System.Boolean))
            dtD.Columns.Add("PartNo", GetType(System.String))
            dtD.Columns.Add("ManPartNo", GetType(System.String))
            dtD.Columns.Add("Description", GetType(System.String))
            dtD.Columns.Add("BinLocation", GetType(System.String))
            dtD.Columns.Add("BinLocation 2", GetType(System.String))
            dtD.Columns.Add("Retail", GetType(System.Decimal))
            dtD.Columns.Add("Cost", GetType(System.Decimal))
            dtD.Columns.Add("Surcharge Cost", GetType(System.Decimal))
            dtD.Columns.Add("Qty", GetType(System.Int32))
            dtD.Columns.Add("Cost (Total)", GetType(System.Decimal))
            dtD.Columns.Add("Order_Ref", GetType(System.String))
            dtD.Columns.Add("BarCode", GetType(System.String))
            dtD.Columns.Add("RetailIncVat", GetType(System.Decimal))
            dtD.Columns.Add("OrderQty", GetType(System.Int32))
            dtD.Columns.Add("EstCost", GetType(System.Decimal))
            dtD.AcceptChanges()
            _dvDelivered = _dsDelivered.Tables(0).DefaultView
            Me.rptDelivered.DataSource = _dvDelivered
            rptDelivered.Splits(0).DisplayColumns(0).Visible = False ' <- Make OK? column invisible to report
            ' The delivered grid hides the same positions as the ordered grid.
            rptDelivered.Splits(0).DisplayColumns(14).Visible = False
            rptDelivered.Splits(0).DisplayColumns(10).Visible = False
            rptDelivered.Splits(0).DisplayColumns(11).Visible = False
            rptDelivered.Splits(0).DisplayColumns(12).Visible = False
            rptDelivered.Splits(0).DisplayColumns(13).Visible = False
            rptDelivered.Splits(0).DisplayColumns(7).Visible = False
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_CreateDataView - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Finished
    '-------------------------------------------------------------------------------------------
    Private Sub BtnFinished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinished.Click
        ' Set once the backend accepts the note, so an error later in printing, booking out or
        ' labels still closes the form in the catch.
        Dim posted As Boolean = False
        Try
            Dim blnBarCode As Boolean = False
            ' A supplier, an invoice or delivery note number (either one will do) and a date are
            ' required before the user is asked to confirm.
            If dms.get_data("GoodsNote", 1, 0, 0) = "" Then
                DmsMsgbox("No Supplier Entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            If dms.get_data("GoodsNote", 2, 0, 0) = "" And dms.get_data("GoodsNote", 3, 0, 0) = "" Then
                DmsMsgbox("No Invoice or Delivery Note No entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            If dms.get_data("GoodsNote", 4, 0, 0) = "" Then
                DmsMsgbox("No Date entered!", MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            End If
            If DmsMsgbox("Complete Goods In?", MsgBoxStyle.YesNo, "Goods In") = MsgBoxResult.No Then Exit Sub
            dms.PleaseWait("Completing Goods In")
            'Make Data Structure suitable for the WIN Server
            dms.set_data("GoodsNote", 20, 0, 0, dms.get_data("GoodsNote", 6, 0, 0))
            dms.set_data("GoodsNote", 6, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_data("GoodsNote", 7, 0, 0, dmsuser.StaffNo)
            dms.set_data("GoodsNote", 10, 0, 0, "")
            dms.set_data("GoodsNote", 11, 0, 0, "")
            dms.set_data("GoodsNote", 12, 0, 0, "")
            dms.set_data("GoodsNote", 8, 0, 0, "")
            dms.set_data("GoodsNote", 17, 0, 0, "")
            dms.set_data("GoodsNote", 19, 0, 0, "")
            dms.set_data("GoodsNote", 21, 0, 0, "")

            ' Line values are numbered from 1 in delivered-table order, so value i of fields 10,
            ' 11, 12, 8, 19, 21 and 17 all describe the same row. A DBNull order reference, order
            ' quantity or estimated cost makes CStr throw. Its empty catch leaves that value
            ' position blank while the row's other values are still sent.
            Dim i As Integer = 0
            For Each trow As DataRow In _dsDelivered.Tables(0).Rows
                i += 1
                dms.set_data("GoodsNote", 10, i, 0, CStr(trow("PartNo")))
                dms.set_data("GoodsNote", 11, i, 0, CStr(trow("Qty")))
                dms.set_datamr2("GoodsNote", 12, i, 0, CStr(trow("Cost")))
                Try
                    dms.set_data("GoodsNote", 8, i, 0, CStr(trow("Order_Ref")))
                Catch ex As Exception
                End Try
                Try
                    dms.set_data("GoodsNote", 19, i, 0, CStr(trow("OrderQty")))
                Catch ex As Exception
                End Try
                Try
                    dms.set_data("GoodsNote", 21, i, 0, CStr(trow("EstCost")))
                Catch ex As Exception
                End Try
                Try
                    ' CStr of a DBNull barcode throws, and the empty catch skips that row, so blnBarCode
                    ' is not set by it.
                    If Not IsNothing(trow("BarCode")) Then
                        dms.set_data("GoodsNote", 17, i, 0, CStr(trow("BarCode")))
                        If CStr(trow("BarCode")) <> "" Then blnBarCode = True
                    End If
                Catch

                End Try


            Next

            dms.CreateRecordOnly("Result")
            ' A Result field 1 of "0" means failure, with the message in field 2. Otherwise field
            ' 3 is the new goods-in note number, which is printed when Print field 1 is 1 or else
            ' shown in a message.
            dms.set_record("Result", dms.CallProg("WIN.PARTS.GOODS.IN", dms.get_record("GoodsNote")))
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                dms.PleaseWaitClear()
                dms.set_data("GoodsNote", 6, 0, 0, dms.get_data("GoodsNote", 20, 0, 0))
                DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Goods In")
                Exit Sub
            Else
                posted = True
                If dms.get_datanumeric("Print", 1, 0, 0) = 1 Then
                    Dim fs As New Functions
                    fs.GetDocument("GOODSIN", dms.get_data("Result", 3, 0, 0), False, CStr(dmsuser.BranchNo), False, 5, 1, True)
                Else
                    DmsMsgbox("Goods In Note No is: " & dms.get_data("Result", 3, 0, 0), MsgBoxStyle.Information, "Goods In Complete")
                End If

            End If
            dms.PleaseWaitClear()
            ' Booking out is offered only when a numeric order reference was retrieved, and it
            ' opens the sales form on that order number.
            If _defaultOrderRef <> "" Then
                If DmsMsgbox("Book Parts Out?", MsgBoxStyle.YesNo, "Book Receipted Parts Out?") = MsgBoxResult.Yes Then
                    Dim ps As New FrmPartsSales(False) With {.OrderNo = _defaultOrderRef}
                    ps.ShowDialog()
                    ps.Dispose()
                End If


            End If
            ' Labels are printed only for rows with a non-empty barcode, one call per row using
            ' that row's quantity. An error on one row is swallowed so the remaining rows still
            ' print.
            If blnBarCode Then
                If DmsMsgbox("Print BarCode Labels for relevant Parts?", MsgBoxStyle.YesNo, "Bar Code Labels") = MsgBoxResult.Yes Then
                    For Each trow As DataRow In _dsDelivered.Tables(0).Rows
                        Try
                            If Not IsDBNull(trow("BarCode")) AndAlso CStr(trow("BarCode")) <> "" Then
                                If _bcodepars IsNot Nothing Then
                                    If _bcodepars.Length > 1 Then
                                        Parts.PrintBarCode(CStr(trow("PartNo")), CStr(trow("BarCode")), CStr(trow("BinLocation")), CStr(trow("RetailIncVat")), CInt(trow("Qty")), CStr(trow("Description")), _bcodepars, Nothing)
                                    Else
                                        Parts.PrintBarCode(CStr(trow("PartNo")), CStr(trow("BarCode")), CStr(trow("BinLocation")), CStr(trow("RetailIncVat")), CInt(trow("Qty")), CStr(trow("Description")))
                                    End If

                                Else
                                    Parts.PrintBarCode(CStr(trow("PartNo")), CStr(trow("BarCode")), CStr(trow("BinLocation")), CStr(trow("RetailIncVat")), CInt(trow("Qty")), CStr(trow("Description")))
                                End If


                            End If
                        Catch ex As Exception

                        End Try
                    Next
                End If
            End If
            ' Closing discards the form's tables; a failed post returns earlier and keeps them for
            ' another try.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnFinished_Click - Error: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Goods In")
            ' A posted goods in is not left on screen to be posted twice.
            If posted Then Me.Close()
        End Try
    End Sub


    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Retrieve an order and populate its details
    '-------------------------------------------------------------------------------------------
    Private Sub RetrieveOrder()
        ' Loads the chosen order from WIN.PARTS.RETRIEVE.ORDER into GoodsNote, replacing the whole
        ' record, and then rebuilds both tabs from its line fields. Field 6 defaults to 1 when the
        ' order leaves it at zero. The supplier box is disabled once the order's record is loaded.
        Try

            Dim fro As New frmRetrieveOrder

            If fro.ShowDialog() = DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, fro.OrderNo)
                dms.set_data("tmp", 2, 0, 0, CStr(dmsuser.BranchNo))
                dms.set_record("GoodsNote", dms.CallProg("WIN.PARTS.RETRIEVE.ORDER", dms.get_record("tmp")))
                If dms.get_datanumeric("GoodsNote", 6, 0, 0) = 0 Then dms.set_datanumeric("GoodsNote", 6, 0, 0, "1")
                ' Only a numeric first order reference becomes the default. A non-numeric one
                ' leaves _defaultOrderRef empty, so Add Line fills no default and Finish offers no
                ' booking out.
                If IsNumeric(dms.get_data("GoodsNote", 8, 1, 0)) Then
                    _defaultOrderRef = dms.get_data("GoodsNote", 8, 1, 0)
                Else
                    _defaultOrderRef = ""
                End If
                txtSupplier.Enabled = False
                ' PopulateParts calls CreateDataView, so any delivered lines entered before the
                ' order was retrieved are dropped.
                PopulateParts()
                CalcTots()
                Me.TabControl1.SelectedTabPage = tabOrdered
                Me.txtDeliveryNote.Focus()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_RetrieveOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Populate Parts from Order
    '-------------------------------------------------------------------------------------------
    Private Sub PopulateParts()
        ' Builds one ordered row per value of GoodsNote field 10, reading the same value index x
        ' from the other line fields; the bin values are subvalues 1 and 2 of field 14. Example:
        ' three part numbers in field 10 give three rows, and row 2 takes value 2 of each field.
        Try
            Dim x As Integer
            CreateDataView()
            For x = 1 To dms.get_Dcount("GoodsNote", 10, 0)
                Dim totLine As DataRow
                totLine = _dsOrdered.Tables(0).NewRow
                totLine("PartNo") = dms.get_data("GoodsNote", 10, x, 0)
                totLine("ManPartNo") = dms.get_data("GoodsNote", 21, x, 0)
                totLine("Description") = dms.get_data("GoodsNote", 13, x, 0)
                totLine("BinLocation") = dms.get_data("GoodsNote", 14, x, 1)
                totLine("BinLocation 2") = dms.get_data("GoodsNote", 14, x, 2)
                totLine("Qty") = dms.get_data("GoodsNote", 11, x, 0)
                totLine("Cost") = dms.get_datamr2("GoodsNote", 12, x, 0)
                totLine("Retail") = dms.get_datamr2("GoodsNote", 15, x, 0)
                totLine("Surcharge Cost") = dms.get_datamr2("GoodsNote", 16, x, 0)
                ' Uses the same raw cost times quantity over 100 as Add Line, but with the format
                ' "0.00"; a cost of 1250 and a quantity of 4 give "50.00".
                totLine("Cost (Total)") = Format((dms.get_datanumeric("GoodsNote", 12, x, 0) * dms.get_datanumeric("GoodsNote", 11, x, 0)) / 100, "0.00")
                totLine("Order_Ref") = dms.get_data("GoodsNote", 8, x, 0)
                totLine("BarCode") = dms.get_data("GoodsNote", 17, x, 0)
                totLine("RetailIncVat") = dms.get_datamr2("GoodsNote", 18, x, 0)
                ' An empty order quantity or estimate cannot go into the Int32 or Decimal column,
                ' so the catch leaves it as DBNull.
                Try
                    totLine("OrderQty") = dms.get_data("GoodsNote", 19, x, 0)
                Catch
                End Try
                Try
                    totLine("EstCost") = dms.get_data("GoodsNote", 20, x, 0)
                Catch
                End Try
                _dsOrdered.Tables(0).Rows.Add(totLine)

            Next
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_PopulateParts - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub CalcTots()
        ' Sums retail, cost and surcharge, each times quantity, over every delivered row and
        ' writes them to Totals fields 1, 2 and 3. Each product has its own try, so a row with an
        ' empty value is left out of that one total only. Example: rows with cost 2.50 and
        ' quantity 4, and cost 1.00 and quantity 2, give a cost total of 12.00.
        Dim tTot As Decimal = 0
        Dim rTot As Decimal = 0
        Dim sTot As Decimal = 0
        Try
            For Each trow As DataRow In _dsDelivered.Tables(0).Rows
                Try
                    tTot = tTot + (CDec(trow("Cost")) * CInt(trow("Qty")))
                Catch

                End Try
                Try
                    ' IsNothing is False for DBNull, so an empty Surcharge Cost reaches CDec and
                    ' throws. The catch then leaves that row out of the surcharge total. Lines
                    ' added through BtnAddLine_Click set this column only when the part has a
                    ' surcharge.
                    If Not IsNothing(trow("Surcharge Cost")) Then
                        sTot = sTot + (CDec(trow("Surcharge Cost")) * CInt(trow("Qty")))
                    End If
                Catch

                End Try
                Try
                    rTot = rTot + (CDec(trow("Retail")) * CInt(trow("Qty")))
                Catch

                End Try


            Next
            dms.set_datamr2("Totals", 1, 0, 0, CStr(rTot))
            dms.set_datamr2("Totals", 2, 0, 0, CStr(tTot))
            dms.set_datamr2("Totals", 3, 0, 0, CStr(sTot))

        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_calctots - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Maintenance runs on the part number in Part field 1. AddPart(True) then rereads the
        ' details and resets the quantity to 1 and the cost, so any values typed before Update are
        ' replaced.
        Try

            Using fb As New frmRetailShopProductMaintenance(dms.get_data("Part", 1, 0, 0))
                fb.ShowDialog()

            End Using
            ' The details are reloaded after maintenance; the duplicate check is bypassed.
            AddPart(True)
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    '-------------------------------------------------------------------------------------------
    '   Name:       SubProcedure
    '   Purpose:    Supercede
    '-------------------------------------------------------------------------------------------
    Private Sub BtnSupercede_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupercede.Click
        Try
            ' PartsDetail is copied to PartBak before the dialog because AddPart replaces
            ' PartsDetail with the new part's details. Afterwards fields 4, 5, 40 and 41 of the
            ' old part are written into the new part's details. AddPart runs with its duplicate
            ' check.
            dms.CreateRecordOnly("PartBak")
            dms.set_record("PartBak", dms.get_record("PartsDetail"))
            Dim FPs As New frmPartsSupercede(dms.get_data("PartsDetail", 2, 0, 0))
            If FPs.ShowDialog() = DialogResult.OK Then
                ' A new Part record drops the old part's quantity, cost and order reference before
                ' the new number is loaded.
                dms.CreateRecordOnly("Part")
                dms.set_data("Part", 1, 0, 0, FPs.NewPartNo)
                AddPart()
                dms.set_data("PartsDetail", 4, 0, 0, dms.get_data("PartBak", 4, 0, 0))
                dms.set_data("PartsDetail", 5, 0, 0, dms.get_data("PartBak", 5, 0, 0))
                dms.set_data("PartsDetail", 40, 0, 0, dms.get_data("PartBak", 40, 0, 0))
                dms.set_data("PartsDetail", 41, 0, 0, dms.get_data("PartBak", 41, 0, 0))
            End If
            FPs.Dispose()
            FPs = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnSupercede_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox8_DmsUpdated() Handles txtBinLocation.DmsUpdated
        Try
            ' Any edit of the bin box marks the bin as changed until the next AddPart clears it.
            _binLocChanged = True
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_DmsTextBox8_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim fr As New frmSearchPart
        ' On OK the chosen number is written to Part field 1 and AddPart runs with its duplicate
        ' check; a cancelled search leaves the Part record as it was.
        If fr.ShowDialog() = DialogResult.OK Then
            dms.set_data("Part", 1, 0, 0, fr.PartNo)
            AddPart()
        End If
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try
            ' A date after today is replaced by today, and earlier dates are kept. Example: if
            ' today's numeric date is D, an entry of D+1 becomes D.
            If Me.dms.get_datanumeric("GoodsNote", 4, 0, 0) > clsDmsData.Date() Then
                Me.dms.set_datanumeric("GoodsNote", 4, 0, 0, clsDmsData.Date())
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_DmsTextBox3_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnSelectOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectOrder.ItemClick
        Try
            ' RetrieveOrder catches its own errors, so this catch sees only failures that escape
            ' it.
            RetrieveOrder()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnSelectOrder_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub BtnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
    ''' <summary>
    ''' Last grid rows clicked on the ordered and delivered tabs. Delete Line maps its row through
    ''' RowBookmark, while Add/Update reads the ordered grid by row number directly.
    ''' </summary>
    Private _orderedCurrentRow As Integer
    Private _deliveredCurrentRow As Integer
    Private Sub DmsReport1_RowSelected_1(rowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Selecting an ordered row moves it whole to the delivered tab. With no primary key on
            ' either table, LoadDataRow always appends a new row with the same values in the same
            ' column order. The ordered row is then deleted, and AcceptChanges removes it. The
            ' moved row keeps its ordered quantity and cost, with no part lookup or defaults
            ' applied.
            rptDelivered.DataSource.Table.LoadDataRow(DmsReport1.DataSource.Table.Rows(DmsReport1.RowBookmark(rowNo)).ItemArray, False)
            DmsReport1.DataSource.Table.Rows(DmsReport1.RowBookmark(rowNo)).Delete()
            DmsReport1.DataSource.Table.AcceptChanges()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_DmsReport1_RowSelected_1 - Error: " & ex.Message, Nothing)
        End Try
        CalcTots()
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        Try
            _orderedCurrentRow = rowno
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_DmsReport1_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAddAllOrdered_Click(sender As Object, e As EventArgs) Handles btnAddAllOrdered.Click
        Try
            ' Every ordered row is appended to the delivered table in order, and then the ordered
            ' table is cleared in one step. A part already on the delivered tab gets a second row.
            For i As Integer = 0 To DmsReport1.DataSource.Table.Rows.Count - 1
                rptDelivered.DataSource.Table.LoadDataRow(DmsReport1.DataSource.Table.Rows(i).ItemArray, False)

            Next
            DmsReport1.DataSource.Table.Clear()
            CalcTots()

        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnAddAllOrdered_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAddUpdate_Click(sender As Object, e As EventArgs) Handles btnAddUpdate.Click
        Try
            ' All values are read from the ordered grid before AddPart(True) runs, because AddPart
            ' deletes the ordered row with this part number. The part number comes from grid
            ' column 1, PartNo.
            dms.set_data("Part", 1, 0, 0, DmsReport1.Item(_orderedCurrentRow, 1))
            Dim qty As String = DmsReport1.Item(_orderedCurrentRow, "Qty")
            Dim cost As String = DmsReport1.Item(_orderedCurrentRow, "Cost")
            Dim orrf As String = DmsReport1.Item(_orderedCurrentRow, "Order_Ref")
            Dim bin1 As String = DmsReport1.Item(_orderedCurrentRow, "BinLocation")
            Dim bin2 As String = DmsReport1.Item(_orderedCurrentRow, "BinLocation 2")
            Dim estc As String = DmsReport1.Item(_orderedCurrentRow, "EstCost")
            Dim ordq As String = DmsReport1.Item(_orderedCurrentRow, "OrderQty")
            AddPart(True)
            ' The stored values replace AddPart's defaults; bin values from the order are used
            ' only when non-empty, so otherwise the part's own bins stay. Nothing is added until
            ' Add Line is pressed.
            dms.set_data("Part", 5, 0, 0, qty)
            dms.set_datamr2("Part", 3, 0, 0, cost)
            dms.set_data("Part", 40, 0, 0, orrf)
            dms.set_data("Part", 41, 1, 0, bin1)
            dms.set_data("Part", 41, 2, 0, bin2)
            If dms.get_data("Part", 41, 1, 0) <> "" Then dms.set_data("Part", 4, 1, 0, dms.get_data("Part", 41, 1, 0))
            If dms.get_data("Part", 41, 2, 0) <> "" Then dms.set_data("Part", 4, 2, 0, dms.get_data("Part", 41, 2, 0))
            dms.set_data("Part", 42, 0, 0, estc)
            dms.set_data("Part", 43, 0, 0, ordq)
            CalcTots()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnAddUpdate_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub RptDelivered_RowSelected(rowNo As Integer) Handles rptDelivered.RowSelected
        Try
            ' Reopens a delivered row for editing. Values are read from the table row,
            ' AddPart(True) reloads the part without its duplicate check, and the values are
            ' written back over the defaults. Pressing Add Line then finds the same part number
            ' and overwrites this row.
            dms.set_data("Part", 1, 0, 0, rptDelivered.Item(rowNo, 1))
            Dim qty As String = CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("Qty"))
            Dim cost As String = CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("Cost"))
            Dim orrf As String = CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("Order_Ref"))
            AddPart(True)
            dms.set_data("Part", 5, 0, 0, qty)
            dms.set_datamr2("Part", 3, 0, 0, cost)
            dms.set_data("Part", 40, 0, 0, orrf)
            dms.set_data("Part", 41, 1, 0, CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("BinLocation")))
            dms.set_data("Part", 41, 2, 0, CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("BinLocation 2")))
            If dms.get_data("Part", 41, 1, 0) <> "" Then dms.set_data("Part", 4, 1, 0, dms.get_data("Part", 41, 1, 0))
            If dms.get_data("Part", 41, 2, 0) <> "" Then dms.set_data("Part", 4, 2, 0, dms.get_data("Part", 41, 2, 0))
            ' For a row whose EstCost or OrderQty is DBNull, CStr throws here and the catch skips
            ' the remaining steps, including CalcTots; the fields already copied stay set.
            dms.set_data("Part", 42, 0, 0, CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("EstCost")))
            dms.set_data("Part", 43, 0, 0, CStr(_dsDelivered.Tables(0).Rows(rptDelivered.RowBookmark(rowNo))("OrderQty")))
            CalcTots()
        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_rptDelivered_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RptDelivered_RowClicked(rowno As Integer) Handles rptDelivered.RowClicked
        _deliveredCurrentRow = rowno
        ' Enabled only after a delivered row has been clicked, so Delete Line has a clicked row to
        ' act on.
        btnDeleteLine.Enabled = True
    End Sub

    Private Sub BtnDeleteLine_Click(sender As Object, e As EventArgs) Handles btnDeleteLine.Click
        Try
            ' Reverses a move: the clicked delivered row is appended to the ordered table by
            ' position and removed from the delivered table. Any delivered row can go back this
            ' way, including one added by hand rather than from an order.
            _dvOrdered.Table.LoadDataRow(_dvDelivered.Table.Rows(rptDelivered.RowBookmark(_deliveredCurrentRow)).ItemArray, False)
            _dvDelivered.Table.Rows(rptDelivered.RowBookmark(_deliveredCurrentRow)).Delete()
            _dvDelivered.Table.AcceptChanges()
            CalcTots()

        Catch ex As Exception
            WriteDiagnostics("frmRetailGoodsIn_btnDeleteLine_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
