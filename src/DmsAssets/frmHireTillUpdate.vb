''' <summary>
''' Loads a hire payment for the given reference into the "Payment" record when the form is built,
''' and the Update button sends that record back before closing the form.
''' </summary>
Public Class frmHireTillUpdate
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal Ref As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Call dms.CreateRecordOnly("tmp")
        Call dms.CreateRecordOnly("Payment")
        ' The reference goes into field 1 of "tmp", which is the only argument passed to the
        ' payment lookup.
        dms.data("tmp", 1, 0, 0) = Ref
        dms.record("Payment") = dms.CallProg("WIN.HIRE.PAYMENT.GET", dms.record("tmp"))

    End Sub

    Private Sub frmHireTillUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' The result of this call is not checked, so the form closes whatever the call returns.
        Call dms.CallProg("WIN.HIRE.PAYMENT.SET", dms.record("Payment"))
        Me.Close()
    End Sub

End Class
