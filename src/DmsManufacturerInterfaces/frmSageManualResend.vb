''' <summary>
''' Form that asks the WIN.REBUILD.SAGE program to rebuild Sage files, using a "Resend" record that
''' is set up on load and sent on button click. The program's reply replaces the record, and its
''' first field chooses the message shown.
''' </summary>
Public Class frmSageManualResend
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmSageManualResend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call dms.CreateRecordOnly("Resend")
    End Sub

    Private Sub btnResendSage_Click(sender As Object, e As EventArgs) Handles btnResendSage.Click
        Try
            ' Field 1 below is read from the reply, not from the record that was sent.
            dms.record("Resend") = dms.CallProg("WIN.REBUILD.SAGE", dms.record("Resend"))
            Select Case dms.data("Resend", 1)
                Case "0" 'Error Processing
                    MsgBox("Failed to process. Please try again and if issue persists then contact the helpdesk", MsgBoxStyle.Exclamation, "Sage")
                Case "1" 'Successfully started processing
                    MsgBox("Sage files are processing now", MsgBoxStyle.Information, "Sage")
                Case Else '-1 failed to process the manual resend
                    MsgBox("Error Processing Sage files. Please contact the helpdesk", MsgBoxStyle.Exclamation, "Sage")
            End Select
            ' When an exception is thrown, this is skipped, so the form stays open for another
            ' try.
            Me.Close()
        Catch ex As Exception
            MsgBox("Error Processing Sage files", MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
