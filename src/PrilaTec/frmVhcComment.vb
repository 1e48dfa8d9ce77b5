' A dialog for a comment, a days value and a status, passing them to and from its caller through
' public properties. On load, the constructor's values go into dms "tmp" slots 1 to 3, with status
' codes "1", "2" and "3" shown as Green, Amber and Red. On save, the slots are read back and
' checked, the status name is turned back into its code, and the form closes with DialogResult OK.
Imports TalvoTia
Imports DorleVo

Public Class frmVhcComment
    Inherits TalvoTia.frmDmsBase

    ' Properties to hold the data
    Public Property _comment As String
    Public Property _days As String
    Public Property _status As String

    ' Indicates add or edit mode
    Private ReadOnly _isAdd As Boolean

    ' Constructor
    Public Sub New(add As Boolean, Optional comment As String = "", Optional days As String = "", Optional status As String = "")
        InitializeComponent()
        ' Store the data
        _isAdd = add
        _comment = comment
        _days = days
        _status = status
    End Sub


    ' Load the data and set form title based on mode
    Private Sub frmVhcComment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load the data into the controls
        Call dms.set_data("tmp", 1, 0, 0, _comment)
        Call dms.set_data("tmp", 2, 0, 0, _days)
        Dim status = ""
        ' Any other code, including empty, loads as blank, so the save check will then require a
        ' status to be chosen.
        Select Case _status
            Case "1"
                status = "Green"
            Case "2"
                status = "Amber"
            Case "3"
                status = "Red"
            Case Else
                status = ""
        End Select
        Call dms.set_data("tmp", 3, 0, 0, status)

        If _isAdd Then
            Me.Text = "Add Comment [BR: 0 CO: ]"
        Else
            Me.Text = "Edit Comment [BR: 0 CO: ]"
        End If
    End Sub

    ' Save button click handler
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Validate required fields
        If dms.get_data("tmp", 1, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Comment cannot be blank.", MsgBoxStyle.Exclamation, "Validation")
            txtComment.Focus()
            Exit Sub
        End If

        If dms.get_data("tmp", 3, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Please select a status.", MsgBoxStyle.Exclamation, "Validation")
            ddlStatus.Focus()
            Exit Sub
        End If
        ' Trim and ToUpper make the match case-insensitive, so " amber" becomes "AMBER" and maps
        ' to "2"; a name matching none of the three leaves statusValue empty.
        Dim status As String = dms.get_data("tmp", 3, 0, 0).Trim().ToUpper()
        Dim statusValue As String = ""

        Select Case status
            Case "GREEN"
                statusValue = "1"
            Case "AMBER"
                statusValue = "2"
            Case "RED"
                statusValue = "3"
        End Select

        ' Assign values to variables
        _comment = dms.get_data("tmp", 1, 0, 0)
        ' Days is not validated and may be stored empty.
        _days = dms.get_data("tmp", 2, 0, 0)
        _status = statusValue
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
