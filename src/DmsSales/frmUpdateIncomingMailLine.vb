''' <summary>
''' Edits one incoming-mail line by building an EmailLine record from the constructor's arguments,
''' which the save button sends to the server and the clipboard button reads as an address.
''' </summary>
Public Class frmUpdateIncomingMailLine

    Public Sub New(ByVal lineno As Integer, ByVal description As String, ByVal email As String, ByVal type As String, ByVal source As String, ByVal subsource As String, ByVal group As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("EmailLine")

        ' Slots 1 to 7 follow the constructor's parameter order, and the record is sent in this
        ' layout on save.
        dms.data("EmailLine", 1, 0, 0) = lineno
        dms.data("EmailLine", 2, 0, 0) = description
        dms.data("EmailLine", 3, 0, 0) = email
        dms.data("EmailLine", 4, 0, 0) = type
        dms.data("EmailLine", 5, 0, 0) = source
        dms.data("EmailLine", 6, 0, 0) = subsource
        dms.data("EmailLine", 7, 0, 0) = group

        ' Slot 8 is not a parameter; it comes from the logged-in user's branch.
        dms.data("EmailLine", 8, 0, 0) = talvoTia.frmDmsBase.dmsuser.BranchNo

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        'Save
        dms.callprogasync("WIN.SALES.INCOMING.MAIL.UPDATE.LINE", dms.record("EmailLine"))
        Me.close()
    End Sub

    Private Sub btnClipboard_Click(sender As Object, e As EventArgs) Handles btnClipboard.Click
        ' Slot 3, the email argument, becomes the local part of the copied address.
        Clipboard.SetText(dms.data("EmailLine", 3, 0, 0) + "@sales.mailhost.example")
        DorleVo.clsDmsData.DmsMsgbox("Email Address copied to clipboard", MsgBoxStyle.Information, "Incoming Email Setup")
    End Sub

End Class
