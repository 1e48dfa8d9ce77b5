' Builds a batch of vehicle stock numbers in a table and then invoices each one in turn. Changing
' the lookup sets the account type and invoice-to account. Adding a row checks the stock number
' with the back end, fixes the invoice date on the first row and appends a display row. Posting
' sends each row to the invoicing program and fetches its document. The fields cnt and posted
' carry the batch's row count and progress between these handlers, and the entry controls stay
' disabled while the batch has rows so the date and account stay the same for all of them.
Imports DorleVo
Imports DmsObjects

Public Class frmBatchInvoice
    ''' <summary>
    ''' Taken from the "Invoice" record when the first row of a batch is added, and reused for every
    ''' later row and at posting.
    ''' </summary>
    Dim invoiceDate As String = ""
    ''' <summary>
    ''' Set by the lookup handler to "0" to "4"; it stays as it was when the lookup's type value
    ''' matches none of those.
    ''' </summary>
    Dim accountType As String = ""
    Dim invoiceToAccNo As String = ""
    ''' <summary>
    ''' Number of rows in the batch; the post loop reads table rows 1 to cnt.
    ''' </summary>
    Dim cnt As Int16 = 0
    ''' <summary>
    ''' Number of rows already sent to the invoicing program in the current post, so a retry resumes
    ''' after them.
    ''' </summary>
    Dim posted As Int16 = 0

    Private Sub frmBatchInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DmsTextBox1.Enabled = True
            setupTable()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmBatchInvoice_frmBatchInvoice_Load Error :" + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Columns 3 and 4 have zero width, so they are hidden while the display row still fills them.
    ''' </summary>
    Private Sub setupTable()
        With tblInvoices
            .Cols = 5
            .ColHeaderDesc(1) = "StockNo"
            .ColWidth(1) = 50
            .ColHeaderDesc(2) = "Date"
            .ColWidth(2) = 50
            .ColHeaderDesc(3) = ""
            .ColWidth(3) = 0
            .ColHeaderDesc(4) = ""
            .ColWidth(4) = 0
            .ColHeaderDesc(5) = "Invoice Value"
            .ColWidth(5) = 50
            .resizeTable()
        End With
    End Sub

    ''' <summary>
    ''' Asks the back-end check program about the stock number for the current staff member; the
    ''' reply's field 1 is "1" when invoicing may go ahead, otherwise field 2 holds the reason shown
    ''' to the user.
    ''' </summary>
    Private Function isOkToInvoice(ByVal StockNo As String) As Boolean

        Dim ok As Boolean = False
        dms.CreateRecordOnly("tmp2")
        dms.CreateRecordOnly("res")
        dms.set_data("tmp2", 1, 0, 0, StockNo)
        dms.set_data("tmp2", 2, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
        dms.record("res") = dms.CallProg("WIN.BATCH.INVOICE.CHECK.2", dms.record("tmp2"))
        Dim result As String = dms.record("res").StringVal
        If dms.get_data("res", 1, 0, 0) = "1" Then 'Ok to invoice
            ok = True
        Else
            dms.set_data("tmp2", 1, 0, 0, "") 'e.g. if already invoiced  need to erase value
            clsDmsData.DmsMsgbox("Unable to invoice vehicle: " & Chr(13) & Chr(10) & dms.get_data("res", 2, 0, 0), vbOKOnly, Nothing)
        End If

        Return ok
    End Function

    Private Sub btnAddBatchInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddBatchInvoice.Click
        Try
            ' A refused stock number only clears the entry field, so cnt and the table stay
            ' unchanged.
            If (isOkToInvoice(dms.get_data("Invoice", 1, 0, 0))) Then
                cnt += 1

                ' Only the first row of a batch needs an invoice date: cnt goes from 0 to 1 here,
                ' and a blank date puts it back to 0 so the next attempt is still treated as the
                ' first.
                If (cnt <= 1) Then
                    If dms.get_data("Invoice", 2, 0, 0) = "" Then
                        cnt -= 1
                        clsDmsData.DmsMsgbox("Must enter invoice from date", vbOKOnly, "Unable to invoice")
                        Exit Sub
                    End If
                    invoiceDate = dms.get_data("Invoice", 2, 0, 0)
                    posted = 0
                End If

                ' The stock number, batch date and current account settings go to the display
                ' program, whose reply becomes the new table row.
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Invoice", 1, 0, 0))
                dms.set_data("tmp", 2, 0, 0, invoiceDate)
                dms.set_data("tmp", 3, 0, 0, accountType)
                dms.set_data("tmp", 4, 0, 0, invoiceToAccNo)

                dms.CreateRecordOnly("Result")
                dms.record("Result") = dms.CallProg("WIN.BATCH.INVOICE.DISPLAY", dms.record("tmp"))
                tblInvoices.AddRow(dms.record("Result"), False, False)
                btnPostBatchInvoice.Enabled = True
                dms.set_data("Invoice", 1, 0, 0, "")
                ' Locking the inputs keeps the account type and account number fixed for the rest
                ' of the batch.
                DmsTextBox1.Enabled = False
                DmsLookup1.Enabled = False
            Else
                dms.set_data("Invoice", 1, 0, 0, "")
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmBatchInvoice_btnAddBatchInvoice_Click Error :" + ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Selecting any row offers to delete it; once the last row goes, cnt is 0 and the inputs
    ''' unlock.
    ''' </summary>
    Private Sub tblInvoices_RowSelected(ByVal RowNo As Integer) Handles tblInvoices.RowSelected
        Try
            Dim del As MsgBoxResult = clsDmsData.DmsMsgbox("Are you sure you want to delete the selected invoice?", vbYesNo, Nothing)
            Select Case del
                Case MsgBoxResult.No
                    Exit Sub
                Case MsgBoxResult.Yes
                    tblInvoices.DeleteRow(RowNo)
                    cnt -= 1
                    If cnt = 0 Then
                        DmsTextBox1.Enabled = True
                        DmsLookup1.Enabled = True
                    End If
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmBatchInvoice_tblInvoices_RowSelected Error :" + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPostBatchInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostBatchInvoice.Click
        Try
            dms.CreateRecordOnly("Invoices")
            Dim i As Integer = 0
            ' Column 1 of each row is the stock number; columns 3 and 4 are hidden with zero
            ' width.
            ' Rows already posted by a failed earlier attempt are skipped.
            For i = posted + 1 To cnt
                Dim stkNo As String = tblInvoices.data(i, 1, 1)
                dms.set_data("Invoices", 1, 0, 0, tblInvoices.data(i, 1, 1))
                dms.set_data("Invoices", 2, 0, 0, invoiceDate)
                dms.set_data("Invoices", 3, 0, 0, accountType)
                dms.set_data("Invoices", 4, 0, 0, invoiceToAccNo)
                dms.set_data("Invoices", 10, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
                dms.record("res") = dms.CallProg("WIN.VEHICLES.INVOICE", dms.record("Invoices"))
                ' posted grows before the document is fetched, so if printing throws, a retry
                ' skips this row: with cnt = 3 and a failure on row 2, posted is 2 and the retry
                ' runs only row 3.
                posted += 1
                dms.PleaseWait("Creating Invoices")

                ' A zero in field 1 of the reply means no invoice document is available, and field
                ' 2 then carries the message; otherwise field 2 is passed on as the document
                ' reference.
                If dms.get_data("res", 1, 0, 0) = 0 Then
                    clsDmsData.DmsMsgbox("Cannot print: " & dms.get_data("res", 2, 0, 0), vbOKOnly, Nothing)
                Else
                    Dim FN As New Functions
                    FN.GetDocument("INVOICE", dms.get_data("res", 2, 0, 0), True, TalvoTia.frmDmsBase.dmsuser.BranchNo, True, 5, 1, True)
                End If
                dms.DeleteRecord("Invoices")
            Next
            dms.PleaseWaitClear()

            ' On success the stock number and date are cleared and the counters are reset, so the
            ' next add starts a new batch and asks for a date again.
            dms.set_data("Invoice", 1, 0, 0, "")
            dms.set_data("Invoice", 2, 0, 0, "")
            DmsTextBox1.Enabled = True
            DmsLookup1.Enabled = True
            tblInvoices.ClearTable()
            cnt = 0
            posted = 0
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("QualaVel.frmBatchInvoice_btnPostBatchInvoice_Click Error :" + ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the lookup changes; it loads the vehicle details and sets accountType and
    ''' invoiceToAccNo from field 3 of the "Invoice" record.
    ''' </summary>
    Private Sub DmsLookup1_Changed() Handles DmsLookup1.Changed
        Try
            dms.CreateRecordOnly("Vehicle")
            If dms.get_data("Invoice", 1, 0, 0) <> "" Then
                ' Cleared first, so types "0" and "1", and types "2" or "3" without an account on
                ' file, leave no invoice-to account.
                invoiceToAccNo = ""

                dms.record("Vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("Invoice"))

                Select Case dms.get_datanumeric("Invoice", 3, 0, 0)

                    Case "0"
                        accountType = "0"
                    Case "1"
                        accountType = "1"
                    Case "2"
                        ' Fields 117 and 118 of the vehicle details hold the private and business
                        ' account numbers; if the matching one is blank, the type falls back to
                        ' "0".
                        If dms.get_data("Vehicle", 117, 0, 0) = "" Then
                            clsDmsData.DmsMsgbox("No Private Account Set up on Customer Record!", vbExclamation, "Vehicle Invoice")
                            accountType = "0"
                        Else
                            invoiceToAccNo = dms.get_data("Vehicle", 117, 0, 0)
                            accountType = "2"
                        End If
                    Case "3"
                        If dms.get_data("Vehicle", 118, 0, 0) = "" Then
                            clsDmsData.DmsMsgbox("No Business Account Set up on Customer Record!", vbExclamation, "Vehicle Invoice")
                            accountType = "0"
                        Else
                            invoiceToAccNo = dms.get_data("Vehicle", 118, 0, 0)
                            accountType = "3"
                        End If
                    Case "4"
                        ' Type "4" lets the user pick any account in a modal dialog and takes its
                        ' AccountNo as the invoice-to account.
                        Dim othAcc As New frmSelectAccount
                        othAcc.ShowDialog()
                        invoiceToAccNo = othAcc.AccountNo
                        accountType = "4"
                        Try
                            othAcc.Dispose()
                        Catch
                        End Try
                End Select
            Else
                clsDmsData.DmsMsgbox("Invalid Stock Number", vbOKOnly, Nothing)
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleInvoice.DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
