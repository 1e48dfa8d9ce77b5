' Adds or edits one entry of a two-field list kept in the Services record, with the scratch record
' tmp holding the values being edited. On load the Services record is read, and edit mode copies
' the given name and term into tmp. Save appends, overwrites or deletes the row at id, writes
' Services back and closes with OK.
Imports TalvoTia

Public Class frmAddService

    Public isAdd As Boolean
    Public id As Integer
    Private accName As String
    Private term As String

    Public Sub New(ByVal add As Boolean, Optional ByVal fieldId As Integer = 0, Optional accessoryName As String = "", Optional termInM As String = "")

        Me.isAdd = add
        Me.id = fieldId
        accName = accessoryName
        term = termInM

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmFieldMapping_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' When the read throws, an empty Services record is created so the later set_data and
            ' WriteRecord calls still work.
            dms.createrecord("Services", "PARAMETERS", "SERVICE.PLAN.PRODUCTS", DorleVo.clsDmsData.ReadAction.Read)
        Catch ex As Exception
            dms.CreateRecordOnly("Services")
        End Try

        If isAdd = False Then
            populateData()
        End If
    End Sub
    Private Sub populateData()
        dms.set_data("tmp", 1, 0, 0, accName)
        dms.set_data("tmp", 2, 0, 0, term)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If isAdd = True Then
            AddNewService()
            ' Checks again after AddNewService, because its early exit alone would not stop
            ' SaveService from writing and closing.
            If dms.get_data("tmp", 1, 0, 0) = Nothing And dms.get_data("tmp", 2, 0, 0) = Nothing Then Exit Sub
        Else
            UpdateExistingService()
        End If
        SaveService()
    End Sub

    Private Sub AddNewService()
        If dms.get_data("tmp", 1, 0, 0) = Nothing And dms.get_data("tmp", 2, 0, 0) = Nothing Then
            DorleVo.clsDmsData.DmsMsgbox("Cannot save empty fields", MsgBoxStyle.Exclamation, "Text box's are empty")
            Exit Sub
        End If

        ' Appends after the number of values in field 1, so two existing rows give newId 3.
        Dim newId As Integer = dms.Get_Dcount("Services", 1, 0) + 1
        dms.set_data("Services", 1, newId, 0, dms.get_data("tmp", 1, 0, 0))
        dms.set_data("Services", 2, newId, 0, dms.get_data("tmp", 2, 0, 0))

    End Sub

    Private Sub UpdateExistingService()

        ' Clearing both fields deletes row id from both fields; a single empty field is still
        ' stored.
        If dms.get_data("tmp", 1, 0, 0) = Nothing And dms.get_data("tmp", 2, 0, 0) = Nothing Then
            dms.Delete("Services", 1, Me.id, 0)
            dms.Delete("Services", 2, Me.id, 0)
        Else
            dms.set_data("Services", 1, Me.id, 0, dms.get_data("tmp", 1, 0, 0))
            dms.set_data("Services", 2, Me.id, 0, dms.get_data("tmp", 2, 0, 0))
        End If

    End Sub
    Private Sub SaveService()
        dms.WriteRecord("Services")
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
