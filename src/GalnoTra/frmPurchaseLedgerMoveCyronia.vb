''' <summary>
''' Records the account and line number in a "Transfer" record when the form is built, then on the
''' transfer button sends that record to the WIN.PL.CYRONIA.TRANSFER program, keeps its reply in
''' "Result" and closes the form.
''' </summary>
Public Class frmPurchaseLedgerMoveCyronia
    Public Sub New(ByVal AccountNo As String, ByVal LineNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Transfer")
        dms.data("Transfer", 1) = AccountNo
        dms.data("Transfer", 2) = LineNo    ' Line number of transfer

    End Sub

    Private Sub frmPurchaseLedgerMoveCyronia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click

        ' Field 3 holds the target account, and nothing is sent while it is empty.
        If dms.data("Transfer", 3) = "" Then

            DorleVo.clsDmsData.DmsMsgbox("No Account entered!", MsgBoxStyle.Exclamation, "Transfer Cyronia Entry")

        Else
            dms.CreateRecordOnly("Result")

            ' The company number is prefixed to the account, so company "01" and account "A100"
            ' give "01A100".
            dms.data("Transfer", 3) = dmsuser.CompanyNo & dms.data("Transfer", 3)
            dms.record("Result") = dms.CallProg("WIN.PL.CYRONIA.TRANSFER", dms.record("Transfer"))

            Me.Close()

        End If

    End Sub
End Class
