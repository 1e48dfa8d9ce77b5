' Shows one mail order, chosen by the order number given to the constructor, and lets the user
' edit its product lines, add notes, print a pick note, invoice selected lines and create or open
' returns. LoadData reads the order under a read lock into the "MailOrder" record and copies it to
' "MailOrderBak". UpdateData later compares the two and sends the order back only when they
' differ. If the live order is empty, the cleared order is read instead, and _Cleared then blocks
' invoicing, pick notes and line editing. The product, invoice history and returns grids are
' filled by named server calls through PopulateCallAsync, each given a "tmp" record holding the
' order number.
Imports DorleVo

Public Class frmRetailMailOrder

    ''' <summary>
    ''' Key for the order read, the grid calls, and the note, update and close calls.
    ''' </summary>
    Private _OrderNo As String
    ''' <summary>
    ''' True when LoadData fell back to the cleared file; it blocks line editing and skips the close
    ''' check.
    ''' </summary>
    Private _Cleared As Boolean

    ''' <summary>
    ''' Only stores the order number; nothing is read until the Load event.
    ''' </summary>
    Public Sub New(OrderNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _OrderNo = OrderNo
    End Sub

    ''' <summary>
    ''' Needs LoadData to have run first, because PopulateNotes reads its rows from the "MailOrder"
    ''' record.
    ''' </summary>
    Private Sub Populate()
        populatetable()
        PopulateNotes()
    End Sub

    Private Sub LoadData()

        Try
            ' Flags and buttons are reset before each read, so they reflect only the order as it
            ' is read now.
            _Cleared = False
            btnInvoice.Enabled = True
            btnPickNote.Enabled = True

            dms.createrecord("MailOrder", "MAIL.ORDERS", _OrderNo, clsDmsData.ReadAction.ReadLock)

            ' The snapshot is taken straight after the read; UpdateData compares against it to
            ' decide whether anything needs sending.
            dms.CreateRecordOnly("MailOrderBak")
            dms.set_record("MailOrderBak", dms.get_record("MailOrder"))

            ' An empty field 1 means the order is not in the live file. The snapshot is retaken
            ' after the cleared read so that the cleared record does not look changed to
            ' UpdateData.
            If dms.get_data("MailOrder", 1, 0, 0) = "" Then
                _Cleared = True
                dms.createrecord("MailOrder", "MAIL.ORDERS,CLEARED", _OrderNo, clsDmsData.ReadAction.ReadLock)
                dms.set_record("MailOrderBak", dms.get_record("MailOrder"))
                btnInvoice.Enabled = False
                btnPickNote.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_LoadData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populatetable()

        Try

            ' "tmp" is a scratch record that several methods rebuild; its field 1 carries the
            ' order number to the server call.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)

            rptProducts.PopulateCallAsync("WIN.RETAIL.MAILORDER.PRODUCT.LIST", dms.get_record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_populatetable - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateNotes()

        Try

            ' Columns are cleared and rebuilt on every call, so repeated reloads do not pile up
            ' rows.
            With tblNotes
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Note"
                .ColWidth(1) = 600
                .ColHeaderDesc(2) = "By"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Date"
                .ColWidth(3) = 100
                .ColHeaderDesc(4) = "Time"
                .ColWidth(4) = 100

                ' The value count of field 30 sets the row count. Row n takes its text from value
                ' n of fields 28 and 29, and its date and time from sub-values 1 and 2 of value n
                ' in field 30. A count of 3 gives three rows; 0 leaves only the headers.
                Dim Count = dms.get_Dcount("MailOrder", 30, 0)

                For n = 1 To Count

                    .AddRow({dms.get_data("MailOrder", 28, n, 0), _
                             dms.get_data("MailOrder", 29, n, 0), _
                             dms.get_dataDate("MailOrder", 30, n, 1), _
                             dms.get_dataTime("MailOrder", 30, n, 2)}, False, False)

                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_PopulateNotes - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        ConvertOrderToInvoice()
    End Sub

    Private Sub ConvertOrderToInvoice()

        ' This stays False unless the server reports success, and it gates the print in the second
        ' Try.
        Dim Invoiced As Boolean = False

        Try

            ' The dialog edits a copy of the order, and its record replaces "MailOrder". Cancel
            ' leaves the sub, so nothing is sent, printed or reloaded.
            Dim frmMailOrderDeliveryDetails As New frmMailOrderDeliveryDetails(dms.get_record("MailOrder"))
            If frmMailOrderDeliveryDetails.ShowDialog = DialogResult.Cancel Then
                Return
            End If

            dms.set_record("MailOrder", frmMailOrderDeliveryDetails.MailOrderRecord)

            dms.CreateRecordOnly("Invoice")

            With rptProducts.DataSource

                Dim Count = 0
                ' Field 99 gets one flag per grid row, in table order: 1 if the row's Action is
                ' True, else 0. Rows ticked True, False, True give 1, 0, 1, which sum to 2.
                For Each dr As DataRow In .Table.Rows
                    Count = Count + 1
                    If dr("Action") = True Then
                        dms.set_data("MailOrder", 99, Count, 0, 1)
                    Else
                        dms.set_data("MailOrder", 99, Count, 0, 0)
                    End If
                Next
                ' A sum of 0 means nothing is ticked. The user can leave, or flag every row as 1;
                ' only field 99 changes here, not the grid's Action column.
                If dms.get_sumdata("MailOrder", 99, 0, 0) = 0 Then
                    If clsDmsData.DmsMsgbox("No Items Selected to Invoice!  Select all and continue?", MsgBoxStyle.YesNo, "No Items selected") = MsgBoxResult.No Then
                        Return
                    Else
                        Count = 0
                        For Each dr As DataRow In .Table.Rows
                            Count = Count + 1
                            dms.set_data("MailOrder", 99, Count, 0, 1)
                        Next
                    End If
                End If

            End With

            ' Fields 100 and 101 pass the order number and the staff number to the invoice
            ' program.
            dms.set_data("MailOrder", 100, 0, 0, _OrderNo)
            dms.set_data("MailOrder", 101, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_record("Invoice", dms.CallProg("WIN.RETAIL.MAILORDER.CREATE.INVOICE", dms.get_record("MailOrder")))

            ' The result "0" in field 1 marks a failure, and field 2 then holds the message. The
            ' Return leaves the sub, so the reload below does not run either.
            If dms.get_data("Invoice", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Invoice", 2, 0, 0), MsgBoxStyle.Exclamation, "Invoice Mail Order")
                Return
            End If
            Invoiced = True

            Select Case dms.get_data("MailOrder", 42, 1, 0)
                Case "1"
                Case "2"
            End Select

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_ConvertOrderToInvoice - Error: " & ex.Message, Nothing)
        End Try

        ' Runs after a successful invoice, and also after an exception above. The document is
        ' printed only after a successful invoice. The reload brings
        ' the order, lines and notes up to date.
        Try

            If Invoiced Then
                Dim Func As New DmsObjects.Functions
                ' On success, field 2 of "Invoice" is read as the invoice number to print.
                Func.GetDocument("INVOICE", dms.get_data("Invoice", 2, 0, 0), False, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)
            End If

            LoadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_ConvertOrderToInvoice - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub rptProducts_RowSelected(RowNo As Integer) Handles rptProducts.RowSelected

        Try

            ' Lines of a cleared order cannot be opened from the grid.
            If _Cleared Then
                Return
            End If

            ' The row's first column is converted to an integer line number. The order is reloaded
            ' only when the line dialog returns OK.
            Dim frm As New frmMailOrderProductLine(dms.get_record("MailOrder"), CInt(rptProducts.Item(RowNo, 0)), _OrderNo)
            If frm.ShowDialog = DialogResult.OK Then
                LoadData()
                Populate()
            End If


        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_rptProducts_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub frmRetailMailOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' "OrderId" is set up with the order number before the first load.
            dms.CreateRecordOnly("OrderId")
            dms.set_data("OrderId", 1, 0, 0, _OrderNo)

            LoadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_frmRetailMailOrder_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Returns field 1 of the address whose key is value 1 of order field 6, or Nothing on error.
    ''' An existing "Address" record is reused, so a later change to field 6 is not reread.
    ''' </summary>
    Private Function PostCode() As String

        Try

            If Not dms.RecordExists("Address") Then
                dms.createrecord("Address", "ADDRESSES", dms.get_data("MailOrder", 6, 1, 0), clsDmsData.ReadAction.ReadLock)
            End If

            Return dms.get_data("Address", 1, 0, 0)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_PostCode - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try

    End Function

    Private Function HouseNo() As String

        Try
            ' Value 2 of order field 6 picks which value of address field 3 to return. For
            ' example, 2 returns the second value; 0 returns "" without reading the address.
            If dms.get_datanumeric("MailOrder", 6, 2, 0) = 0 Then
                Return ""
            End If

            If Not dms.RecordExists("Address") Then
                dms.createrecord("Address", "ADDRESSES", dms.get_data("MailOrder", 6, 1, 0), clsDmsData.ReadAction.ReadLock)
            End If

            Return dms.get_data("Address", 3, CInt(dms.get_datanumeric("MailOrder", 6, 2, 0)), 0)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_HouseNo - Error: " & ex.Message, Nothing)
            Return ""
        End Try

    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try

            ' Pending edits are sent before the close check. The form closes even if the update
            ' reported an error, because UpdateData handles its own errors.
            UpdateData()

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)

            ' The close check runs only for live orders.
            If Not _Cleared Then
                dms.CallProg("WIN.RETAIL.MAILORDER.TEST.CLOSE", dms.get_record("tmp"))
            End If

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click

        Try

            ' This ticks only the grid's Action column; ConvertOrderToInvoice turns it into the
            ' field 99 flags.
            With rptProducts.DataSource
                For Each dr As DataRow In .Table.Rows
                    dr("Action") = True
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_btnSelectAll_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddNote_Click(sender As Object, e As EventArgs) Handles btnAddNote.Click

        Try

            ' The note text comes from the "Note" record; empty text does nothing.
            If dms.get_data("Note", 1, 0, 0) = "" Then
                Return
            End If

            Dim rows = dms.get_Dcount("MailOrder", 30, 0) + 1

            dms.CreateRecordOnly("NoteRecord")

            ' Fields 1 to 5 hold the order number, text, staff number, date and time.
            dms.set_data("NoteRecord", 1, 0, 0, _OrderNo)
            dms.set_data("NoteRecord", 2, 0, 0, dms.get_data("Note", 1, 0, 0))
            dms.set_data("NoteRecord", 3, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("NoteRecord", 4, 0, 0, clsDmsData.Date)
            dms.set_data("NoteRecord", 5, 0, 0, clsDmsData.Time)
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.RETAIL.MAIL.ORDER.NOTE", dms.get_record("NoteRecord")))

            ' The new note reaches tblNotes only through this reload, since the table is never
            ' added to directly.
            LoadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_btnAddNote_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnPickNote_Click(sender As Object, e As EventArgs) Handles btnPickNote.Click

        Try
            Dim Func As New DmsObjects.Functions
            ' The pick note is printed by order number. Setting field 41 to 4 changes only the
            ' in-memory order; UpdateData sends it later because it then differs from the
            ' snapshot.
            Func.GetDocument("MAILORDER_PICKNOTE", _OrderNo, False, TalvoTia.frmDmsBase.dmsuser.BranchNo, False, 5, 1, True)

            dms.set_data("MailOrder", 41, 0, 0, 4)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_btnPickNote_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged

        Try

            ' Both tabs are refilled every time they are selected, so they show current data on
            ' each visit.
            If TabControl1.SelectedTabPage Is tabInvHist Then
                PopulateInvHist()
            End If

            If TabControl1.SelectedTabPage Is tabReturns Then
                PopulateReturns()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateInvHist()

        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)

            rptInvHist.PopulateCallAsync("WIN.RETAIL.MAILORDER.INVOICE.HISTORY", dms.get_record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_PopulateInvHist - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateReturns()

        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)

            rptReturns.PopulateCallAsync("WIN.RETAIL.MAILORDER.RETURNS.LIST", dms.get_record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_PopulateReturns - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub rptInvHist_RowSelected(RowNo As Integer) Handles rptInvHist.RowSelected
        Try

            Dim Func As New DmsObjects.Functions
            ' The row's first column is used as the invoice number.
            Func.GetDocument("INVOICE", rptInvHist.Item(RowNo, 0), True, TalvoTia.frmDmsBase.dmsuser.BranchNo, True, 5, 1, True)

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_rptInvHist_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Public Sub UpdateData(Optional NoError As Boolean = False)

        Try

            ' The current and snapshot records are compared as strings; an unchanged order makes
            ' no server call.
            If dms.get_record("MailOrder").StringVal <> dms.get_record("MailOrderBak").StringVal Then

                dms.set_data("MailOrder", 100, 0, 0, _OrderNo)

                dms.CreateRecordOnly("Result")
                dms.set_record("Result", dms.CallProg("WIN.RETAIL.MAIL.ORDER.UPDATE", dms.get_record("MailOrder")))

                ' "1" in field 1 is success, and field 2 holds the message. NoError hides the
                ' message, as the return handlers do before opening their dialogs.
                If dms.get_data("Result", 1, 0, 0) <> "1" And Not NoError Then
                    clsDmsData.DmsMsgbox(dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Mail Order Update")
                End If

            End If

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_UpdateData - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnCreateReturn_Click(sender As Object, e As EventArgs) Handles btnCreateReturn.Click

        Try

            ' Edits are saved quietly first, and the order is reloaded whatever the dialog result.
            UpdateData(True)

            Dim frm As New frmRetailMailOrderCreateReturn(_OrderNo)
            frm.ShowDialog()

            LoadData()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_btnCreateReturn_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub rptReturns_RowSelected(RowNo As Integer) Handles rptReturns.RowSelected

        Try

            UpdateData(True)

            ' The return is opened by the "Returns No" column of the selected row.
            Dim frm As New frmRetailMailOrderReturn(rptReturns.Columns("Returns No", RowNo).Text)
            frm.ShowDialog()

            LoadData()

        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrder_rptReturns_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
