''' <summary>
''' Shows one message, identified by the ID passed to the constructor, and offers reply, customer
''' view and delete actions. On load it fetches the message through the WIN.MESSAGE.GET program into
''' the "Message" record, which the reply and customer actions later read from. Delete sends the
''' stored ID to WIN.MESSAGE.DELETE and closes the form.
''' </summary>
Friend Class frmViewMessage
    Inherits TalvoTia.frmDmsBase
    Private ReadOnly _messageId As String

    Public Sub New(messageId As String)
        InitializeComponent()
        _messageId = messageId
    End Sub

    Private Sub ReplyToMessage()
        Dim frmMessage As New frmMessage
        ' Reads from the "Message" record filled by PopulateMessageAsync, so the recipient and
        ' subject depend on that load having finished.
        frmMessage.SendTo = dms.data("Message", 6, 1, 0)
        frmMessage.Subject = "Re: " & dms.data("Message", 9, 0, 0)
        Using frmMessage
            frmMessage.ShowDialog()
        End Using
    End Sub

    Private Sub frmViewMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The async call is not awaited, so Load returns and the buttons can be clicked before the
        ' message arrives.
        PopulateMessageAsync()
    End Sub

    Private Sub Button1Click(sender As Object, e As EventArgs) Handles Button1.Click
        ReplyToMessage()
        ' Runs only after the modal reply dialog has closed.
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnViewCustomer_Click(sender As Object, e As EventArgs) Handles btnViewCustomer.Click
        Dim Cust As New JalriTo.Customer
        Cust.DisplayCustomer(dms.data("Message", 7, 1, 0), False, "")
    End Sub

    Private Sub btnDeleteMessage_Click(sender As Object, e As EventArgs) Handles btnDeleteMessage.Click
        Try
            dms.CreateRecordOnly("deleteMessage")
            dms.data("deleteMessage", 1, 0, 0) = _messageId
            dms.CallProg("WIN.MESSAGE.DELETE", dms.record("deleteMessage"))
            ' Reached only if the delete call does not throw; on error the form stays open and the
            ' message goes to diagnostics.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmViewMessage.vb_btnDeleteMessage_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub PopulateMessageAsync()
        Try
            Me.dms.CreateRecordOnly("Message")
            ' The "tmp" record carries just the message ID as the request argument.
            Me.dms.CreateRecordOnly("tmp")
            Me.dms.data("tmp", 1, 0, 0) = _messageId
            Me.dms.record("Message") = Await Me.dms.CallProgAsync("WIN.MESSAGE.GET", Me.dms.record("tmp"))
            ' If the fetch throws before this point, the button keeps its previous visibility.
            If Me.dms.data("Message", 7, 1, 0) <> "" Then
                Me.btnViewCustomer.Visible = True
            Else
                Me.btnViewCustomer.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewMessage.vb_PopulateMessageAsync - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
