' Edits AutoTrader stock-management settings held in two PARAMETERS records: a shared settings
' record and a branch-specific description record. Loading ties the advertiser-id control to the
' current branch and reads both records. Saving checks three required settings and only then
' writes both records and passes the settings to a server program.
Imports DevExpress.XtraEditors
Imports Navigator.Common

Public Class FrmAutoTraderStockManagementSettings

#Region "Private Functions"

    Private Sub SetBranchValueMarks()
        ' Field 1 of the settings record is indexed by branch number, so this control edits only
        ' the current branch's advertiser id.
        TxtAdvertiserId.Vmc = dmsuser.BranchNo
    End Sub

    Private Sub ReadSettings()
        dms.CreateRecord("atSettings", "PARAMETERS", "AUTOTRADER.STOCK.MANAGEMENT.API.SETTINGS", clsDmsData.ReadAction.EraseRecord)
        dms.CreateRecord("atmessage", "PARAMETERS", "AUTOTRADER.DESCRIPTION2." & dmsuser.BranchNo, clsDmsData.ReadAction.EraseRecord)

    End Sub

    Private Sub WriteSettings()
        dms.WriteRecord("atSettings")
        ' The settings record is stored first, then handed to AUTOTRADER.SETTINGS.SAVE without
        ' waiting for it to finish.
        dms.callProgAsync("AUTOTRADER.SETTINGS.SAVE", dms.Record("atSettings"))
        dms.WriteRecord("atmessage")
    End Sub

    Private Function AreAllSettingFilled() As OperationResult
        ' Starts as a failure, and the checks run in order: the first empty field's message is
        ' returned, so each save reports only one problem.
        Dim OperationResult As New OperationResult With {.Success = False}
        If dms.Data("atSettings", 1, dmsuser.BranchNo, 0).IsNullOrEmpty() Then
            OperationResult.Message = "Advertiser Id can't be empty!"
            Return OperationResult
        End If

        If dms.Data("atSettings", 2, 0, 0).IsNullOrEmpty() Then
            OperationResult.Message = "AutoTrader Base Address can't be empty!"
            Return OperationResult
        End If

        If dms.Data("atSettings", 3, 0, 0).IsNullOrEmpty() Then
            OperationResult.Message = "Auth Base Address can't be empty!"
            Return OperationResult
        End If

        OperationResult.Success = True
        Return OperationResult
    End Function

#End Region

    Private Sub FrmAutoTraderStockManagementSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetBranchValueMarks()
        ReadSettings()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim showErrorResult = AreAllSettingFilled()
        If showErrorResult.Success Then
            WriteSettings()
            XtraMessageBox.Show("AutoTrader settings saved!", "Spot on!", MessageBoxButtons.OK)
            Return
        End If
        XtraMessageBox.Show(showErrorResult.Message, "Hold on!", MessageBoxButtons.OK)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub


End Class
