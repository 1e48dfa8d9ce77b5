' Event handlers for an enquiry manager parameters form, covering appraisal feature and condition
' lines, default follow-up types, and CIS, recommendation and follow-up settings. Most handlers
' fill a scratch record field by field with dms.set_data, pass it to a named back-end program,
' then repopulate the affected grid. The follow-up type handlers share the "type" record: field 1
' holds the action code set by New ("1"), row selection ("2") or Delete ("3"), and fields 2 to 4
' hold the row's values. Row clicks turn zero-based grid rows into one-based line numbers, which
' the matching delete buttons then send.
Imports DevExpress.XtraEditors
Imports DorleVo

Partial Public Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Field 1 names the table by appending the current vehicle type, so type "CAR" gives
    ''' "APPRAISAL.FEATURE.LIST.CAR". Field 2 is the one-based line to remove, and the tables are
    ''' reloaded afterwards so the grid reflects the deletion.
    ''' </summary>
    Private Sub btnAppraisalFeatureDelete_Click(sender As Object, e As EventArgs) Handles btnAppraisalFeatureDelete.Click
        Try
            dms.CreateRecordOnly("tmp")

            dms.set_data("tmp", 1, 0, 0, "APPRAISAL.FEATURE.LIST." & dms.get_data("AppraisalVehicleType"))
            dms.set_data("tmp", 2, 0, 0, _appraisalFeatureNo)
            dms.CallProg("WIN.APPRAISAL.SETUP.TABLE.DELETE.LINE", dms.record("tmp"))
            PopulateAppraisalTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnAppraisalFeatureDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptAppraisalExterior_RowClicked(rowno As Integer) Handles rptAppraisalExterior.RowClicked
        Try
            _appraisalConditionNo = rowno + 1
            btnAppraisalConditionDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.rptAppraisalExterior_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAppraisalConditionDelete_Click(sender As Object, e As EventArgs) Handles btnAppraisalConditionDelete.Click
        Try
            dms.CreateRecordOnly("tmp")

            dms.set_data("tmp", 1, 0, 0, "APPRAISAL.CONDITION.LIST." & dms.get_data("AppraisalVehicleType"))
            dms.set_data("tmp", 2, 0, 0, _appraisalConditionNo)
            dms.CallProg("WIN.APPRAISAL.SETUP.TABLE.DELETE.LINE", dms.record("tmp"))
            PopulateAppraisalTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnAppraisalConditionDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the vehicle type changes the table names built from AppraisalVehicleType, so the
    ''' appraisal grids are reloaded to match.
    ''' </summary>
    Private Sub QualaVelType1_DmsChanged() Handles QualaVelType1.DmsChanged
        Try
            PopulateAppraisalTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.QualaVelType1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            txtDays.Enabled = True
            txtDescription.Enabled = True
            btnSave.Enabled = True

            ' Action code "1" marks a new entry, and clearing fields 2 to 4 drops values left over
            ' from a previously selected row.
            dms.set_data("type", 1, 0, 0, "1")
            dms.set_data("type", 2, 0, 0, "")
            dms.set_data("type", 3, 0, 0, "")
            dms.set_data("type", 4, 0, 0, "")
        Catch ex As Exception
            WriteDiagnostics("frmSalesDefaultFollowDates_btnNew_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Fields 2 to 4 still hold the values loaded by row selection, so only the action code
            ' is changed before the record is sent.
            dms.set_data("type", 1, 0, 0, "3")

            dms.CallProg("WIN.SALES.FOLLOW.UP.LOOKUP.DEFAULT", dms.get_record("type"))

            ' Clearing the record and disabling the editors afterwards means a later Save cannot
            ' resend the deleted row without a fresh New or row selection.
            dms.set_data("type", 1, 0, 0, "")
            dms.set_data("type", 2, 0, 0, "")
            dms.set_data("type", 3, 0, 0, "")
            dms.set_data("type", 4, 0, 0, "")

            btnDelete.Enabled = False
            btnSave.Enabled = False
            txtDays.Enabled = False
            txtDescription.Enabled = False

            ' PopulateTypes is an Async Sub, so the grid reload finishes after this handler
            ' returns rather than before it.
            PopulateTypes()
        Catch ex As Exception
            WriteDiagnostics("frmSalesDefaultFollowDates_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Save sends whatever action code field 1 currently holds, "1" after New or "2" after
            ' a row selection, along with fields 2 to 4.
            dms.CallProg("WIN.SALES.FOLLOW.UP.LOOKUP.DEFAULT", dms.get_record("type"))
            dms.set_data("type", 1, 0, 0, "")
            dms.set_data("type", 2, 0, 0, "")
            dms.set_data("type", 3, 0, 0, "")
            dms.set_data("type", 4, 0, 0, "")

            btnDelete.Enabled = False
            btnSave.Enabled = False
            txtDays.Enabled = False
            txtDescription.Enabled = False


            PopulateTypes()
        Catch ex As Exception
            WriteDiagnostics("frmSalesDefaultFollowDates_btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptSelectFollowUpType_RowSelected(RowNo As Integer) Handles rptSelectFollowUpType.RowSelected
        Try
            dms.set_data("type", 1, 0, 0, "2")
            ' The grid's columns map to the record out of order: column 1 goes to field 2, column
            ' 2 to field 3, and column 0 to field 4.
            dms.set_data("type", 2, 0, 0, rptSelectFollowUpType(RowNo, 1))
            dms.set_data("type", 3, 0, 0, rptSelectFollowUpType(RowNo, 2))
            dms.set_data("type", 4, 0, 0, rptSelectFollowUpType(RowNo, 0))

            txtDays.Enabled = True
            txtDescription.Enabled = True

            btnDelete.Enabled = True
            btnSave.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmSalesDefaultFollowDates_rptSelectFollowUpType_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub BtnSaveCSI_Click(sender As Object, e As EventArgs) Handles BtnSaveCSI.Click
        Try
            ' Awaiting the save means the success message appears only after the back-end call
            ' completes. A failure skips the message and is logged instead.
            Await SaveCisSettings()
            clsDmsData.DmsMsgbox("CIS settings saved successfully!")
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.BtnSaveCSI_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnSaveCloseRec_Click(sender As Object, e As EventArgs) Handles btnSaveClose.Click
        ' Unlike the CIS save, this is not wrapped in Try, so an exception from the save
        ' propagates and the message is not shown.
        SaveRecommendationSettings()
        clsDmsData.DmsMsgbox("Recommendation settings saved successfully!")
    End Sub

    Private Sub BtnAddWarranty_Click(sender As Object, e As EventArgs) Handles btnAddWarranty.Click
        AddRecommendationWarranty()
        PopulateRecommendationWarranties()
    End Sub

    Private Sub BtnDeleteWarranty_Click(sender As Object, e As EventArgs) Handles btnDeleteWarranty.Click
        DeleteRecommendationWarranty()
        PopulateRecommendationWarranties()
    End Sub

    Private Sub BtnAddBreakdown_Click(sender As Object, e As EventArgs) Handles btnAddBreakdown.Click
        AddRecommendationBreakdown()
        PopulateRecommendationBreakdowns()
    End Sub

    Private Sub BtnDeleteBreakdown_Click(sender As Object, e As EventArgs) Handles btnDeleteBreakdown.Click
        DeleteRecommendationBreakdown()
        PopulateRecommendationBreakdowns()
    End Sub

    Private Sub RptWarrantyTypes_RowClicked(rowno As Integer) Handles rptWarrantyTypes.RowClicked

        ' Converts the zero-based row to a one-based line for DeleteRecommendationWarranty and
        ' enables deletion only once a line is chosen.
        _selectedWarranty = rowno + 1
        btnDeleteWarranty.Enabled = True

    End Sub

    Private Sub RptBreakdownTypes_RowClicked(rowno As Integer) Handles rptBreakdownTypes.RowClicked

        _selectedBreakdown = rowno + 1
        btnDeleteBreakdown.Enabled = True

    End Sub

    Private Sub RptWarrantyTypes_RowSelected(rowNo As Integer) Handles rptWarrantyTypes.RowSelected
        ' A negative row number means no data row was selected, so nothing is edited.
        If rowNo < 0 Then Exit Sub
        Call EditRecommendationWarranty(rowNo + 1)
        PopulateRecommendationWarranties()
    End Sub

    Private Sub RptBreakdownTypes_RowSelected(rowNo As Integer) Handles rptBreakdownTypes.RowSelected
        If rowNo < 0 Then Exit Sub
        Call EditRecommendationBreakdown(rowNo + 1)
        PopulateRecommendationBreakdowns()
    End Sub

    Private Sub BtnSaveOtherFollowUpSettings_Click(sender As Object, e As EventArgs) Handles BtnSaveOtherFollowUpSettings.Click
        SaveFollowUpSettings()
        XtraMessageBox.Show("Follow up settings saved!", "Awesome!", MessageBoxButtons.OK)
    End Sub

    Private Async Sub LoadCisSettings()
        dms.CreateRecordOnly("CISSettings")
        ' As an Async Sub this cannot be awaited, so the CISSettings record is replaced only when
        ' the back-end call later completes.
        dms.record("CISSettings") = Await dms.CallProgAsync("WIN.SALES.CIS.SETTINGS.GET", dms.record("CISSettings"))

    End Sub

    ''' <summary>
    ''' It returns a Task, so the caller can await it before its next statement runs after the
    ''' back-end call finishes.
    ''' </summary>
    Private Async Function SaveCisSettings() As Task

        ' Field 1 carries the branch. Each checked box then fills one field from 2 upward with
        ' four subfields, so three checked boxes fill fields 2, 3 and 4.
        dms.CreateRecordOnly("ToSaveCisSettings")
        dms.set_data("ToSaveCisSettings", 1, 0, 0, CStr(dmsuser.BranchNo))

        ' All descendants of the CIS tab are searched, and only checked DmsCheckBox controls are
        ' kept, so unchecked settings are simply absent from the saved record.
        Dim collection = GetAllChildren(tabCIS).OfType(Of DmsCheckBox).Where(Function(ctrl) ctrl.Checked).[Select](Function(ctrl) ctrl)

        Dim i As Integer = 2

        For Each ctrl As DmsCheckBox In collection
            dms.set_data("ToSaveCisSettings", i, 1, 0, CStr(ctrl.Amc))
            dms.set_data("ToSaveCisSettings", i, 2, 0, CStr(ctrl.Vmc))
            dms.set_data("ToSaveCisSettings", i, 3, 0, CStr(ctrl.Svmc))
            ' Spaces are stripped from the caption, so a caption of "Air Con" is sent as "AirCon".
            dms.set_data("ToSaveCisSettings", i, 4, 0, ctrl.Text.Replace(" ", ""))
            i += 1
        Next

        Await dms.CallProgAsync("WIN.SALES.CIS.SETTINGS.SET", dms.record("ToSaveCisSettings"))

    End Function

    Private Async Function LoadRecommendationSettings() As Task

        dms.CreateRecordOnly("settings")

        ' The returned record replaces "settings" wholesale. Callers must await this before
        ' reading the record.
        dms.record("settings") = Await dms.CallProgAsync("WIN.SALES.RECOMMENDATION.SETTINGS.GET", dms.record("settings"))

    End Function

    Private Async Sub frmMaintEnqManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The notes profile is per branch, so branch 5 gives "STANDARD.NOTES.5".
            tblQuotationNotes.ProfileId = "STANDARD.NOTES." & CStr(dmsuser.BranchNo)

            dms.createrecord("UserDefined", "PARAMETERS", "WIN.ENQUIRY.MANAGER.USER.DEFINED")
            PopulateTables()
            PopulateTypes()

            ' Awaited inside the Try, so a failure while loading follow-up settings is logged
            ' rather than escaping the Load handler.
            Await LoadFollowUpSettings()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.frmMaintEnqManager_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub PopulateTypes()
        Try

            dms.CreateRecordOnly("tmp")
            ' Follow-up types are fetched for the user's branch, which is passed in field 1.
            dms.set_data("tmp", 1, 0, 0, CStr(dmsuser.BranchNo))

            Await rptSelectFollowUpType.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.FOLLOW.UP.TYPES", dms.record("tmp"), False)

            ' Auto width is applied only after the awaited population completes, so it acts on the
            ' loaded columns.
            rptSelectFollowUpType.GridView1.OptionsView.ColumnAutoWidth = True

        Catch ex As Exception
            WriteDiagnostics("frmSalesDefaultFollowDates_populateTypes - Error: " & ex.Message)
        End Try
    End Sub

End Class
