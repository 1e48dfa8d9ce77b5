' Runs a bank cash book reconciliation screen. It loads one bank account's transactions into two
' grids that share a single table: unreconciled rows have an empty Link and reconciled rows a
' non-empty one. It also keeps a 'CashBookHeader' record of dates and balances fetched from the
' server. On first show the bank account is picked if unset, then ReLoadCashbook awaits the grid
' population before LoadData reads the header and computes the outstanding difference in field 13.
' Selecting a row in either grid goes through UpdateRow, which calls a reconcile or unreconcile
' routine and on success triggers a full reload, while editing a balance box saves the balances
' and then recomputes through CalcTots. The update routines answer in a 'Result' record whose
' field 1 carries the status and field 2 the message.
Imports TalvoTia
Imports DorleVo
Imports Navigator
Imports DmsObjects

''' <summary>
''' Holds only the bank account itself; dates, balances and grid data live in the shared dms records
''' 'CashBookHeader', 'tmp', 'tmpTransaction' and 'Result' and in the two grid data sources.
''' </summary>
Public Class frmCashBookReconciliation

    Dim _BankAccount As String

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' If still empty when the form is shown, the Shown handler asks the user to pick one; it is
    ''' sent as field 2 of every tmp and tmpTransaction record built here.
    ''' </summary>
    Public Property BankAccount As String
        Get
            Return _BankAccount
        End Get
        Set(value As String)
            _BankAccount = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the header from the server's current balance for this company and bank account,
    ''' then locks controls whose values are already set; the opening controls are only ever
    ''' disabled here, never re-enabled, while the closing date follows field 4 both ways.
    ''' </summary>
    Private Sub LoadData()
        Try

            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("CashBookHeader")
            dms.Data("tmp", 1) = dmsuser.CompanyNo
            dms.Data("tmp", 2) = BankAccount

            dms.Record("CashBookHeader") = dms.CallProg("WIN.CASH.BOOK.GET.CURRENT.BALANCE", dms.Record("tmp"))

            ' Field 13 is field 5 minus field 3 minus the sum of field 7's values; for example
            ' 1500 - 1000 - (200 + 300) gives 0, the value btnClose needs before it offers
            ' completion.
            dms.DataNumeric("CashBookHeader", 13) = dms.DataNumeric("CashBookHeader", 5) - dms.DataNumeric("CashBookHeader", 3) - dms.SumData("CashBookHeader", 7)  'set the amount

            dms.CreateRecordOnly("PaidList")

            If dms.Data("CashBookHeader", 1) <> "" Or dms.Data("CashBookHeader", 2) <> "" Then
                txtOpeningBalance.Enabled = False
                txtOpeningDate.Enabled = False
            End If

            If dms.Data("CashBookHeader", 4) <> "" Then
                txtClosingDate.Enabled = False
            Else
                txtClosingDate.Enabled = True
            End If

            dms.NoEvents = False

            dms.RefreshControls()

            Return
        Catch ex As Exception
            ' On error the method only logs, so the header keeps whatever state it reached before
            ' the failure.
            Me.WriteDiagnostics("Error in GalnoTra.frmCashBookReconciliation.LoadData(): " & ex.Message)
            Return
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when the caller should reload, False when the request was blocked or refused;
    ''' the result is untyped, and the outer catch returns Nothing, which the caller's If reads as
    ''' False.
    ''' </summary>
    Private Function UpdateRow(sender As DmsReport, rowNo As Integer, isAllocated As Boolean)
        Dim nomDate As String
        Dim link As String
        Dim allocated = isAllocated 'False = refers to unreconciled, True = refers to reconciled
        ' Both reconcile and unreconcile send header field 4 as the close date, so nothing is done
        ' until it is filled.
        If dms.Data("CashBookHeader", 4) = "" Then
            clsDmsData.DmsMsgbox("Must enter Close Date prior to reconciling any lines!", vbExclamation, "Cash Book Reconciliation")
            Return False
        End If


        Try
            With sender.DataSource
                Dim row As DataRow = .Item(rowNo).Row
                If Not allocated Then
                    'view the record for more options/info
                    Try
                        ' The dialog gets the selected row, the whole view and header fields 2 and
                        ' 4, the same pair frmChangeCashBookDates receives as opening and closing
                        ' dates; only OK sends anything to the server, but Cancel still falls
                        ' through and returns True.
                        Using l_Transaction As New frmCashBookTransaction(.Item(rowNo).Row, sender.DataSource, dms.Data("CashBookHeader", 2), dms.Data("CashBookHeader", 4))
                            If l_Transaction.ShowDialog() = DialogResult.OK Then
                                nomDate = l_Transaction.DateCleared
                                link = l_Transaction.Link

                                dms.CreateRecordOnly("tmpTransaction")

                                dms.Data("tmpTransaction", 1) = dmsuser.CompanyNo
                                dms.Data("tmpTransaction", 2) = BankAccount
                                dms.Data("tmpTransaction", 3) = dmsuser.StaffNo
                                dms.Data("tmpTransaction", 5) = dms.Data("CashBookHeader", 4)
                                dms.Data("tmpTransaction", 6) = dms.Data("CashBookHeader", 5)
                                ' Column 0 of the row, which PopulateTableAsync makes the table's
                                ' primary key, identifies the transaction to the server.
                                dms.Data("tmpTransaction", 7) = .Item(rowNo).Item(0)
                                dms.Data("tmpTransaction", 8) = nomDate
                                dms.Data("tmpTransaction", 9) = link
                                dms.Data("tmpTransaction", 10) = dms.Data("CashBookHeader", 2)
                                dms.Data("tmpTransaction", 11) = dms.Data("CashBookHeader", 3)

                                dms.CreateRecordOnly("Result")

                                dms.Record("Result") = dms.CallProg("WIN.CASH.BOOK.RECONCILE.TRANSACTION", dms.Record("tmpTransaction"))
                                ' A status of "0" is failure; any other value counts as success
                                ' here, unlike btnClose, which needs exactly "1".
                                If dms.Data("Result", 1) = "0" Then
                                    clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2), MsgBoxStyle.Information, "Cash Book")
                                    Return False
                                End If
                            End If
                        End Using
                    Catch ex As Exception
                        ' An exception here is only logged; flow continues to the rebinding below
                        ' and returns True, so the caller still reloads.
                        WriteDiagnostics("frmCashBookReconciliation.UpdateRow()  - Error <572>:" & ex.Message)
                    End Try

                Else

                    'create RECORD
                    Try

                        ' Same request as the reconcile path minus fields 8 and 9, the cleared
                        ' date and link, since no dialog is shown when removing a line.
                        dms.CreateRecordOnly("tmpTransaction")

                        dms.Data("tmpTransaction", 1) = dmsuser.CompanyNo
                        dms.Data("tmpTransaction", 2) = BankAccount
                        dms.Data("tmpTransaction", 3) = dmsuser.StaffNo
                        dms.Data("tmpTransaction", 5) = dms.Data("CashBookHeader", 4)
                        dms.Data("tmpTransaction", 6) = dms.Data("CashBookHeader", 5)
                        dms.Data("tmpTransaction", 7) = .Item(rowNo).Item(0)
                        dms.Data("tmpTransaction", 10) = dms.Data("CashBookHeader", 2)
                        dms.Data("tmpTransaction", 11) = dms.Data("CashBookHeader", 3)

                        dms.CreateRecordOnly("Result")

                        dms.Record("Result") = dms.CallProg("WIN.CASH.BOOK.UNRECONCILE.TRANSACTION", dms.Record("tmpTransaction"))
                        If dms.Data("Result", 1) = "0" Then
                            clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2), MsgBoxStyle.Information, "Cash Book")
                            Return False
                        End If
                    Catch ex As Exception
                        WriteDiagnostics("frmCashBookReconciliation.UpdateRow()  - Error <572>:" & ex.Message)
                    End Try

                End If

                ' Rebinds the reconciled grid to a fresh view of the sender's table, with the same
                ' layout, sort and Link<>'' filter as PopulateTableAsync, until the caller's
                ' reload replaces it.
                Dim dv2 As New DataView
                dv2.Table = sender.DataSource.Table
                rptReconciled.DataSource = dv2
                rptReconciled.Splits(0).DisplayColumns(0).Visible = False
                rptReconciled.Splits(0).DisplayColumns(8).Visible = False
                rptReconciled.Splits(0).DisplayColumns(9).Visible = True
                rptReconciled.Splits(0).DisplayColumns(3).Width = 200
                rptReconciled.Splits(0).DisplayColumns(9).Merge = True
                dv2.Sort = "[Date Cleared]"
                dv2.RowFilter = "Link<>''"

                Return True
            End With   'datasource

        Catch ex As Exception
            Me.WriteDiagnostics("Error in DmsAccoutns.frmCashBookReconciliation.UpdateRow(): " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends the header's dates and balance fields to the server; a failure is only reported, and
    ''' both callers run CalcTots afterwards either way, which re-reads the header.
    ''' </summary>
    Private Sub SaveBalances()

        dms.CreateRecordOnly("tmpTransaction")

        dms.Data("tmpTransaction", 1) = dmsuser.CompanyNo
        dms.Data("tmpTransaction", 2) = BankAccount
        dms.Data("tmpTransaction", 3) = dmsuser.StaffNo
        dms.Data("tmpTransaction", 5) = dms.Data("CashBookHeader", 4)
        dms.Data("tmpTransaction", 6) = dms.Data("CashBookHeader", 5)
        dms.Data("tmpTransaction", 10) = dms.Data("CashBookHeader", 2)
        dms.Data("tmpTransaction", 11) = dms.Data("CashBookHeader", 3)

        dms.CreateRecordOnly("Result")

        dms.Record("Result") = dms.CallProg("WIN.CASH.BOOK.SAVE.BALANCES", dms.Record("tmpTransaction"))

        If dms.Data("Result", 1) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2), MsgBoxStyle.Information, "Cash Book")
        End If
    End Sub

    ''' <summary>
    ''' A bank account set through the property before showing skips the picker.
    ''' </summary>
    Private Sub frmCashBookReconciliation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If BankAccount = "" Then
            BankAccount = CashBook.SelectBankAccount()
        End If

        ReLoadCashbook()
    End Sub


    ''' <summary>
    ''' Row clicks in the unreconciled grid reconcile through the transaction dialog; True reloads
    ''' both grids and the header.
    ''' </summary>
    Private Sub rptUnreconciled_RowSelected(RowNo As Integer) Handles rptUnreconciled.RowSelected
        If UpdateRow(rptUnreconciled, RowNo, False) Then
            Me.ReLoadCashbook()
        End If
    End Sub

    ''' <summary>
    ''' Row clicks in the reconciled grid unreconcile straight away, without a dialog.
    ''' </summary>
    Private Sub rptReconciled_RowSelected(RowNo As Integer) Handles rptReconciled.RowSelected
        If UpdateRow(rptReconciled, RowNo, True) Then
            Me.ReLoadCashbook()
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' ReLoadCashbook catches its own errors and returns to this handler at its first
            ' Await, so the reload may still be running when this handler ends.
            ReLoadCashbook()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.btnRefresh_Click()  - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Try

            ' Completion is offered only when the field 13 difference is zero and both dates in
            ' fields 2 and 4 are set; answering No, or failing the test, simply closes the form.
            If dms.DataNumeric("CashBookHeader", 13) = "0" And dms.Data("CashBookHeader", 2) <> "" And dms.Data("CashBookHeader", 4) <> "" Then
                If clsDmsData.DmsMsgbox("Complete Bank Reconciliation?", vbYesNo, "Save and Complete Reconciliation") = vbYes Then
                    dms.CreateRecordOnly("tmp")
                    dms.Data("tmp", 1) = dmsuser.CompanyNo
                    dms.Data("tmp", 2) = BankAccount
                    dms.Data("tmp", 3) = dmsuser.StaffNo
                    dms.Data("tmp", 4) = dms.Data("CashBookHeader", 2)
                    dms.Data("tmp", 5) = dms.Data("CashBookHeader", 4)
                    dms.Data("tmp", 6) = dms.Data("CashBookHeader", 5)
                    dms.CreateRecordOnly("Result")
                    dms.Record("Result") = dms.CallProg("WIN.CASH.BOOK.COMPLETE.RECONCILIATION", dms.Record("tmp"))
                    ' Here only "1" counts as success; any other status keeps the form open.
                    If dms.Data("Result", 1) <> "1" Then
                        clsDmsData.DmsMsgbox("Error:" & dms.Data("Result", 2), MsgBoxStyle.Critical, "Error!")
                        Return
                    End If
                End If
            End If

            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.btnClose_Click()  - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error!")
        End Try

    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles txtOpeningBalance.DmsUpdated

        ' Saving comes first so that CalcTots reads back what SaveBalances just stored; CalcTots
        ' is not awaited.
        SaveBalances()
        CalcTots()

    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles txtClosingBalance.DmsUpdated

        ' Same save-then-recompute order as for the opening balance.
        SaveBalances()
        CalcTots()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Try
            ' The filter is cleared so the search dialog works over every row, reconciled ones
            ' included.
            rptUnreconciled.DataSource.RowFilter = ""

            Using l_search As New frmCashBookSearchtransaction(rptUnreconciled.DataSource)
                l_search.ShowDialog()
                ' The grid takes whatever view the dialog returns, then shows only rows flagged
                ' Filter='1' that are still unreconciled; the next reload returns to the plain
                ' Link='' filter.
                rptUnreconciled.DataSource = l_search.DataView
            End Using

            rptUnreconciled.DataSource.RowFilter = "Filter='1' AND Link=''"

        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.btnSearch_Click()  - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtClosingDate_DmsUpdated() Handles txtClosingDate.DmsUpdated

        Try

            ' The dates are compared as numbers: with opening 100, a closing of 95 is reset to
            ' 101, and a closing equal to the opening passes both checks.
            If dms.DataNumeric("CashBookHeader", 4) < dms.DataNumeric("CashBookHeader", 2) Then
                clsDmsData.DmsMsgbox("End Date must be after the start date!", vbExclamation, "Cash Book")
                dms.DataNumeric("CashBookHeader", 4) = dms.DataNumeric("CashBookHeader", 2) + 1
            End If
            ' With opening 100, any closing above 130 is reset to 128; 130 itself passes, which is
            ' the 31 days inclusive the message speaks of.
            If dms.DataNumeric("CashBookHeader", 4) > (dms.DataNumeric("CashBookHeader", 2) + 30) Then
                clsDmsData.DmsMsgbox("A Single Cash Book Reconciliation can only be 31 days long!", vbExclamation, "Cash Book")
                dms.DataNumeric("CashBookHeader", 4) = dms.DataNumeric("CashBookHeader", 2) + 28
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.txtClosingDate_DmsUpdated()  - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            Dim objFunctions As New DmsObjects.Functions

            ' The document key is the bank account and then the company number, each preceded by
            ' the VM separator.
            objFunctions.GetDocument("BANKREC", clsDmsData.VM & _BankAccount & clsDmsData.VM & dmsuser.CompanyNo, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.btnPrint_Click()  - Error:" & ex.Message)
        End Try


    End Sub

    Private Sub btnExportUnreconciled_Click(sender As Object, e As EventArgs) Handles btnExportUnreconciled.Click
        Try
            rptUnreconciled.ExportCsv()
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.btnExportUnreconciled_Click()  - Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exposes header field 2, the value frmChangeCashBookDates receives as its OpeningDate.
    ''' </summary>
    Public ReadOnly Property StartDate As String
        Get
            Return dms.Data("CashBookHeader", 2)
        End Get
    End Property

    Private Sub btnChangeDates_Click(sender As Object, e As EventArgs) Handles btnChangeDates.Click
        If Not dmsuser.HasPrivilege("1400") Then
            clsDmsData.DmsMsgbox("You do not have the privilege to change bank dates", vbExclamation, "Change Dates")
            Return
        End If
        Using form As New frmChangeCashBookDates
            form.OpeningDate = dms.Data("CashBookHeader", 2)
            form.ClosingDate = dms.Data("CashBookHeader", 4)
            form.BankAcc = BankAccount
            form.ShowDialog()
        End Using

        ' Reloads whether the dialog was confirmed or cancelled, so the grids and header reflect
        ' any dates it saved.
        ReLoadCashbook(False)
    End Sub

    ''' <summary>
    ''' Does the same header fetch and field 13 calculation as LoadData, but awaits the server call
    ''' and leaves the grids and control enabling alone; as an Async Sub it keeps running after its
    ''' caller returns.
    ''' </summary>
    Private Async Sub CalcTots()
        Try
            'get data
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("CashBookHeader")

            dms.Data("tmp", 1) = dmsuser.CompanyNo
            dms.Data("tmp", 2) = BankAccount


            dms.Record("CashBookHeader") = Await dms.CallProgAsync("WIN.CASH.BOOK.GET.CURRENT.BALANCE", dms.Record("tmp"))

            dms.DataNumeric("CashBookHeader", 13) = dms.DataNumeric("CashBookHeader", 5) - dms.DataNumeric("CashBookHeader", 3) - dms.SumData("CashBookHeader", 7) 'set the amount

            dms.NoEvents = False

            dms.RefreshControls()

            Return
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.CalcTots()  - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Awaits grid population before LoadData, so the header is read only after the transaction
    ''' table is in place; callers do not await this Async Sub.
    ''' </summary>
    Private Async Sub ReLoadCashbook(Optional ByVal isTread As Boolean = False)

        Try
            Await PopulateTableAsync()
            LoadData() 'fill in the grid with data
        Catch ex As Exception
            Me.WriteDiagnostics("frmCashBookReconciliation.RefreshCashbook()  - Error: " & ex.Message)
        End Try


    End Sub
    Private Async Function PopulateTableAsync() As Task
        Try
            ' Here tmp carries the branch number, not the company number used in the other
            ' requests, and it is reused as it stands rather than recreated.
            dms.Data("tmp", 1) = dmsuser.BranchNo
            dms.Data("tmp", 2) = BankAccount
            Await Me.rptUnreconciled.PopulateCallAsync("WIN.CASH.BOOK.GET.TRANSACTIONS", dms.Record("tmp"), False)
            ' Columns 0 and 8 are hidden, 9 is shown and 3 is widened; UpdateRow repeats this
            ' layout for the reconciled grid.
            rptUnreconciled.Splits(0).DisplayColumns(0).Visible = False
            rptUnreconciled.Splits(0).DisplayColumns(8).Visible = False
            rptUnreconciled.Splits(0).DisplayColumns(9).Visible = True
            rptUnreconciled.Splits(0).DisplayColumns(3).Width = 200
            rptUnreconciled.changefontsize(12)
            Dim dv As DataView = rptUnreconciled.DataSource
            Try
                ' Keys the table on column 0; duplicate or null values there make the assignment
                ' throw, which is shown to the user, and setup then carries on without a key.
                Dim keyColumns(0) As DataColumn
                keyColumns(0) = dv.Table.Columns(0)
                dv.Table.PrimaryKey = keyColumns
            Catch
                clsDmsData.DmsMsgbox("Err: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try
            ' Unreconciled rows are those with an empty Link, ordered by "[Nom. Date]".
            dv.RowFilter = "Link=''"
            dv.Sort = "[Nom. Date]"
            ' A second view over the same table takes the rows with a non-empty Link, ordered by
            ' "[Date Cleared]", so a reconciled row shows only in that grid.
            Dim dv2 As New DataView
            dv2.Table = dv.Table
            rptReconciled.DataSource = dv2
            rptReconciled.Splits(0).DisplayColumns(0).Visible = False
            rptReconciled.Splits(0).DisplayColumns(8).Visible = False
            rptReconciled.Splits(0).DisplayColumns(9).Visible = True
            rptReconciled.Splits(0).DisplayColumns(3).Width = 200
            rptReconciled.Splits(0).DisplayColumns(9).Merge = True
            dv2.Sort = "[Date Cleared]"
            dv2.RowFilter = "Link<>''"
            rptReconciled.changefontsize(12)

            ' Sums are set only on the reconciled grid's Paid Out and Paid In columns.
            Dim reportColumn As New ReportColumn With {.Name = "Paid Out", .IsTotal = True, .TotalType = ReportColumn.Total.Sum}
            Dim reportColumn3 As New ReportColumn With {.Name = "Paid In", .IsTotal = True, .TotalType = ReportColumn.Total.Sum}

            rptReconciled.SetTotals(reportColumn)
            rptReconciled.SetTotals(reportColumn3)

            rptReconciled.AutoWidthColumn()

        Catch ex As Exception
            Me.WriteDiagnostics("GalnoTra.frmCashBookReconciliation.populateTable(): " & ex.Message)
        End Try
    End Function

End Class
