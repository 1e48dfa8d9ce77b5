' Drives a cash book reconciliation screen for one bank account. The "CashBookHeader" record comes
' from the server, rptBankTransactions holds the bank lines, and the book's transactions fill one
' table shared by the unreconciled and reconciled grids, split only by whether Link is empty.
' Clicking a book line reconciles or unreconciles it through a server program, matched to a
' clicked bank line in BankRow when there is one. ReLoadCashbook then reruns LoadData before
' PopulateTableAsync, which reuses the "tmp" record LoadData builds. Balance and date edits save
' the header and recompute the field 13 difference, and closing offers completion only when that
' difference is zero.
Imports DevExpress.XtraGrid.Views.Base
Imports DorleVo.clsDmsData
Imports System.Text
Imports System.Net
Imports Navigator.Plugins.Win.Hmrc

Public Class frmCashBookNewReconciliation : Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Index of the clicked row in rptBankTransactions, with -1 for none. The payment, receipt and
    ''' supplier buttons and ReconcileTransaction read the bank line at this index.
    ''' </summary>
    Private BankRow As Integer = -1
    ''' <summary>
    ''' HTTP listener served by HandleRequests; ListenerCallBack answers each request and stores its
    ''' "code" query value for BankAccount.
    ''' </summary>
    Private listener As HttpListener
    ''' <summary>
    ''' Account number sent with every server call, in field 2 of most records and field 1 of
    ''' "Balance" and "Code". When it is empty at Shown, CashBook.SelectBankAccount supplies it. The
    ''' supplier and receipt buttons convert it with CInt.
    ''' </summary>
    Public Property BankAccount As String

    ''' <summary>
    ''' Reconciles row rowNo of sender's view when isAllocated is False and unreconciles it when
    ''' True. The result is False when the close date is empty or the server puts "0" in Result
    ''' field 1. It is Nothing when the dialog is cancelled or the outer Try catches, and callers
    ''' treat Nothing as False and skip the reload. Exceptions inside the server call are only
    ''' logged, so the rebind still runs and True is returned.
    ''' </summary>
    Private Function UpdateRow(sender As DorleVo.DmsReport, rowNo As Integer, isAllocated As Boolean) As Object

        ' Header field 4 is the close date; while it is empty, no server program is called for any
        ' line.
        If dms.data("CashBookHeader", 4) = "" Then
            DmsMsgbox("Must enter Close Date prior to reconciling any lines!", MsgBoxStyle.Exclamation, "Cash Book Reconciliation")
            Return False
        End If
        Dim sLink As String
        Dim sCleared As String
        Dim isUnreconcile = isAllocated
        ' The grid's DataSource is a DataView, so rowNo follows the view's filtered and sorted
        ' order; column 0 of that row is the transaction id sent in field 7.
        Dim dvSource As DataView = sender.DataSource
        Try
            Dim dr = dvSource.Item(rowNo).Row
            Try

                If isUnreconcile Then
                    'Unreconcile this transaction
                    dms.CreateRecordOnly("tmpTransaction")

                    ' Fields 1 to 3 identify company, account and staff, and fields 5, 6, 10 and
                    ' 11 copy header fields 4, 5, 2 and 3. Unreconciling sends no cleared date or
                    ' link in fields 8 and 9.
                    dms.set_data("tmpTransaction", 1, 0, 0, dmsuser.CompanyNo)
                    dms.set_data("tmpTransaction", 2, 0, 0, BankAccount)
                    dms.set_data("tmpTransaction", 3, 0, 0, dmsuser.StaffNo)
                    dms.set_data("tmpTransaction", 5, 0, 0, dms.data("CashBookHeader", 4))
                    dms.set_data("tmpTransaction", 6, 0, 0, dms.data("CashBookHeader", 5))
                    dms.set_data("tmpTransaction", 7, 0, 0, dvSource.Item(rowNo).Item(0))
                    dms.set_data("tmpTransaction", 10, 0, 0, dms.data("CashBookHeader", 2))
                    dms.set_data("tmpTransaction", 11, 0, 0, dms.data("CashBookHeader", 3))
                    dms.CreateRecordOnly("Result")
                    dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.UNRECONCILE.TRANSACTION", dms.get_record("tmpTransaction")))
                    If dms.data("Result", 1) = "0" Then
                        DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Information, "Cash Book")
                        Return False
                    End If
                Else
                    'Reconcile this transaction
                    Dim bnId As String = ""
                    ' Once a bank line has been clicked, its link (column 0) and cleared date
                    ' (column 1) are used without asking, and field 21 is set to "1". BankRow is
                    ' -1 until a line is clicked, and again after each reload.
                    If BankRow >= 0 Then
                        sLink = rptBankTransactions(BankRow, 0)
                        sCleared = rptBankTransactions(BankRow, 1)
                        bnId = "1"
                    Else
                        ' With no bank line clicked, frmCashBookTransaction asks for the cleared
                        ' date and link. Cancel leaves through Exit Function, so Nothing is
                        ' returned and the server is never called.
                        Dim frm As New frmCashBookTransaction(dvSource.Item(rowNo).Row, dvSource, dms.data("CashBookHeader", 2), dms.data("CashBookHeader", 4))
                        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                            sCleared = frm.DateCleared
                            sLink = frm.Link
                        Else
                            Exit Function
                        End If
                    End If
                    dms.CreateRecordOnly("tmpTransaction")

                    dms.set_data("tmpTransaction", 1, 0, 0, dmsuser.CompanyNo)
                    dms.set_data("tmpTransaction", 2, 0, 0, BankAccount)

                    dms.set_data("tmpTransaction", 3, 0, 0, dmsuser.StaffNo)
                    dms.set_data("tmpTransaction", 5, 0, 0, dms.data("CashBookHeader", 4))
                    dms.set_data("tmpTransaction", 6, 0, 0, dms.data("CashBookHeader", 5))

                    dms.set_data("tmpTransaction", 7, 0, 0, dvSource.Item(rowNo).Item(0))
                    ' Field 8 takes the cleared date and field 9 the link, whichever way they were
                    ' obtained. Field 21 stays empty unless a bank line supplied them.
                    dms.set_data("tmpTransaction", 8, 0, 0, sCleared)
                    dms.set_data("tmpTransaction", 9, 0, 0, sLink)
                    dms.set_data("tmpTransaction", 10, 0, 0, dms.data("CashBookHeader", 2))
                    dms.set_data("tmpTransaction", 11, 0, 0, dms.data("CashBookHeader", 3))
                    dms.set_data("tmpTransaction", 21, 0, 0, bnId)
                    dms.CreateRecordOnly("Result")
                    dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.RECONCILE.TRANSACTION", dms.get_record("tmpTransaction")))
                    If dms.data("Result", 1) = "0" Then
                        DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Information, "Cash Book")
                        Return False
                    End If


                End If
            Catch ex As Exception
                WriteDiagnostics("frmCashBookReconciliation.UpdateRow()  - Error <572>:" & ex.Message, Nothing)
            End Try
            ' A new view over the same table is bound to rptReconciled, so a row whose Link has
            ' just changed moves between the grids. The column settings, sort and filter repeat
            ' those in PopulateTableAsync.
            Dim dvReconciled As New DataView() With {
                                            .Table = sender.DataSource.Table
                                            }
            Me.rptReconciled.DataSource = dvReconciled
            Me.rptReconciled.Splits(0).DisplayColumns(0).Visible = False
            Me.rptReconciled.Splits(0).DisplayColumns(8).Visible = False
            Me.rptReconciled.Splits(0).DisplayColumns(9).Visible = True
            Me.rptReconciled.Splits(0).DisplayColumns(3).Width = 200
            Me.rptReconciled.Splits(0).DisplayColumns(9).Merge = True
            dvReconciled.Sort = "[Date Cleared]"
            dvReconciled.RowFilter = "Link<>''"

            Return True
        Catch ex As Exception
            WriteDiagnostics("Error in DmsAccoutns.frmCashBookReconciliation.UpdateRow(): " & ex.Message, Nothing)
        End Try

    End Function
#Region "Update Data Methods"


    ''' <summary>
    ''' Sends header fields 4, 5, 2, 3, 10 and 11 to WIN.CASH.BOOK.SAVE.BALANCES as fields 5, 6, 10,
    ''' 11, 12 and 13. A "0" in Result field 1 is reported, but the callers still run CalcTots
    ''' afterwards.
    ''' </summary>
    Private Sub SaveBalances()
        dms.CreateRecordOnly("tmpTransaction")

        dms.set_data("tmpTransaction", 1, 0, 0, dmsuser.CompanyNo)
        dms.set_data("tmpTransaction", 2, 0, 0, BankAccount)
        dms.set_data("tmpTransaction", 3, 0, 0, dmsuser.StaffNo)
        dms.set_data("tmpTransaction", 5, 0, 0, dms.data("CashBookHeader", 4))
        dms.set_data("tmpTransaction", 6, 0, 0, dms.data("CashBookHeader", 5))
        dms.set_data("tmpTransaction", 10, 0, 0, dms.data("CashBookHeader", 2))
        dms.set_data("tmpTransaction", 11, 0, 0, dms.data("CashBookHeader", 3))
        dms.set_data("tmpTransaction", 12, 0, 0, dms.data("CashBookHeader", 10))
        dms.set_data("tmpTransaction", 13, 0, 0, dms.data("CashBookHeader", 11))

        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.SAVE.BALANCES", dms.get_record("tmpTransaction")))
        If dms.data("Result", 1) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Information, "Cash Book")
        End If
    End Sub

#End Region

    ''' <summary>
    ''' ReLoadCashbook is an Async Sub, so Shown returns before the grids are filled.
    ''' </summary>
    Private Sub frmCashBookReconciliation_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        If BankAccount = "" Then
            BankAccount = CashBook.SelectBankAccount()
        End If
        ReLoadCashbook()

    End Sub


    ''' <summary>
    ''' Clicking an unreconciled line reconciles it, and a reload follows only when UpdateRow yields
    ''' True.
    ''' </summary>
    Private Sub rptUnreconciled_RowSelected(RowNo As Integer) Handles rptUnreconciled.RowSelected
        If UpdateRow(rptUnreconciled, RowNo, False) Then
            ReLoadCashbook()
        End If
    End Sub

    ''' <summary>
    ''' Clicking a reconciled line unreconciles it, since isAllocated is passed as True.
    ''' </summary>
    Private Sub rptReconciled_RowSelected(RowNo As Integer) Handles rptReconciled.RowSelected
        If UpdateRow(rptReconciled, RowNo, True) Then
            ReLoadCashbook()
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As System.EventArgs) Handles btnRefresh.Click
        Try
            ReLoadCashbook()
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.btnRefresh_Click()  - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click

        ' Completion is offered only when the field 13 difference is zero and both the start and
        ' close dates exist. For example, header 5 = 1000.00, 3 = 900.00 and 20 = 100.00 gives 0.
        ' Answering No, or any other state, just closes the form.
        If dms.datanumeric("CashBookHeader", 13) = "0" AndAlso dms.data("CashBookHeader", 2) <> "" AndAlso dms.data("CashBookHeader", 4) <> "" Then
            Dim bGo = DmsMsgbox("Complete Bank Reconciliation?", MsgBoxStyle.YesNo, "Save and Complete Reconciliation")
            If bGo = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo)
                dms.set_data("tmp", 2, 0, 0, BankAccount)
                dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)
                dms.set_data("tmp", 4, 0, 0, dms.data("CashBookHeader", 2))
                dms.set_data("tmp", 5, 0, 0, dms.data("CashBookHeader", 4))
                dms.set_data("tmp", 6, 0, 0, dms.data("CashBookHeader", 5))
                dms.set_data("tmp", 7, 0, 0, dms.data("CashBookHeader", 10))
                dms.set_data("tmp", 8, 0, 0, dms.data("CashBookHeader", 11))
                dms.CreateRecordOnly("Result")
                dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.COMPLETE.RECONCILIATION", dms.get_record("tmp")))
                ' Here anything other than "1" counts as failure, and the form stays open instead
                ' of closing.
                If dms.data("Result", 1) <> "1" Then
                    DmsMsgbox("Error:" & dms.data("Result", 2), MsgBoxStyle.Critical, "Error!")
                    Exit Sub
                End If
            End If
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each balance edit saves the header first. CalcTots then refetches it, so the recomputed
    ''' difference uses the saved values.
    ''' </summary>
    Private Sub DmsTextBox3_DmsUpdated() Handles txtOpeningBalance.DmsUpdated
        SaveBalances()
        CalcTots()
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles txtClosingBalance.DmsUpdated, DmsTextBox1.DmsUpdated, DmsTextBox2.DmsUpdated
        SaveBalances()
        CalcTots()

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As System.EventArgs) Handles btnSearch.Click
        Try
            ' The filter is cleared so the search form sees every row. Its returned DataView then
            ' replaces the source and is narrowed to unlinked rows whose Filter column holds '1'.
            rptUnreconciled.DataSource.RowFilter = ""
            Using frmSearch As New frmCashBookSearchtransaction(rptUnreconciled.DataSource)
                frmSearch.ShowDialog()
                rptUnreconciled.DataSource = frmSearch.DataView
            End Using
            rptUnreconciled.DataSource.RowFilter = "Filter='1' AND Link=''"
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.btnSearch_Click()  - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub txtClosingDate_DmsUpdated() Handles txtClosingDate.DmsUpdated
        Try
            ' Close (field 4) and start (field 2) are compared as numbers. With a start of 100, a
            ' close of 95 becomes 101, and a close of 140 is above 130 and becomes 128.
            If dms.datanumeric("CashBookHeader", 4) < dms.datanumeric("CashBookHeader", 2) Then
                DmsMsgbox("End Date must be after the start date!", MsgBoxStyle.Exclamation, "Cash Book")
                dms.set_datanumeric("CashBookHeader", 4, 0, 0, dms.datanumeric("CashBookHeader", 2) + 1)
            End If
            If dms.datanumeric("CashBookHeader", 4) > dms.datanumeric("CashBookHeader", 2) + 30 Then
                DmsMsgbox("A Single Cash Book Reconciliation can only be 31 days long!", MsgBoxStyle.Exclamation, "Cash Book")
                dms.set_datanumeric("CashBookHeader", 4, 0, 0, dms.datanumeric("CashBookHeader", 2) + 28)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.txtClosingDate_DmsUpdated()  - Error: " & ex.Message, Nothing)
        End Try
        ' After the date check, the balance for the period is fetched. Only a non-empty Balance
        ' field 2 is copied into header field 5, and only then are the balances saved, totals
        ' recalculated and the form reloaded.
        dms.CreateRecordOnly("Balance")
        dms.set_data("Balance", 1, 0, 0, BankAccount)
        dms.set_data("Balance", 2, 0, 0, dmsuser.CompanyNo)
        dms.set_data("Balance", 3, 0, 0, dms.data("CashBookHeader", 2))
        dms.set_data("Balance", 4, 0, 0, dms.data("CashBookHeader", 4))
        dms.set_record("Balance", dms.CallProg("WIN.CASH.BOOK.BALANCE.FENA", dms.get_record("Balance")))

        If dms.data("Balance", 2) <> "" Then
            dms.set_data("CashBookHeader", 5, 0, 0, dms.data("Balance", 2))
            SaveBalances()
            CalcTots()
            ReLoadCashbook()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As System.EventArgs) Handles btnPrint.Click
        Try
            ' Requests the BANKREC document with a key made of VM, the bank account, VM and the
            ' company number, for the user's branch.
            Dim DMSFn As New DmsObjects.Functions
            DMSFn.GetDocument("BANKREC", VM & _BankAccount & VM & dmsuser.CompanyNo, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.btnPrint_Click()  - Error:" & ex.Message, Nothing)
        End Try


    End Sub


    Private Sub btnExportUnreconciled_Click(sender As Object, e As System.EventArgs) Handles btnExportUnreconciled.Click
        Try
            rptUnreconciled.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.btnExportUnreconciled_Click()  - Error:" & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Header field 2, the start date that txtClosingDate_DmsUpdated checks the close date against.
    ''' </summary>
    Public ReadOnly Property StartDate() As String
        Get
            Return dms.data("CashBookHeader", 2)
        End Get
    End Property

    ''' <summary>
    ''' Records the clicked bank line and narrows rptUnreconciled to book lines whose amount matches
    ''' column 4. A negative value such as "-45.00" loses its first character and filters Paid Out
    ''' for '45.00'. A positive value is passed through Decimal and filters Paid In, so the
    ''' resulting text has to match the grid's text.
    ''' </summary>
    Private Sub rptBankTransactions_RowClicked(rowno As Integer) Handles rptBankTransactions.RowClicked
        BankRow = rowno
        rptUnreconciled.ClearFilterView()
        If rptBankTransactions(BankRow, 4) < 0 Then
            rptUnreconciled.FilterView("Paid Out", "[Paid Out]='" & rptBankTransactions(BankRow, 4).Substring(1) & "'")
        Else
            rptUnreconciled.FilterView("Paid In", "[Paid In]='" & CStr(CDec(rptBankTransactions(BankRow, 4))) & "'")
        End If
    End Sub

    Private Sub rptUnreconciled_Load(sender As Object, e As System.EventArgs) Handles rptUnreconciled.Load

    End Sub

    Private Sub btnLinktoBank_Click(sender As Object, e As System.EventArgs) Handles btnLinktoBank.Click

        ' Opens the account connection dialog modally for the current account; nothing is reloaded
        ' afterwards here.
        Dim fm As New frmCashBookConnectFena(BankAccount)
        fm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs while the listener is listening. Each pass starts one asynchronous accept and blocks on
    ''' its wait handle, so only one accept is outstanding at a time and the calling thread waits
    ''' until a request arrives.
    ''' </summary>
    Private Sub HandleRequests()
        Do While listener.IsListening
            listener.BeginGetContext(New AsyncCallback(AddressOf ListenerCallBack), listener).AsyncWaitHandle.WaitOne()
        Loop
    End Sub

    ''' <summary>
    ''' Handles one request. It calls dms.stopWebBrowser, ignoring any error, and sends an empty 200
    ''' reply. It then saves the "code" query value against BankAccount and the company via
    ''' WIN.CASH.BOOK.SAVE.ACCOUNT.ID, shows frmChooseBankAccount and refreshes through btnRefresh.
    ''' </summary>
    Private Sub ListenerCallBack(ar As IAsyncResult)
        Try

            dms.stopWebBrowser()

        Catch ex As Exception

        End Try

        Dim li = DirectCast(ar.AsyncState, HttpListener)

        ' Note: GetContext blocks while waiting for a request
        Dim context As HttpListenerContext = listener.EndGetContext(ar)
        Dim request As HttpListenerRequest = context.Request
        Dim qrystr = request.QueryString
        ' Obtain a response object.
        Dim response As HttpListenerResponse = context.Response

        ' The response is closed before the code is stored, so the caller gets its reply without
        ' waiting for the dialog below.
        response.StatusCode = HttpStatusCode.OK
        response.KeepAlive = False
        response.ContentLength64 = 0


        ' Construct a response.
        Dim responseString As String = ""
        Dim buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(responseString)
        ' Get a response stream and write the response to it.
        response.OutputStream.Write(buffer, 0, buffer.Length)
        ' You must close the output stream.
        response.Close()


        dms.CreateRecordOnly("Code")
        dms.set_data("Code", 1, 0, 0, BankAccount)
        dms.set_data("Code", 2, 0, 0, dmsuser.CompanyNo)
        ' NameValueCollection.Get gives Nothing when the request has no "code" parameter.
        dms.set_data("Code", 3, 0, 0, qrystr.Get("code"))
        dms.CallProg("WIN.CASH.BOOK.SAVE.ACCOUNT.ID", dms.get_record("Code"))
        Dim fm As New frmChooseBankAccount(BankAccount)
        fm.ShowDialog()

        btnRefresh.PerformClick()


    End Sub


    Private Sub btnVehicleReceipt_Click(sender As Object, e As System.EventArgs) Handles btnVehicleReceipt.Click

        ' Loads QualaVel.VehicleReports from QualaVel.dll by name and calls DisplayDebtorsList on
        ' it late-bound.
        DmsObjects.Functions.LoadMeByName("QualaVel.dll", "QualaVel.VehicleReports", Nothing).DisplayDebtorsList()
    End Sub

    Private Sub rptBankTransactions_Load(sender As Object, e As System.EventArgs) Handles rptBankTransactions.Load

    End Sub

    Private Sub GroupBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint

    End Sub

    Private Sub TabControl1_Click(sender As Object, e As System.EventArgs) Handles TabControl1.Click

    End Sub

    Private Sub rptBankTransactions_RowSelected2(rowNo As Integer) Handles rptBankTransactions.RowSelected2

    End Sub

    Private Sub frmCashBookNewReconciliation_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnImport_Click(sender As System.Object, e As System.EventArgs) Handles btnImport.Click

        ' The import dialog gets the current account, and the form refreshes before the dialog is
        ' disposed, whatever the dialog returned.
        Using import As New frmCashBookImport
            import.BankAccount = BankAccount
            import.ShowDialog()
            btnRefresh.PerformClick()
        End Using
    End Sub

    Private Sub btnChangeDates_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeDates.Click

        ' Without privilege 1400 the dates dialog never opens and no reload happens.
        If Not dmsuser.HasPrivilege("1400") Then
            DmsMsgbox("You do not have the privilege to change bank dates", MsgBoxStyle.Exclamation, "Change Dates")
            Return
        End If
        ' The dialog starts from the current start and close dates, and the form reloads
        ' afterwards whether or not anything changed.
        Using fm As New frmChangeCashBookDates
            fm.OpeningDate = dms.data("CashBookHeader", 2)
            fm.ClosingDate = dms.data("CashBookHeader", 4)
            fm.BankAcc = BankAccount
            fm.ShowDialog()
        End Using
        ReLoadCashbook()
    End Sub

    ''' <summary>
    ''' Replaces the header with the result of WIN.CASH.BOOK.GET.CURRENT.BALANCE, derives field 13
    ''' and loads the bank lines for the period. It leaves the "tmp" record for PopulateTableAsync
    ''' to reuse, so it has to run first.
    ''' </summary>
    Private Async Function LoadData() As Task
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("CashBookHeader")
            dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo)
            dms.set_data("tmp", 2, 0, 0, BankAccount)
            dms.set_record("CashBookHeader", dms.CallProg("WIN.CASH.BOOK.GET.CURRENT.BALANCE", dms.get_record("tmp")))
            ' Field 13 is field 5 minus field 3 minus field 20; for example, 1000 − 900 − 100 = 0,
            ' the value btnClose looks for.
            dms.set_datanumeric("CashBookHeader", 13, 0, 0, dms.datanumeric("CashBookHeader", 5) - dms.datanumeric("CashBookHeader", 3) - dms.datanumeric("CashBookHeader", 20))
            ' Bank lines are requested with the close date in field 3 and the start date in field
            ' 4; PopulateTableAsync later writes these two the other way round.
            dms.set_data("tmp", 3, 0, 0, dms.data("CashBookHeader", 4))
            dms.set_data("tmp", 4, 0, 0, dms.data("CashBookHeader", 2))
            Await rptBankTransactions.PopulateCallAsync("WIN.CASH.BOOK.GET.BANK.TRANSACTIONS", dms.get_record("tmp"), False)
            dms.CreateRecordOnly("PaidList")
            ' Once the header has field 1 or a start date, the opening balance and date are
            ' locked, and the close date stays editable only while it is empty.
            If dms.data("CashBookHeader", 1) <> "" Or dms.data("CashBookHeader", 2) <> "" Then
                txtOpeningBalance.Enabled = False
                txtOpeningDate.Enabled = False
            End If
            If dms.data("CashBookHeader", 4) <> "" Then
                txtClosingDate.Enabled = False
            Else
                txtClosingDate.Enabled = True
            End If
            dms.NoEvents = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("Error in GalnoTra.frmCashBookReconciliation.LoadData(): " & ex.Message, Nothing)

        End Try
    End Function

    ''' <summary>
    ''' Clears BankRow, then awaits LoadData and PopulateTableAsync in that order. As an Async Sub
    ''' it cannot be awaited, so callers carry on while the grids refill.
    ''' </summary>
    Private Async Sub ReLoadCashbook(Optional ByVal isTread As Boolean = False)
        Try
            BankRow = -1
            Await LoadData()
            Await PopulateTableAsync()
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.RefreshCashbook()  - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Async Function PopulateTableAsync() As Task
        Try
            Dim dvUnReconciled As DataView
            Dim dvReconciled As DataView

            ' Reuses LoadData's "tmp" record, overwriting field 1 with the branch number and
            ' putting the start date in field 3 and the close date in field 4.
            dms.set_data("tmp", 1, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_data("tmp", 2, 0, 0, BankAccount)

            dms.set_data("tmp", 3, 0, 0, dms.data("CashBookHeader", 2))
            dms.set_data("tmp", 4, 0, 0, dms.data("CashBookHeader", 4))

            Await rptUnreconciled.PopulateCallAsync("WIN.CASH.BOOK.GET.TRANSACTIONS", dms.get_record("tmp"), False)
            Me.rptUnreconciled.Splits(0).DisplayColumns(0).Visible = False
            Me.rptUnreconciled.Splits(0).DisplayColumns(8).Visible = False
            Me.rptUnreconciled.Splits(0).DisplayColumns(9).Visible = True
            Me.rptUnreconciled.Splits(0).DisplayColumns(3).Width = 200
            Me.rptUnreconciled.changefontsize(12)


            dvUnReconciled = Me.rptUnreconciled.DataSource
            Try
                ' Column 0 becomes the table's primary key. A failure, such as duplicate or null
                ' ids, is shown in a message box but loading continues.
                Dim pk(0) As DataColumn
                pk(0) = dvUnReconciled.Table.Columns(0)
                dvUnReconciled.Table.PrimaryKey = pk
            Catch
                DmsMsgbox("Err: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try

            ' Unreconciled rows are those with an empty Link, and the reconciled view below shows
            ' the rest of the same table.
            dvUnReconciled.RowFilter = "Link=''"
            dvUnReconciled.Sort = "[Nom. Date]"

            'DefaultView is shared
            dvReconciled = New DataView() With {
                .Table = dvUnReconciled.Table
            }
            Me.rptReconciled.DataSource = dvReconciled
            Me.rptReconciled.Splits(0).DisplayColumns(0).Visible = False
            Me.rptReconciled.Splits(0).DisplayColumns(8).Visible = False
            Me.rptReconciled.Splits(0).DisplayColumns(9).Visible = True
            Me.rptReconciled.Splits(0).DisplayColumns(3).Width = 200
            Me.rptReconciled.Splits(0).DisplayColumns(9).Merge = True
            dvReconciled.Sort = "[Date Cleared]"
            dvReconciled.RowFilter = "Link<>''"
            Me.rptReconciled.changefontsize(12)
            ' The reconciled grid shows summed totals for Paid Out and Paid In.
            Dim rc = New DorleVo.ReportColumn With {.Name = "Paid Out", .IsTotal = True, .TotalType = DorleVo.ReportColumn.Total.Sum}
            Dim ri = New DorleVo.ReportColumn With {.Name = "Paid In", .IsTotal = True, .TotalType = DorleVo.ReportColumn.Total.Sum}
            rptReconciled.SetTotals(rc)
            rptReconciled.SetTotals(ri)
            rptReconciled.AutoWidthColumn()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCashBookReconciliation.populateTable(): " & ex.Message, Nothing)
        End Try
    End Function

    ''' <summary>
    ''' Refetches the header and recomputes field 13 as LoadData does, but awaits the call and sums
    ''' every value of field 20 instead of reading a single one. It is an Async Sub, so callers do
    ''' not wait for the refresh.
    ''' </summary>
    Private Async Sub CalcTots()
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("CashBookHeader")
            dms.set_data("tmp", 1, 0, 0, dmsuser.CompanyNo)
            dms.set_data("tmp", 2, 0, 0, BankAccount)
            dms.set_record("CashBookHeader", Await dms.CallProgAsync("WIN.CASH.BOOK.GET.CURRENT.BALANCE", dms.get_record("tmp")))
            dms.set_datanumeric("CashBookHeader", 13, 0, 0, dms.datanumeric("CashBookHeader", 5) - dms.datanumeric("CashBookHeader", 3) - dms.sumdata("CashBookHeader", 20))
            dms.NoEvents = False

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmCashBookReconciliation.CalcTots()  - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Creates a cash book payment from the clicked bank line. Its date goes to tmp field 1 and its
    ''' amount, negated, to field 2, so -45.00 becomes 45.00, and columns 2 and 0 of the line are
    ''' passed as well. A non-empty BankTranId from the dialog is reconciled against that line
    ''' before the reload.
    ''' </summary>
    Private Async Sub btnCbPayment_Click(sender As Object, e As EventArgs) Handles btnCbPayment.Click
        dms.CreateRecordOnly("tmp")
        dms.set_dataDate("tmp", 1, 0, 0, rptBankTransactions(BankRow, 1))
        dms.set_datamr2("tmp", 2, 0, 0, CStr(CDec(rptBankTransactions(BankRow, 4)) * -1))
        Dim frm As New frmCashBookPayment(BankAccount, dms.data("tmp", 1), dms.data("tmp", 2), rptBankTransactions(BankRow, 2), rptBankTransactions(BankRow, 0))
        frm.ShowDialog()
        If frm.BankTranId <> "" Then
            Await ReconcileTransaction(frm.BankTranId)
        End If
        frm.Dispose()
        ReLoadCashbook()
    End Sub

    ''' <summary>
    ''' Sends the same request as UpdateRow's reconcile path, but the transaction id comes from the
    ''' caller and the cleared date and link come from bank line BankRow, with field 21 always "1".
    ''' On success the bank row is deleted from the grid and the unreconciled filter cleared; on a
    ''' "0" result the screen is left unchanged.
    ''' </summary>
    Private Async Function ReconcileTransaction(BankNomTranId As String) As Task

        dms.CreateRecordOnly("tmpTransaction")

        dms.set_data("tmpTransaction", 1, 0, 0, dmsuser.CompanyNo)
        dms.set_data("tmpTransaction", 2, 0, 0, BankAccount)

        dms.set_data("tmpTransaction", 3, 0, 0, dmsuser.StaffNo)
        dms.set_data("tmpTransaction", 5, 0, 0, dms.data("CashBookHeader", 4))
        dms.set_data("tmpTransaction", 6, 0, 0, dms.data("CashBookHeader", 5))

        dms.set_data("tmpTransaction", 7, 0, 0, BankNomTranId)
        dms.set_data("tmpTransaction", 8, 0, 0, rptBankTransactions(BankRow, 1))
        dms.set_data("tmpTransaction", 9, 0, 0, rptBankTransactions(BankRow, 0))
        dms.set_data("tmpTransaction", 10, 0, 0, dms.data("CashBookHeader", 2))
        dms.set_data("tmpTransaction", 11, 0, 0, dms.data("CashBookHeader", 3))
        dms.set_data("tmpTransaction", 21, 0, 0, "1")

        dms.CreateRecordOnly("Result")
        dms.set_record("Result", Await dms.CallProgAsync("WIN.CASH.BOOK.RECONCILE.TRANSACTION", dms.get_record("tmpTransaction")))
        If dms.data("Result", 1) = "0" Then
            DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Information, "Cash Book")
            Return
        End If
        Me.rptBankTransactions.GridView1.DeleteRow(Me.BankRow)
        Me.rptUnreconciled.ClearFilterView()
    End Function

    ''' <summary>
    ''' Creates a supplier payment from the clicked bank line, with the amount negated as in
    ''' btnCbPayment and the account passed as an Integer. A returned BankId is reconciled before
    ''' the reload.
    ''' </summary>
    Private Async Sub btnPlSupplier_Click(sender As Object, e As EventArgs) Handles btnPlSupplier.Click
        dms.CreateRecordOnly("tmp")
        dms.set_dataDate("tmp", 1, 0, 0, rptBankTransactions(BankRow, 1))
        dms.set_datamr2("tmp", 2, 0, 0, rptBankTransactions(BankRow, 4) * -1)
        Dim frm As New frmPurchaseLedgerPayments(dms.data("tmp", 1), dms.data("tmp", 2), rptBankTransactions(BankRow, 2), CInt(BankAccount))
        frm.ShowDialog()
        If frm.BankId <> "" Then
            Await ReconcileTransaction(frm.BankId)
        End If
        frm.Dispose()
        ReLoadCashbook()
    End Sub

    ''' <summary>
    ''' Creates a sales ledger receipt from the clicked bank line; unlike the payment buttons, the
    ''' amount keeps its sign.
    ''' </summary>
    Private Async Sub btnSlReceipt_Click(sender As Object, e As EventArgs) Handles btnSlReceipt.Click
        dms.CreateRecordOnly("tmp")
        dms.set_dataDate("tmp", 1, 0, 0, rptBankTransactions(BankRow, 1))
        dms.set_datamr2("tmp", 2, 0, 0, rptBankTransactions(BankRow, 4))
        Dim frm As New frmSalesLedgerCash(dms.data("tmp", 1), dms.data("tmp", 2), rptBankTransactions(BankRow, 2), CInt(BankAccount))
        frm.ShowDialog()
        If frm.BankId <> "" Then
            Await ReconcileTransaction(frm.BankId)
        End If
        frm.Dispose()
        ReLoadCashbook()

    End Sub
End Class
