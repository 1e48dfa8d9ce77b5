''' <summary>
''' Marks a vehicle model as removed by starring its entry in the models record. Picking a make
''' points the model lookup at that make's list, picking a model stores its key, and the remove
''' button stars the model, writes the record and reloads the list.
''' </summary>
Public Class frmModelRemover
    Dim _vehicleMake As String
    Dim _vehicleModel As String
    Public Sub New()
         
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.RefreshLock)
        InitializeComponent()

    End Sub
    Private Sub QualaVelTypeLookup_DmsChanged()

    End Sub

    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles BtnRemove.Click
        ' In VB a String compared with Nothing counts as empty, so an empty model key also blocks
        ' removal.
        If DmsModelLookup.LookupItemName <> "" And _vehicleModel <> Nothing Then

            dms.CreateRecord("CurrentModels", "MODEL.DATA", DmsModelLookup.LookupItemName, DorleVo.clsDmsData.ReadAction.ReadAndRefreshLock)
            ' Prepends a star instead of deleting the model; a model that already has a star
            ' keeps just the one.
            Dim currentModel As String = dms.get_data("CurrentModels", 1, _vehicleModel, 0)
            ' Concatenating "" turns a missing value into an empty string, so "Focus" becomes
            ' "*Focus" and an empty entry becomes "*".
            If Not (currentModel & "").StartsWith("*") Then
                dms.set_data("CurrentModels", 1, _vehicleModel, 0, "*" & currentModel)
            End If
            dms.WriteRecord("CurrentModels")
            Me.Refresh()
            dms.RefreshControls()
            ' Clearing the name first makes the reassignment a real change, even when the make is
            ' the same.
            DmsModelLookup.LookupItemName = Nothing
            DmsModelLookup.LookupItemName = _vehicleMake & ".MODELS"

        End If
    End Sub

    Private Sub DmsMakeLookup_DmsChanged() Handles DmsMakeLookup.DmsChanged
        _vehicleMake = dms.get_data("Vehicle", 1, 1, 0)
        ' A make of "FORD" points the model lookup at "FORD.MODELS".
        DmsModelLookup.LookupItemName = _vehicleMake & ".MODELS"
    End Sub

    Private Sub DmsModelLookup_DmsChanged() Handles DmsModelLookup.DmsChanged
        _vehicleModel = dms.get_data("Vehicle", 1, 2, 0)
    End Sub
End Class
