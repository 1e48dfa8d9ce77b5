''' <summary>
''' Cash book helpers the cash book screens call (CashBook.SelectBankAccount), and the Cash Book
''' menu row's opener (Display); the class was not in the tree and is written from its callers.
''' </summary>
Public Class CashBook

    ''' <summary>
    ''' Asks the user for the bank account (cash book) to work on, from the company's list of banks
    ''' (frmChooseCashBook, which closes on OK).
    ''' </summary>
    Public Shared Function SelectBankAccount() As String
        Using frm As New frmChooseCashBook
            frm.ShowDialog()
            Return frm.Bank
        End Using
    End Function

    ''' <summary>
    ''' Opens the cash book hub (the Cash Book menu row) on the bank account the user chooses.
    ''' </summary>
    Public Sub Display()
        Using hub As New frmCashBook With {.BankAccount = SelectBankAccount()}
            hub.ShowDialog()
        End Using
    End Sub

End Class
