''' <summary>
''' Shows one stock order and lets the user edit, confirm, export, print, email or delete it. The
''' constructor builds a "tmp" record holding the order number and branch, and every server program
''' call on the form receives it as its argument. PopulateStockOrder reloads the "Order" header
''' record and the parts grid, and it runs again after each change. UpdateData writes header values
''' from "Order" back into the ORDERS record. Toolbar buttons dispatch by tag to server programs or
''' helper methods. Once header field 7 is filled, the editing controls are disabled and row
''' selection stops editing quantities.
''' </summary>
Public Class frmStockOrderView
    Inherits TalvoTia.frmDmsBase
    Private _orderNo As String

    Public Sub New(ByVal orderNo As String)
        MyBase.New()
        InitializeComponent()
        ' Both records exist before Load. PopulateStockOrder later replaces "Order" wholesale with
        ' the header call's result.
        dms.CreateRecordOnly("Order")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = orderNo
        dms.data("tmp", 2) = dmsuser.BranchNo
        ' This is only the initial value. PopulateStockOrder overwrites _orderNo from Order field
        ' 10, which is what UpdateData, PrintOrder and EmailOrder use, while tmp field 1 keeps the
        ' constructor value.
        _orderNo = orderNo
    End Sub

    Private Sub FrmStockOrderView_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PopulateStockOrder()
    End Sub
    
    Private Sub rptParts_RowSelected(ByVal RowNo As Integer) Handles rptParts.RowSelected
        Try
            If dms.data("Order", 7) = "" Then
                Dim qty As String = dms.InputBox("Qty", "New Quantity", "")
                ' IsNumeric("") is False, so an empty or cancelled reply does nothing. The next
                ' test rejects negatives, for example "-1", but accepts "0".
                If IsNumeric(qty) Then
                    If qty >= 0 Then
                        ' Column 0 of the chosen row goes in tmp field 3 and the new quantity in
                        ' field 4. Only that grid cell is updated afterwards, with no reload.
                        dms.data("tmp", 3) = rptParts.Item(RowNo, 0)
                        dms.data("tmp", 4) = qty
                        dms.CallProg("WIN.PARTS.STOCK.ORDER.EDIT", dms.Record("tmp"))
                        rptParts.Item(RowNo, "Order Qty") = qty
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_rptParts_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(sender As System.Object, e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Tags are matched as strings, and a tag outside "0" to "8" does nothing.
            Select Case e.Button.Tag
                Case "0"
                    dms.CallProg("WIN.PARTS.STOCK.ORDER.REMOVE.NON.STOCKED", dms.Record("tmp"))
                    PopulateStockOrder()
                Case "1"
                    ' The header is saved first because AddParts ends with PopulateStockOrder,
                    ' which rereads "Order" from the server and would discard unsaved edits.
                    UpdateData()
                    AddParts()
                Case "2"
                    ' Confirming requires header field 8 and field 12 to be filled. Either empty
                    ' one shows a message and stops before anything is saved.
                    If dms.data("Order", 8) = "" Then
                        DorleVo.clsDmsData.DmsMsgbox("Select Supplier!", MsgBoxStyle.Exclamation, "Confirm Order")
                        Exit Sub
                    End If
                    If dms.data("Order", 12) = "" Then
                        DorleVo.clsDmsData.DmsMsgbox("Select Date Delivery Expected!", MsgBoxStyle.Exclamation, "Confirm Order")
                        Exit Sub
                    End If
                    UpdateData()
                    ' Reuses tmp field 3, overwriting any value left there by a quantity edit.
                    dms.data("tmp", 3) = dms.data("Order", 8)
                    dms.CallProg("WIN.PARTS.STOCK.ORDER.CONFIRM", dms.Record("tmp"))
                    PopulateStockOrder()
                Case "3"
                    ExportOrder()
                Case "4"
                    Me.Close()
                Case "5"
                    DeleteOrder()
                Case "6"
                    AddCustOrders()
                Case "7"
                    PrintOrder()
                Case "8"
                    EmailOrder()
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_ToolBar1_ButtonClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub AddParts()
        Try
            Using fAddPart As New frmPartsStockOrderAddLine(dms.data("tmp", 1))
                fAddPart.ShowDialog()
            End Using
            PopulateStockOrder()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_AddParts - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub ExportOrder()
        Try
            Dim interfaces As New DmsManufacturerInterfaces.Interfaces
            interfaces.exportStockOrder(dms.data("tmp", 1))
            PopulateStockOrder()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_exportOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DeleteOrder()
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Delete Order?", MsgBoxStyle.YesNo, "Delete Order") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("Result")
                ' The call's result replaces "Result". Field 1 equal to "0" means failure, with
                ' the message in field 2; any other value closes the form.
                dms.Record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.DELETE", dms.Record("tmp"))
                If dms.data("Result", 1) = "0" Then
                    DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Delete Stock Order")
                    Exit Sub
                End If
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_DeleteOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub AddCustOrders()
        Try
            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.CUSTOMER.ORDERS", dms.Record("tmp"))
            If dms.data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Add Customer Orders")
                Exit Sub
            End If
            PopulateStockOrder()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_AddCustOrders - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub PrintOrder()
        Try
            Dim pfuncs As New DmsObjects.Functions
            pfuncs.Printer = DmsObjects.Functions.PrintType.STIMULSOFT_REPORT
            ' Uses _orderNo, which is the header's field 10 value once the form has loaded.
            pfuncs.GetDocument("STOCKORDER", _orderNo, False, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_PrintOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub UpdateData()
        Try
            ' Reads the ORDERS record keyed by _orderNo, copies header values into fixed
            ' positions, then writes the whole record back.
            dms.createrecord("tmp2", "ORDERS", _orderNo)
            dms.data("tmp2", 1, 1) = dms.data("Order", 2)
            dms.data("tmp2", 1, 2) = dms.data("Order", 3)
            dms.data("tmp2", 29) = dms.data("Order", 12)
            ' Every existing value of multivalued field 11 is set to the header's field 8. For
            ' example, three values become three copies of it, and if there are none, a single
            ' value is created.
            Dim supCount As Integer = dms.Dcount("tmp2", 11)
            If supCount = 0 Then
                dms.data("tmp2", 11, 1) = dms.data("Order", 8)
            Else
                For x As Integer = 1 To supCount
                    dms.data("tmp2", 11, x) = dms.data("Order", 8)
                Next
            End If
            dms.WriteRecord("tmp2")
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_UpdateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() 
        UpdateData()
    End Sub

    Private Sub EmailOrder()
        Try
            Dim pfuncs As New DmsObjects.Functions
            ' The recipient comes from Order field 11, which AccountSelected fills. The subject
            ' keeps only the part of the order number before the first dot, so "1234.2" gives
            ' "Purchase Order 1234".
            pfuncs.EmailDocument("STOCKORDER", dms.data("Order", 10), dmsuser.BranchNo, dms.data("Order", 11), "Purchase Order " & Me._orderNo.Split("."c)(0), "Please Supply goods as per attached purchase order", False, "")
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_EmailOrder - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            ' The ledger key is the company number followed by header field 8. Field 11 takes
            ' attribute 4 value 10 and falls back to value 3 when that is empty.
            dms.createrecord("PLAcc", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.data("Order", 8))
            dms.data("Order", 11) = dms.data("PLAcc", 4, 10)
            If dms.data("Order", 11) = "" Then dms.data("Order", 11) = dms.data("PLAcc", 4, 3)
            ' Saves at once, so the selected supplier reaches the ORDERS record without a separate
            ' save step.
            UpdateData()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_DmsAccountList1_AccountSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' As an Async Sub it is not awaited by its callers. The header is read before the first await,
    ''' but the controls are disabled and _orderNo is refreshed only after the grid has finished
    ''' loading.
    ''' </summary>
    Private Async Sub PopulateStockOrder()
        Try
            ' read the order header (supplier, expected date etc)
            dms.Record("Order") = dms.CallProg("WIN.PARTS.STOCK.ORDER.HEADER", dms.Record("tmp"))
            Await rptParts.PopulateCallAsync("WIN.PARTS.STOCK.ORDER.DETAIL", dms.Record("tmp"), False)
            ' Nothing on this form re-enables these controls once they are disabled.
            If dms.data("Order", 7) <> "" Then ' confirmed
                tbAddStockOrder.Enabled = False
                btnConfirmOrder.Enabled = False
                btnStockedOnly.Enabled = False
                btnAddPart.Enabled = False
                txtExpected.Enabled = False
            End If
            ' Keeps _orderNo in step with the server's header, for the methods that key on it.
            _orderNo = dms.data("Order", 10)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderView_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
