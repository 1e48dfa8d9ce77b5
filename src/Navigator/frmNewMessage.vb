' Shows a prompt form that writes a process memory reading to the log when it loads, then either
' closes on No, or on Yes calls ViewMessages on a new DmsDiary.Message before closing.
Imports DorleVo

Imports DmsDiary

Public Class frmNewMessage
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frmNewMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sMem As String
        ' The memory text is read on each load and passed as the only entry of the logged array.
        sMem = DmsApplicationLogging.ProcessMemory()
        Me.LogMemberEvents("TalvoTia.frmDmsBase", "_Load()", {"Memory in use: " & sMem})

    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.Close()
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Dim s As New DmsDiary.Message

        ' Close only runs after ViewMessages returns, so the form stays open until then.
        s.ViewMessages()

        Me.Close()

    End Sub
End Class
