' Looks up an asset, then fetches its vehicle location report and, when the history tab is
' showing, its history. A shared "tmp" record carries the call parameters: field 1 holds the asset
' number and field 2 a date set on load. Both asset pickers store the chosen number in tmp, fetch
' the asset record, then call search.
Imports Navigator.Core.Common
Imports DorleVo.clsDmsData

Public Class frmAssetLocation

    Private Sub frmAssetLocation_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        ' Field 2 of tmp is sent with every location report call, so it must be in place before
        ' any search runs.
        dms.set_data("tmp", 2, 0, 0, CStr(DorleVo.clsDmsData.Date()))
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim frmAssetSearch As New frmAssetSearch
        If frmAssetSearch.ShowDialog = DialogResult.OK Then
            dms.CreateRecordOnly("asset")
            dms.set_data("tmp", 1, 0, 0, frmAssetSearch.AssetNo)
            dms.set_record("asset", dms.CallProg("WIN.ASSETS.GET", dms.get_record("tmp")))
            search()
            DmsAddress1.GetAddress()
        End If
    End Sub

    Private Sub search()
        ' With no asset loaded, no report is requested, so changing the date field alone fetches
        ' nothing.
        If dms.get_data("asset", 1, 0, 0) = "" Then Exit Sub
        dms.set_record("result", dms.CallProg("WIN.ASSETS.VEHICLE.LOCATION.REPORT", dms.get_record("tmp")))
        If TabControl1.SelectedTabPage Is TabHistory Then populateHistory()
    End Sub

    Private Sub DmsTextBox9_DmsUpdated() Handles DmsTextBox9.DmsUpdated
        search()
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        ' Opens the picker filtered by field 3 of the current asset, and unlike the button path it
        ' does not recreate the asset record first.
        Dim frmAssetSearch As New frmAssetSearch(999, "", "", dms.get_data("asset", 3, 0, 0))
        If frmAssetSearch.ShowDialog = DialogResult.OK Then
            dms.set_data("tmp", 1, 0, 0, frmAssetSearch.AssetNo)
            dms.set_record("asset", dms.CallProg("WIN.ASSETS.GET", dms.get_record("tmp")))
            search()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        If TabControl1.SelectedTabPage Is TabHistory Then populateHistory()
    End Sub

    Private Sub populateHistory()
        ' The date is saved because tmp is recreated below, and it is put back afterwards so later
        ' location reports still receive it.
        Dim reportDate As String = dms.get_data("tmp", 2, 0, 0)
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, dms.get_data("asset", 1, 0, 0))
        rptHistory.PopulateCallAsync("WIN.ASSET.HISTORY", dms.get_record("tmp"), False)
        dms.set_data("tmp", 2, 0, 0, reportDate)
    End Sub
End Class
