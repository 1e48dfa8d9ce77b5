' Handles the parts sales form's pick list deletion, group stock and lost sale dialogs, workshop
' quotation retrieval and saving, and VHC part pricing. PopulateVhcDetails turns the "vhc" record
' into a master-detail grid of items and their parts. The add-part routines write into that same
' record at the item chosen through RptVhcItems_RowClicked, and each add is followed by a
' repopulate so the grid shows the new data. SetupScreenForAutoVhcPricing and ResetVhcScreen form
' a pair: the first hides the sales tabs and most actions while VHC parts are priced, and the
' second restores them.
Imports System.Linq
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports TalvoTia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports EvlaTo
Imports PrideRel
Imports DmsManufacturerInterfaces
Imports GalnoTra
Imports DmsObjects
Imports DorleVo
Imports QualaVel.RegistrationLookupService
Imports QualaVel
Imports PrilaTec
Imports JalriTo
Imports MinoZa
Imports PrilaTec.Types
Imports Navigator.Core.Common
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors.Controls


Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "Form Variables"

    ''' <summary>
    ''' Builds an "in" record holding the current pick list number and passes it to the backend
    ''' delete program before the row leaves the grid.
    ''' </summary>
    Private Sub btnPickListDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPickListDelete.Click
        dms.CreateRecordOnly("in")
        dms.CreateRecordOnly("ou")
        dms.set_data("in", 1, 0, 0, _qno)
        dms.set_record("out", dms.CallProg("WIN.PICKLIST.DELETE", dms.get_record("in")))
        ' The grid row is removed only after the backend call, so the grid and the stored pick
        ' list change together.
        TblPickList.DeleteRow(_row)
    End Sub

    ''' <summary>
    ''' Opens the group stock check modally, for the current part when one is loaded and without a
    ''' part otherwise, and disposes the form once it closes.
    ''' </summary>
    Private Sub BtnGroupStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGroupStock.Click
        Dim frmG As New frmPartsCheckGroupStock
        If _partNo <> "" Then
            frmG = Nothing
            frmG = New frmPartsCheckGroupStock(_partNo)
        End If
        frmG.ShowDialog()
        frmG.Dispose()
        frmG = Nothing
    End Sub

    ''' <summary>
    ''' Opens the workshop quotation form in retrieve-only mode, then loads the chosen quotation
    ''' into this screen.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RetWSQ.ItemClick

        ' The save, convert and delete buttons are hidden so the dialog can only be used to pick
        ' an existing quotation.
        Using frmWs As New frmWorkshopQuotation
            frmWs.BtnSave.Visible = False
            frmWs.btnConvert.Visible = False
            frmWs.IsNewQuotation = False

            frmWs.BtnDeleteQuotation.Visible = False ' disable for direct retrieval.

            frmWs.ShowDialog()

            ' The quote id is read before the Using block ends and disposes the dialog.
            Me._workshopQuoteId = frmWs.QuoteId

            ' An empty id means nothing was chosen, so the screen is left as it was. Exit Sub
            ' still disposes the dialog through the Using block.
            If _workshopQuoteId = "" Then
                Exit Sub
            End If
        End Using


        ' These quotation actions stay disabled while a retrieved workshop quotation is open and
        ' are enabled again by the complete handler.
        BtnCreateQuotation.Enabled = False
        BtnQuotationRetrieve.Enabled = False
        BtnQuoteJob.Enabled = False
        BntQuoteCustomer.Enabled = False

        RetrieveQuotation(_workshopQuoteId)

        IsQuotation = False


    End Sub

    ''' <summary>
    ''' Opens the lost sale dialog only when a part is loaded and the Part quantity field is above
    ''' zero, and passes that quantity to it.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        If _partNo <> "" And dms.get_data("Part", 3, 0, 0) > 0 Then
            Using frmL As New frmLostSaleType(_partNo, dms.get_data("Part", 3, 0, 0))
                frmL.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless a workshop quotation was retrieved first through the retrieve handler.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CompliteWS.ItemClick
        If _workshopQuoteId <> "" Then

            ' On success the form closes with OK. The buttons below are enabled again and
            ' IsQuotation is cleared whether the save worked or not.
            If SaveWorkshopQuotation() = True Then
                XtraMessageBox.Show("Quotation saved successfully", "Spot On!", MessageBoxButtons.OK)
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                XtraMessageBox.Show("Looks like something went wrong while saving the quotation...", "Oh no!", MessageBoxButtons.OK)
            End If

            BtnCreateQuotation.Enabled = True
            BtnQuotationRetrieve.Enabled = True
            BtnQuoteJob.Enabled = True
            BntQuoteCustomer.Enabled = True

            IsQuotation = False
        End If
    End Sub

    ''' <summary>
    ''' Saves the workshop quotation and closes with OK only on success; on failure the form stays
    ''' open so the user can try again.
    ''' </summary>
    Private Sub BtnSaveAndClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSaveAndClose.ItemClick
        If SaveWorkshopQuotation() = True Then
            XtraMessageBox.Show("Quotation saved successfully", "Spot On!", MessageBoxButtons.OK)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            XtraMessageBox.Show("Looks like something went wrong while saving the quotation...", "Oh no!", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving and returns Cancel to the caller.
    ''' </summary>
    Private Sub BtnCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' A button shows only when VHC pricing is on and the matching licence is held, so passing
    ''' False hides both. Errors are logged and not raised.
    ''' </summary>
    Private Sub ApplyVhcPartButtonVisibility(ByVal inVhcPricing As Boolean)
        Try
            btnAddFreePartVHC.Visible = inVhcPricing AndAlso dms.hasLicence("NAVIGATORVHC")
            btnCarpataPartVHC.Visible = inVhcPricing AndAlso dms.hasLicence("CARPATA")
        Catch ex As Exception
            WriteDiagnostics("frmPartsSales.vb_ApplyVhcPartButtonVisibility - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the screen into VHC pricing mode: the details tab becomes the only active page and most
    ''' sales actions are disabled. BtnAddPart stays enabled so parts can be added to the selected
    ''' item.
    ''' </summary>
    Private Sub SetupScreenForAutoVhcPricing()

        ' The details page is added to the tab control before it is made visible and selected.
        TabControl1.TabPages.Add(TpVhcDetails)
        TpVhcs.PageVisible = False
        TpVhcDetails.PageVisible = True
        TabControl1.SelectedTabPage = TpVhcDetails

        TabInvoice.PageVisible = False
        TabPartsOnJob.PageVisible = False
        TabVRM.PageVisible = False
        TabPickList.PageVisible = False

        BtnCompleteCustomer2.Enabled = False
        BtnWorkshop2.Enabled = False
        BarButtonItem1.Enabled = False
        BtnCompleteTransfer2.Enabled = False
        BtnCompleteReceipt2.Enabled = False
        BtnMailOrder.Enabled = False
        BtnAddPart.Enabled = True
        BtnBottomLinePrice2.Enabled = False
        BtnCarriageCharge.Enabled = False
        BtnSpecialOrder.Enabled = False
        BtnOrders.Enabled = False
        BtnCreditExchange.Enabled = False
        BarButtonItem2.Enabled = False
        BtnSelectCustomer2.Enabled = False
        BtnSelectJob2.Enabled = False

        ' The new part and VHC part buttons are shown only in this mode; ResetVhcScreen hides the
        ' VHC ones again.
        btnNewPart.Visible = True

        ' Show Part Buttons
        ApplyVhcPartButtonVisibility(True)

    End Sub

    ''' <summary>
    ''' Undoes SetupScreenForAutoVhcPricing. It runs only when either VHC licence is held; without
    ''' one, nothing changes.
    ''' </summary>
    Private Sub ResetVhcScreen()

        ' Or evaluates both licence checks, and either licence is enough to restore the VHC
        ' screen.
        If (dms.hasLicence("AUTOVHCV3") Or dms.hasLicence("NAVIGATORVHC")) Then

            TabControl1.TabPages.Add(TpVhcs)
            TpVhcs.PageVisible = True

            ' Clearing this flag and hiding the VHC part buttons ends pricing mode before the
            ' normal tabs come back.
            _isVhcPartPricing = False

            ApplyVhcPartButtonVisibility(False)

            TabInvoice.PageVisible = True
            TabPartsOnJob.PageVisible = True
            TabVRM.PageVisible = True
            TabPickList.PageVisible = True

            BtnCompleteCustomer2.Enabled = True
            BtnWorkshop2.Enabled = True
            BarButtonItem1.Enabled = True
            BtnCompleteTransfer2.Enabled = True
            BtnCompleteReceipt2.Enabled = True
            BtnMailOrder.Enabled = True
            BtnAddPart.Enabled = True
            BtnBottomLinePrice2.Enabled = True
            BtnCarriageCharge.Enabled = True
            BtnSpecialOrder.Enabled = True
            BtnOrders.Enabled = True
            BtnCreditExchange.Enabled = True
            BarButtonItem2.Enabled = True
            BtnSelectCustomer2.Enabled = True
            BtnSelectJob2.Enabled = True

            TabControl1.SelectedTabPage = TabInvoice

            ' Reloads the list of VHCs waiting for pricing so it matches the restored screen.
            PopulateVhcsToBePriced()

        End If
    End Sub

    ''' <summary>
    ''' Builds a master-detail data set from the "vhc" record and binds it to RptVhcItems. Items are
    ''' the parent rows, and their available parts are child cards linked by request number.
    ''' </summary>
    Private Sub PopulateVhcDetails()

        Try
            ' Parent table
            Dim tblVhc As New DataTable
            Dim vhcRow As DataRow
            Dim partRow As DataRow
            ' Both tables sit in one DataSet so that a relation can join them and the grid can
            ' show parts under each item.
            Dim vhcDataSet As New DataSet
            tblVhc = vhcDataSet.Tables.Add("vhc")

            With tblVhc
                .Columns.Add("Request Number", GetType(String))
                .Columns.Add("Description", GetType(String))
                .Columns.Add("Comment", GetType(String))
                .Columns.Add("Additional Comments", GetType(String))
                .Columns.Add("Authorized", GetType(Boolean))
                .Columns.Add("Status", GetType(String))
                .Columns.Add("GridType", GetType(String))
                .BeginLoadData()
            End With

            ' Child table
            Dim tblParts As New DataTable
            tblParts = vhcDataSet.Tables.Add("parts")

            With tblParts
                .Columns.Add("Request Number", GetType(String))
                .Columns.Add("Description", GetType(String))
                .Columns.Add("Price Ex VAT", GetType(String))
                .Columns.Add("VAT", GetType(String))
                .Columns.Add("Price", GetType(String))
                .Columns.Add("Quantity", GetType(String))
                .Columns.Add("Part Number", GetType(String))
                .Columns.Add("Part Index", GetType(String))
                .Columns.Add("Free Type", GetType(Boolean))
                .Columns.Add("Carpata", GetType(Boolean))
                .BeginLoadData()
            End With

            ' _vhcIndex maps the grid row position (from 1) to the item index in the "vhc" record,
            ' because items whose status is "0" are skipped. For example, with items 1 to 3 and
            ' item 2 at status "0", it holds 1→1 and 2→3.
            _vhcIndex.Clear()

            Dim x As Integer = 0

            ' The loop count comes from the number of values in field 5, the item description.
            For i As Integer = 1 To dms.get_Dcount("vhc", 5, 0)
                Dim vhcStatus As String = dms.get_data("vhc", 9, i, 0)
                ' Only items whose status is not "0" are shown, so x stays at or below i.
                If vhcStatus <> "0" Then

                    x = x + 1
                    _vhcIndex(x) = i

                    ' Populate Parent table
                    vhcRow = tblVhc.NewRow
                    vhcRow("Request Number") = i
                    vhcRow("Description") = dms.get_data("vhc", 5, i, 0)
                    Dim comment As String = ""
                    ' Each comment line ends with a new line, and TrimEnd removes the last one, so
                    ' two lines "A" and "B" become "A", a new line, then "B".
                    For c As Integer = 1 To dms.get_Dcount("vhc", 6, i)
                        comment = comment & dms.get_data("vhc", 6, i, c) & Environment.NewLine
                    Next
                    vhcRow("Comment") = comment.TrimEnd
                    Dim additionalComment As String = ""
                    For c As Integer = 1 To dms.get_Dcount("vhc", 52, i)
                        additionalComment = additionalComment & dms.get_data("vhc", 52, i, c) & Environment.NewLine
                    Next
                    vhcRow("Additional Comments") = additionalComment.TrimEnd
                    ' Authorized is true only when field 7 is exactly "1".
                    vhcRow("Authorized") = dms.get_data("vhc", 7, i, 0) = "1"
                    ' Loading the grid also writes back to the record, setting field 8 to "1" for
                    ' any item where it is blank.
                    If dms.get_data("vhc", 8, i, 0).IsNullOrEmpty Then
                        dms.set_data("vhc", 8, i, 0, "1")
                    End If
                    vhcRow("Status") = vhcStatus
                    vhcRow("GridType") = "Main"

                    ' Populate Child table
                    For c As Integer = 1 To dms.get_Dcount("vhc", 14, i)
                        ' Parts whose field 24 is "1" (marked not available by the add routines
                        ' when the quantity is zero) stay in the record but are not shown.
                        If dms.get_data("vhc", 24, i, c) <> "1" Then
                            partRow = tblParts.NewRow
                            partRow("Request Number") = i
                            partRow("Description") = dms.get_data("vhc", 15, i, c)

                            ' Field 13, the VAT code, is used as a percentage to get the divisor
                            ' that takes VAT out of the inclusive price. For example, 20 gives
                            ' 1.2, and an inclusive price of 120 gives 100 ex VAT and 20 VAT. A
                            ' zero code gives 1, so all of the price counts as ex VAT.
                            Dim markupRate As Double
                            If dms.get_datanumeric("vhc", 13, i, c) <> 0 Then
                                markupRate = CDbl(dms.get_data("vhc", 13, i, c)) / 100 + 1
                            Else
                                markupRate = 1
                            End If

                            ' Math.Round with no digits gives a whole number, and VAT is the
                            ' inclusive price minus that rounded value, so the two always add back
                            ' to the price.
                            partRow("Price Ex VAT") = Math.Round(CDbl(dms.get_datamr2("vhc", 17, i, c)) / markupRate)
                            partRow("VAT") = CDbl(dms.get_datamr2("vhc", 17, i, c)) - Math.Round(CDbl(dms.get_datamr2("vhc", 17, i, c)) / markupRate)
                            partRow("Price") = dms.get_datamr2("vhc", 17, i, c)
                            partRow("Quantity") = dms.get_data("vhc", 19, i, c)
                            partRow("Part Number") = dms.get_data("vhc", 14, i, c)
                            partRow("Part Index") = c
                            partRow("Free Type") = dms.get_data("vhc", 59, i, c) = "1"
                            partRow("Carpata") = dms.get_data("vhc", 71, i, c) = "1"
                            tblParts.Rows.Add(partRow)
                        End If
                    Next

                    tblVhc.Rows.Add(vhcRow)

                End If
            Next

            ' All rows are added before the relation is created, so each part's request number
            ' already has a matching parent row.
            tblParts.AcceptChanges()
            tblParts.EndLoadData()
            tblVhc.AcceptChanges()
            tblVhc.EndLoadData()

            Dim dcParent As DataColumn = vhcDataSet.Tables("vhc").Columns("Request Number")
            Dim dcChild As DataColumn = vhcDataSet.Tables("parts").Columns("Request Number")
            ' The grid links the child level to the relation by name, so this name must match the
            ' level tree node added below.
            vhcDataSet.Relations.Add("PartsOnRequest", dcParent, dcChild)

            RptVhcItems.DataSource = vhcDataSet.Tables("vhc").DefaultView
            ' Card views from earlier loads are taken out and disposed before the level tree is
            ' cleared, so repeated loads do not build up views.
            For Each oldNode As DevExpress.XtraGrid.GridLevelNode In RptVhcItems.GridControl1.LevelTree.Nodes
                If oldNode.LevelTemplate IsNot Nothing Then
                    RptVhcItems.GridControl1.ViewCollection.Remove(oldNode.LevelTemplate)
                    oldNode.LevelTemplate.Dispose()
                End If
            Next
            RptVhcItems.GridControl1.LevelTree.Nodes.Clear()

            ' A new card view is made each time for the parts level and filled with columns from
            ' the parts table.
            Dim cardView1 As New DevExpress.XtraGrid.Views.Card.CardView(RptVhcItems.GridControl1)
            RptVhcItems.GridControl1.LevelTree.Nodes.Add("PartsOnRequest", cardView1)

            ' Request number and GridType are kept in the data for the relation and for lookups
            ' but are hidden from the user.
            RptVhcItems.GridView1.Columns("Request Number").VisibleIndex = -1
            RptVhcItems.GridView1.Columns("GridType").VisibleIndex = -1

            ' Memo editors let multi-line comments wrap, and RowAutoHeight then makes each row as
            ' tall as its text.
            RptVhcItems.GridView1.Columns("Comment").ColumnEdit = New RepositoryItemMemoEdit() With {.WordWrap = True, .ScrollBars = System.Windows.Forms.ScrollBars.None}
            RptVhcItems.GridView1.Columns("Additional Comments").ColumnEdit = New RepositoryItemMemoEdit() With {.WordWrap = True, .ScrollBars = System.Windows.Forms.ScrollBars.None}

            RptVhcItems.GridView1.RowHeight = 35
            RptVhcItems.GridView1.OptionsView.RowAutoHeight = True  ' adjusts height based on content

            ' Add parts
            cardView1.PopulateColumns(vhcDataSet.Tables("parts"))
            ' Part Index holds the part's position in the record, kept hidden alongside the
            ' request number for use by per-card actions such as delete.
            cardView1.Columns("Request Number").VisibleIndex = -1
            cardView1.Columns("Part Index").VisibleIndex = -1
            cardView1.Columns("Free Type").OptionsColumn.AllowEdit = False ' read-only
            cardView1.Columns("Carpata").OptionsColumn.AllowEdit = False   ' read-only

            ' Add Delete Part buttons
            cardView1.Columns.Add(AddAutoVhcDeletePartButton())

            ' Formatting is applied last, after the columns it works on exist.
            ApplyVhcReportFormatting()

        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.PopulateVhcDetails - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Makes an unbound column whose single glyph button, captioned Delete, calls
    ''' DeleteAutoVhcPart. If this fails, a plain column is returned so the grid still loads.
    ''' </summary>
    Private Function AddAutoVhcDeletePartButton() As GridColumn
        Try
            Dim editor As New RepositoryItemButtonEdit() With {.TextEditStyle = TextEditStyles.DisableTextEditor}
            editor.Buttons(0).Kind = ButtonPredefines.Glyph
            editor.Buttons(0).Caption = "Delete"
            editor.Buttons(0).Appearance.BackColor = Color.LightSalmon
            ' A new editor and handler are created on each load, because PopulateVhcDetails
            ' rebuilds the card view every time.
            AddHandler editor.ButtonClick, AddressOf DeleteAutoVhcPart
            Return New GridColumn With {.Visible = True, .ColumnEdit = editor}
        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.AddAutoVhcDeletePartButton - Error: {ex.Message}", Nothing)
            Return New GridColumn
        End Try
    End Function

    ''' <summary>
    ''' Turns off the focused-row highlight and colours the Status column by value: "0" green, "1"
    ''' orange, "2" red. It then sizes the columns to fit.
    ''' </summary>
    Private Sub ApplyVhcReportFormatting()
        Try

            RptVhcItems.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False

            RptVhcItems.SetConditionalFormatting("Status", "[Status] == '0'", Color.Green, Color.Green, False)
            RptVhcItems.SetConditionalFormatting("Status", "[Status] == '1'", Color.Orange, Color.Orange, False)
            RptVhcItems.SetConditionalFormatting("Status", "[Status] == '2'", Color.Red, Color.Red, False)

            RptVhcItems.AutoWidthColumn()

        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.vb_ApplyVhcReportFormatting() - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the clicked grid row into an item index. Negative row numbers, such as header clicks,
    ''' are ignored.
    ''' </summary>
    Private Sub RptVhcItems_RowClicked(rowno As Integer) Handles RptVhcItems.RowClicked
        If rowno >= 0 Then
            ' Grid rows count from 0 and _vhcIndex keys count from 1, so row 0 reads _vhcIndex(1).
            Dim i As Integer = rowno + 1
            _selectedVhcItemNumber = _vhcIndex(i)
            BtnAddPart.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the currently loaded part into a slot of the selected VHC item, reading from the
    ''' "Part" and "PartDetail" records.
    ''' </summary>
    Private Sub AddPartToVhcItem()

        ' Looks for the part number among the item's existing parts. A match makes the add
        ' overwrite that slot instead of adding a second copy.
        Dim k As Integer = dms.locate("vhc", dms.get_data("Part", 1, 0, 0), 14, _selectedVhcItemNumber)

        ' Choose next available row in dms.vhc()
        If k = 0 Then k = dms.get_Dcount("vhc", 14, _selectedVhcItemNumber) + 1

        ' Each field below is written at the same item and slot k, so the part's values stay lined
        ' up across fields.
        dms.set_data("vhc", 12, _selectedVhcItemNumber, k, dms.get_data("PartDetail", 20, 0, 0)) ' stock location
        dms.set_data("vhc", 13, _selectedVhcItemNumber, k, dms.get_data("PartDetail", 6, 0, 0)) ' vat code
        dms.set_data("vhc", 14, _selectedVhcItemNumber, k, dms.get_data("Part", 1, 0, 0)) ' part number
        dms.set_data("vhc", 15, _selectedVhcItemNumber, k, dms.get_data("PartDetail", 3, 0, 0)) ' part description

        ' Stores a Boolean: true when PartDetail field 11 is above zero.
        dms.set_data("vhc", 16, _selectedVhcItemNumber, k, dms.get_datanumeric("PartDetail", 11, 0, 0) > 0)  ' user decision to add to monitor stock

        ' The VAT code is used as a percentage to turn the retail price into a VAT-inclusive one;
        ' for example, 20 gives 1.2, and 0 gives 1.
        Dim retailvat As Double
        If CDbl(dms.get_data("PartDetail", 6, 0, 0)) <> 0 Then
            retailvat = CDbl(dms.get_data("PartDetail", 6, 0, 0)) / 100 + 1
        Else
            retailvat = 1
        End If

        ' Assigning the result to an Integer rounds it to a whole number. For example, 10.50 at
        ' 20% gives 12.6, which is stored as 13.
        Dim prcinc As Integer = CDbl(dms.get_data("Part", 4, 0, 0)) * retailvat
        dms.set_data("vhc", 17, _selectedVhcItemNumber, k, prcinc) ' retail price inclusive
        dms.set_data("vhc", 18, _selectedVhcItemNumber, k, dms.get_data("PartDetail", 11, 0, 0)) ' user decision to create pick list record
        dms.set_data("vhc", 19, _selectedVhcItemNumber, k, dms.get_data("Part", 3, 0, 0)) ' qty
        dms.set_data("vhc", 25, _selectedVhcItemNumber, k, dms.get_data("PartDetail", 7, 0, 0)) ' stock supplier no

        ' A zero quantity marks the part not available, which PopulateVhcDetails uses to leave it
        ' out of the grid.
        If dms.get_datanumeric("Part", 3, 0, 0) = 0 Then
            dms.set_data("vhc", 24, _selectedVhcItemNumber, k, "1") ' not available - not in stock and supplier cannot supply
        Else
            dms.set_data("vhc", 24, _selectedVhcItemNumber, k, "0") ' available
        End If

    End Sub

    ''' <summary>
    ''' Adds a free-entry part to the selected VHC item from values typed into the free part dialog,
    ''' without reading any stock record.
    ''' </summary>
    Private Sub AddFreePartToVhcItem(partNo As String, descr As String, qty As String, valueEach As Double, vatAmount As Double)

        ' Always adds after the last part, so adding the same part number twice makes two slots.
        Dim k As Integer = dms.get_Dcount("vhc", 14, _selectedVhcItemNumber) + 1

        ' The VAT rate is worked out from the amounts given. For example, a value of 50 with VAT
        ' of 10 gives 20, which PopulateVhcDetails later uses to split the 60 inclusive price back
        ' into 50 and 10. A zero value leaves the rate at 0 and avoids dividing by zero.
        Dim vatRate As Double = 0
        If valueEach <> 0 Then
            vatRate = Math.Round((vatAmount / valueEach) * 100)  ' 0 for free parts, e.g 20 for 20% 
        End If

        dms.set_data("vhc", 12, _selectedVhcItemNumber, k, "0") ' stock location
        dms.set_data("vhc", 13, _selectedVhcItemNumber, k, vatRate) ' vat code
        dms.set_data("vhc", 14, _selectedVhcItemNumber, k, partNo) ' part number
        dms.set_data("vhc", 15, _selectedVhcItemNumber, k, descr) ' part description

        dms.set_data("vhc", 16, _selectedVhcItemNumber, k, False)  ' user decision to add to monitor stock

        ' The inclusive price is rounded to a whole number, so 49.6 plus 9.92 is stored as 60.
        dms.set_data("vhc", 17, _selectedVhcItemNumber, k, Math.Round(valueEach + vatAmount)) ' retail price inclusive
        dms.set_data("vhc", 18, _selectedVhcItemNumber, k, "0") ' user decision to create pick list record
        dms.set_data("vhc", 19, _selectedVhcItemNumber, k, qty) ' qty

        ' Val reads text that is not a number as 0, so such a quantity marks the part not
        ' available and hides it from the grid.
        If Val(qty) = 0 Then
            dms.set_data("vhc", 24, _selectedVhcItemNumber, k, "1") ' not available - not in stock and supplier cannot supply
        Else
            dms.set_data("vhc", 24, _selectedVhcItemNumber, k, "0") ' available
        End If

        dms.set_data("vhc", 25, _selectedVhcItemNumber, k, "") ' stock supplier no
        ' This flag fills the read-only Free Type column on the part card.
        dms.set_data("vhc", 59, _selectedVhcItemNumber, k, "1") ' free type job

    End Sub

    ''' <summary>
    ''' Picks the job number for Carpata lookups in order: the stored VHC job number, then field 1
    ''' of the "vhc" record, then the current job number, and finally an empty string.
    ''' </summary>
    Private ReadOnly Property VhcJobNo As String
        Get
            Dim result As String

            If Not String.IsNullOrEmpty(_vhcJobNo) Then
                result = _vhcJobNo
            ElseIf Not String.IsNullOrEmpty(dms.get_data("vhc", 1, 0, 0)) Then
                result = dms.get_data("vhc", 1, 0, 0)
            ElseIf Not String.IsNullOrEmpty(_jobNo) Then
                result = _jobNo
            Else
                result = String.Empty
            End If

            Return result
        End Get
    End Property

    Private Sub RptVhcJobs_Load(sender As Object, e As EventArgs) Handles RptVhcJobs.Load

    End Sub

    ''' <summary>
    ''' After a part is created, its number goes into Part field 1 and LoadPart makes it the current
    ''' part, ready to add to a VHC item.
    ''' </summary>
    Private Sub btnNewPart_Click(sender As Object, e As EventArgs) Handles btnNewPart.Click

        Using newPart As New frmCreatePartShort
            If newPart.ShowDialog() = DialogResult.OK Then
                dms.set_data("Part", 1, 0, 0, newPart.PartNo)
                LoadPart(False)
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Needs a VHC item selected first, because AddFreePartToVhcItem writes to
    ''' _selectedVhcItemNumber.
    ''' </summary>
    Private Sub btnAddFreePartVHC_Click(sender As Object, e As EventArgs) Handles btnAddFreePartVHC.Click

        Try

            If _selectedVhcItemNumber <= 0 Then
                clsDmsData.DmsMsgbox("Please select a VHC item", MsgBoxStyle.Exclamation, "No VHC Item Selected")
                Return
            End If

            Using freePart As New frmFreePart
                If freePart.ShowDialog = DialogResult.OK Then
                    ' Val reads blank or non-numeric value and VAT text as 0. The grid is rebuilt
                    ' afterwards so the new part appears.
                    AddFreePartToVhcItem(freePart.PartNo, freePart.PartDescription, freePart.Qty, Val(freePart.Value), Val(freePart.VatRate))
                    PopulateVhcDetails()
                End If
            End Using

        Catch ex As Exception

            WriteDiagnostics("frmPartsSales.vb_btnAddFreePartVHC_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Builds search text from an item's description and comment lines. For example, "Brake pads"
    ''' and "  front   worn " become "Brake pads front worn". It returns an empty string for a
    ''' request number of 0 or less, or after an error.
    ''' </summary>
    Private Function VhcLineSearchText(reqNo As Integer) As String

        Try

            If reqNo <= 0 Then
                Return String.Empty
            End If

            ' Build the search string from VHC header + all comment lines
            Dim bits As New List(Of String)()

            ' Appending "" makes a Nothing value into an empty string before it is trimmed, and
            ' blank lines are skipped.
            Dim header = Microsoft.VisualBasic.Trim(dms.get_data("vhc", 5, reqNo, 0) & "")
            If header <> "" Then bits.Add(header)

            For cno As Integer = 1 To dms.get_Dcount("vhc", 6, reqNo)
                Dim line = Microsoft.VisualBasic.Trim(dms.get_data("vhc", 6, reqNo, cno) & "")
                If line <> "" Then bits.Add(line)
            Next

            ' Join + normalise whitespace for a clean passthrough search
            Dim searchText As String = String.Join(" ", bits)
            ' Folds tabs, new lines and repeated spaces into single spaces so the text can be
            ' passed on as one line.
            searchText = System.Text.RegularExpressions.Regex.Replace(searchText, "\s+", " ").Trim()

            Return searchText

        Catch ex As Exception
            WriteDiagnostics("frmPartsSales.vb_VhcLineSearchText - Error: " & ex.Message, Nothing)
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' Opens the Carpata parts picker for the selected VHC item, with its job number and
    ''' description as the search text, then adds each chosen part.
    ''' </summary>
    Private Sub btnCarpataPartVHC_Click(sender As Object, e As EventArgs) Handles btnCarpataPartVHC.Click

        Try

            If _selectedVhcItemNumber <= 0 Then
                clsDmsData.DmsMsgbox("Please select a VHC item", MsgBoxStyle.Exclamation, "No VHC Item Selected")
                Return
            End If

            ' Reads the job number once, before the dialog opens, so the value used does not
            ' change while the picker is in use.
            Dim vhcJobNoLocal As String = VhcJobNo

            Using carpataForm As New FrmCarpataParts(vhcJobNoLocal, VhcLineSearchText(_selectedVhcItemNumber))

                If carpataForm.ShowDialog() = DialogResult.OK Then

                    ' The picker's result is loaded into its own record so the chosen parts can be
                    ' read entry by entry.
                    dms.CreateRecordOnly("carpataChosen")
                    dms.set_record("carpataChosen", carpataForm.CarpataPartsRecord)

                    ' The number of values in field 1 sets how many parts there are; each entry
                    ' passes fields 1 to 10 to AddCarpataPartToVhcItem.
                    For i = 1 To dms.get_Dcount("carpataChosen", 1, 0)
                        AddCarpataPartToVhcItem(dms.get_data("carpataChosen", 1, i, 0), dms.get_data("carpataChosen", 2, i, 0), dms.get_data("carpataChosen", 3, i, 0), Val(dms.get_data("carpataChosen", 4, i, 0)), Val(dms.get_data("carpataChosen", 5, i, 0)), Val(dms.get_data("carpataChosen", 10, i, 0)), dms.get_data("carpataChosen", 6, i, 0), dms.get_data("carpataChosen", 7, i, 0), dms.get_data("carpataChosen", 8, i, 0), dms.get_data("carpataChosen", 9, i, 0))
                    Next

                    ' The grid is rebuilt once after all the parts are added, not after each one.
                    PopulateVhcDetails()
                End If

            End Using

        Catch ex As Exception

            WriteDiagnostics("frmPartsSales.vb_btnCarpataPartVHC_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

#End Region

End Class
