' Runs the parts sales screen's handlers for quantity entry, alternates, branch changes, job-parts
' printing, quotations and pick lists, all sharing the record store in dms (records "Part",
' "PartDetail", "PartsInvoice", "Quote") and the basket table _ds. Quotes are written with
' QuoteCustomer or QuoteJob, recalled by RetrieveQuotation into the basket through AddPart, and
' turned back into a sale when the user returns to RibbonPage1. IsQuotation is the shared switch:
' setting it disables or enables the sale-completion buttons and retitles the form, so it is set
' before the basket is filled. Pick-list rows come from a back-end call keyed on the user's branch
' and are loaded into TblPickList.
Imports DorleVo
Imports TalvoTia
Imports EvlaTo
Imports MinoZa
Imports JalriTo
Imports PrilaTec
Imports QualaVel
Imports DmsObjects
Imports PrideRel
Imports DmsParts.PickListIntegration
Imports System.Drawing.Printing
Imports System.Linq
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

#Region "Methods"

#Region "DmsTextBox2_DmsUpdated"
    ''' <summary>
    ''' Normalises the typed quantity in Part field 3, then refreshes the negative-stock warning.
    ''' PartDetail field 40 chooses whole units (0) or one decimal place; Int floors rather than
    ''' rounds, so 2.37 becomes 2.3 and 2.9 becomes 2 in whole-unit mode.
    ''' </summary>
    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated

        ' Blank or non-numeric input falls back to a quantity of 1 before any arithmetic runs.
        If Not IsNumeric(dms.Data("Part", 3)) Then
            dms.Data("Part", 3) = 1
        End If
        Try
            If dms.DataNumeric("PartDetail", 40) = 0 Then
                dms.Data("Part", 3) = Int(dms.Data("Part", 3)) ''No Decimals
            Else
                dms.Data("Part", 3) = Int(CDbl(dms.Data("Part", 3)) * 10) / 10    '' 1 decimal place
            End If

        Catch
            dms.Data("Part", 3) = 1
        End Try
        CheckNegative()
    End Sub

    ''' <summary>
    ''' Compares the quantity being sold with PartDetail field 11: selling 5 against 3 shows the
    ''' warning, while selling 3 against 3 clears it, because only a strictly greater quantity
    ''' counts.
    ''' </summary>
    Private Sub CheckNegative()
        If dms.DataNumeric("Part", 3) > dms.DataNumeric("PartDetail", 11) Then
            LblMessage.Text = "Selling this quantity will result in Negative Stock"
        Else
            LblMessage.Text = ""
        End If
    End Sub
#End Region

    Private Sub btnLastInvValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLastInvValue.Click
        ' An empty field 33 leaves the current Part field 4 untouched rather than blanking it.
        If dms.Data("PartDetail", 33) <> "" Then dms.Data("Part", 4) = dms.Data("PartDetail", 33)
    End Sub

    Private Sub btnAlternates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAlternates.Click
        ' The alternates dialog is keyed on PartDetail field 2; only an OK result replaces the
        ' part number in Part field 1 and reloads the part.
        Using frm As New frmPartShowAlternates(dms.Data("PartDetail", 2))
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.Data("Part", 1) = frm.PartNo
                LoadPart(False)
            End If
        End Using
    End Sub

    Private Sub btnViewOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnViewOrders.ItemClick
        Using frm As New frmPartsViewOrders(dms.Data("Part", 1))
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnChangeBranch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnChangeBranch.ItemClick
        ' The status bar and screen are refreshed after the branch switch so that nothing left on
        ' screen belongs to the old branch.
        dmsuser.ChangeBranch()
        PopulateStatusBar()
        ResetScreen()
    End Sub

    '31/01/19
    Private Sub btnPrintJobPartsList_Click(sender As Object, e As EventArgs) Handles BtnPrintJobPartsList.Click
        ' The print title carries the current _jobNo.
        Dim titleText = "Parts on Job " & _jobNo
        TablePartsOnJob.Print(titleText)
    End Sub

    Private Sub btnExportPartsJobList_Click(sender As Object, e As EventArgs) Handles BtnExportPartsJobList.Click
        TablePartsOnJob.ExportCsv()
    End Sub

    '29/10/20
    Private Sub btnInvoiceNote_Click(sender As Object, e As EventArgs) Handles BtnInvoiceNote.Click
        ' Whatever the input box returns, including an empty answer, overwrites PartDetail field
        ' 41.
        dms.Data("PartDetail", 41) = dms.InputBox("Note", "Note")
    End Sub


    Private Sub btnCreateQuotation_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnCreateQuotation.ItemClick
        ' The integer 1 converts to True, so the form enters quotation mode before the customer is
        ' chosen.
        IsQuotation = 1
        SelectCustomer(True)
    End Sub

    ''' <summary>
    ''' Switches the form between sale and quotation mode: every button listed in the setter is
    ''' enabled only when not quoting, and the title changes. Code that needs some of these buttons
    ''' disabled in sale mode must set them after assigning this property.
    ''' </summary>
    Public Property IsQuotation As Boolean
        Get
            Return _isQuotation
        End Get
        Set(value As Boolean)
            _isQuotation = value
            BtnCreateQuotation.Enabled = Not value
            BtnCompleteCustomer2.Enabled = Not value
            BtnCompleteReceipt2.Enabled = Not value
            BarButtonItem1.Enabled = Not value
            BtnCompleteTransfer2.Enabled = Not value
            BtnMailOrder.Enabled = Not value
            BtnOrder.Enabled = Not value
            BtnCreditExchange.Enabled = Not value
            BtnPxAwning.Enabled = Not value
            BtnSpecialOrder.Enabled = Not value
            BtnWorkshop2.Enabled = Not value
            BarButtonItem2.Enabled = Not value
            If value Then
                Me.Text = "Parts Quotation"
            Else
                Me.Text = "Parts E.P.O.S"
            End If
        End Set
    End Property

    Private Sub bntQuoteCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BntQuoteCustomer.ItemClick
        QuoteCustomer()
    End Sub

    ''' <summary>
    ''' Saves the current basket as a customer quotation and produces its document. It picks a
    ''' customer if none is set, applies the customer's details through the back end, and asks for a
    ''' reference. It then either updates the recalled quote or saves a new one, and finally resets
    ''' the screen.
    ''' </summary>
    Private Sub QuoteCustomer()
        Dim temp As String
        Dim SPVarray() As String
        LoadInvoiceData()
        ' With no customer id in PartsInvoice field 25 value 1, a customer search runs, and the
        ' result is stored with type "1" in value 2.
        If dms.Data("PartsInvoice", 25, 1) = "" Then
            Dim CustEnq As New JalriTo.Customer
            CustEnq.SearchCustomerNoVehicle()
            dms.Data("PartsInvoice", 25, 1) = CustEnq.CustomerMainId
            dms.Data("PartsInvoice", 25, 2) = "1"
        End If
        ' The back end returns the whole invoice record with the customer applied, and the basket
        ' table is rebuilt from it.
        dms.set_record("PartsInvoice", dms.CallProg("WIN.PARTS.INVOICE.SELECTCUSTOMER", dms.get_record("PartsInvoice")))
        ReloadTableFromInvoice()
        temp = dms.get_record("Spv").StringVal
        SPVarray = temp.Split(DorleVo.clsDmsData.AM)
        dms.CreateRecordOnly("QuoteNo")
        dms.CreateRecordOnly("custcheck")
        dms.CreateRecordOnly("hasboth")
        dms.set_data("custcheck", 1, 0, 0, dms.get_data("PartsInvoice", 25, 1))
        ' WIN.CUSTOMER.CHECK answers "1" in field 1 when the customer can be quoted either way;
        ' only then does the reference prompt also offer a customer type.
        dms.set_record("hasboth", dms.CallProg("WIN.CUSTOMER.CHECK", dms.get_record("custcheck")))
        If dms.get_data("hasboth", 1, 0, 0) = "1" Then
            Dim DisplayData As DorleVo.clsDmsData.InputBoxWithCustomerSelect
            DisplayData = dms.InputBoxWithCust("Reference", "Quotation Reference", True)
            ' Choosing "Business" changes the customer type in field 25 value 2 to "2"; otherwise
            ' the type set earlier stays.
            If DisplayData.CustomerType = "Business" Then
                dms.Data("PartsInvoice", 25, 2) = "2"
                dms.Data("PartsInvoice", 59, 0, 0) = DisplayData.Answer
            Else
                dms.Data("PartsInvoice", 59, 0, 0) = DisplayData.Answer
            End If
        Else
            dms.Data("PartsInvoice", 59, 0, 0) = dms.InputBox("Reference", "Quotation Reference")
        End If
        ' Quote field 29 is set only while a recalled quote is open, so a non-empty value routes
        ' to UPDATE with that id in PartsInvoice field 65; otherwise a new quote is saved.
        If Not String.IsNullOrEmpty(dms.Data("Quote", 29)) Then ' or check we are retrieving a quote from recall
            dms.Data("PartsInvoice", 65) = dms.Data("Quote", 29)
            dms.set_record("QuoteNo", dms.CallProg("WIN.PARTS.QUOTATION.UPDATE", dms.get_record("PartsInvoice")))
        Else
            dms.set_record("QuoteNo", dms.CallProg("WIN.PARTS.QUOTATION.SAVE", dms.get_record("PartsInvoice")))
        End If
        Dim QuoteNo As String
        ' The save or update call returns the quote number in field 1 of the "QuoteNo" record,
        ' which is used to fetch the quotation document for the user's branch.
        QuoteNo = dms.Data("QuoteNo", 1)
        Dim objfunc As New DmsObjects.Functions
        objfunc.GetDocument("PARTSQUOTATION", QuoteNo, True, CType(TalvoTia.frmDmsBase.dmsuser.BranchNo, String))
        ResetScreen()
    End Sub
    ''' <summary>
    ''' Saves a quotation against a job as invoice type "3". It uses the job in PartsInvoice field
    ''' 26, or a job picked by search. It stops silently if no job is chosen, and clears the job
    ''' again if the confirmation dialog is not accepted.
    ''' </summary>
    Private Sub QuoteJob()
        LoadInvoiceData()
        If dms.Data("PartsInvoice", 26) = "" Then
            dms.Data("PartsInvoice", 26) = JobCard.SearchAllJobs
            If dms.Data("PartsInvoice", 26) = "" Then
                Exit Sub
            End If
        End If
        Dim PartsResult As New frmConfirmJob(dms.get_record("PartsInvoice"))
        If PartsResult.ShowDialog <> DialogResult.OK Then
            dms.Data("PartsInvoice", 26) = ""
            PartsResult.Dispose()
            PartsResult = Nothing
            Exit Sub
        End If
        ' The dialog is disposed on both paths because it is created outside a Using block.
        PartsResult.Dispose()
        SetInvoiceType("3")
        dms.CreateRecordOnly("QuoteNo")
        dms.Data("PartsInvoice", 59) = dms.InputBox("Reference", "Quotation Reference")
        dms.set_record("QuoteNo", dms.CallProg("WIN.PARTS.QUOTATION.SAVE", dms.get_record("PartsInvoice")))
        ResetScreen()
    End Sub

    ''' <summary>
    ''' Recalls a saved quotation into the basket. It sends the quote number and branch, then
    ''' rebuilds each returned line as a Part/PartDetail pair and adds it with AddPart. After that
    ''' it restores the invoice type, customer, job and reference.
    ''' </summary>
    Public Sub RetrieveQuotation(ByVal QuoteNo As String)
        IsQuotation = True
        dms.CreateRecordOnly("Quote")

        dms.Data("Quote", 1) = QuoteNo
        dms.Data("Quote", 2) = CType(TalvoTia.frmDmsBase.dmsuser.BranchNo, String)
        ' PartsInvoice field 66 is flagged "1" before the recall call.
        dms.Data("PartsInvoice", 66) = "1"
        dms.set_record("Quote", dms.CallProg("WIN.PARTS.RECALL.QUOTE", dms.get_record("Quote")))
        ' After the call, Quote field 1 is "1" on success; on failure field 2 carries the error
        ' text shown in the message box.
        If dms.Data("Quote", 1) = "1" Then
            Dim temp As String
            Dim SPVarray1() As String
            Dim supercessions As Integer
            ' The number of values in Quote field 2 sets how many lines the first loop reads, with
            ' each line's data at the same value position x across fields 2 to 14.
            supercessions = dms.Dcount("Quote", 2)
            For x As Integer = 1 To supercessions
                dms.resetrecord("Part")
                dms.resetrecord("PartDetail")
                temp = dms.get_record("Quote").StringVal
                SPVarray1 = temp.Split(DorleVo.clsDmsData.AM)
                dms.Data("Part", 1) = dms.Data("Quote", 2, x, 0)
                dms.Data("PartDetail", 3) = dms.Data("Quote", 6, x, 0) ''New and Old Description
                dms.Data("Part", 3) = dms.Data("Quote", 3, x, 0)
                dms.Data("PartDetail", 4) = dms.Data("Quote", 8, x, 0) ''New and Old Cost Price
                dms.Data("Part", 4) = dms.Data("Quote", 4, x, 0)
                dms.Data("Part", 5) = dms.Data("Quote", 5, x, 0)
                ''Prevent the value changing because of rounding errors in the client
                dms.Data("Part", 6) = CStr(dms.DataNumeric("Quote", 8, x, 0) * ((dms.DataNumeric("Quote", 9, x, 0) / 100) + 1))
                dms.Data("PartDetail", 7) = dms.Data("Quote", 7, x, 0)
                dms.Data("PartDetail", 6) = dms.Data("Quote", 9, x, 0)
                dms.Data("PartDetail", 1) = "1"
                dms.Data("PartDetail", 20) = dms.Data("Quote", 14, x, 0)
                dms.Data("PartDetail", 11) = dms.Data("Quote", 3, x, 0)
                ' Lines with quantity "0" are skipped rather than added to the basket.
                If dms.Data("Part", 3) <> "0" Then AddPart()
            Next
            Try
                ' The second group of lines is counted by Quote field 26 and read from fields 15
                ' to 25. Any exception, including a count that does not parse, ends this loop with
                ' no message and keeps the lines already added.
                For x As Integer = 1 To Int32.Parse(dms.Data("Quote", 26))
                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetail")
                    dms.Data("Part", 1) = dms.Data("Quote", 15, x, 0)
                    dms.Data("PartDetail", 2) = dms.Data("Quote", 15, x, 0)
                    dms.Data("PartDetail", 3) = dms.Data("Quote", 17, x, 0)
                    dms.Data("Part", 3) = dms.Data("Quote", 16, x, 0)
                    dms.Data("PartDetail", 4) = dms.Data("Quote", 18, x, 0)
                    dms.Data("Part", 4) = dms.Data("Quote", 19, x, 0)
                    dms.Data("Part", 5) = dms.Data("Quote", 20, x, 0)
                    ''Prevent the value changing because of rounding errors in the client
                    dms.Data("Part", 6) = CStr(dms.DataNumeric("Quote", 18, x, 0) * ((dms.DataNumeric("Quote", 23, x, 0) / 100) + 1))
                    dms.Data("PartDetail", 7) = dms.Data("Quote", 22, x, 0)
                    dms.Data("PartDetail", 6) = dms.Data("Quote", 23, x, 0)
                    dms.Data("PartDetail", 1) = "1"
                    dms.Data("PartDetail", 20) = dms.Data("Quote", 24, x, 0)
                    dms.Data("PartDetail", 11) = dms.Data("Quote", 25, x, 0)
                    AddPart()
                Next
            Catch
            End Try
            SetInvoiceType(dms.Data("Quote", 10))
            dms.Data("PartsInvoice", 25, 1) = dms.Data("Quote", 11, 1, 1)
            dms.Data("PartsInvoice", 25, 2) = dms.Data("Quote", 11, 1, 2)
            dms.Data("PartsInvoice", 25, 3) = dms.Data("Quote", 11, 1, 3)
            dms.Data("PartsInvoice", 26) = dms.Data("Quote", 12)
            dms.Data("PartsInvoice", 27) = dms.Data("Quote", 13)
            ' The quote reference is held in _QuoteRef for later use by this form.
            _QuoteRef = dms.Data("Quote", 28)
            If dms.Data("Quote", 15) <> "" Then dms.Data("PartsInvoice", 49, -1) = dms.Data("Quote", 15)

        Else
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.Data("Quote", 2), MsgBoxStyle.Exclamation, "Recall Quote")
        End If
    End Sub

    ''' <summary>
    ''' Sends the current invoice with _workshopQuoteId in PartsInvoice field 400 and returns True
    ''' only when the back end answers exactly "OK" in field 1.
    ''' </summary>
    Private Function SaveWorkshopQuotation() As Boolean
        LoadInvoiceData()
        dms.CreateRecordOnly("save")
        dms.Data("PartsInvoice", 400) = _workshopQuoteId
        dms.set_record("save", dms.CallProg("WIN.OPEN.WS.QUOTATIONS", dms.get_record("PartsInvoice")))

        If dms.Data("save", 1) = "OK" Then Return True Else Return False
    End Function

#End Region

    Private Sub btnQuotationRetrieve_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnQuotationRetrieve.ItemClick
        Using frm As New frmPartsQuotesOutstanding
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The customer step runs only after a quote has been chosen and recalled.
                RetrieveQuotation(frm.QuoteNo)
                SelectCustomer(True)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Leaving quotation mode by opening RibbonPage1 converts the quote into a sale. Basket rows
    ''' that lack stock are offered as customer orders and removed from the basket, and the recalled
    ''' quote is then cleared on the back end.
    ''' </summary>
    Private Sub RibbonControl1_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl1.SelectedPageChanged

        If RibbonControl1.SelectedPage Is RibbonPage1 Then
            If IsQuotation Then
                IsQuotation = False

                Dim removeList As New List(Of DataRow)
                For i = 1 To 20
                    ' PartsInvoice fields 1 to 20 are blanked first, so only rows ordered below
                    ' are written into them.
                    dms.Data("PartsInvoice", i) = ""
                Next
                Dim rows As DataRowCollection = _ds.Tables(0).Rows
                ' Rows are read from the last to the first; removal is deferred to removeList so
                ' the collection is not changed while it is indexed.
                For r = rows.Count - 1 To 0 Step -1
                    Dim row As DataRow = rows(r)
                    ' i is the next value position after those already in PartsInvoice field 1, so
                    ' each ordered row is placed after earlier ones.
                    Dim i = dms.Dcount("PartsInvoice", 1) + 1

                    dms.CreateRecordOnly("tmp2")
                    dms.CreateRecordOnly("ItemDetails")
                    dms.Data("tmp2", 1) = row("Part_No")
                    dms.Data("tmp2", 2) = Nothing
                    dms.Data("tmp2", 3) = CType(dmsuser.BranchNo, String)
                    dms.Data("tmp2", 4) = dmsuser.StaffNo
                    dms.Data("tmp2", 5) = "1"
                    dms.Data("tmp2", 6) = "0"
                    ' Fetches live part details for the row's part number for the user's branch
                    ' and staff number.
                    dms.set_record("ItemDetails", dms.CallProg("WIN.PARTS.DETAILS", dms.get_record("tmp2")))

                    ' When field 46 flags a supercession loop, the part chain in field 47 is
                    ' joined with commas for the message; processing of the row continues.
                    If dms.Data("ItemDetails", 46) = "1" Then
                        Dim list = dms.Data("ItemDetails", 47, 1)
                        For n = 2 To dms.Dcount("ItemDetails", 47)
                            list += ", " & dms.Data("ItemDetails", 47, n)
                        Next
                        clsDmsData.DmsMsgbox("Error: Supercession loop detected!" & vbCrLf &
                                             "Loop order: " & list, MsgBoxStyle.Exclamation, "Parts Loop Supercession Detected")
                    End If

                    ' A row is short when stock in field 11 minus the basket quantity is below
                    ' zero, so 2 in stock against 3 wanted gives -1 and triggers the prompt.
                    If (dms.DataNumeric("ItemDetails", 11) - row("Qty")) < 0 Then
                        If clsDmsData.DmsMsgbox("Part " & row("Part_No") & " Not In Stock! Order Parts for Customer?",
                                                MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                            dms.Data("PartsInvoice", 1, i) = row("Part_No")
                            dms.Data("PartsInvoice", 2, i) = row("Description")
                            dms.Data("PartsInvoice", 3, i) = row("Qty")
                            dms.datamr2("PartsInvoice", 4, i) = CStr(row("Retail"))
                            If _epos Then
                                dms.datamr2("PartsInvoice", 5, i) = CStr(row("Total"))
                            Else
                                dms.datamr2("PartsInvoice", 5, i) = CStr(row("Price"))
                            End If
                            dms.datamr2("PartsInvoice", 6, i) = CStr(row("VAT"))

                            'from WinCustomerSalesInvoice.vb
                            If _epos Then
                                ' In EPOS mode the stored total includes VAT, so the unit net is
                                ' (total - VAT) / qty: a total of 24 with VAT 4 and qty 2 gives
                                ' 10. A unit net above the retail value raises retail to match.
                                dms.Data("PartsInvoice", 5, i) = CStr((dms.Data("PartsInvoice", 5, i) - dms.Data("PartsInvoice", 6, i)) / dms.Data("PartsInvoice", 3, i))
                                If dms.DataNumeric("PartsInvoice", 5, i) > dms.DataNumeric("PartsInvoice", 4, i) Then
                                    dms.datanumeric("PartsInvoice", 4, i) = dms.DataNumeric("PartsInvoice", 5, i)
                                End If
                            End If

                            dms.Data("PartsInvoice", 7, i) = row("VatRate")
                            dms.Data("PartsInvoice", 8, i) = row("BinLocation")
                            ' Columns that may be absent from the basket table are read inside Try
                            ' so a missing column does not stop the order.
                            Try : dms.Data("PartsInvoice", 9, i) = row("OriginalInvNo") : Catch : End Try
                            Try : dms.Data("PartsInvoice", 10, i) = row("Note") : Catch ex As Exception : End Try

                            'I think for these particular items, stock never existed
                            'so don't mess with stock levels only master records
                            dms.resetrecord("Part")
                            dms.resetrecord("PartDetail")
                            dms.Data("Part", 1) = row("Part_No")
                            dms.Data("PartDetail", 2) = row("Part_No")
                            dms.Data("PartDetail", 3) = row("Description")
                            dms.Data("Part", 3) = row("Qty")
                            dms.Data("Part", 4) = dms.Data("ItemDetails", 4) ' cost price
                            ' A zero retail value falls back to the value fetched in ItemDetails
                            ' field 4.
                            If (row("Retail") + 0) = 0 Then
                                dms.Data("PartDetail", 4) = dms.Data("ItemDetails", 4)
                            Else
                                dms.Data("PartDetail", 4) = CStr(row("Retail"))
                            End If
                            dms.Data("Part", 6) = CStr(row("Retail") + row("VAT"))
                            dms.Data("PartDetail", 7) = CStr(row("BinLocation"))
                            dms.Data("PartDetail", 6) = CStr(row("VatRate"))
                            dms.Data("PartDetail", 1) = "1"
                            dms.Data("PartDetail", 11) = CStr(row("Qty"))
                            dms.Data("PartDetail", 8) = dms.Data("ItemDetails", 8)
                            dms.Data("PartDetail", 19, 1) = dms.Data("ItemDetails", 19, 1)
                            dms.Data("PartDetail", 15) = dms.Data("ItemDetails", 15)
                            dms.Data("PartDetail", 31) = dms.Data("ItemDetails", 31)
                            dms.Data("PartDetail", 44) = dms.Data("ItemDetails", 44)
                            OrderPart()
                        End If
                        ' Every short row is removed from the basket whether or not the user chose
                        ' to order it.
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    _ds.Tables(0).Rows.Remove(row)  ' DEV001 REMOVE THAT ITEM FROM BASKET/TABLE ITSELF 
                Next

                dms.CreateRecordOnly("tmp3")
                ' The recalled quote id in Quote field 29 is cleared on the back end and locally,
                ' so a later QuoteCustomer saves a new quote instead of updating this one.
                dms.Data("tmp3", 1) = dms.Data("Quote", 29)
                dms.CallProg("WIN.CLEAR.QUOTE", dms.get_record("tmp3"))
                dms.Data("Quote", 29) = ""
                LoadPart(False)
                SelectCustomer(True)
            End If

        End If

    End Sub

    Private Sub btnQuoteJob_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnQuoteJob.ItemClick
        QuoteJob()
    End Sub

#Region "Pick-List Integration"

    Private Sub tmrPickListItems_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrPickListItems.Tick
        ' Each timer tick refreshes the pick-list count.
        ShowPickListCount()
    End Sub

    Private Sub TabPickList_Click(sender As Object, e As EventArgs) Handles TabPickList.Click
        LoadPickListItems()
    End Sub

    ''' <summary>
    ''' Defines headers, widths and alignment for the six pick-list columns; a failure is only
    ''' written to diagnostics, leaving the table as it was.
    ''' </summary>
    Private Sub SetupPickListTable()
        Try
            With TblPickList
                .ColHeaderDesc(1) = "List Number"
                .ColHeaderDesc(2) = "Job Number"
                .ColHeaderDesc(3) = "Staff Name"
                .ColHeaderDesc(4) = "Date Received"
                .ColHeaderDesc(5) = "Order Value"
                .ColHeaderDesc(6) = "Reference"

                .ColWidth(1) = 90
                .ColWidth(2) = 90
                .ColWidth(3) = 220
                .ColWidth(4) = 120
                .ColWidth(5) = 90
                .ColWidth(6) = 180

                .ColJustification(1) = HorizontalAlignment.Right
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(4) = HorizontalAlignment.Center
                .ColJustification(5) = HorizontalAlignment.Right
            End With
        Catch ex As Exception
            WriteDiagnostics("Error setting up pick-list table: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the branch's pick lists. The reply's field 1 holds the count, and the lists sit in
    ''' fields 2 to count + 1 with values 1 to 6 per list, so a count of 3 reads fields 2, 3 and 4.
    ''' </summary>
    Private Sub LoadPickListItems()
        Try
            Dim listCount As Integer
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("picklist")
            dms.Data("args", 1) = CType(TalvoTia.frmDmsBase.dmsuser.BranchNo, String)
            dms.set_record("picklist", dms.CallProg("WIN.POS.GET.PICKLIST",
                                                    dms.get_record("args")))
            listCount = 0
            ' An unparsable count leaves listCount at 0, so the table is cleared and stays empty.
            Try : listCount = Int32.Parse(dms.Data("picklist", 1)) : Catch : End Try


            With TblPickList
                .ClearTable()
                For i = 2 To listCount + 1
                    Dim listNo = dms.Data("picklist", i, 1)
                    Dim jobNo = dms.Data("picklist", i, 2)
                    Dim staffName = dms.Data("picklist", i, 3)
                    Dim dateDue = dms.Data("picklist", i, 4)
                    Dim orderTotal = dms.Data("picklist", i, 5)
                    Dim reference = dms.Data("picklist", i, 6)
                    Dim rowData() As String = {listNo, jobNo, staffName, dateDue, orderTotal, reference}
                    .AddRow(rowData)
                Next
            End With

            ShowPickListCount()
        Catch ex As Exception
            WriteDiagnostics("Error loading Pick-List items: " & ex.Message)
            clsDmsData.DmsMsgbox("Error loading Pick-List items: " & ex.Message, MsgBoxStyle.Exclamation, "Pick List")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected pick list by its list number in column 1 and moves to the invoice tab.
    ''' </summary>
    Private Sub tblPickList_RowSelected(ByVal RowNo As Integer) Handles TblPickList.RowSelected
        Dim listNumber As String
        Dim jobNumber As String
        listNumber = TblPickList.Data(RowNo, 1)
        jobNumber = TblPickList.Data(RowNo, 2)

        Try
            RetrieveQuotationPL(listNumber)
            ' IsQuotation = False re-enables all of its buttons, so the three completion buttons
            ' are disabled after it, not before.
            IsQuotation = False
            ShowPickListCount()
            TabControl1.SelectedTabPage = TabInvoice

            BtnCompleteCustomer2.Enabled = False
            BarButtonItem1.Enabled = False
            BtnCompleteVhcJob.Enabled = False

        Catch ex As Exception
            WriteDiagnostics("Error retrieving pick-list item: " & ex.Message)
            ' On failure only these two buttons are re-enabled.
            BtnCompleteCustomer2.Enabled = True
            BarButtonItem1.Enabled = True
        End Try
    End Sub

    Private Sub tblPickList_RowClick(ByVal RowNo As Integer) Handles TblPickList.RowClick
        ' The clicked row's list number and row index are kept in _qno and _row for later use by
        ' this form.
        Dim listNumber As String = TblPickList.Data(RowNo, 1)
        _qno = listNumber
        _row = RowNo
    End Sub

#End Region

End Class
