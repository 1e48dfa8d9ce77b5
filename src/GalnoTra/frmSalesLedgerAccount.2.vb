' Maintains a single sales ledger customer account: it loads, edits, creates, soft-deletes and
' saves the account, and shows its open transactions, cleared transactions, unconsolidated
' invoices and notes. The form's dms object holds working records: SalesLedgerId holds the
' selected account number, SlAccount the editable account data, and tmp the request parameters
' passed to back-end programs. Edits reach the server only through UpdateSalesLedgerAccount, which
' copies SlAccount into the SalesLedgerCustomer object, calls Update and then clears the form.
' Grids fill asynchronously, and their PopulateComplete handlers strip a trailing row from each
' result.
Imports System.Data.Common
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports PrideRel
Imports System.Data.SqlClient
Imports JalriTo
Imports System.Collections.Generic

Partial Class frmSalesLedgerAccount
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Makes the notes tab load its report at most once per account; adding a note or saving the
    ''' account sets it back to False so the next load fetches again.
    ''' </summary>
    Private _notesPopulated As Boolean = False
    ''' <summary>
    ''' Defaults to 0, so the invoice-note and nominal buttons read row 0 until a row has been
    ''' clicked.
    ''' </summary>
    Private _transactionRow As Integer

    ''' <summary>
    ''' Creates an empty customer bound to this form's own dms object.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        _salesLedgerCustomer = New SalesLedgerCustomer(Me.dms)
    End Sub

    ''' <summary>
    ''' The passed customer's dms object is shared, so records created here live in the same store
    ''' the customer object reads and writes.
    ''' </summary>
    Public Sub New(ByRef xSalesLedger As SalesLedgerCustomer)
        MyBase.New()
        InitializeComponent()
        _salesLedgerCustomer = xSalesLedger
        dms = _salesLedgerCustomer.dms

        dms.createrecord("SalesLedgerId", "PARAMETERS", "JUNK", ReadAction.CreateRecord)
        dms.createrecord("SlCleared", "PARAMETERS", "JUNK", ReadAction.CreateRecord)
        RefreshLup()
        ' Ticks CheckBox1 only when attribute 2, value 1 of the SMList record is exactly "1"; any
        ' other value, including empty, leaves it unticked.
        If dms.Data("SMList", 2, 1) = "1" Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Fetches the invoice document by number for the user's branch; CopyBatch passes the same
    ''' flags and differs only in the document type.
    ''' </summary>
    Private Sub CopyInvoice(ByVal invoiceno As String)
        Dim doc As New DmsObjects.Functions()
        doc.GetDocument("INVOICE", invoiceno, True, dmsuser.BranchNo, True, 5, 1, True)
    End Sub
    Private Sub CopyBatch(ByVal batchno As String)
        Dim doc As New DmsObjects.Functions()
        doc.GetDocument("BATCH", batchno, True, dmsuser.BranchNo, True, 5, 1, True)
    End Sub
    ''' <summary>
    ''' Treats the last row of the result as a summary row: its first six columns go to Box1 to
    ''' Box6, and then it is deleted so the grid shows only transactions. With 12 rows returned, row
    ''' index 11 is copied and removed, leaving 11. The code needs at least one row, since an empty
    ''' result gives index -1.
    ''' </summary>
    Private Sub TableTransactions_Populated()
        Dim dv As DataView = tableTransactions.DataSource
        Dim lastrow As Integer = dv.Table.Rows.Count
        Box1.Text = tableTransactions.Item(lastrow - 1, 0)
        Box2.Text = tableTransactions.Item(lastrow - 1, 1)
        Box3.Text = tableTransactions.Item(lastrow - 1, 2)
        Box4.Text = tableTransactions.Item(lastrow - 1, 3)
        Box5.Text = tableTransactions.Item(lastrow - 1, 4)
        Box6.Text = tableTransactions.Item(lastrow - 1, 5)
        dv.Table.Rows(lastrow - 1).Delete()

        tableTransactions.Refresh()
    End Sub

    ''' <summary>
    ''' The getter returns the customer's full number, including its two-character prefix, while the
    ''' setter writes the value straight into SalesLedgerId and reloads the account.
    ''' </summary>
    Public Property AccountNo() As String
        Get
            Return _salesLedgerCustomer.AccountNo
        End Get
        Set(ByVal Value As String)

            dms.Data("SalesLedgerId") = Value
            PopulateAccount()
            RefreshControls()
            ' When the form is embedded rather than top-level, the host chooses the account, so
            ' account selection, Update and New are turned off here.
            If Not Me.TopLevel Then
                DmsAccountList1.Enabled = False
                btnUpdate.Visible = False
                btnNew.Visible = False
            End If
            dms.RefreshControls()
        End Set
    End Property

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        PopulateAccount()
    End Sub


    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click

        ' Saves the account already loaded before a new one is created, in the same steps as
        ' UpdateSalesLedgerAccount but without replacing the customer object.
        If _salesLedgerCustomer.isAccountLoaded Then
            DmsAddress1.SaveAddress()
            _salesLedgerCustomer.DmsObject.record("SlAccount") = dms.record("SlAccount")
            _salesLedgerCustomer.Update()
            tblClearedTransactions.DataSource = Nothing
            dms.resetrecord("SlCleared")
            dms.resetrecord("SlAccount")
            ' SlAccountBak keeps a copy of the SlAccount record as it is just after the reset.
            dms.record("SlAccountBak").StringVal = dms.record("SlAccount").StringVal
        End If

        _salesLedgerCustomer.CreateAccount()
        ' The stored id drops the two-character prefix, so an account number of SL1234 is stored
        ' as 1234.
        dms.Data("SalesLedgerId") = _salesLedgerCustomer.AccountNo.Remove(0, 2)
        dms.Data("SlAccount") = "New Account"

        TabControl1.SelectedTabPage = tabDetails
        DmsAddress1.GetAddress()
        RefreshControls()
        txtName.Focus()
        ' New stays disabled until UpdateSalesLedgerAccount runs, which turns it back on.
        btnNew.Enabled = False

    End Sub

    ''' <summary>
    ''' Prints whichever grid belongs to the current tab; every tab other than cleared transactions
    ''' prints the open transactions grid.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs)
        If TabControl1.SelectedTabPage Is tabClearedTransactions Then
            tblClearedTransactions.Heading = "Cleared Transactions for Account " & _salesLedgerCustomer.ShortAccountNo
            tblClearedTransactions.Print("")

        Else
            tableTransactions.Heading = "Transactions for Account " & _salesLedgerCustomer.ShortAccountNo
            tableTransactions.Print("")
        End If
    End Sub

    ''' <summary>
    ''' Saves on close, so edits are kept without the Update button being pressed.
    ''' </summary>
    Private Sub FrmSalesLedgerAccount_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        UpdateSalesLedgerAccount()
    End Sub

    Private Sub BtnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        UpdateSalesLedgerAccount()
    End Sub

    ''' <summary>
    ''' Runs only when an account is loaded. The address control is saved first and SlAccount is
    ''' then copied into the customer object, so Update writes the form's current edits. After that
    ''' the form gets a fresh customer object, empty records and cleared controls.
    ''' </summary>
    Private Sub UpdateSalesLedgerAccount()
        If _salesLedgerCustomer.isAccountLoaded = True Then
            DmsAddress1.SaveAddress()
            _salesLedgerCustomer.DmsObject.record("SlAccount") = dms.record("SlAccount")
            _salesLedgerCustomer.Update()
            tblClearedTransactions.DataSource = Nothing
            dms.resetrecord("SlCleared")
            _salesLedgerCustomer = New SalesLedgerCustomer
            dms.resetrecord("SlAccount")
            btnNew.Enabled = True
            ' Resetting the flag makes the notes of the next account load when the notes tab is
            ' opened.
            _notesPopulated = False
            ClearAll()
            DmsAccountList1.Focus()
            RefreshMList()
            CbxMList.Items.Clear()
            dms.RefreshControls()
        End If
    End Sub

    Private Sub ClearAll()

        ' Runs the CLEAR.TABLE program with the Clear record to empty the transactions grid.
        tableTransactions.PopulateCallAsync("CLEAR.TABLE", dms.record("Clear"), False)
        DmsAccountList1.ResetText()
        DmsTextBox1.ResetText()
        DmsTextBox2.ResetText()
        DmsTextBox3.ResetText()
        DmsTextBox4.ResetText()
        DmsTextBox5.ResetText()
        DmsTextBox6.ResetText()
        DmsTextBox7.ResetText()
        DmsTextBox8.ResetText()
        DmsTextBox9.ResetText()
        DmsTextBox10.ResetText()
        DmsTextBox11.ResetText()
        DmsTextBox12.ResetText()
        DmsTextBox13.ResetText()
        DmsTextBox14.ResetText()
        DmsTextBox15.ResetText()
        DmsTextBox16.ResetText()
        DmsTextBox17.ResetText()
        DmsTextBox18.ResetText()
        DmsTextBox19.ResetText()
        DmsTextBox20.ResetText()
        DmsTextBox21.ResetText()
        DmsTextBox22.ResetText()
        DmsTextBox23.ResetText()
        DmsTextBox24.ResetText()
        txtAuthorisedBy.ResetText()
        txtClearNominal.ResetText()
        txtName.ResetText()
        txtSage.ResetText()
        txtSage200.ResetText()
        txtDDR.ResetText()

    End Sub

    Private Sub FrmSalesLedgerAccount_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Each optional field appears only when its user parameter is exactly "1".
        If dmsuser.Parameter("Sage") = "1" Then
            lblSage.Visible = True
            txtSage.Visible = True
        Else
            lblSage.Visible = False
            txtSage.Visible = False
        End If

        If dmsuser.Parameter("Sage200") = "1" Then
            lblSage200.Visible = True
            txtSage200.Visible = True
        Else
            lblSage200.Visible = False
            txtSage200.Visible = False
        End If

        ' The licence check shows the extra account field and relabels the first optional field.
        If dms.hasLicence("BRISALIN") Then
            lblDDR.Visible = True
            txtDDR.Visible = True
            lblSage.Text = "QuDOS Account No"
        Else
            lblDDR.Visible = False
            txtDDR.Visible = False
        End If

        DmsAccountList1.AllCompanies = True
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        PopulateInternal()
    End Sub
    ''' <summary>
    ''' The clearing nominal and authorised-by fields apply only when attribute 9, value 2 of
    ''' SlAccount is "2"; any other value hides them.
    ''' </summary>
    Private Sub PopulateInternal()

        If dms.Data("SlAccount", 9, 2) = "2" Then
            lblClearNominal.Visible = True
            txtClearNominal.Visible = True
            lblAuthorisedBy.Visible = True
            txtAuthorisedBy.Visible = True
            btnResetAuthorisedBy.Visible = True
        Else
            btnResetAuthorisedBy.Visible = False
            lblClearNominal.Visible = False
            txtClearNominal.Visible = False
            lblAuthorisedBy.Visible = False
            txtAuthorisedBy.Visible = False
        End If

    End Sub

    Private Sub DmsTextBox16_DmsUpdated() Handles DmsTextBox16.DmsUpdated
        If dms.Data("SlAccount", 9, 12) <> "" Then
            ' The value must be at least three characters long, and neither of its first two
            ' characters may be numeric. FR123 passes, while 12345, F1234 and GB fail; a failed
            ' value is cleared.
            If dms.Data("SlAccount", 9, 12).Length < 3 OrElse IsNumeric(dms.Data("SlAccount", 9, 12).Substring(0, 1)) OrElse IsNumeric(dms.Data("SlAccount", 9, 12).Substring(1, 1)) Then
                DmsMsgbox("Vat Number must include the two digit country code eg FR for France", MsgBoxStyle.Exclamation, "Vat Number")
                dms.Data("SlAccount", 9, 12) = ""
            End If

        End If

    End Sub

    ''' <summary>
    ''' Exports the current tab's grid; any tab without its own grid exports the open transactions
    ''' grid.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs)
        If TabControl1.SelectedTabPage Is tabClearedTransactions Then
            tblClearedTransactions.ExportCsv()
        Else
            If TabControl1.SelectedTabPage Is tabUnconsolidatedInvoices Then
                rptUnconsolidatedInvoices.ExportCsv()
            Else
                tableTransactions.ExportCsv()

            End If
        End If
    End Sub


    Private Sub TxtName_DmsUpdated() Handles txtName.DmsUpdated
        DmsAddress1.Focus()
    End Sub

    Private Sub BtnTerms_Click(sender As Object, e As EventArgs) Handles btnTerms.Click
        TabControl1.SelectedTabPage = tabTerms
    End Sub

    Private Sub DmsTextBox11_DmsUpdated() Handles DmsTextBox11.DmsUpdated
        ' After this field changes, Enter triggers the Update button.
        Me.AcceptButton = btnUpdate
    End Sub
    Private Sub MnuStatementofAccount_Click(sender As Object, e As EventArgs)

        Dim doc As New DmsObjects.Functions()
        ' The tmp record holds the account number in value 1 and today's date in value 2 of
        ' attribute 1, and its string form is the key of the statement document.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp") = _salesLedgerCustomer.AccountNo
        dms.Data("tmp", 1, 2) = [Date]()

        doc.GetDocument("SLSTATEMENT", dms.record("tmp").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)

    End Sub

    Private Sub BthRefresh_Click(sender As Object, e As EventArgs) Handles bthRefresh.Click
        ' Passes the full account number as attribute 1; when the load completes, PopulateComplete
        ' moves the summary row into the boxes.
        Dim tmp As New DynamicArray
        tmp.Replace(1, _salesLedgerCustomer.AccountNo)
        tableTransactions.PopulateCallAsync("WIN.SL.TRANSACTION.LIST", tmp, False)

    End Sub
    Public Sub RefreshControls()
        dms.RefreshControls()
    End Sub


    Private Sub BtnViewCustomer_Click(sender As Object, e As EventArgs) Handles btnViewCustomer.Click
        DmsAddress1.SaveAddress()
        Dim oCustomer As New JalriTo.Customer
        ' Drops the two-character prefix, converts the rest to an integer and prefixes SL again,
        ' so SL001234 becomes SL1234 and leading zeros are lost.
        oCustomer.CustomerId = "SL" & CInt(_salesLedgerCustomer.AccountNo?.Substring(2))
        oCustomer.DisplayCustomerDialog()
        PopulateAccount()
    End Sub

    ''' <summary>
    ''' Notes load once per account, while unconsolidated invoices reload on every visit to their
    ''' tab.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        If TabControl1.SelectedTabPage Is tabNotes Then
            PopulateNotes()
        End If
        If TabControl1.SelectedTabPage Is tabUnconsolidatedInvoices Then
            PopulateUnconsolidatedInvoices()
        End If
    End Sub

    Private Sub PopulateNotes()

        If _notesPopulated = False Then
            _notesPopulated = True
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp") = _salesLedgerCustomer.AccountNo
            rptNotes.PopulateCallAsync("WIN.SALES.LEDGER.NOTES", dms.record("tmp"), False)
        End If

    End Sub
    Private Sub btnAddNote_Click(sender As Object, e As System.EventArgs) Handles btnAddNote.Click
        ' An empty or cancelled entry adds nothing. Otherwise tmp carries the account number, the
        ' staff number and the note text in attributes 1 to 3.
        Dim note As String = dms.InputBox("Note", "Account Note", "")
        If String.IsNullOrEmpty(note) Then Exit Sub
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp") = _salesLedgerCustomer.AccountNo
        dms.Data("tmp", 2) = dmsuser.StaffNo
        dms.Data("tmp", 3) = note
        dms.callProg("WIN.SALES.LEDGER.NOTE.ADD", dms.record("tmp"))
        _notesPopulated = False
        PopulateNotes()
    End Sub

    Private Sub BtnResetAuthorisedBy_Click(sender As Object, e As EventArgs) Handles btnResetAuthorisedBy.Click

        ' Clears attribute 20 and value 1 of attribute 19, and then clears the lookup's selection
        ' so the control matches the data.
        dms.Data("SlAccount", 20) = ""
        dms.Data("SlAccount", 19, 1) = ""

        txtAuthorisedBy.ClearSelectedItem()
        dms.RefreshControls()

    End Sub

    ''' <summary>
    ''' Column 11 holds the invoice number and column 4 the batch number. The invoice takes
    ''' precedence, and a row with neither opens nothing.
    ''' </summary>
    Private Sub TableTransactions_RowSelected2(RowNo As Integer) Handles tableTransactions.RowSelected

        Dim invoiceNo As String = tableTransactions.Item(RowNo, 11)
        Dim batchNo As String = tableTransactions.Item(RowNo, 4)
        Dim type As String = tableTransactions.Item(RowNo, 13)

        If invoiceNo <> "" Then
            CopyInvoice(invoiceNo)
        ElseIf batchNo <> "" Then
            CopyBatch(batchNo)
        End If
    End Sub
    ''' <summary>
    ''' The same summary-row handling as TableTransactions_Populated: the last row fills Box1 to
    ''' Box6 and is then deleted.
    ''' </summary>
    Private Sub TableTransactions_PopulateComplete(sender As DmsReport) Handles tableTransactions.PopulateComplete
        Dim dv As DataView = tableTransactions.DataSource
        Dim lastrow As Integer = dv.Table.Rows.Count
        Box1.Text = tableTransactions.Item(lastrow - 1, 0)
        Box2.Text = tableTransactions.Item(lastrow - 1, 1)
        Box3.Text = tableTransactions.Item(lastrow - 1, 2)
        Box4.Text = tableTransactions.Item(lastrow - 1, 3)
        Box5.Text = tableTransactions.Item(lastrow - 1, 4)
        Box6.Text = tableTransactions.Item(lastrow - 1, 5)
        dv.Table.Rows(lastrow - 1).Delete()

        tableTransactions.Refresh()
    End Sub

    Private Sub TblClearedTransactions_RowSelected(RowNo As Integer) Handles tblClearedTransactions.RowSelected

        Dim invoiceNo As String = tblClearedTransactions.Item(RowNo, 11)
        Dim batchNo As String = tblClearedTransactions.Item(RowNo, 4)
        Dim type As String = tblClearedTransactions.Item(RowNo, 13)

        If invoiceNo <> "" Then
            CopyInvoice(invoiceNo)
            Exit Sub
        End If
        If batchNo <> "" Then
            CopyBatch(batchNo)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The cleared grid also ends with a summary row, but here the row is only removed, with
    ''' nothing copied out.
    ''' </summary>
    Private Sub TblClearedTransactions_PopulateComplete(sender As DmsReport) Handles tblClearedTransactions.PopulateComplete
        Dim dv As DataView = tblClearedTransactions.DataSource
        Dim lastrow As Integer = dv.Table.Rows.Count
        dv.Table.Rows(lastrow - 1).Delete()
        tblClearedTransactions.Refresh()
    End Sub

    Private Sub TableTransactions_RowClicked(rowno As Integer) Handles tableTransactions.RowClicked
        ' _transactionRow holds the row last clicked in this grid, and the invoice-note and nominal
        ' buttons read it; _currentRow holds the cleared grid's, for that grid's nominal button.
        _transactionRow = rowno
        btnInvoiceNotes.Visible = True
        btnViewNominal.Visible = True
    End Sub
    Private Sub BtnInvoiceNotes_Click(sender As Object, e As EventArgs) Handles btnInvoiceNotes.Click
        ' Column 0 of the last clicked row identifies the transaction passed to the note form.
        Dim f As New frmSalesLedgerLedgerInvoiceNote(Me.AccountNo, tableTransactions.Item(_transactionRow, 0))
        f.ShowDialog()
    End Sub

    Private Sub BtnViewAudit_Click(sender As Object, e As EventArgs) Handles btnViewAudit.Click

        Dim f As New frmViewAudit(40, Me.AccountNo)
        f.ShowDialog()

    End Sub

    Private Sub BtnResetNominalCategory_Click(sender As Object, e As EventArgs) Handles btnResetNominalCategory.Click

        ' Clears value 21 of attribute 9, and the refresh then empties the bound control.
        dms.Data("SlAccount", 9, 21) = ""
        dms.RefreshControls()

    End Sub

    Private Sub PopulateUnconsolidatedInvoices()
        dms.CreateRecordOnly("tmp")
        ' Uses the same program as the transaction list, but with P appended to the key, so SL1234
        ' is sent as SL1234P.
        dms.Data("tmp") = _salesLedgerCustomer.AccountNo & "P"
        rptUnconsolidatedInvoices.PopulateCallAsync("WIN.SL.TRANSACTION.LIST", dms.record("tmp"), False)

    End Sub
    Private Sub RptUnconsolidatedInvoices_RowSelected(RowNo As Integer) Handles rptUnconsolidatedInvoices.RowSelected
        ' Opens column 11 of the selected row as an invoice, without first checking whether it is
        ' empty.
        Dim invoiceNo As String = rptUnconsolidatedInvoices.Item(RowNo, 11)
        CopyInvoice(invoiceNo)
    End Sub

    Private Sub BtnViewNominal_Click(sender As Object, e As EventArgs) Handles btnViewNominal.Click

        ' Any error, such as a bad row index or a failing dialog, is caught and discarded, so the
        ' nominal dialog simply does not appear.
        Try
            Dim invoiceNo As String
            invoiceNo = tableTransactions.Item(_transactionRow, 11)

            Dim f As New frmViewNominal(invoiceNo)
            f.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BtnPrintAll_Click(sender As Object, e As EventArgs) Handles btnPrintAll.Click

        Dim iResult As MsgBoxResult = clsDmsData.DmsMsgbox("Do you want to print all outstanding invoices for this account?", MsgBoxStyle.YesNo, "Print All")

        If iResult = MsgBoxResult.Yes Then

            ' A row counts as outstanding when its column 5 is empty. Each such row prints its
            ' invoice, or its batch when it has no invoice number, passing False where row
            ' selection passes True.
            For i = 0 To tableTransactions.DataRowCount - 1
                If tableTransactions.GetRowCellValue(i, 5).ToString = "" Then

                    Dim invoiceNo As String = tableTransactions.Item(i, 11)
                    Dim batchNo As String = tableTransactions.Item(i, 4)
                    Dim doc As New DmsObjects.Functions()
                    If invoiceNo <> "" Then
                        doc.GetDocument("INVOICE", invoiceNo, False, dmsuser.BranchNo, True, 5, 1, True)
                    Else
                        doc.GetDocument("BATCH", batchNo, False, dmsuser.BranchNo, True, 5, 1, True)
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Try
            Dim invoiceNo As String
            ' Reads the invoice from the cleared grid at the row stored by
            ' TblClearedTransactions_RowClicked, and like BtnViewNominal it discards any error.
            invoiceNo = tblClearedTransactions.Item(_currentRow, 11)

            Dim f As New FrmViewNominalCleared(invoiceNo)
            f.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub TblClearedTransactions_RowClicked(rowno As Integer) Handles tblClearedTransactions.RowClicked
        _currentRow = rowno
        DmsButton1.Visible = True
    End Sub

    ''' <summary>
    ''' Builds the same statement request as MnuStatementofAccount, but logs any failure to the
    ''' diagnostics output instead of letting it propagate.
    ''' </summary>
    Private Sub BtnPrintStatementofAccount_Click(sender As Object, e As EventArgs) Handles btnPrintStatementofAccount.Click
        Try

            Dim doc As New DmsObjects.Functions()
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp") = _salesLedgerCustomer.AccountNo
            dms.Data("tmp", 1, 2) = [Date]()

            doc.GetDocument("SLSTATEMENT", dms.record("tmp").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics(String.Format("frmSalesLedgerAccount.vb_BtnPrintStatementofAccount_Click - Error: {0}", ex.Message), Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox22_DmsUpdated() Handles DmsTextBox22.DmsUpdated
        Try
            ' Payment terms above 28 are rejected: 30 shows the warning, clears the value and
            ' returns focus to the field, while 28 is accepted.
            If dms.DataNumeric("SlAccount", 9, 3, 1) > 28 Then
                DmsMsgbox("Maximum payment term allowed is 28!", MsgBoxStyle.OkOnly, "Warning")
                dms.Data("SlAccount", 9, 3, 1) = ""
                DmsTextBox22.Focus()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSalesLedgerAccount.vb_DmsLookup7_DmsChanged() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub FrmSalesLedgerAccount_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        UpdateSalesLedgerAccount()
    End Sub

    Private Sub BtnDeleteAccount_Click(sender As Object, e As EventArgs) Handles BtnDeleteAccount.Click
        ' The button toggles: "1" in attribute 27, value 1 marks the account as deleted, so
        ' pressing it again restores the account.
        If dms.Data("SlAccount", 27, 1, 0) = "1" Then
            UnDeleteAccount()
            Exit Sub
        End If

        DeleteAccount()
    End Sub

    Private Sub DeleteAccount()
        ' An account that fails IsAccountDeletable is refused before any confirmation is asked.
        If Not IsAccountDeletable() Then
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("Account {0} has outstanding debts.", dms.Data("SlAccount")), "Unable to delete account!", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to delete this account?" & vbCrLf & "(It won't be displayed on any report)", "", MessageBoxButtons.YesNo)
        If result <> DialogResult.Yes Then Exit Sub

        ' The soft delete stores the flag, date, time and staff number in values 1 to 4 of
        ' attribute 27, so the account is kept but marked.
        dms.Data("SlAccount", 27, 1, 0) = "1"
        dms.Data("SlAccount", 27, 2, 0) = [Date]()
        dms.Data("SlAccount", 27, 3, 0) = Time()
        dms.Data("SlAccount", 27, 4, 0) = dmsuser.StaffNo

        SetButtonDeleteAccountText()
        ' Saving here writes the delete marker and also clears the form.
        UpdateSalesLedgerAccount()
    End Sub
End Class
