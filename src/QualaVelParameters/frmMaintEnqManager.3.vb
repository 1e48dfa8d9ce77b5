' Maintains enquiry-manager settings held in named in-memory dms records: recommendation
' warranties and breakdowns in "settings", user-defined enquiry fields in "UserDefined", follow-up
' settings, and appraisal feature and condition tables. Each add or edit handler opens a dialog,
' loads its result into the scratch record "tmp", then copies the four values to one shared
' position across several parallel attributes of "settings" or "UserDefined". Each delete removes
' that same position from every attribute, which keeps rows aligned by index. The populate methods
' draw these attributes into grids. Local edits reach the server only when a save method writes
' the record or calls the host program.
Partial Public Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    Private Sub SaveRecommendationSettings()
        ' Sends the whole local settings record to the server program in one call; the warranty
        ' and breakdown add, edit and delete methods change only the local record until this runs.
        dms.CallProg("WIN.SALES.RECOMMENDATION.SETTINGS.SET", dms.Record("settings"))
    End Sub
    ''' <summary>
    ''' Appends one warranty at a new position. For example, with 3 descriptions already in
    ''' attribute 2, num is 4 and the new values go to position 4 of attributes 2, 3, 4 and 8.
    ''' </summary>
    Private Sub AddRecommendationWarranty()
        Using frmSalesRecommendationAddWarranty = New FrmSalesRecommendationAddWarranty
            frmSalesRecommendationAddWarranty.ShowDialog()
            If frmSalesRecommendationAddWarranty.DialogResult = DialogResult.OK Then
                ' The dialog result goes into "tmp" so it can be read by position: tmp attributes
                ' 1 to 4 map to settings attributes 2, 3, 4 and 8.
                dms.CreateRecordOnly("tmp")
                dms.Record("tmp") = frmSalesRecommendationAddWarranty.WarrantyData
                ' Only attribute 2 is counted, so the new row is aligned to the description list.
                Dim num As Integer = dms.Dcount("settings", 2) + 1
                dms.Data("settings", 2, num) = dms.Data("tmp", 1)
                dms.Data("settings", 3, num) = dms.Data("tmp", 2)
                dms.Data("settings", 4, num) = dms.Data("tmp", 3)
                dms.Data("settings", 8, num) = dms.Data("tmp", 4)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Removes position _selectedWarranty from all four attributes together, so later rows shift up
    ''' as one and stay aligned. The button is then disabled because the stored position no longer
    ''' refers to the deleted row.
    ''' </summary>
    Private Sub DeleteRecommendationWarranty()
        dms.Delete("settings", 2, _selectedWarranty)
        dms.Delete("settings", 3, _selectedWarranty)
        dms.Delete("settings", 4, _selectedWarranty)
        dms.Delete("settings", 8, _selectedWarranty)
        btnDeleteWarranty.Enabled = False
    End Sub
    ''' <summary>
    ''' amc is the position being edited. The current values are passed into the dialog, and
    ''' attributes 3, 4 and 8 go through CInt, so a non-numeric stored value throws before the
    ''' dialog opens.
    ''' </summary>
    Private Sub EditRecommendationWarranty(ByVal amc As Integer)
        Using frmSalesRecommendationAddWarranty = New FrmSalesRecommendationAddWarranty((dms.Data("settings", 2, amc)), CInt(dms.Data("settings", 3, amc)), CInt(dms.Data("settings", 4, amc)), CInt(dms.Data("settings", 8, amc)))
            frmSalesRecommendationAddWarranty.ShowDialog()
            If frmSalesRecommendationAddWarranty.DialogResult = DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.Record("tmp") = frmSalesRecommendationAddWarranty.WarrantyData
                dms.Data("settings", 2, amc) = dms.Data("tmp", 1)
                dms.Data("settings", 3, amc) = dms.Data("tmp", 2)
                dms.Data("settings", 4, amc) = dms.Data("tmp", 3)
                dms.Data("settings", 8, amc) = dms.Data("tmp", 4)
            End If
        End Using
    End Sub
    Private Sub PopulateRecommendationWarranties()
        ' The arrays pair by index: attribute 2 becomes Description, 3 becomes Max Month, 4
        ' becomes Max Mileage, and 8 becomes Max Claim Amount. The third array holds one string
        ' per column.
        rptWarrantyTypes.PopulateToDynArray(dms.Record("settings"), {2, 3, 4, 8}, {"Description", "Max Month", "Max Mileage", "Max Claim Amount"}, {"100", "100", "100", "TM10"})
    End Sub
    ''' <summary>
    ''' Follows the warranty pattern but uses attributes 5, 6, 12 and 13, with the new position
    ''' counted from attribute 5.
    ''' </summary>
    Private Sub AddRecommendationBreakdown()
        Using frmSalesRecommendationAddBreakdown = New FrmSalesRecommendationAddBreakdown()
            frmSalesRecommendationAddBreakdown.ShowDialog()
            If frmSalesRecommendationAddBreakdown.DialogResult = DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.Record("tmp") = frmSalesRecommendationAddBreakdown.BreakdownData
                Dim num As Integer = dms.Dcount("settings",5) + 1
                dms.Data("settings",5,num) = dms.Data("tmp",1)
                dms.Data("settings",6,num) = dms.Data("tmp",2)
                dms.Data("settings",12,num) = dms.Data("tmp",3)
                dms.Data("settings",13,num) = dms.Data("tmp",4)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Clears one position from each of the four breakdown attributes so they stay aligned, then
    ''' disables the button.
    ''' </summary>
    Private Sub DeleteRecommendationBreakdown()
        dms.Delete("settings",5,_selectedBreakdown)
        dms.Delete("settings",6,_selectedBreakdown)
        dms.Delete("settings",12,_selectedBreakdown)
        dms.Delete("settings",13,_selectedBreakdown)
        btnDeleteBreakdown.Enabled = False
    End Sub
    Private Sub EditRecommendationBreakdown(ByVal amc As Integer)
        ' Only attribute 6 is converted with CInt; attributes 12 and 13 are passed as they are
        ' stored.
        Using frmSalesRecommendationAddBreakdown2 = New FrmSalesRecommendationAddBreakdown((dms.Data("settings",5,amc)),CInt(dms.Data("settings",6,amc)),(dms.Data("settings",12,amc)),(dms.Data("settings",13,amc)))
            frmSalesRecommendationAddBreakdown2.ShowDialog()
            If frmSalesRecommendationAddBreakdown2.DialogResult = DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.Record("tmp") = frmSalesRecommendationAddBreakdown2.BreakdownData
                dms.Data("settings",5,amc) = dms.Data("tmp",1)
                dms.Data("settings",6,amc) = dms.Data("tmp",2)
                dms.Data("settings",12,amc) = dms.Data("tmp",3)
                dms.Data("settings",13,amc) = dms.Data("tmp",4)
            End If
        End Using
    End Sub
    Private Sub PopulateRecommendationBreakdowns()
        rptBreakdownTypes.PopulateToDynArray(dms.Record("settings"), {5,6,12,13}, {"Description", "Max Month", "Price", "Cost"}, {"100","100","TM10","TM10"})
    End Sub
    Private Sub DmsProfileUpdate1_ItemSelected(Offset As String) Handles DmsProfileUpdate1.ItemSelected
        Try
            ' The selected offset chooses the second profile. For example, offset "3" gives
            ' profile "ENQUIRY.SUB.SOURCE.3". Failures are logged, not rethrown.
            DmsProfileUpdate2.ProfileId = ("ENQUIRY.SUB.SOURCE." & Offset)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.DmsProfileUpdate1_ItemSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub SaveFollowUpSettings()
        ' Writes the follow-up settings record exactly as it is held locally.
        dms.WriteRecord("followUpSettings")
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch with one row for each value in attribute 1 of "UserDefined".
    ''' </summary>
    Private Sub PopulateTables()
        Try
            Dim num As Integer = dms.Dcount("UserDefined",1)
            Dim data As String = String.Empty
            With tableEnquiryUserDefined
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Field Name"
                .ColWidth(1) = 120
                .ColHeaderDesc(2) = "Type"
                .ColWidth(2) = 120
                .ColHeaderDesc(3) = "Group"
                .ColWidth(3) = 120
                .ColHeaderDesc(4) = "# on Group"
                .ColWidth(4) = 50
                .ColJustification(4) = HorizontalAlignment.Right
                For i As Integer = 1 To num
                    ' Resetting here means an unrecognised type code shows a blank Type instead of
                    ' the previous row's label.
                    data = ""
                    ' Maps the single-letter code in attribute 2 to its display label; codes not
                    ' listed fall through with no label.
                    Select Case dms.Data("UserDefined",2,i)
                        Case "S"
                            data = "Text"
                        Case "N"
                            data = "Numeric"
                        Case "M"
                            data = "Currency"
                        Case "D"
                            data = "Date"
                        Case "T"
                            data = "Time"
                        Case "B"
                            data = "Check Box"
                        Case "L"
                            data = "Lookup"
                    End Select
                    ' The row columns are name (attribute 1), type label, group (attribute 5) and
                    ' number (attribute 4, read as numeric).
                    .AddRow(New String() {dms.Data("UserDefined",1,i),data,dms.Data("UserDefined",5,i),CStr(dms.Datanumeric("UserDefined",4,i))}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.PopulateTables - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnSaveUserDefined_Click(sender As Object, e As EventArgs) Handles btnSaveUserDefined.Click
        Try
            dms.WriteRecord("UserDefined")
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnSaveUserDefined_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnAddUserDefined_Click(sender As Object, e As EventArgs) Handles btnAddUserDefined.Click
        Try
            Dim myForm As New frmAddUserDefinedField
            If myForm.ShowDialog = DialogResult.OK Then
                ' Appends at count plus one. For example, with 5 fields the new field gets fieldNo
                ' 6 in every attribute.
                Dim fieldNo As Integer = dms.Dcount("UserDefined",1) + 1
                ' The position is given to the form's FieldNo after the dialog closes, and that
                ' property is then stored in attribute 4.
                myForm.FieldNo = CStr(fieldNo)
                dms.Data("UserDefined",1,fieldNo) = myForm.FieldName
                dms.Data("UserDefined",2,fieldNo) = myForm.DataType
                dms.Data("UserDefined",4,fieldNo) = myForm.FieldNo
                dms.Data("UserDefined",5,fieldNo) = myForm.Group
                dms.Data("UserDefined",3,fieldNo) = myForm.LookUpName
            End If
            ' The form is not in a Using block, so it is disposed explicitly, and two forced
            ' collection passes follow. The grid is refreshed whether or not the dialog returned
            ' OK.
            myForm.Dispose()
            myForm = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            PopulateTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnAddUserDefined_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAppraisalFeatureAdd_Click(sender As Object, e As EventArgs) Handles btnAppraisalFeatureAdd.Click
        Try
            dms.CreateRecordOnly("tmp")
            ' The table name is built from the current appraisal vehicle type. For example, type
            ' "VAN" gives "APPRAISAL.FEATURE.LIST.VAN".
            dms.Data("tmp",1) = "APPRAISAL.FEATURE.LIST." & dms.Data("AppraisalVehicleType",1)
            dms.Data("tmp",2) = dms.InputBox("New Feature", "Add Feature")
            ' Blank or whitespace-only input exits early, so the server is not called and the grid
            ' is not refreshed.
            If String.IsNullOrWhiteSpace(dms.Data("tmp",2)) Then Exit Sub
            dms.CallProg("WIN.APPRAISAL.SETUP.TABLE.ADDLINE", dms.Record("tmp"))
            PopulateAppraisalTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnAppraisalFeatureAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAppraisalConditionAdd_Click(sender As Object, e As EventArgs) Handles btnAppraisalConditionAdd.Click
        Try
            dms.CreateRecordOnly("tmp")
            ' The same request shape as the feature add, aimed at the body condition table for the
            ' current vehicle type.
            dms.Data("tmp",1) = "APPRAISAL.BODY.CONDITION." & dms.Data("AppraisalVehicleType",1)
            dms.Data("tmp",2) = dms.InputBox("New Condition", "Add Condition")
            If String.IsNullOrWhiteSpace(dms.Data("tmp",2)) Then Exit Sub
            ' The server program appends the line, then the appraisal grids are reloaded so the
            ' new entry appears.
            dms.CallProg("WIN.APPRAISAL.SETUP.TABLE.ADDLINE", dms.Record("tmp"))
            PopulateAppraisalTables()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.btnAppraisalConditionAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptAppraisalFeatures_RowClicked(rowno As Integer) Handles rptAppraisalFeatures.RowClicked
        Try
            ' Adds one to the clicked row number to get the stored feature number, so row 0
            ' becomes feature 1. The delete button is then enabled for that feature.
            _appraisalFeatureNo = rowno + 1
            btnAppraisalFeatureDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintEnqManager.rptAppraisalFeatures_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

End Class
