''' <summary>
''' Builds a new "Vehicle" record for a contract and sends it to WIN.CONTRACTS.VEHICLE.ADD when the
''' user saves. The constructor puts the contract number in field 1, Load adds date, time and
''' branch, and a search copies the chosen asset's details in; Cancel closes without sending
''' anything.
''' </summary>
Public Class oldfrmContractsVehicleAdd

    Public Sub New(ByVal ContractNo As String)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The record is created here so it already exists when the Load handler writes its other
        ' fields.
        Call dms.CreateRecordOnly("Vehicle")
        Call dms.set_data("Vehicle", 1, 0, 0, ContractNo)
    End Sub

    Private Sub frmContractsVehicleAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call dms.set_data("Vehicle", 5, 0, 0, CStr(DorleVo.clsDmsData.Date()))
        Call dms.set_data("Vehicle", 6, 0, 0, CStr(DorleVo.clsDmsData.Time()))
        Call dms.set_data("Vehicle", 9, 0, 0, CStr(DorleVo.clsDmsData.Time()))
        Call dms.set_data("Vehicle", 13, 0, 0, CStr(dmsuser.BranchNo))
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim frm As New frmAssetSearch
        ' Vehicle fields change only if the search dialog returns OK.
        If frm.ShowDialog = DialogResult.OK Then
            Call dms.set_data("Vehicle", 2, 0, 0, frm.AssetNo)
            Call dms.CreateRecordOnly("Asset")
            ' The asset is looked up by sending WIN.ASSETS.GET a "tmp" record whose field 1 holds
            ' the asset number.
            Call dms.CreateRecordOnly("tmp")
            Call dms.set_data("tmp", 1, 0, 0, frm.AssetNo)
            Call dms.set_record("Asset", dms.CallProg("WIN.ASSETS.GET", dms.get_record("tmp")))
            Call dms.set_data("Vehicle", 3, 0, 0, dms.get_data("Asset", 3, 0, 0))
            Call dms.set_data("Vehicle", 4, 0, 0, dms.get_data("Asset", 172, 0, 0))
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call save()
        Me.Close()
    End Sub

    Private Sub save()
        ' Sends the Vehicle record as filled by the constructor, Load and any search, in one call.
        Call dms.CallProg("WIN.CONTRACTS.VEHICLE.ADD", dms.get_record("Vehicle"))
    End Sub
End Class
