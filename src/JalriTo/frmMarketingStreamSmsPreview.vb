''' <summary>
''' Shows a text message as the customer's phone would: the caller sets msgrec to { phone number,
''' message text, sender (staff) name } before ShowDialog (frmMimetoConfig.PreviewTextMessage).
''' </summary>
Public Class frmMarketingStreamSmsPreview
    Inherits TalvoTia.frmDmsBase

    Public msgrec As String()

    Private Sub frmMarketingStreamSmsPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IsNothing(msgrec) OrElse msgrec.Length < 3 Then Exit Sub
        lblTo.Text = "To: " & msgrec(0)
        txtMessage.Text = msgrec(1)
        lblFrom.Text = "From: " & msgrec(2)
        ' A text message is sent in parts of 160 characters.
        lblLength.Text = msgrec(1).Length & " characters, " & Math.Max(1, CInt(Math.Ceiling(msgrec(1).Length / 160))) & " message(s)"
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
