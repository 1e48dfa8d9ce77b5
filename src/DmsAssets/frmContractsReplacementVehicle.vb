' Seeds a "Replacement" record from the "Vehicle" record, stores a chosen asset number in its
' field 8, and submits it to WIN.CONTRACTS.REPLACE.VEHICLE when the user confirms.
Imports PrideRel

Public Class frmContractsReplacementVehicle

    Public Sub New(ByVal Vehicle As DynamicArray)

        InitializeComponent()

        dms.CreateRecordOnly("Replacement")
        ' Field 1 of the replacement is seeded from field 1 of the shared "Vehicle" record.
        dms.data("Replacement", 1, 0, 0) = dms.data("Vehicle", 1, 0, 0)

    End Sub

    Private Sub frmContractsReplacementVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSelectVehicle_Click(sender As Object, e As EventArgs) Handles btnSelectVehicle.Click

        Using vehicle = New frmAssetSearch

        If vehicle.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ' Only an OK result sets field 8, so cancelling the search keeps any earlier choice.
            dms.data("Replacement", 8, 0, 0) = vehicle.AssetNo

            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1, 0, 0) = vehicle.AssetNo

            dms.CreateRecordOnly("Asset")

            ' The asset lookup takes its number from field 1 of a "tmp" record.
            dms.record("Asset") = dms.CallProg("WIN.ASSETS.GET", dms.record("tmp"))

        End If

        End Using

    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click

        dms.CreateRecordOnly("Result")

        dms.record("Result") = dms.CallProg("WIN.CONTRACTS.REPLACE.VEHICLE", dms.record("Replacement"))


        ' "0" in field 1 marks failure, with the message in field 2, and the form stays open for
        ' another try.
        If dms.data("Result", 1, 0, 0) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), vbExclamation, "Replacement Vehicle")
            Exit Sub
        End If

        Me.Close()

    End Sub

End Class
