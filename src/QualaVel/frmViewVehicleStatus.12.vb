' Event handlers for a vehicle status form that open dialogs to reassign staff or check
' provenance, run an MOT lookup, and refresh the view. Handlers that open a dialog call UpdateData
' and then await PopulateDataAsync, so the form reloads after the dialog closes.
Imports DevExpress.XtraBars
Imports Navigator.Core.Common
Imports MinoZa
Imports Extensions
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DmsObjects
Imports DevExpress.XtraEditors.Controls

Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

#Region " Enumerators "
    Public Enum VehicleOptions As Integer
        Custom = 1
        All = 2
    End Enum
#End Region

    Private Async Sub btnReassignBusinessManager_Click(sender As Object, e As EventArgs) Handles btnReassignBusinessManager.Click
        Using frmUpdateSalesman As New frmUpdateSalesman(dms.record("Vehicle"))
            frmUpdateSalesman.IsBusinessManager = True
            frmUpdateSalesman.ShowDialog()
            ' The dialog's Vehicle is stored back into the record however the dialog was closed.
            dms.record("Vehicle") = frmUpdateSalesman.Vehicle
        End Using

        UpdateData()
        Await PopulateDataAsync()
    End Sub

    Private Async Sub frmMotUpdate_Click(sender As Object, e As EventArgs) Handles frmMotUpdate.Click
        ' An empty value in field 6 skips the lookup.
        If dms.data("Vehicle", 6) = "" Then Exit Sub

        Dim Vehicle As String = Await (New MotCheck).MotSearchAsync(dms.data("Vehicle", 6))

        ' An empty search result leaves field 142 unchanged.
        If Vehicle <> "" Then
            dms.data("Vehicle", 142, 2) = Vehicle
        End If
    End Sub

#Region "Supporting sub routines"
#End Region

    Private Async Sub FrmViewVehicleStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Details tab is selected before the data loads.
        TabControlMain.SelectedTabPage = TabDetails
        Await PopulateDataAsync()
    End Sub

    Private Async Sub btnProvenenanceCheck_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProvenenanceCheck.ItemClick
        ' UpdateData runs first, so the dialog gets the record's current string value.
        UpdateData()
        Using frmVehicleProvenance As New frmVehicleProvenance(dms.record("Vehicle").StringVal)
            frmVehicleProvenance.ShowDialog()
        End Using
        Await PopulateDataAsync()
    End Sub

    Private Async Sub btnChangeSalesperson_Click(sender As Object, e As EventArgs) Handles btnChangeSalesperson.Click
        ' The Tag acts as a flag; when it is False, the handler does nothing.
        If txtSalesman.Tag = False Then Exit Sub
        Using frmUpdateSalesman As New frmUpdateSalesman(dms.record("Vehicle"))
            frmUpdateSalesman.ShowDialog()
            dms.record("Vehicle") = frmUpdateSalesman.Vehicle
        End Using
        UpdateData()
        Await PopulateDataAsync()
    End Sub
End Class
