' Edits a title in a dialog: the given title is placed in field 1 of the "tmp" record on load, and
' Save returns the edited value in NewTitle with OK.
Imports DorleVo
Public Class frmRenameRequestLine
    Public RequestLine As String

    Public NewTitle As String

    Public Sub New(ByVal requestLineTitle As String)

        ' This call is required by the designer.
        RequestLine = requestLineTitle
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmRenameRequestLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = RequestLine
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' An empty value keeps the dialog open, so OK never comes with an empty NewTitle.
        If dms.data("tmp", 1) <> "" Then
            NewTitle = dms.data("tmp", 1)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            clsDmsData.DmsMsgbox("Please enter a Title ", MsgBoxStyle.Information, "Empty Title")
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel leaves NewTitle unassigned.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
