' A dialog for adding, editing or deleting one equipment entry on a vehicle identified by its
' stock number. On load it fetches the vehicle into the "vehicle" record through
' WIN.VEHICLE.DETAILS and creates a scratch "etmp" record whose fields 1 and 2 hold the group and
' equipment name. Save and delete change the parallel values of field 256 (standard) or 257
' (other) in that record. SaveEquipment then sends the whole record back through
' WIN.VEHICLE.UPDATE and closes the form with OK.
Imports TalvoTia
Imports DorleVo

Public Class frmEquipment
    Public stockNo As String
    Public isStandard As Boolean
    Public isAdd As Boolean
    Public id As Integer
    Dim GroupName As String
    Dim EquipmentName As String

    ''' <summary>
    ''' dms must be assigned here, before Load runs; equipmentId is the value position in field 256
    ''' or 257 used by edit and delete, and its default of 0 only fits add mode.
    ''' </summary>
    Public Sub New(ByVal stock As String, ByRef dmss As clsDmsData, ByVal standard As Boolean, ByVal add As Boolean, Optional ByVal equipmentId As Integer = 0, Optional ByVal gname As String = "", Optional ByVal ename As String = "")
        dms = dmss
        stockNo = stock
        isStandard = standard
        isAdd = add
        id = equipmentId
        GroupName = gname
        EquipmentName = ename
        InitializeComponent()
    End Sub
    Private Sub frmEquipment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("param")
        dms.data("param", 1) = stockNo
        ' The program's response replaces the "vehicle" record, and every later edit works on this
        ' copy.
        dms.record("vehicle") = dms.CallProg("WIN.VEHICLE.DETAILS", dms.record("param"))
        dms.CreateRecordOnly("etmp")
        If isAdd Then
            ddlGroupName.Value = Nothing
            txtEquipmentName.Text = String.Empty
            btnDelete.Enabled = False
        Else
            ' In edit mode the names passed to the constructor seed "etmp".
            populateData()
            btnDelete.Enabled = True
        End If
    End Sub
    Private Sub populateData()
        dms.data("etmp", 1) = GroupName
        dms.data("etmp", 2) = EquipmentName
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If isAdd Then
            ' A False result skips SaveEquipment, so the form stays open.
            If Not AddNewEquipment() Then Return
        Else
            UpdateExistingEquipment()
        End If
        SaveEquipment()
    End Sub

    Private Function AddNewEquipment() As Boolean
        ' With Or, both fields are tested, and either one being empty blocks the save.
        If dms.data("etmp", 1) = Nothing Or dms.data("etmp", 2) = Nothing Then
            Dim msg As MsgBoxResult = clsDmsData.DmsMsgbox("Cannot save empty fields", MsgBoxStyle.Exclamation, "Text box's are empty")
            Return False
        End If

        If isStandard Then
            ' The entry is appended after the last value, so with 3 existing values Occ is 4; both
            ' fields use the same Occ to keep group and name aligned.
            Dim Occ As Integer = dms.Dcount("vehicle", 256, 1) + 1
            dms.data("vehicle", 256, 1, Occ) = dms.data("etmp", 1)
            dms.data("vehicle", 256, 2, Occ) = dms.data("etmp", 2)
        Else
            Dim Occ As Integer = dms.Dcount("vehicle", 257, 1) + 1
            dms.data("vehicle", 257, 1, Occ) = dms.data("etmp", 1)
            dms.data("vehicle", 257, 2, Occ) = dms.data("etmp", 2)
        End If
        Return True
    End Function

    Private Sub UpdateExistingEquipment()
        If isStandard Then
            ' This overwrites the entry at position id in place.
            dms.data("vehicle", 256, 1, id) = dms.data("etmp", 1)
            dms.data("vehicle", 256, 2, id) = dms.data("etmp", 2)
        Else
            dms.data("vehicle", 257, 1, id) = dms.data("etmp", 1)
            dms.data("vehicle", 257, 2, id) = dms.data("etmp", 2)
        End If
    End Sub

    Private Sub SaveEquipment()
        dms.CreateRecordOnly("resp")
        ' The record is deleted and recreated so no content is left over from an earlier call.
        dms.DeleteRecordOnly("vehicleup")
        dms.CreateRecordOnly("vehicleup")
        dms.data("vehicleup", 1) = stockNo
        ' The stock number is attribute 1, and the vehicle record is appended after an attribute
        ' mark, which shifts its attribute n to n+1.
        dms.record("vehicleup").StringVal &= clsDmsData.AM & dms.record("vehicle").StringVal
        dms.data("vehicleup", 210) = dmsuser.StaffNo
        dms.data("vehicleup", 231) = ""
        ' The reply is stored in "resp", but it is not checked before the form closes.
        dms.record("resp") = dms.CallProg("WIN.VEHICLE.UPDATE", dms.record("vehicleup"))

        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If isAdd Then
            Dim msg As MsgBoxResult = clsDmsData.DmsMsgbox("Cannot delete as it has not been added yet.", MsgBoxStyle.Exclamation, "Can only add a new equipment")
            Return
        End If

        If clsDmsData.DmsMsgbox("Are you sure you want to delete this item?", MsgBoxStyle.YesNo, "Confirm Delete") = MsgBoxResult.Yes Then
            If isStandard Then
                ' Both values at id are removed so the group and name lists stay aligned.
                dms.Delete("vehicle", 256, 1, id)
                dms.Delete("vehicle", 256, 2, id)
            Else
                dms.Delete("vehicle", 257, 1, id)
                dms.Delete("vehicle", 257, 2, id)
            End If

            SaveEquipment()

            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' The form closes without calling WIN.VEHICLE.UPDATE.
        Close()
    End Sub
End Class
