' Shows, edits and saves one purchase ledger supplier account across several tabs: details,
' payment terms, nominal shortcuts, transactions, Cyronia lines, cleared items and notes. Choosing
' an account in the list, or setting AccountNo or AgingDate, runs PopulateAccount. PopulateAccount
' loads the account and refreshes the shortcut and transaction tables, and a finished transaction
' load recomputes the aging totals. The Cyronia and notes tabs load only when they are opened,
' guarded by _CyroniaPopulated and _notesPopulated, and the account-change and save paths clear
' those flags. The close button either exports the current tab or saves and resets the form, and
' deleting an account only sets a flag in attribute 25 after a server-side check.
Imports DevExpress.XtraEditors
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData
Imports PrideRel
Partial Friend Class frmPurchaseLedgerAccount
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' When true, btnClose is captioned "Export" and btnClose_Click exports the current tab to CSV
    ''' instead of saving the account.
    ''' </summary>
    Public Property FromCreditors() As Boolean
        Get
            Return _fromCreditors
        End Get
        Set(ByVal Value As Boolean)
            _fromCreditors = Value
            If _fromCreditors Then
                btnClose.Text = "Export"
            Else
                btnClose.Text = "Save"
            End If
        End Set
    End Property

    Public Sub RefreshControls()
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Picks the report by the selected page's Name. Any page not matched here, such as details or
    ''' notes, falls through to the transactions table. The heading is set before exporting so the
    ''' output names the account number.
    ''' </summary>
    Public Sub ExportCsv()
        Select Case TabControl1.SelectedTabPage.Name
            Case "tabCyronia"
                rptCyronia.Heading = "Cyronia Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptCyronia.ExportCsv()

            Case "tabClearedCyronia"
                rptClearedCyronia.Heading = "Cleared Cyronia Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptClearedCyronia.ExportCsv()

            Case "tabClearedTransactions"
                rptClearedTransactions.Heading = "Cleared Transaction Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptClearedTransactions.ExportCsv()

            Case Else
                tblTransactions.Heading = "Transaction Report for Account No " & PurchaseLedgerSupplier.AccountNo
                tblTransactions.ExportCsv()
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same tab dispatch and headings as ExportCsv, but prints with an empty string
    ''' argument instead of exporting.
    ''' </summary>
    Public Sub PrintReport()
        Select Case TabControl1.SelectedTabPage.Name
            Case "tabCyronia"
                rptCyronia.Heading = "Cyronia Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptCyronia.Print("")

            Case "tabClearedCyronia"
                rptClearedCyronia.Heading = "Cleared Cyronia Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptClearedCyronia.Print("")

            Case "tabClearedTransactions"
                rptClearedTransactions.Heading = "Cleared Transaction Report for Account No " & PurchaseLedgerSupplier.AccountNo
                rptClearedTransactions.Print("")

            Case Else
                tblTransactions.Heading = "Transaction Report for Account No " & PurchaseLedgerSupplier.AccountNo
                tblTransactions.Print("")
        End Select
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        ' Clear the flag so the Cyronia tab reloads for the new account and doesn't show the previous
        ' account's lines.
        _CyroniaPopulated = False
        PopulateAccount()
        ' Makes Enter press btnClose once an account is loaded. The save path sets AcceptButton
        ' back to Nothing.
        AcceptButton = btnClose
    End Sub

    Property AgingDate() As String
        Get
            Return _AgingDate
        End Get
        Set(ByVal value As String)
            _AgingDate = value
            ' Each assignment reloads the account, so the value must be set after the account id
            ' record is in place.
            PopulateAccount()
        End Set
    End Property

    Private Sub PopulateAccount()
        ' The transactions tab is shown first. SelectedPageChanged only acts on the Cyronia and
        ' notes tabs, so this switch triggers no lazy loading.
        TabControl1.SelectedTabPage = tabTransactions
        ' PaymentTerms is a scratch record behind the two terms text boxes, recreated empty on
        ' every load.
        dms.CreateRecordOnly("PaymentTerms")
        PurchaseLedgerSupplier.AccountNo = dms.data("PurchaseLedgerId", 1)
        ' A "1" in attribute 9 value 22 marks the account retired. Only staff whose code in
        ' attribute 20 of StaffRecordTemp is 1, 6, 7, 8 or 9 may view it; anyone else gets a
        ' message and the supplier is reset. The rest of the method still runs after the reset.
        If dms.data("PlAccount", 9, 22) = "1" Then
            Select Case dms.data("StaffRecordTemp", 20)
                Case "1", "6", "7", "8", "9"
                Case Else
                    DmsMsgbox("This account is retired")
                    PurchaseLedgerSupplier.Reset()
            End Select
        End If
        PopulateShortCuts()
        PopulateTransactions()
        ' Resets the cleared record and empties the cleared-transactions grid so nothing from the
        ' previously shown account stays visible.
        dms.resetrecord("PlCleared")
        rptClearedTransactions.DataSource = Nothing
        dms.RefreshControls()
        btnClose.Enabled = True
        DmsAddress1.GetAddress()
        ' Matches the delete button caption to the loaded account's deletion flag.
        SetButtonDeleteAccountText()
    End Sub

    ''' <summary>
    ''' Age slots 1 to 6 are zeroed and rebuilt on each load. Column 13 holds a row's age bucket and
    ''' column 7 its amount, scaled by 100. A row with bucket "2" and amount 12.50 adds 1250 to slot
    ''' 2 and another 1250 to slot 5. Rows with bucket "99" add nothing.
    ''' </summary>
    Private Sub tblTransactions_PopulateComplete(ByVal Sender As DorleVo.DmsReport) Handles tblTransactions.PopulateComplete
        Dim row As DataRow
        Dim AgeNo As Integer
        dms.data("Age", 1) = 0
        dms.data("Age", 2) = 0
        dms.data("Age", 3) = 0
        dms.data("Age", 4) = 0
        dms.data("Age", 5) = 0
        dms.data("Age", 6) = 0
        For Each row In tblTransactions.DataSource.Table.Rows
            ' The empty Catch skips a row whose values fail to convert, so one bad row does not
            ' stop the totals.
            Try
                If IsNumeric(row(13)) And row(13) <> "99" Then
                    AgeNo = row(13)
                    dms.datanumeric("Age", AgeNo) += row(7) * 100
                End If
                If IsNumeric(row(7)) AndAlso row(13) <> "99" Then
                    dms.datanumeric("Age", 5) += row(7) * 100
                End If
            Catch
            End Try
        Next
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Descriptions in attribute 8 and codes in attribute 6 pair up by value position, and the row
    ''' count comes from attribute 8. btnAdd_Click and tableNominal_RowSelected write and delete
    ''' both attributes at the same position to keep them aligned.
    ''' </summary>
    Private Sub PopulateShortCuts()
        Dim Count As Integer
        Count = dms.Dcount("PlAccount", 8)
        With tableNominal
            .ClearTable()
            .Cols = 2
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 120
            .ColHeaderDesc(2) = "Code"
            .ColWidth(2) = 100
            For Index As Integer = 1 To Count
                .AddRow(New String() {dms.data("PlAccount", 8, Index), dms.data("PlAccount", 6, Index)})
            Next Index
        End With
    End Sub

    Private Sub frmPurchaseLedgerAccount_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Creates fresh id and cleared records and loads the given account. It then hides New and
    ''' disables the account list, which pins the form to that account until a save enables them
    ''' again.
    ''' </summary>
    WriteOnly Property AccountNo() As String
        Set(ByVal value As String)
            dms.createrecord("PurchaseLedgerId", "PARAMETERS", "JUNK")
            dms.createrecord("PlCleared", "PARAMETERS", "JUNK")
            dms.data("PurchaseLedgerId", 1) = value
            PopulateAccount()
            btnNew.Visible = False
            DmsAccountList1.Enabled = False
        End Set
    End Property

    Private Sub frmPurchaseLedgerAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Copies the user's staff record into StaffRecordTemp, which PopulateAccount reads for
            ' its retired-account check. The retire checkbox is shown only for codes 1, 6, 7, 8 or
            ' 9 in attribute 17 value 1. A failure here shows a message and the load carries on.
            dms.CreateRecordOnly("StaffRecordTemp")
            dms.record("StaffRecordTemp") = dmsuser.StaffRecord
            Select Case dms.data("StaffRecordTemp", 17, 1)
                Case "1", "6", "7", "8", "9"
                    RetireAccountCheckbox.Visible = True
            End Select
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        txtCategory.LookupItemName = "PL.CATEGORY." & dmsuser.CompanyNo
        If dmsuser.HasLicence("Sage") Then
            lblSage.Visible = True
            txtSage.Visible = True
        Else
            lblSage.Visible = False
            txtSage.Visible = False
        End If
        If dmsuser.HasLicence("Sage200") Then
            lblSage200.Visible = True
            txtSage200.Visible = True
        Else
            lblSage200.Visible = False
            txtSage200.Visible = False
        End If
        ' The VAT fields are shown if either licence is held. They are never hidden here, so
        ' otherwise they keep their designer setting.
        If dmsuser.HasLicence("Sage") = True Or dmsuser.HasLicence("Sage200") = True Then
            lblSageVat.Visible = True
            txtSageVat.Visible = True
        End If
        TabControl1.SelectedTabPage = tabTransactions
        _CyroniaPopulated = False
        DmsAccountList1.Select()
    End Sub

    Private Sub tblTransactions_RowSelected(ByVal rowno As Integer) Handles tblTransactions.RowSelected
        Dim TransactionNo As String
        ' Uses the Ref column and falls back to the "#" column when Ref is empty. After the
        ' transaction dialog closes, the transactions are reloaded so any edits appear.
        TransactionNo = tblTransactions(rowno, "Ref")
        If TransactionNo Is Nothing Or String.IsNullOrEmpty(TransactionNo) Then
            TransactionNo = tblTransactions(rowno, "#")
        End If
        With New frmPurchaseLedgerTransaction(PurchaseLedgerSupplier.AccountNo, TransactionNo)
            .ShowDialog()
            .Dispose()
        End With
        PopulateTransactions()
    End Sub

    Private Sub DmsTextBox6_DmsUpdated() Handles DmsTextBox6.DmsUpdated

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Select Case TabControl1.SelectedTabPage.Name
            Case "tabCyronia"
                ' Cyronia lines are loaded once per account. Notes reload every time their tab is
                ' opened.
                If Not _CyroniaPopulated Then
                    PopulateCyronia()
                End If
        End Select
        If TabControl1.SelectedTabPage Is tbNotes Then
            _notesPopulated = False
            PopulateNotes()
        End If

    End Sub

    ''' <summary>
    ''' The flag stops repeat calls from re-querying. A fresh tmp record carries the account number
    ''' in attribute 1 to WIN.PL.NOTES.GET, and the grid is filled asynchronously.
    ''' </summary>
    Private Sub PopulateNotes()
        If Not _notesPopulated Then
            _notesPopulated = True
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = PurchaseLedgerSupplier.AccountNo
            rptNotes.PopulateCallAsync("WIN.PL.NOTES.GET", dms.record("tmp"))
        End If
    End Sub

    Private Sub btnAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNote.Click
        Dim Note As String = dms.InputBox("Note", "Account Note", "")
        ' Reuses the tmp record: attribute 1 holds the account, 2 the staff number and 3 the note
        ' text. The flag is cleared after the add so the notes grid reloads and shows the new
        ' note.
        dms.data("tmp", 1) = PurchaseLedgerSupplier.AccountNo
        dms.data("tmp", 2) = dmsuser.StaffNo
        dms.data("tmp", 3) = Note
        dms.CallProg("WIN.PL.NOTES.ADD", dms.record("tmp"))
        _notesPopulated = False
        PopulateNotes()
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNew.Click
        ' Starts a blank account and moves to the details tab for entry. Enabling btnClose lets
        ' the new account be saved.
        PurchaseLedgerSupplier.CreateAccount()
        DmsAddress1.GetAddress()
        TabControl1.SelectedTabPage = tabDetails
        txtName.Focus()
        txtName.Focus()
        btnClose.Enabled = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        If FromCreditors Then
            ExportCsv()
        Else
            ' Performs the same save-and-reset sequence as SaveAccountRecord. The supplier is
            ' updated before Reset clears it, and the form then returns to the account list with
            ' Save disabled until another account is loaded.
            DmsAddress1.SaveAddress()
            PurchaseLedgerSupplier.Update()
            btnNew.Visible = True
            DmsAccountList1.Enabled = True
            _CyroniaPopulated = False
            PurchaseLedgerSupplier.Reset()
            tblTransactions.DataSource = Nothing
            dms.RefreshControls()
            btnClose.Enabled = False
            AcceptButton = Nothing
            DmsAccountList1.Enabled = True
            btnNew.Enabled = True
            DmsAccountList1.Select()
        End If
    End Sub

    Private Sub txtPaymentTerms1_DmsUpdated() Handles txtPaymentTerms1.DmsUpdated
        ' Days after invoice, from 1 to 999, are stored as a positive number in attribute 9 value
        ' 3. Values outside that range are ignored. The other terms box is cleared so only one
        ' kind of term is held.
        If dms.datanumeric("PaymentTerms", 1) < 1 Or dms.datanumeric("PaymentTerms", 1) > 999 Then Exit Sub
        dms.data("PlAccount", 9, 3) = dms.data("PaymentTerms", 1)
        dms.data("PaymentTerms", 2) = ""
    End Sub

    Private Sub txtPaymentTerms2_DmsUpdated() Handles txtPaymentTerms2.DmsUpdated
        Dim Days As Long
        ' The day of the month after the invoice must be 1 to 28; only values above 28 warn, and
        ' any rejected value is blanked and refocused. The day is stored negated, so 15 becomes
        ' -15, and the sign in attribute 9 value 3 tells it apart from a day count such as 30.
        If dms.datanumeric("PaymentTerms", 2) < 1 Or dms.datanumeric("PaymentTerms", 2) > 28 Then
            If dms.datanumeric("PaymentTerms", 2) > 28 Then DmsMsgbox("Maximum day, following month after invoice allowed is 28.", , "Warning")
            dms.data("PaymentTerms", 2) = ""
            txtPaymentTerms2.Focus()
            Exit Sub
        End If
        Days = dms.datanumeric("PaymentTerms", 2) * -1
        dms.data("PlAccount", 9, 3) = Days
        dms.data("PaymentTerms", 1) = ""
    End Sub

    Private Sub tableNominal_RowSelected(ByVal RowNo As Integer) Handles tableNominal.RowSelected
        If DmsMsgbox("Remove Nominal Code from List?", MsgBoxStyle.YesNo, "Remove Nominal Code") = MsgBoxResult.Yes Then
            ' Deletes the same position from the code and description attributes so the pairs stay
            ' aligned before the table is rebuilt.
            dms.Delete("PlAccount", 6, RowNo)
            dms.Delete("PlAccount", 8, RowNo)
            PopulateShortCuts()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim shortCuts As New frmChooseShortcut
        If shortCuts.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The next free position comes from the code count. With 3 codes stored, the new pair
            ' is written at position 4.
            Dim row As Integer = dms.Dcount("PlAccount", 6) + 1
            dms.data("PlAccount", 6, row) = shortCuts.NominalCode
            dms.data("PlAccount", 8, row) = shortCuts.Description
            PopulateShortCuts()
        End If
        shortCuts.Dispose()
        shortCuts = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub rptClearedCyronia_RowSelected(ByVal RowNo As Integer) Handles rptClearedCyronia.RowSelected
        Dim Ref As String
        Ref = rptClearedCyronia.Item(RowNo, "Ref")
        ' Opens the cleared Cyronia viewer for the row's Ref. The Using block disposes the dialog
        ' when it closes.
        Using ClearedCyronia As New frmPurchaseLedgerViewClearedCyroniaTransaction(Ref)
            ClearedCyronia.ShowDialog()
        End Using
    End Sub

    Private Sub txtName_Leave(sender As Object, e As EventArgs) Handles txtName.Leave
        If TabControl1.SelectedTabPage Is tabDetails Then
            DmsAddress1.Focus()
        End If
    End Sub

    Private Sub btnGoTerms_Click(sender As Object, e As EventArgs) Handles btnGoTerms.Click
        TabControl1.SelectedTabPage = TabPage2
    End Sub

    Private Sub rptCyronia_RowSelected(ByVal RowNo As Integer) Handles rptCyronia.RowSelected
        Dim FunctObject As DmsObjects.Functions
        Dim GoodsInNo As String
        ' Rows that have an order number and department "10" open parts allocation for the GI No.
        ' Every other row opens the GOODSIN document for the value in column 1.
        If rptCyronia.Columns("Order No", RowNo).Text <> "" Then
            Select Case rptCyronia.Columns("Department", RowNo).Text
                Case "10"
                    GoodsInNo = rptCyronia.Columns("GI No", RowNo).Text
                    Dim frm As New frmPurchaseLedgerCyroniaAllocateParts(GoodsInNo, True)
                    frm.ShowDialog()
                Case Else
                    FunctObject = New DmsObjects.Functions
                    FunctObject.GetDocument("GOODSIN", rptCyronia.Item(RowNo, 1), True, dmsuser.BranchNo)
            End Select
        Else
            FunctObject = New DmsObjects.Functions
            FunctObject.GetDocument("GOODSIN", rptCyronia.Item(RowNo, 1), True, dmsuser.BranchNo)
        End If
    End Sub

    Private Sub btnResetCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetCategory.Click
        dms.data("PlAccount", 11) = ""
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    Private Sub rptCyronia_RowClicked(ByVal rowno As Integer) Handles rptCyronia.RowClicked
        btnTransferCyronia.Enabled = True
        ' Column 0 holds a 1-based line number, stored here zero-based. btnTransferCyronia_Click
        ' adds 1 back, so line "3" is stored as 2 and passed as 3.
        _CyroniaCurrentLine = CInt(rptCyronia.Item(rowno, 0)) - 1
    End Sub

    Private Sub btnTransferCyronia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferCyronia.Click
        With New frmPurchaseLedgerMoveCyronia(PurchaseLedgerSupplier.AccountNo, _CyroniaCurrentLine + 1)
            .ShowDialog()
        End With
        ' Clears the flag so the Cyronia lines are reloaded after a move.
        _CyroniaPopulated = False
        PopulateCyronia()
    End Sub

    Private Sub btnClearBacs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBacs.Click
        ' Blanks attribute 9 values 13 to 17 together. The change is only saved with the rest of
        ' the account.
        dms.data("PlAccount", 9, 16) = ""
        dms.data("PlAccount", 9, 13) = ""
        dms.data("PlAccount", 9, 14) = ""
        dms.data("PlAccount", 9, 15) = ""
        dms.data("PlAccount", 9, 17) = ""
    End Sub

    Private Sub btnViewAudit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAudit.Click
        With New frmViewAudit(33, PurchaseLedgerSupplier.AccountNo)
            .ShowDialog()
        End With
    End Sub

    Private Sub btnRefreshPurchTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshPurchTrans.Click
        ' Puts the account number at position 1 for WIN.PL.TRANSACTION.LIST. When the table raises
        ' PopulateComplete, the aging totals are recomputed.
        Dim arr As New DynamicArray
        arr.Replace(1, PurchaseLedgerSupplier.AccountNo)
        tblTransactions.PopulateCallAsync("WIN.PL.TRANSACTION.LIST", arr)
    End Sub

    Private Sub btnResetNominalCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetNominalCategory.Click
        dms.data("PlAccount", 9, 21) = ""
    End Sub

    Private Sub frmPurchaseLedgerAccount_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    ''' <summary>
    ''' Saves the address and supplier, then returns the form to its account-list state with Save
    ''' disabled and the list focused.
    ''' </summary>
    Private Sub SaveAccountRecord()
        DmsAddress1.SaveAddress()
        PurchaseLedgerSupplier.Update()
        btnNew.Visible = True
        DmsAccountList1.Enabled = True
        _CyroniaPopulated = False
        PurchaseLedgerSupplier.Reset()
        tblTransactions.DataSource = Nothing
        dms.RefreshControls()
        btnClose.Enabled = False
        AcceptButton = Nothing
        DmsAccountList1.Enabled = True
        btnNew.Enabled = True
        DmsAccountList1.Select()
    End Sub

    Private Sub BtnDeleteAccount_Click(sender As Object, e As EventArgs) Handles BtnDeleteAccount.Click
        ' A "1" in attribute 25 value 1 marks the account as deleted, so the same button either
        ' restores it or deletes it.
        If dms.data("PlAccount", 25, 1) = "1" Then
            UnDeleteAccount()
            Exit Sub
        End If

        DeleteAccount()
    End Sub

    Private Sub DeleteAccount()
        ' The server check runs before the confirmation prompt. Deletion only sets flag, date,
        ' time and staff number in attribute 25 values 1 to 4, and the account is then saved and
        ' the form cleared.
        If Not IsAccountDeletable() Then
            XtraMessageBox.Show($"Account {dms.data("PlAccount", 1)} has outstanding debts.", "Unable to delete account!", MessageBoxButtons.OK)
            Exit Sub
        End If

        If XtraMessageBox.Show("Are you sure you want to delete this account?" & vbCrLf & "(It won't be displayed on any report)", "", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub

        dms.data("PlAccount", 25, 1) = "1"
        dms.data("PlAccount", 25, 2) = [Date]()
        dms.data("PlAccount", 25, 3) = Time()
        dms.data("PlAccount", 25, 4) = dmsuser.StaffNo

        SetButtonDeleteAccountText()
        SaveAccountRecord()
    End Sub

    Private Function IsAccountDeletable() As Boolean
        ' Reuses one scratch record across calls. The key joins company number and account id with
        ' no separator, so company "01" and account "ABC" give "01ABC". The call's reply replaces
        ' the record, and a "1" in attribute 1 means the account can be deleted.
        If Not dms.RecordExists("deleteGuardCheck") Then dms.CreateRecordOnly("deleteGuardCheck")

        dms.data("deleteGuardCheck", 1) = $"{dmsuser.CompanyNo}{dms.data("PurchaseLedgerId", 1)}"
        dms.record("deleteGuardCheck") = dms.CallProg("WIN.CHECK.PURCHASE.LEDGER.ACCOUNT.DELETABLE", dms.record("deleteGuardCheck"))

        Return dms.data("deleteGuardCheck", 1) = "1"
    End Function

    Private Sub UnDeleteAccount()

        If XtraMessageBox.Show("Are you sure you want to un-delete this account?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' Value 0 clears the whole of attribute 25, which removes the flag, date, time and
            ' staff number together. The change is held in the record until the account is saved.
            dms.data("PlAccount", 25, 0) = ""
            SetButtonDeleteAccountText()
            Exit Sub
        End If

    End Sub

    Private Sub SetButtonDeleteAccountText()
        If dms.data("PlAccount", 25, 1) = "1" Then
            BtnDeleteAccount.Text = "Un-delete Account"
        Else
            BtnDeleteAccount.Text = "Delete Account"
        End If
    End Sub

    Private Sub BtnValidateVat_Click(sender As Object, e As EventArgs) Handles BtnValidateVat.Click
        ' Sends the VAT number from attribute 9 value 24 to VAT.CODE.CHECKER. A "1" in the reply's
        ' attribute 1 means valid, with the company name in attribute 2 and the address in
        ' attribute 3.
        dms.CreateRecordOnly("TmpVatCode")
        dms.data("TmpVatCode", 1) = dms.data("PlAccount", 9, 24)
        dms.record("TmpVatCode") = dms.CallProg("VAT.CODE.CHECKER", dms.record("TmpVatCode"))
        If dms.data("TmpVatCode", 1) = "1" Then
            DmsMsgbox("Company: " & dms.data("TmpVatCode", 2) & vbCrLf &
                      "Address: " & dms.data("TmpVatCode", 3), , "VAT Code valid!")
            Exit Sub
        End If

        DmsMsgbox("VAT Code Invalid, or cannot be found!", MsgBoxStyle.Critical, "Vat Code Invalid")

    End Sub
End Class
