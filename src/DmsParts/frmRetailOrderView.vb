' Shows one stock order as a set of tabs, one per branch, each holding a table of part lines, and
' moves the order through its workflow from a toolbar. The constructor splits the order number it
' is given into an order number and a branch, stores both in the "tmp" record, then calls
' populate. populate loads the header into "Order", keeps a copy in "Orderbak", rebuilds the tabs
' and then sets the button states. Toolbar commands, row clicks and the add-part dialog call
' back-end programs through the shared dms object, then call populate so the tabs and buttons show
' the new state. UpdateData writes header fields from "Order" back into the ORDERS record.
Imports DmsObjects
Imports DorleVo
Imports TalvoTia
Imports DevExpress.XtraTab


Public Class frmRetailOrderView
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Order number with any ".branch" suffix and any leading "SO" removed; it is field 1 of the
    ''' header, detail and line requests.
    ''' </summary>
    Private _OrderNo As String
    ''' <summary>
    ''' Branch shown when the order is not a "GO" order. It comes from the text after the dot, or
    ''' from the user's branch when there is no dot.
    ''' </summary>
    Private _BranchNo As String
    ''' <summary>
    ''' One table per tab, in the order the tabs were added; populate replaces the array on every
    ''' load.
    ''' </summary>
    Private RptBranch() As DmsTable
    ''' <summary>
    ''' Next free slot in RptBranch while PopulateBranch runs. populate sets it to 0 before and
    ''' after building the tabs, and PrintOrder uses it as the index of the table to print.
    ''' </summary>
    Private Offset As Integer
    Private _Create As Boolean = False
    ''' <summary>
    ''' Branch numbers from header field 9, split on commas. They size RptBranch and, for "GO"
    ''' orders, decide which tabs are built.
    ''' </summary>
    Private BranchList() As String
    ''' <summary>
    ''' Row last clicked in a branch table, used to build the line update.
    ''' </summary>
    Private _CurrentRow As Integer


    ''' <summary>
    ''' Opens Stock Order Screen to View / Edit an existing Order
    ''' </summary>
    ''' <param name="OrderNo">Unique Order No</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal OrderNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Order")
        dms.CreateRecordOnly("tmp")
        ' Field 1 of "tmp" keeps the order number exactly as passed, suffix included; the delete,
        ' remove, customer-order, add-part and export calls send this record or this value.
        dms.data("tmp", 1, 0, 0) = OrderNo
        ' Example: "SO123.4" puts "4" in field 2 of "tmp" and leaves _OrderNo as "123" and
        ' _BranchNo as "4". "SO123" takes its branch from the logged-in user.
        If OrderNo.IndexOf(".") <> -1 Then
            dms.data("tmp", 2, 0, 0) = OrderNo.Split("."c)(1)
        Else
            dms.data("tmp", 2, 0, 0) = dmsuser.BranchNo
        End If

        _OrderNo = OrderNo
        _BranchNo = dms.data("tmp", 2, 0, 0)

        If _OrderNo.IndexOf(".") <> -1 Then
            _OrderNo = _OrderNo.Split("."c)(0)
        End If

        ' Only the "SO" prefix is stripped; a "GO" prefix stays so populate can tell those orders
        ' apart.
        If _OrderNo.StartsWith("SO") Then
            _OrderNo = _OrderNo.Remove(0, 2)
        End If
        ' Header and tabs are loaded before the form is shown.
        populate()

    End Sub

    ''' <summary>
    ''' Is order created but not saved?
    ''' </summary>
    ''' <value>True/False</value>
    ''' <remarks>Used by Archive screen to quit before saving</remarks>
    Public Property Create() As Boolean
        Get
            ' The flag is only held for callers; nothing in this form reads or changes it.
            Create = _Create
        End Get
        Set(ByVal Value As Boolean)
            _Create = Value
        End Set
    End Property

    Private Sub frmStockOrderView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Gets current data in Header table
    ''' </summary>
    ''' <remarks>Called as form is shown</remarks>
    Private Sub populate()
        Try


            'get header table
            dms.CreateRecordOnly("Total")
            ' "Orderbak" keeps the header as loaded, so UpdateData can tell whether field 16 was
            ' set after this load.
            dms.CreateRecordOnly("Orderbak")
            dms.CreateRecordOnly("tmpHeader")
            dms.data("tmpHeader", 1, 0, 0) = _OrderNo
            dms.data("tmpHeader", 2, 0, 0) = _BranchNo
            ' The header program takes the order number and branch from "tmpHeader" and returns
            ' the header; its field 9 holds the comma-separated branch list.
            dms.record("Order") = dms.CallProg("WIN.PARTS.STOCK.ORDER.HEADER", dms.record("tmpHeader"))
            dms.record("Orderbak").StringVal = dms.record("Order").StringVal
            ' An empty field 9 still splits into one empty string, so RptBranch always gets at
            ' least one slot.
            BranchList = dms.data("Order", 9, 0, 0).Split(","c)

            ' Handlers on the tables from the previous load are detached before the array is
            ' replaced. On the first load RptBranch is Nothing, so the loop throws and the empty
            ' Catch ignores it.
            Try
                For Each tbl As DmsTable In RptBranch
                    If tbl IsNot Nothing Then
                        RemoveHandler tbl.FullRowSelected, AddressOf BranchRowClicked
                        RemoveHandler tbl.FullPopulated, AddressOf AddToTotal
                    End If
                Next
            Catch
            End Try
            ' The array is sized to the branch count even when only one tab will be added.
            ReDim RptBranch(BranchList.GetLength(0) - 1)
            'setup tab control - one tab per branch
            Offset = 0
            ' Pages are removed one at a time so each page, with the table on it, is disposed and
            ' not just detached.
            Do While TabControl1.TabPages.Count > 0
                Dim pg As XtraTabPage = TabControl1.TabPages(0)
                TabControl1.TabPages.Remove(pg)
                pg.Dispose()
            Loop
            TabControl1.TabPages.Clear()

            'add tabs for branches
            If Not _OrderNo.StartsWith("GO") Then
                ' Orders not starting with "GO" show only their own branch; "GO" orders get one
                ' tab per branch in field 9, in list order.
                PopulateBranch(_BranchNo)
            Else
                For Each bno As String In BranchList
                    PopulateBranch(bno)
                Next
            End If

            ' Because Offset is reset here, PrintOrder prints the first tab's table after any
            ' reload.
            Offset = 0
            ' Buttons are set only after the header is read, because they depend on its fields 7
            ' and 14.
            SetButtons()

        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_populate - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub SetButtons()
        Try
            ' Confirm submitted is enabled again only in the authority-requested branch below.
            btnConfirmSubmitted.Enabled = False

            ' Once authority is requested the order is locked: no new parts, no confirm and no
            ' date or notes changes; Received, email and export become available.
            If dms.data("Order", 7, 0, 0) <> "" Then
                'authority requested
                tbAddStockOrder.Enabled = False
                btnConfirmOrder.Enabled = False
                btnStockedOnly.Enabled = False
                btnAddPart.Enabled = False
                txtEstDate.Enabled = False
                txtNotes.Enabled = False
                btnEmailOrder.Enabled = True
                btnExportOrder.Enabled = True
                If dms.data("Order", 7, 0, 0) <> "" Then
                    btnConfirmSubmitted.Enabled = True
                End If
            Else
                txtEstDate.Enabled = True
                txtNotes.Enabled = True
                btnEmailOrder.Enabled = False
                btnExportOrder.Enabled = False

                ' Privilege "10004" decides between authorising directly and requesting authority;
                ' case "2" of ToolBar1_ButtonClick uses the same check to choose the back-end
                ' program.
                If dmsuser.HasPrivilege("10004") Then
                    btnConfirmOrder.Text = "Authorise"
                    btnConfirmOrder.ToolTipText = "Authorise Stock Order"
                Else
                    btnConfirmOrder.Text = "Request"
                    btnConfirmOrder.ToolTipText = "Request Authorisation from Manager"
                    ' Without the privilege, a non-empty field 14 disables Request.
                    ' BranchRowClicked reads the same field to allow only quantity reductions.
                    If dms.data("Order", 14, 0, 0) <> "" Then
                        btnConfirmOrder.Enabled = False
                    Else
                        btnConfirmOrder.Enabled = True
                    End If
                End If

            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_SetButtons - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Gets table with part lines from db and adds to tab
    ''' </summary>
    ''' <param name="BranchNo"></param>
    ''' <remarks></remarks>
    Private Sub PopulateBranch(ByVal BranchNo As String)
        'create branch table

        Try
            Dim tab As New XtraTabPage
            Dim table As New DmsTable
            ' Offset advances only at the end of a successful load, so an exception after this
            ' line leaves the next branch to take the same slot.
            RptBranch(Offset) = table
            table.DmsDataControl = dms
            table.Dock = DockStyle.Fill
            table.Name = "rptBranch" & Offset
            ' Tag holds the branch number. BranchRowClicked sends it as the line's branch and
            ' PrintOrder puts it in the print title.
            table.Tag = BranchNo
            ' FullRowSelected opens the line editor; FullPopulated adds this table's column total
            ' into the "Total" record.
            AddHandler table.FullRowSelected, AddressOf BranchRowClicked
            AddHandler table.FullPopulated, AddressOf AddToTotal

            tab.Name = "Branch" & BranchNo
            tab.Text = "Branch " & BranchNo
            tab.Tag = BranchNo

            tab.Controls.Add(table)

            TabControl1.TabPages.Add(tab)

            ' The detail request carries the order number in field 1 and the branch in field 3,
            ' with field 2 left empty.
            dms.CreateRecordOnly("tmpDetail")
            dms.data("tmpDetail", 1, 0, 0) = _OrderNo
            dms.data("tmpDetail", 3, 0, 0) = BranchNo
            table.PopulateCall("WIN.RETAIL.ORDER.DISPLAY.DETAIL", dms.record("tmpDetail"))

            table.resizeTable()
            Offset = Offset + 1
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_PopulateBranch - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one branch table's column-7 sum to field 1 of "Total", scaled by 100 (for example, a
    ''' sum of 12.5 adds 1250). If the sum cannot be converted to a number, the error is logged and
    ''' nothing is added.
    ''' </summary>
    Private Sub AddToTotal(ByVal Tbl As DmsTable)
        Try


            'update total and charge costs
            dms.datanumeric("Total", 1, 0, 0) = dms.datanumeric("Total", 1, 0, 0) + (CDbl(Tbl.SumColumn(7)) * 100)
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_AddToTotal - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ResetTable(ByVal Sender As DorleVo.DmsReport)
        Try



        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_ResetTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Process selected command from toolbar
    ''' </summary>
    ''' <param name="sender">Control that raised event</param>
    ''' <param name="e">Event details</param>
    ''' <remarks></remarks>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try


            'execute tagged command
            Select Case e.Button.Tag
                Case "9"
                    'confirm submitted
                    dms.data("Order", 16, 0, 0) = DorleVo.clsDmsData.Date()
                    UpdateData()

                Case "8"
                    EmailOrder()
                Case "0"
                    'remove non-stocked parts
                    UpdateData()
                    dms.CallProg("WIN.PARTS.STOCK.ORDER.REMOVE.NON.STOCKED", dms.record("tmp"))
                    populate()

                Case "1"
                    'add parts
                    AddParts()

                Case "2"
                    'confirm order
                    If dms.data("Order", 8, 0, 0) = "" Then
                        DorleVo.clsDmsData.DmsMsgbox("Select Supplier!", MsgBoxStyle.Exclamation, "Confirm Order")
                        Exit Sub
                    End If

                    If dms.data("Order", 12, 0, 0) = "" Then
                        DorleVo.clsDmsData.DmsMsgbox("Select Date Delivery Expected!", MsgBoxStyle.Exclamation, "Confirm Order")
                        Exit Sub
                    End If

                    UpdateData()
                    ' Fields of "tmp2": 1 is the ORDERS key from header field 10, 2 is the branch,
                    ' 3 is the supplier and 4 is the current staff number.
                    dms.CreateRecordOnly("tmp2")
                    dms.data("tmp2", 1, 0, 0) = dms.data("Order", 10, 0, 0)
                    dms.data("tmp2", 2, 0, 0) = dms.data("tmp", 2, 0, 0)
                    dms.data("tmp2", 3, 0, 0) = dms.data("Order", 8, 0, 0)
                    dms.data("tmp2", 4, 0, 0) = dmsuser.StaffNo

                    'if staff doesn't have privilege to authorise, then requisition
                    'else call authorisation
                    If Not dmsuser.HasPrivilege("10004") Then
                        dms.CallProg("WIN.RETAIL.STOCK.ORDER.REQUEST.AUTHORISATION", dms.record("tmp2"))
                    Else
                        dms.CallProg("WIN.RETAIL.STOCK.ORDER.CONFIRM", dms.record("tmp2"))
                    End If

                    populate()

                Case "3"
                    'export order
                    exportOrder()

                Case "4"
                    'close order
                    txtEstDate.Focus()
                    txtNotes.Focus()
                    ' If the save fails, a message is shown and the form stays open.
                    If Not UpdateData() Then
                        DorleVo.clsDmsData.DmsMsgbox("Order could not be saved!", MsgBoxStyle.Exclamation, "Close Order")
                        Exit Sub
                    End If
                    Me.Close()

                Case "5"
                    'delete order
                    DeleteOrder()

                Case "6"
                    'add customer orders
                    AddCustOrders()
                Case "7"
                    'print
                    PrintOrder()
                Case "10"
                    'add customer orders
                    AddCustOrders()
            End Select
            ' Runs after every command except those that leave with Exit Sub, so the buttons
            ' follow any header change.
            SetButtons()

        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_ToolBar1_ButtonClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Displays add part window
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddParts()
        Try

            Dim s As New frmPartsStockOrderAddLine(dms.data("tmp", 1, 0, 0))
            ' Each part added in the dialog reloads the order through Refresh_Order; populate runs
            ' once more after the dialog closes.
            AddHandler s.PartAdded, AddressOf Refresh_Order
            s.ShowDialog()
            populate()
            s.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_AddParts - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Export Order to Supplier Interface
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub exportOrder()
        Try
            Dim Inter As New DmsManufacturerInterfaces.Interfaces
            ' The interface is given the full order number from field 1 of "tmp", suffix included.
            Inter.exportStockOrder(dms.data("tmp", 1, 0, 0))
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_exportOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Delete or Cancel Order
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteOrder()
        Try


            'if order has cust ref then cancel only
            If IsNumeric(dms.data("Order", 10, 0, 0)) Then
                If DorleVo.clsDmsData.DmsMsgbox("Cancel Supplier Order? (will not cancel order from customer)", MsgBoxStyle.YesNo, "Order") = MsgBoxResult.Yes Then

                    dms.CreateRecordOnly("tmp2")
                    dms.data("tmp2", 1, 0, 0) = dms.data("Order", 10, 0, 0)
                    dms.CreateRecordOnly("Result")
                    dms.record("Result") = dms.CallProg("WIN.PARTS.ORDER.CANCEL.CUSTOMER", dms.record("tmp2"))
                    Me.Close()
                End If
            Else
                'delete order - just a confirmation for now
                If DorleVo.clsDmsData.DmsMsgbox("Delete Order?", MsgBoxStyle.YesNo, "Delete Order") = MsgBoxResult.Yes Then
                    dms.CreateRecordOnly("Result")
                    dms.record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.DELETE", dms.record("tmp"))
                    ' A Result field 1 of "0" means failure, with the message in field 2; the form
                    ' then stays open. AddCustOrders follows the same convention.
                    If dms.data("Result", 1, 0, 0) = "0" Then
                        DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Delete Stock Order")
                        Exit Sub
                    End If
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_DeleteOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddCustOrders()
        Try
            dms.CreateRecordOnly("Result")
            ' Sends the "tmp" record; on success the order is reloaded so the added lines appear.
            dms.record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.CUSTOMER.ORDERS", dms.record("tmp"))
            If dms.data("Result", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Add Customer Orders")
                Exit Sub
            End If
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_AddCustOrders - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub PrintOrder()
        Try
            ' Once authority is requested, the stored STOCKORDER document keyed by header field 10
            ' is printed for the user's branch. Before that, the table at Offset is printed
            ' directly.
            If dms.data("Order", 7, 0, 0) <> "" Then
                Dim Fnc As New DmsObjects.Functions
                Fnc.Printer = Functions.PrintType.Report
                Fnc.GetDocument("STOCKORDER", dms.data("Order", 10, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
            Else
                ' The title names the branch held in the printed table's Tag.
                RptBranch(Offset).Print("Stock Order " & _OrderNo & " - Branch " & CStr(RptBranch(Offset).Tag), True)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_PrintOrder - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub EmailOrder()
        Try
            Dim Fnc As New DmsObjects.Functions
            ' The subject uses _OrderNo up to any dot; the date below is set only if EmailDocument
            ' returns without throwing.
            Fnc.EmailDocument("STOCKORDER", dms.data("Order", 10, 0, 0), dmsuser.BranchNo, dms.data("Order", 11, 0, 0), "Purchase Order " & _OrderNo.Split("."c)(0), "Please Supply goods as per attached purchase order", False, "")

            'set order date emailed
            dms.CreateRecordOnly("tmp2")
            ' Field 19 holds the date the order was emailed; UpdateData copies it to ORDERS field
            ' 43.
            dms.data("Order", 19, 0, 0) = DorleVo.clsDmsData.Date()
            UpdateData()
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_EmailOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the order's changed header fields back, and returns False when that failed.
    ''' </summary>
    Private Function UpdateData() As Boolean
        Try


            ' The ORDERS record keyed by header field 10 is read into "tmp2", edited, and written
            ' back whole.
            dms.createrecord("tmp2", "ORDERS", dms.data("Order", 10, 0, 0), DorleVo.clsDmsData.ReadAction.Read)
            ' A non-numeric key puts header fields 2 and 3 into values 1 and 2 of field 1, and the
            ' supplier into value 1 of field 11. A numeric key puts the supplier into field 2,
            ' value 1, subvalue 1.
            If Not IsNumeric(dms.data("Order", 10, 0, 0)) Then
                dms.data("tmp2", 1, 1, 0) = dms.data("Order", 2, 0, 0)
                dms.data("tmp2", 1, 2, 0) = dms.data("Order", 3, 0, 0)
                dms.data("tmp2", 11, 1, 0) = dms.data("Order", 8, 0, 0)
            Else
                dms.data("tmp2", 2, 1, 1) = dms.data("Order", 8, 0, 0)
            End If

            'date expected
            dms.data("tmp2", 29, 0, 0) = dms.data("Order", 12, 0, 0)
            ' Header fields 12, 13 and 18 are copied to ORDERS fields 29, 30 and 37 on every save.
            dms.data("tmp2", 30, 0, 0) = dms.data("Order", 13, 0, 0)

            dms.data("tmp2", 37, 0, 0) = dms.data("Order", 18, 0, 0)

            'authority given = date
            ' if authority required requested but not set
            If dms.data("Order", 16, 0, 0) <> "" And dms.data("OrderBak", 16, 0, 0) = "" Then
                ' Authority date and staff (fields 35 and 36) are stamped only when header field
                ' 16 was empty at load and is set now, and only if ORDERS has no authority date
                ' yet. Clearing field 16 clears both.
                If dms.data("tmp2", 35, 0, 0) = "" Then
                    dms.data("tmp2", 35, 0, 0) = clsDmsData.Date()
                    dms.data("tmp2", 36, 0, 0) = dmsuser.StaffNo
                End If
            End If
            If dms.data("Order", 16, 0, 0) = "" Then
                dms.data("tmp2", 35, 0, 0) = ""
                dms.data("tmp2", 36, 0, 0) = ""
            End If

            ' Field 43 is only ever set from here, never cleared.
            If dms.data("Order", 19, 0, 0) <> "" Then
                dms.data("tmp2", 43, 0, 0) = dms.data("Order", 19, 0, 0)
            End If

            ' True is returned only after the write. An exception from the read, any assignment or
            ' the write is logged and gives False.
            dms.WriteRecord("tmp2")
            Return True
        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_UpdateData - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' Every DmsUpdated event from this text box saves the header at once.
        UpdateData()
    End Sub

    Private Sub BranchRowClicked(ByVal sender As DmsTable, ByVal rowno As Integer)
        Try


            ' Lines cannot be edited once authority has been requested (field 7 set).
            If dms.data("Order", 7, 0, 0) <> "" Then
                Exit Sub
            End If

            _CurrentRow = rowno
            ' The editor is seeded with columns 1, 4 and 3 of the clicked row; column 3 is the
            ' current quantity compared below.
            Dim s As New frmStockOrderUpdateLine(sender.data(_CurrentRow, 1, 1), sender.data(_CurrentRow, 4, 1), sender.data(_CurrentRow, 3, 1))
            s.ShowDialog()

            ' Once field 14 is set, only decreases are allowed: with a current quantity of 10, a
            ' new value of 12 is rejected and 8 goes through. A value that CInt cannot convert is
            ' ignored by the empty Catch, and the update goes ahead.
            If dms.data("Order", 14, 0, 0) <> "" Then
                Try

                    If CInt(s.Qty) > CInt(sender.data(rowno, 3, 1)) Then
                        DorleVo.clsDmsData.DmsMsgbox("Qty can only be reduced once Authorisation requested!", MsgBoxStyle.Exclamation, "Update Order Qty")
                        s.Dispose()
                        Exit Sub
                    End If
                Catch
                End Try
            End If


            ' The line update carries the order, the part from column 1, the branch from the
            ' table's Tag, a fixed 2 in field 4, and the new quantity and note.
            dms.CreateRecordOnly("tmpLine")
            dms.data("tmpLine", 1, 0, 0) = _OrderNo
            dms.data("tmpLine", 2, 0, 0) = sender.data(_CurrentRow, 1, 1)
            dms.data("tmpLine", 3, 0, 0) = CStr(sender.Tag)
            dms.data("tmpLine", 4, 0, 0) = CStr(2)
            dms.data("tmpLine", 5, 0, 0) = s.Qty
            dms.data("tmpLine", 6, 0, 0) = s.Note

            dms.CallProg("WIN.RETAIL.STOCK.ORDER.UPDATE.LINE", dms.record("tmpLine"))
            ' The reload rebuilds every tab, so the clicked table is disposed along with its page.
            populate()
            s.Dispose()
            s = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmRetailOrderView_BranchRowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Offset takes the selected tab's Tag, which holds that tab's branch number.
        Offset = CInt(TabControl1.SelectedTabPage.Tag)
    End Sub

    Private Sub Refresh_Order()
        ' Target of the add-line dialog's PartAdded event; each added part reloads the whole
        ' order.
        populate()
    End Sub
End Class
