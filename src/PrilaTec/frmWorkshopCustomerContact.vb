''' <summary>
''' Sends the customer a message about a job: the text goes to WIN.WORKS.CREATE.CONTACT as a job
''' card contact (type 12, method 24), the same record the job screen's own message box sends.
''' </summary>
Public Class frmWorkshopCustomerContact
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set once by the constructor: the job number goes into contact field 3 and the staff number
    ''' into field 5, value 1.
    ''' </summary>
    Private ReadOnly _jobNo As String
    Private ReadOnly _staffNo As String
    Private WithEvents txtMessage As TextBox
    Private WithEvents btnSend As Button
    Private WithEvents btnCancel As Button

    Public Sub New(jobNo As String, staffNo As String)
        _jobNo = jobNo
        _staffNo = staffNo

        txtMessage = New TextBox With {.Multiline = True, .Location = New Point(12, 12), .Size = New Size(460, 150), .ScrollBars = ScrollBars.Vertical}
        btnSend = New Button With {.Text = "Send", .Location = New Point(316, 172), .Size = New Size(75, 28)}
        btnCancel = New Button With {.Text = "Cancel", .Location = New Point(397, 172), .Size = New Size(75, 28)}
        Me.Controls.AddRange(New Control() {txtMessage, btnSend, btnCancel})
        Me.ClientSize = New Size(484, 212)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Contact Customer - Job " & jobNo
        ' The message box has AcceptsReturn off, so pressing Enter in it clicks Send instead of
        ' starting a new line.
        Me.AcceptButton = btnSend
        Me.CancelButton = btnCancel
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        Try
            ' A blank or whitespace-only message does nothing and leaves the dialog open.
            If txtMessage.Text.Trim = "" Then Exit Sub
            dms.CreateRecordOnly("contact")
            ' The text is sent untrimmed, with any surrounding whitespace.
            dms.data("contact", 1) = txtMessage.Text
            dms.data("contact", 2) = "12"
            dms.data("contact", 3) = _jobNo
            dms.data("contact", 5, 1) = _staffNo
            dms.data("contact", 7) = "24"
            dms.data("contact", 8) = "1"
            dms.CreateRecordOnly("resp")
            ' The dialog closes with OK as soon as this call returns without throwing. The reply
            ' is kept in "resp" and not read here.
            dms.record("resp") = dms.CallProg("WIN.WORKS.CREATE.CONTACT", dms.record("contact"))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' After a failure the dialog stays open, so the user can retry.
            WriteDiagnostics("frmWorkshopCustomerContact.vb_btnSend_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
