' Lets the user link one cash book bank account to its Fena settings, held in a shared "Fena"
' record. The constructor loads those settings through a server program call keyed on company,
' bank account and branch. Later handlers read and update that record's fields and save each
' choice through a scratch "tmp" record and its own save program. Closing sends the whole record
' back to be saved.
Imports System.Windows.Forms
Imports DorleVo
Imports TalvoTia
Imports Navigator.Plugins.Win.Hmrc
Public Class frmCashBookConnectFena
    ''' <summary>
    ''' Bank account key from the constructor; every save call sends it as field 2 with the company
    ''' number.
    ''' </summary>
    Dim _BankAccountId As String

    Public Sub New(ByVal BankAccountId As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Fena")
        dms.Data("Fena", 1, 0, 0) = dmsuser.CompanyNo
        dms.Data("Fena", 2, 0, 0) = BankAccountId
        dms.Data("Fena", 3, 0, 0) = dmsuser.BranchNo
        _BankAccountId = BankAccountId
        ' The reply replaces the request, so afterwards fields 1 to 4 hold the loaded settings
        ' rather than the keys set above.
        dms.Record("Fena") = dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SETTINGS.GET.FENA", dms.Record("Fena"))

    End Sub

    ''' <summary>
    ''' Saves field 1 of "Fena" as the company id, then clears fields 2 to 4, so the integration,
    ''' bank and consent chosen earlier must be set again.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = dmsuser.CompanyNo
        dms.Data("tmp", 2, 0, 0) = _BankAccountId
        dms.Data("tmp", 3, 0, 0) = dms.Data("Fena", 1, 0, 0)
        dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SAVE.FENA.COMPANY.ID", dms.Record("tmp"))

        dms.Data("Fena", 2, 0, 0) = ""
        dms.Data("Fena", 3, 0, 0) = ""
        dms.Data("Fena", 4, 0, 0) = ""

        DmsTextBox1.Enabled = False 'disable once a merchant UUID has been entered.
    End Sub

    Private Sub btnSelectBank_Click(sender As Object, e As EventArgs)
        ' The picker gets the company id from field 1; only an OK result stores and saves the
        ' chosen bank id, and the dialog is disposed either way.
        Dim BankAccount As New frmCashBookConnectFenaBankAccount(dms.Data("Fena", 1, 0, 0))
        If BankAccount.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dms.Data("Fena", 3, 0, 0) = BankAccount.BankAccountId

            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = dmsuser.CompanyNo
            dms.Data("tmp", 2, 0, 0) = _BankAccountId
            dms.Data("tmp", 3, 0, 0) = dms.Data("Fena", 3, 0, 0)
            dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SAVE.FENA.BANK.ID", dms.Record("tmp"))
        End If
        BankAccount.Dispose()
    End Sub

    Private Sub btnSelectIntegration_Click(sender As Object, e As EventArgs)
        ' Follows the bank selection pattern, but the save also sends the integration URL as field
        ' 4.
        Dim IntegrationAccount As New frmCashBookConnectFenaIntegration(dms.Data("Fena", 1, 0, 0))
        If IntegrationAccount.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dms.Data("Fena", 2, 0, 0) = IntegrationAccount.BankAccountId

            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = dmsuser.CompanyNo
            dms.Data("tmp", 2, 0, 0) = _BankAccountId
            dms.Data("tmp", 3, 0, 0) = dms.Data("Fena", 2, 0, 0)
            dms.Data("tmp", 4, 0, 0) = IntegrationAccount.Url
            dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SAVE.FENA.INTEGRATION.ID", dms.Record("tmp"))
        End If
        IntegrationAccount.Dispose()
    End Sub

    Private Sub btnCreateConsent_Click(sender As Object, e As EventArgs)
        dms.CreateRecordOnly("Consent")
        dms.Data("Consent", 1, 0, 0) = dmsuser.CompanyNo
        dms.Data("Consent", 2, 0, 0) = _BankAccountId
        dms.Record("Consent") = dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SETTINGS.CONSENT.FENA", dms.Record("Consent"))

        ' "1" in reply field 1 means success: field 3 becomes Fena field 4 and field 2 is opened
        ' in the browser. Any other reply leaves "Fena" unchanged.
        If dms.Data("Consent", 1, 0, 0) = "1" Then
            'Its a SUCCESS we got something back
            dms.Data("Fena", 4, 0, 0) = dms.Data("Consent", 3, 0, 0)

            dms.DisplayWebBrowser(dms.Data("Consent", 2, 0, 0))

        End If

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs)

        Dim CreateCompany As New frmCashBookFenaCreateCompany(_BankAccountId)
        CreateCompany.ShowDialog()
        CreateCompany.Dispose()
        ' This form closes whatever result the create dialog returned.
        Me.Close()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        ' The keys go in fields 11 to 13, so the settings in fields 1 to 4 are not overwritten.
        dms.Data("Fena", 11, 0, 0) = dmsuser.CompanyNo
        dms.Data("Fena", 12, 0, 0) = _BankAccountId
        dms.Data("Fena", 13, 0, 0) = dmsuser.BranchNo
        dms.Record("Fena") = dms.CallProg("WIN.CASH.BOOK.OPEN.BANKING.SETTINGS.SAVE.BOODIL", dms.Record("Fena"))

        Me.Close()

    End Sub

    Private Sub frmCashBookConnectFena_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
