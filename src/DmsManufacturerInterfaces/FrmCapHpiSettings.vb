' Opens the "CAP.CREDENTIALS" entry from PARAMETERS as the record "capSettings" when the form
' loads, writes it back under that name on Save, then closes.
Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen


Public Class FrmCapHpiSettings

    Private Sub ReadVehicleSpecSettings()
        dms.createrecord("capSettings", "PARAMETERS", "CAP.CREDENTIALS", DorleVo.clsDmsData.ReadAction.NoCase)
    End Sub

    Private Sub WriteVehicleSpecSettings()
        ' The name must match the one used in ReadVehicleSpecSettings.
        dms.WriteRecord("capSettings")
    End Sub

    Private Sub FrmCapHpiSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadVehicleSpecSettings()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        WriteVehicleSpecSettings()
        DevExpress.XtraEditors.XtraMessageBox.Show("Cap Hpi settings saved!", "Spot on!", MessageBoxButtons.OK)
        Me.Close()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closes without calling WriteVehicleSpecSettings.
        Me.Close()
    End Sub


End Class
