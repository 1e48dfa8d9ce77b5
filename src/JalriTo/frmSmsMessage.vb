' Dialog for editing an SMS text held in the SMS field of the shared dms data. A caller can set
' Message before showing the form and read it after the form closes.
Imports DorleVo

Public Class frmSmsMessage
    Inherits TalvoTia.frmDmsBase

    Public Property Message As String
        Get
            Return dms.data("SMS", 1, 0, 0)
        End Get
        Set(Value As String)
            dms.data("SMS", 1, 0, 0) = Value
        End Set
    End Property

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSmsMessage.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Cancel leaves the SMS field untouched, so Message still returns its value and
            ' callers must check DialogResult first.
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmSmsMessage.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
