' Loads a bank statement CSV chosen by the user and imports it into the cash book through server
' programs. The file text, company and bank account are kept in the BankStatement record, which
' fills the transactions and mapping grids. Choosing a mapping row asks for a field type, saves
' that mapping and redisplays the map. Import sends the same record and closes the form on
' success, so a file must be loaded before mapping or importing.
Imports DorleVo

Public Class frmCashBookImport
    Public Property BankAccount As String
    ''' <summary>
    ''' The row's first column identifies the statement column being mapped, and the map is rebuilt
    ''' from the stored BankStatement record.
    ''' </summary>
    Private Sub rptMap_RowSelected2(rowNo As Integer) Handles rptMap.RowSelected2
        dms.CreateRecordOnly("Field")
        dms.set_data("Field", 1, 0, 0, TalvoTia.frmDmsBase.dmsuser.CompanyNo)
        dms.set_data("Field", 2, 0, 0, Me.BankAccount)
        dms.set_data("Field", 3, 0, 0, rptMap.Item(rowNo, 0))
        dms.set_data("Field", 4, 0, 0, dms.PopupTableSelector("Field", "BANK.FIELD.TYPES", False, "", "DMS.TEXT"))
        dms.CallProg("WIN.CASH.BOOK.IMPORT.MAP.FIELD", dms.get_record("Field"))
        Me.rptMap.PopulateCallAsync("WIN.CASH.BOOK.IMPORT.DISPLAY.MAP", dms.get_record("BankStatement"), False)

    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        dms.CreateRecordOnly("Result")

        dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.IMPORT.TRANSACTIONS", dms.get_record("BankStatement")))
        If dms.get_data("Result", 1, 0, 0) = "1" Then 'all went well
            Me.Close()
        Else
            ' Field 2 of the result carries the error text returned by the import program.
            clsDmsData.DmsMsgbox("Error : " + dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Import Error")
        End If
    End Sub

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Dim ofdialog As OpenFileDialog = New OpenFileDialog()
        ofdialog.Title = "Bank Statement File"
        ofdialog.Filter = "CSV Files (*.csv)|*.csv"
        ofdialog.FilterIndex = 2
        ofdialog.RestoreDirectory = True

        If ofdialog.ShowDialog() = DialogResult.OK Then
            '   ' Read the contents of the CSV file
            Dim FileName = ofdialog.FileName
            Dim csvContent As String = System.IO.File.ReadAllText(FileName)

            dms.CreateRecordOnly("BankStatement")
            ' Company and account are values 1 and 2 of field 1, while field 2 holds the whole
            ' file text.
            dms.set_data("BankStatement", 1, 1, 0, TalvoTia.frmDmsBase.dmsuser.CompanyNo)
            dms.set_data("BankStatement", 1, 2, 0, Me.BankAccount)
            dms.set_data("BankStatement", 2, 0, 0, csvContent)
            Await Me.rptTransactions.PopulateCallAsync("WIN.CASH.BOOK.IMPORT.TRANSACTIONS.REPORT", dms.get_record("BankStatement"), False)
            Await Me.rptMap.PopulateCallAsync("WIN.CASH.BOOK.IMPORT.DISPLAY.MAP", dms.get_record("BankStatement"), False)
            ' Import stays unavailable until a statement has been loaded and both grids have been
            ' filled.
            Me.btnImport.Enabled = True
        End If

    End Sub


End Class
