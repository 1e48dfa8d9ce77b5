' Lets the user pick a bank account from a list loaded for the given account and company;
' selecting a row saves it and closes the form.
Imports DmsOle
Imports Navigator.Core.Common
Public Class frmChooseBankAccount
    Public Property bankaccount As String
    Public Sub New(Account As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        bankaccount = Account
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmChooseBankAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("Bank")
        dms.data("Bank", 1) = bankaccount
        dms.data("Bank", 2) = dmsuser.CompanyNo
        rptAccounts.PopulateCallAsync("WIN.CASH.BOOK.LIST.ACCOUNTS", dms.record("Bank"))
    End Sub

    Private Sub rptAccounts_RowSelected2(rowNo As Integer) Handles rptAccounts.RowSelected2
        ' The row's first column joins the load-time record as field 3, sent with fields 1 and 2.
        dms.data("Bank", 3) = rptAccounts.Item(rowNo, 0)
        dms.CallProg("WIN.CASH.BOOK.SAVE.ACCOUNT.NO", dms.record("Bank"))
        Close()
    End Sub


End Class
