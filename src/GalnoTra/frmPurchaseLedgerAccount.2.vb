' Fills the supplier account form's Transactions, Cyronia and cleared-item grids by calling named
' server routines with small dms records keyed on the supplier's account number. Each loader
' writes the account number into field 1 of its record (tmpAcc, tmp, Clr or ClrCyronia), adds any
' filters in later fields, then awaits PopulateCallAsync on its grid. The deferred loaders run
' when their tabs are first selected, while the cleared views load from buttons. Selecting a
' cleared row opens a transaction dialog and then reloads that grid.
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DorleVo
Imports DmsObjects

Partial Friend Class frmPurchaseLedgerAccount
    Inherits TalvoTia.frmDmsBase

#Region "Deferred Loading Methods (Called from Tab Selection)"

    ''' <summary>
    ''' Loads Transactions tab data on-demand when tab is first selected.
    ''' </summary>
    Private Async Sub PopulateTransactions()
        Try
            dms.CreateRecordOnly("tmpAcc")
            dms.data("tmpAcc", 1) = PurchaseLedgerSupplier.AccountNo

            ' The inner Try swallows conversion errors here, so a bad value in the account record
            ' still lets the transaction list load.
            Try
                ' An empty value defaults to "-28". A negative value is negated into PaymentTerms
                ' field 2, and any other value goes unchanged into field 1. For example, "-28"
                ' puts 28 in field 2, and "30" puts 30 in field 1.
                If dms.data("PlAccount", 9, 3) = "" Then dms.data("PlAccount", 9, 3) = "-28"
                If dms.datanumeric("PlAccount", 9, 3) < 0 Then
                    dms.data("PaymentTerms", 2) = dms.datanumeric("PlAccount", 9, 3) * -1
                Else
                    dms.datanumeric("PaymentTerms", 1) = dms.datanumeric("PlAccount", 9, 3)
                End If
            Catch
            End Try

            ' A non-empty AgingDate selects the creditors list, with the date passed in field 2.
            ' Otherwise the plain list loads, and display columns 10 to 14 are hidden after it is
            ' populated.
            If AgingDate <> "" Then
                dms.data("tmpAcc", 2) = AgingDate
                Await tblTransactions.PopulateCallAsync("WIN.PL.CREDITORS.TRANSACTION.LIST", dms.record("tmpAcc"))
            Else
                Await tblTransactions.PopulateCallAsync("WIN.PL.TRANSACTION.LIST", dms.record("tmpAcc"))
                tblTransactions.Splits(0).DisplayColumns(10).Visible = False   'this is fcll flag
                tblTransactions.Splits(0).DisplayColumns(11).Visible = False
                tblTransactions.Splits(0).DisplayColumns(12).Visible = False
                tblTransactions.Splits(0).DisplayColumns(13).Visible = False
                tblTransactions.Splits(0).DisplayColumns(14).Visible = False
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Loads Cyronia (Goods and Not Invoiced) tab data on-demand when tab is first selected.
    ''' </summary>
    Private Async Sub PopulateCyronia()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = PurchaseLedgerSupplier.AccountNo

        ' The total columns are set before the call so that they apply to the rows it loads.
        rptCyronia.TotalCols = {9, 10, 11, 12, 13, 14}
        Await rptCyronia.PopulateCallAsync("WIN.PL.CYRONIA.GET", dms.record("tmp"))

        ' This is set only after the await returns, so a load that throws leaves the flag False.
        _CyroniaPopulated = True
    End Sub

#End Region

#Region "Cleared Transactions Event Handlers"

    Private Async Sub BtnViewCleared_Click(sender As Object, e As EventArgs) Handles btnViewCleared.Click
        Try
            ' Both dates, fields 4 and 5, are required before field 3 set to "1" restricts the
            ' list to cleared items.
            If dms.data("Clr", 4) = "" Or dms.data("Clr", 5) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Both Date from and to must be entered!", MsgBoxStyle.Exclamation, "Cleared Transactions")
            Else
                dms.data("Clr", 1) = PurchaseLedgerSupplier.AccountNo
                dms.data("Clr", 3) = "1"  ' Show Cleared Tx Only.

                ' The button stays disabled while the await runs and is re-enabled on success and
                ' in the Catch.
                btnViewCleared.Enabled = False

                Await rptClearedTransactions.PopulateCallAsync("WIN.PL.TRANSACTION.LIST", dms.record("Clr"))

                btnViewCleared.Enabled = True
            End If
        Catch ex As Exception
            btnViewCleared.Enabled = True
            WriteDiagnostics($"frmPurchaseLedgerAccount.vb_btnViewCleared_Click - Error: { ex.Message}")
        End Try
    End Sub

    Private Async Sub BtnClearedCyronia_Click(sender As Object, e As EventArgs) Handles btnClearedCyronia.Click
        Try
            dms.data("ClrCyronia", 1) = PurchaseLedgerSupplier.AccountNo
            dms.data("ClrCyronia", 2) = "1"  ' Show Cyronia Tx Only.

            btnClearedCyronia.Enabled = False

            Await rptClearedCyronia.PopulateCallAsync("WIN.PL.CYRONIA.GET", dms.record("ClrCyronia"))

            btnClearedCyronia.Enabled = True
        Catch ex As Exception
            btnClearedCyronia.Enabled = True
            WriteDiagnostics($"frmPurchaseLedgerAccount.vb_btnClearedCyronia_Click - Error: { ex.Message}")
        End Try
    End Sub

    Private Async Sub rptClearedTransactions_RowSelected(RowNo As Integer) Handles rptClearedTransactions.RowSelected
        ' The dialog opens for the value in column 14 of the selected row. Because it is modal,
        ' the refresh below runs only after it closes, reusing the dates already in Clr without
        ' checking them again.
        Using PurchesLedgerAccount As New frmPurchaseLedgerTransaction(PurchaseLedgerSupplier.AccountNo, rptClearedTransactions(RowNo, 14))
            PurchesLedgerAccount.ShowDialog()
        End Using
        'Sort of Cheat but refresh of cleared Tx's.
        dms.data("Clr", 1) = PurchaseLedgerSupplier.AccountNo
        dms.data("Clr", 3) = "1"  ' Show Cleared Tx Only.

        btnViewCleared.Enabled = False

        Await rptClearedTransactions.PopulateCallAsync("WIN.PL.TRANSACTION.LIST", dms.record("Clr"))

        btnViewCleared.Enabled = True
    End Sub

#End Region

End Class
