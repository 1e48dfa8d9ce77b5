' Loads settings data for a tab only when that tab is selected, through the shared dms record
' store. Selecting a tab goes through the page-changed handler, which calls that tab's loader. The
' appraisal loader writes a lookup key into the scratch record "tmp" and passes it to a server
' call that fills each appraisal grid. Errors are written to diagnostics rather than raised.
Imports DevExpress.XtraEditors
Imports CsvHelper
Imports JalriTo
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common
Imports DevExpress.XtraBars

Partial Public Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    ' Load the FollowUpSettings document
    Private Async Function LoadFollowUpSettings() As Task
        ' The record read under the "followUpSettings" name can then be reached through dms by
        ' that name.
        Await dms.ReadRecordAsync("followUpSettings", "PARAMETERS", "SALES360.FOLLOW.UP.SETTINGS")
    End Function

    ' Load the appraisal tables
    Private Async Sub PopulateAppraisalTables()
        Try
            ' Populate Exterior and features tables
            dms.CreateRecordOnly("tmp")
            ' For a vehicle type of CAR, the key becomes "APPRAISAL.FEATURE.LIST.CAR".
            dms.data("tmp", 1, 0, 0) = "APPRAISAL.FEATURE.LIST." & dms.data("AppraisalVehicleType", 1, 0, 0)
            Await rptAppraisalFeatures.PopulateCallAsync("WIN.APPRAISAL.SETUP.TABLE.GET", dms.record("tmp"), False)
            ' The first call is awaited before "tmp" is overwritten, so each grid gets its own
            ' key.
            dms.data("tmp", 1, 0, 0) = "APPRAISAL.BODY.CONDITION." & dms.data("AppraisalVehicleType", 1, 0, 0)
            Await rptAppraisalExterior.PopulateCallAsync("WIN.APPRAISAL.SETUP.TABLE.GET", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.PopulateAppraisalTables - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ' Respond to changes in tab page
    Private Async Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            Select Case TabControl1.SelectedTabPage.Name
                Case tabAppraisal.Name
                    ' Not awaited, so this handler goes on at once, and failures are logged inside
                    ' PopulateAppraisalTables.
                    PopulateAppraisalTables()
                Case tabCIS.Name
                    LoadCisSettings()
                Case tabRecommended.Name
                    ' Awaited so the settings are loaded before the warranty and breakdown lists
                    ' are filled.
                    Await LoadRecommendationSettings()
                    PopulateRecommendationWarranties()
                    PopulateRecommendationBreakdowns()
            End Select
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
