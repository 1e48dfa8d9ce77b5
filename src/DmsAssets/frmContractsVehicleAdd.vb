''' <summary>
''' Builds a new "Vehicle" record for a contract and sends it to a server program. The constructor
''' creates the record and stores the contract number in field 1. Loading the form stamps the date,
''' the time and the user's branch. An asset search fills fields 2 to 4, and saving sends the
''' record, then closes with OK.
''' </summary>
Public Class frmContractsVehicleAdd

    Sub New(ContractNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        dms.CreateRecordOnly("Vehicle")
        dms.data("Vehicle", 1) = ContractNo
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        dms.data("Vehicle", 5) = CStr(DorleVo.clsDmsData.Date())
        dms.data("Vehicle", 6) = CStr(DorleVo.clsDmsData.Time())
        ' Fields 6 and 9 both take the current time.
        dms.data("Vehicle", 9) = CStr(DorleVo.clsDmsData.Time())
        dms.data("Vehicle", 13) = CStr(dmsuser.BranchNo)

    End Sub
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click

        Dim x As New frmAssetSearch

        If x.ShowDialog() = Windows.Forms.DialogResult.OK Then

            dms.data("Vehicle", 2) = x.AssetNo

            dms.CreateRecordOnly("Asset")
            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1) = x.AssetNo

            ' The asset number goes in through the scratch "tmp" record. The returned record
            ' replaces "Asset", and its fields 3 and 172 become Vehicle fields 3 and 4.
            dms.record("Asset") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))

            dms.data("Vehicle", 3) = dms.data("Asset", 3)
            dms.data("Vehicle", 4) = dms.data("Asset", 172)

        End If

    End Sub
    Private Sub btncancel_Click(sender As System.Object, e As System.EventArgs) Handles btncancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        ' The record is sent before DialogResult is set, so callers see OK only after the call
        ' returns.
        save()

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub
    Private Sub save()

        dms.CallProg("WIN.CONTRACTS.VEHICLE.ADD", dms.record("Vehicle"))

    End Sub
End Class
