''' <summary>
''' Shows the cash book reconciliations for one bank account and opens the statement for a selected
''' row. When the form is shown it asks for the account, then fills rptList from
''' WIN.CASH.BOOK.LIST.RECONCILIATIONS. Selecting a row fetches that statement with
''' WIN.CASH.BOOK.RETRIEVE.STATEMENT and displays it. Both calls reuse the account held in
''' _BankAccount.
''' </summary>
Public Class frmCashBookPrintReconciliation

    Inherits TalvoTia.frmDmsBase
    Dim _BankAccount As String


    Private Sub frmCashBookPrintReconciliation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        _BankAccount = CashBook.SelectBankAccount()
        ' The "tmp" record passed to the list program holds the company number in field 1 and the
        ' account in field 2.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.CompanyNo
        dms.data("tmp", 2, 0, 0) = _BankAccount
        Try
            rptList.PopulateCallAsync("WIN.CASH.BOOK.LIST.RECONCILIATIONS", dms.record("tmp"), False)
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("There was an error loading the Cash Book Reconciliation Screen: " & ex.Message, MsgBoxStyle.Exclamation, "Cash Book Reconciliation")
        End Try
    End Sub

    Private Sub rptList_RowSelected(RowNo As Integer) Handles rptList.RowSelected
        Try

            ' The same record is rebuilt for each selection, with field 3 set to the selected
            ' row's first column.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.CompanyNo
            dms.data("tmp", 2, 0, 0) = _BankAccount
            dms.data("tmp", 3, 0, 0) = Me.rptList(RowNo, 0)
            WriteDiagnostics("GalnoTra.frmCashBookPrintReconciliation.rptList_RowSelected - Bank Acc:" & _BankAccount, Nothing)
            WriteDiagnostics("GalnoTra.frmCashBookPrintReconciliation.rptList_RowSelected - Selected Item:" & Me.rptList(RowNo, 0), Nothing)
            Dim OpenForm As New EvlaTo.DmsForm()
            ' Any exception from CallProg or ViewForm is logged and also shown to the user.
            OpenForm.ViewForm(dms.CallProg("WIN.CASH.BOOK.RETRIEVE.STATEMENT", dms.record("tmp")))
        Catch ex As Exception
            WriteDiagnostics("Error in GalnoTra.frmCashBookPrintReconciliation.rptList_RowSelected: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("There was an error opening the Cash Book Reconciliation statement: " & ex.Message, MsgBoxStyle.Exclamation, "Cash Book Reconciliation")
        End Try

    End Sub
End Class
