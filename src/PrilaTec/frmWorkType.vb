' Adds or edits one entry of the work-type list, held as two parallel fields of the "WorkType"
' record: field 1 holds the descriptions and field 2 holds HTML colour strings, both at the same
' position. The description being typed is kept in a scratch "tmp" record. Loading reads the list,
' and when editing it fills the inputs from the description and hex colour given to the
' constructor. Saving appends or updates the entry at position id, or deletes it there, then
' writes the record and closes with OK.
Imports DorleVo
Public Class frmWorkType
    Inherits TalvoTia.frmDmsBase

    Public isAdd As Boolean
    Public id As Integer
    Private description As String
    Private hexValue As String

    Public Sub New(ByVal [add] As Boolean, Optional ByVal fieldId As Integer = 0, Optional ByVal desc As String = "", Optional ByVal hex As String = "")
        isAdd = [add]
        id = fieldId
        description = desc
        hexValue = hex
        InitializeComponent()
    End Sub

    Private Sub frmWorkType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.createrecord("WorkType", "PARAMETERS", "WORK.TYPE.LIST", clsDmsData.ReadAction.View)
        Catch ex As Exception
            ' If reading the list throws, an empty "WorkType" record is created so a new entry can
            ' still be appended.
            dms.CreateRecordOnly("WorkType")
        End Try
        If isAdd = False Then populate()
    End Sub

    Private Sub populate()
        dms.Data("tmp", 1, 0, 0) = description
        ' Strips a leading "#", so "FF0000" and "#FF0000" both become "#FF0000" for FromHtml.
        If hexValue.StartsWith("#") Then hexValue = hexValue.Substring(1)
        Dim c As Color = ColorTranslator.FromHtml($"#{hexValue}")
        clrTypeColour.EditValue = c
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If isAdd Then
            ' A failed check exits before SaveMapping, so the dialog stays open.
            If Not AddNewMapping() Then Exit Sub
        Else
            UpdateExistingMapping()
        End If

        SaveMapping()
    End Sub


    Private Function AddNewMapping() As Boolean
        If dms.Data("tmp", 1, 0, 0) = Nothing Or clrTypeColour.EditValue = Nothing Or CType(clrTypeColour.EditValue, Color) = Color.Empty Then
            clsDmsData.DmsMsgbox("Cannot save empty fields", MsgBoxStyle.Exclamation, "Text box's are empty")
            Return False
        End If

        ' Appends after the last entry; with 3 entries the new one goes at position 4 in both
        ' fields, keeping colour aligned with description.
        Dim count As Integer = dms.Dcount("WorkType", 1, 0) + 1
        dms.Data("WorkType", 1, count, 0) = dms.Data("tmp", 1, 0, 0)
        dms.Data("WorkType", 2, count, 0) = ColorTranslator.ToHtml(clrTypeColour.EditValue)
        Return True
    End Function

    Private Sub UpdateExistingMapping()
        ' Clearing the description removes the entry by deleting both of its fields at position
        ' id.
        If dms.Data("tmp", 1, 0, 0) = Nothing Then
            dms.Delete("WorkType", 1, id, 0)
            dms.Delete("WorkType", 2, id, 0)
        Else
            dms.Data("WorkType", 1, id, 0) = dms.Data("tmp", 1, 0, 0)
            dms.Data("WorkType", 2, id, 0) = ColorTranslator.ToHtml(clrTypeColour.EditValue)
        End If
    End Sub

    Private Sub SaveMapping()
        dms.WriteRecord("WorkType")

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
