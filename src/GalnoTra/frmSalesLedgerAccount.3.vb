' Part of the sales ledger account form, handling a loaded account's transactions, cleared
' transactions, delete flag, statements mailing list and the emailing of unprinted invoices.
' PopulateAccount must run first because it sets _salesLedgerCustomer.AccountNo, which the mailing
' list handlers and the cleared-transaction query rely on. The mailing list lives in the "SMList"
' record, with addresses as values of attribute 1 and the CheckBox1 flag in attribute 2, value 1.
' RefreshLup writes that record, rereads it and rebuilds the combo box, so each list edit is saved
' before it is shown.
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common.Helpers
Imports System.IO
Imports System.Text.RegularExpressions

Partial Friend Class frmSalesLedgerAccount
    Inherits TalvoTia.frmDmsBase

#Region "VariableDefinitions"

#End Region


    ''' <summary>
    ''' Builds the check key by joining the company number and SalesLedgerId with no separator. It
    ''' passes the record to the server program and treats the account as deletable only if
    ''' attribute 1 comes back exactly "1". Any other reply, including an empty one, means not
    ''' deletable.
    ''' </summary>
    Private Function IsAccountDeletable() As Boolean

        ' ensure deleteGuardCheck record exists
        If Not dms.RecordExists("deleteGuardCheck") Then
            ' Created only when missing, so repeated checks reuse one record.
            dms.CreateRecordOnly("deleteGuardCheck")
        End If

        ' set record variables
        dms.data("deleteGuardCheck", 1, 0, 0) = dmsuser.CompanyNo & dms.data("SalesLedgerId", 1, 0, 0)

        ' run server-side check
        dms.record("deleteGuardCheck") = dms.CallProg("WIN.CHECK.SALES.LEDGER.ACCOUNT.DELETABLE", dms.record("deleteGuardCheck"))

        ' return value
        Return (dms.data("deleteGuardCheck", 1, 0, 0) = "1")

    End Function

    Private Sub UnDeleteAccount()

        ' ask the user
        If DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to un-delete this account?", "", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub

        ' Clearing the whole attribute 27 also empties value 1, which SetButtonDeleteAccountText
        ' reads, so the button returns to "Delete Account". This only changes the in-memory
        ' record.
        dms.data("SlAccount", 27, 0, 0) = ""
        SetButtonDeleteAccountText()

    End Sub

    Private Sub SetButtonDeleteAccountText()

        ' A value of "1" in attribute 27, value 1 marks the account as deleted.
        If dms.data("SlAccount", 27, 1, 0) = "1" Then
            BtnDeleteAccount.Text = "Un-delete Account"

        Else
            BtnDeleteAccount.Text = "Delete Account"

        End If

    End Sub

#Region "Control_Events"

    Private Sub btnEmailInvoices_Click(sender As Object, e As EventArgs) Handles btnEmailInvoices.Click
        Dim pdflist As List(Of String) = New List(Of String)

        For i As Integer = 0 To tableTransactions.DataRowCount - 1
            ' Grid column 5 empty means not yet printed or emailed. Column 11 holds the invoice
            ' number and column 4 the batch id.
            If tableTransactions.GetRowCellValue(i, 5).ToString() = "" Then 'Only do this for unprinted/emailed
                Dim invnum As String = tableTransactions.Item(i, 11)
                Dim batchid As String = tableTransactions.Item(i, 4)
                Dim funct As Functions = New Functions()
                Dim pdfName As String = invnum

                If invnum <> "" Then  'If invoice number is not empty string then print invoice otherwise print a batch.
                    ' Any existing PDF with the same name in the temp folder is overwritten.
                    IO.File.WriteAllBytes(FolderHelper.TempFormsDirectory + "\" + invnum + ".pdf", funct.DocumentToByteArray("INVOICE", invnum, CStr(dmsuser.BranchNo)))
                Else
                    pdfName = batchid
                    IO.File.WriteAllBytes(FolderHelper.TempFormsDirectory + "\" + batchid + ".pdf", funct.DocumentToByteArray("BATCH", batchid, CStr(dmsuser.BranchNo)))
                End If

                ' This path must match the file written above so the attachment and the later
                ' delete find it.
                pdflist.Add(FolderHelper.TempFormsDirectory + "\" + pdfName + ".pdf")
            End If
        Next

        ' The dialog opens even when no rows qualified, and then the attachment string is empty.
        Dim frmE As EvlaTo.frmHTMLEmail = New EvlaTo.frmHTMLEmail With {
            .branchNum = CStr(dmsuser.BranchNo),
            .staffNu = dmsuser.StaffNo,
            .CusName = dms.data("Customer", 1, 2, 0) & " " & dms.data("Customer", 1, 3, 0),
            .CusEmail = dms.data("SlAccount", 4, 3, 0),
            .StaffName = dmsuser.StaffName,
            .StaffEmail = dmsuser.Email,
            .attachment = String.Join(";", pdflist)
        }
        frmE.ShowDialog()
        frmE.Dispose()

        ' Files are removed only after the modal dialog has closed, so they exist while it is
        ' open.
        For Each file In pdflist
            Try
                IO.File.Delete(file)
            Catch ex As Exception
                'Don't care if above fails. Can't do anything
            End Try
        Next
    End Sub

    Private Sub BtnMListAdd_Click(sender As Object, e As EventArgs) Handles BtnMListAdd.Click

        ' Without a loaded account, RefreshLup would build a list key with no account number.
        If _salesLedgerCustomer.AccountNo = Nothing Then
            Exit Sub
        End If
        ' InputBox returns "" on Cancel, so Cancel and an empty entry both exit here.
        Dim NewEmail = Interaction.InputBox("Please enter a new email: ", "Input Needed", "", -1, -1)

        If NewEmail = "" Then
            Exit Sub
        End If

        Dim pattern As String = "^[A-Za-z0-9._%+-]+@[A-Za-z0-9.-]+\.[A-Za-z]{2,}$"

        If New Regex(pattern).IsMatch(NewEmail) Then
            For i As Integer = 1 To dms.Dcount("SMList", 1, 0)
                If UCase(dms.data("SMList", 1, i, 0)) = UCase(NewEmail) Then
                    RefreshLup()
                    DmsMsgbox("The Email Address You Have Entered Already Exists!", MsgBoxStyle.Exclamation, Nothing)
                    dms.RefreshControls()
                    Exit Sub
                End If
            Next
            ' Appends at position count + 1. RefreshLup then writes the record to storage.
            dms.data("SMList", 1, dms.Dcount("SMList", 1, 0) + 1, 0) = NewEmail
            RefreshLup()

        Else
            DmsMsgbox("The Email Address You Have Entered Is Invalid!", MsgBoxStyle.Exclamation, Nothing)
        End If
        dms.RefreshControls()
    End Sub

    Private Sub BtnMListRemove_Click(sender As Object, e As EventArgs) Handles BtnMListRemove.Click
        If _salesLedgerCustomer.AccountNo = Nothing Then
            Exit Sub
        End If

        If CbxMList.SelectedIndex <> -1 Then
            For i As Integer = 1 To dms.Dcount("SMList", 1, 0)
                ' This match is case-sensitive against the selected combo text.
                If dms.data("SMList", 1, i, 0) = CbxMList.SelectedItem.ToString Then
                    dms.Delete("SMList", 1, i, 0)
                    CbxMList.Text = ""
                End If
            Next
        End If

        ' Called even when nothing was selected, so the list is always saved and reloaded.
        RefreshLup()

    End Sub

    Private Sub RefreshLup()

        CbxMList.Items.Clear()
        SMs = New List(Of String)

        ' Writing before resetting keeps unsaved edits. The reread then loads the stored list
        ' keyed by the account number.
        dms.WriteRecord("SMList")
        dms.resetrecord("SMList")
        dms.createrecord("SMList", "SALES.LEDGER", "STATEMENTS.REMINDERS.MAILING.LIST." & _salesLedgerCustomer.AccountNo, DorleVo.clsDmsData.ReadAction.Read)

        ' This is to show all irrelevent of whether the data is cleared or not.
        ' The File locks slightly differently now and referenced within a file its ref_lru and stores the 1st data qualifier
        dms.CreateRecordOnly("TempSMList")

        For i As Integer = 1 To dms.Dcount("SMList", 1, 0)
            SMs.Add(dms.data("SMList", 1, i, 0))
            dms.data("TempSMList", 1, dms.Dcount("TempSMList", 1, 0) + 1, 0) = dms.data("SMList", 1, i, 0)
            CbxMList.Items.Add(dms.data("SMList", 1, i, 0))
        Next

        ' With an empty list this sets -1, which leaves nothing selected.
        CbxMList.SelectedIndex = CbxMList.Items.Count - 1

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            ' The flag is saved through RefreshLup's write.
            dms.data("SMList", 2, 1, 0) = "1"
            RefreshLup()

        Else
            dms.data("SMList", 2, 1, 0) = ""
            RefreshLup()

        End If

        dms.RefreshControls()
    End Sub

    Private Sub RefreshMList()

        RefreshLup()

        If dms.data("SMList", 2, 1, 0) = "1" Then
            ' Setting Checked raises CheckedChanged only when the value changes, which then writes
            ' the same flag back and reloads the list again.
            CheckBox1.Checked = True

        Else
            CheckBox1.Checked = False

        End If

    End Sub

#End Region

    Private Async Sub PopulateAccount()
        ' This must be set first, because the transaction query, RefreshLup and the cleared query
        ' all read it.
        _salesLedgerCustomer.AccountNo = dms.data("SalesLedgerId", 1, 0, 0)
        dms.resetrecord("SlCleared")                    'Clear the Cleared record
        tblClearedTransactions.DataSource = Nothing     'Clear the Cleared Transactions screen table
        TabControl1.SelectedTabPage = tabTransactions   'Highlight the current tab

        ' Set the current record to the Sales Ledger Customer being manipulated.
        dms.record("SlAccount") = _salesLedgerCustomer.DmsObject.record("SlAccount")

        Dim plist As New DynamicArray
        plist.Replace(1, _salesLedgerCustomer.AccountNo)
        ' Awaited so the transaction grid is filled before PopulateInternal and the later steps
        ' run.
        Await tableTransactions.PopulateCallAsync("WIN.SL.TRANSACTION.LIST", plist, False)

        PopulateInternal()

        btnNew.Enabled = True
        DmsAddress1.GetAddress()
        SetButtonDeleteAccountText()
        RefreshMList()
    End Sub

    Private Async Sub BtnDisplayCleared_Click(sender As Object, e As EventArgs) Handles btnDisplayCleared.Click

        Try

            ' Empty dates default to 0 for "from" and today for "to". For example, with both
            ' empty, 0 > today is false, so the query runs.
            If dms.data("SlCleared", 1, 0, 0) = "" Then dms.data("SlCleared", 1, 0, 0) = 0
            If dms.data("SlCleared", 2, 0, 0) = "" Then dms.data("SlCleared", 2, 0, 0) = DorleVo.clsDmsData.Date()

            If dms.datanumeric("SlCleared", 1, 0, 0) > dms.datanumeric("SlCleared", 2, 0, 0) Then
                DmsMsgbox("Error: Date From must be before Date to!", MsgBoxStyle.Information, "Cleared Transactions")
                ' Exit Try skips the query and leaves the button enabled.
                Exit Try
            End If

            ' NoRead builds the parameter record in memory without reading the file.
            dms.createrecord("ClearedParams", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
            dms.data("ClearedParams", 1, 0, 0) = _salesLedgerCustomer.AccountNo
            dms.data("ClearedParams", 3, 0, 0) = "1"
            dms.data("ClearedParams", 4, 0, 0) = dms.data("SlCleared", 1, 0, 0)
            dms.data("ClearedParams", 5, 0, 0) = dms.data("SlCleared", 2, 0, 0)

            ' Disabled while the await runs so a second click cannot start an overlapping query.
            ' Both the success and error paths re-enable it.
            btnDisplayCleared.Enabled = False

            Await tblClearedTransactions.PopulateCallAsync("WIN.SL.TRANSACTION.LIST", dms.record("ClearedParams"), False)
            btnDisplayCleared.Enabled = True

        Catch ex As Exception
            btnDisplayCleared.Enabled = True
            WriteDiagnostics(String.Format("frmSalesLedgerAccount.vb_BtnDisplayCleared_Click - Error: {0}", ex.Message), Nothing)
        End Try

    End Sub


End Class
