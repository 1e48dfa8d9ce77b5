''' <summary>
''' Shows and edits a fleet note for one id. On construction it fills a "send" record with the
''' branch number, "NL" and the id, calls WIN.GET.MIMETO.FLEET, and keeps the reply in "note". Save
''' sends "NS", the id and the first field of "note" through the same program and closes; Cancel
''' only closes.
''' </summary>
Public Class frmAddFleetNote
    Dim _IDacm As String

    Public Sub New(IDacm As String)
        InitializeComponent()
        _IDacm = IDacm
        dms.CreateRecordOnly("send")
        dms.CreateRecordOnly("note")
        dms.set_data("send", 1, 0, 0, dmsuser.BranchNo)
        dms.set_data("send", 2, 0, 0, "NL")
        dms.set_data("send", 3, 1, 0, IDacm)
        dms.set_record("note", dms.CallProg("WIN.GET.MIMETO.FLEET", dms.get_record("send")))
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        dms.CreateRecordOnly("send")
        dms.set_data("send", 1, 0, 0, dmsuser.BranchNo)
        dms.set_data("send", 2, 0, 0, "NS")
        dms.set_data("send", 3, 1, 0, _IDacm)
        dms.set_data("send", 3, 2, 0, dms.get_data("note", 1, 0, 0))
        dms.set_record("note", dms.CallProg("WIN.GET.MIMETO.FLEET", dms.get_record("send")))
        Me.Close()
    End Sub
End Class
