''' <summary>
''' Picks a sales ledger account: the vehicle invoice, batch invoice, supplementary invoice and
''' finance commission posting use it to invoice to another account. Ok is True only when the
''' user pressed OK with an account chosen; AccountNo is the chosen account ("" when none).
''' </summary>
Public Class frmSelectAccount

    Private _ok As Boolean = False

    Public ReadOnly Property Ok() As Boolean
        Get
            Return _ok
        End Get
    End Property

    Public ReadOnly Property AccountNo() As String
        Get
            If Not _ok Then Return ""
            Return DmsAccountList1.Text
        End Get
    End Property

    Private Sub frmSelectAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("SelectAccount")
        DmsAccountList1.DmsDataControl = dms
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        _ok = DmsAccountList1.Text <> ""
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _ok = False
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
