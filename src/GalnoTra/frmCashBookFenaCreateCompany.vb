''' <summary>
''' Dialog that passes dmsuser.CompanyNo and the bank account number given at construction to
''' WIN.FENA.CREATE.COMPANY, then closes unless the reply reports failure.
''' </summary>
Public Class frmCashBookFenaCreateCompany
    Private _BankAccountNo As String
    Public Sub New(BankAccountNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _BankAccountNo = BankAccountNo

    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click

        dms.CreateRecordOnly("Result")
        ' Fields 20 and 21 of the "Company" record carry the inputs, since the whole record is
        ' sent as the call's argument.
        dms.data("Company", 20) = dmsuser.CompanyNo
        dms.data("Company", 21) = _BankAccountNo
        dms.record("Result") = dms.CallProg("WIN.FENA.CREATE.COMPANY", dms.record("Company"))
        ' A "0" in field 1 marks failure; field 2 holds the message shown, and the form stays
        ' open.
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Creating Company Record")
            Exit Sub
        End If

        Me.Close()
    End Sub
End Class
