' Maintains a staff member's record on this form: purchase order levels and authorisers, links to
' the Garsatro user forms, teams, and the technician details with absences and skills. Each
' handler edits fields of named records held by dms, and then calls a populate routine that
' rebuilds the affected grid from those records. The grids keep a hidden column holding a code or
' an original value position, which the row handlers read back. LoadTech must run first: it sets
' TechsId, and LoadData, save and the delete handlers all work from it.
Imports DorleVo
Imports DevExpress.XtraBars
Imports DmsObjects
Imports Navigator.Core.Common

Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Rebuilds both purchase order grids from the Staff record: field 55 holds level codes and
    ''' field 56 holds authoriser codes. Each code's description is looked up in field 1 of the
    ''' matching table record. The lookup records are created on every call.
    ''' </summary>
    Private Sub populatePO()
        Try
            dms.createrecord("POLevels", "PROFILE.TABLES", "PURCHASE.ORDER.LEVELS")
            dms.createrecord("POAuthorisers", "PROFILE.TABLES", "PURCHASE.ORDER.AUTHORISERS")

            Dim cnt As Integer
            With tblExpenseLevels
                .ClearTable()
                .Cols = 2
                ' The zero-width column keeps the raw code on each row, so only the description is
                ' visible.
                .ColWidth(1) = 0
                .ColHeaderDesc(1) = "Line"
                .ColWidth(2) = 100
                .ColHeaderDesc(2) = "Description"
                .resizeTable()
                For cnt = 1 To dms.Dcount("Staff", 55)
                    ' The code is read as a number to index the description list. For example, a
                    ' code of 3 shows the third value of POLevels field 1.
                    .AddRow({dms.data("Staff", 55, cnt), dms.data("PoLevels", 1, dms.datanumeric("Staff", 55, cnt))})
                Next
            End With

            With tblAuthorisationLevels
                .ClearTable()
                .Cols = 2
                .ColWidth(1) = 0
                .ColHeaderDesc(1) = "Line"
                .ColWidth(2) = 100
                .ColHeaderDesc(2) = "Description"
                .resizeTable()
                For cnt = 1 To dms.Dcount("Staff", 56)
                    .AddRow({dms.data("Staff", 56, cnt), dms.data("PoAuthorisers", 1, dms.datanumeric("Staff", 56, cnt))})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_populatePO - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnAddExpenseOrderLevel_Click(sender As System.Object, e As System.EventArgs) Handles btnAddExpenseOrderLevel.Click
        Try
            ' Writes the code picked in the table selector into field 55 at index -1. The grid is
            ' then rebuilt so it shows the changed list.
            dms.data("Staff", 55, -1) = dms.PopupTableSelector("Purchase Order Level", "PURCHASE.ORDER.LEVELS")
            populatePO()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnAddExpenseOrderLevel_Click - Error: " + ex.Message)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnAddAutorisationLevel.Click
        ' Does the same as the expense level button, but for authorisers in field 56.
        dms.data("Staff", 56, -1) = dms.PopupTableSelector("Purchase Order Authorisation", "PURCHASE.ORDER.AUTHORISERS")
        populatePO()
    End Sub

    Private Sub tblExpenseLevels_RowSelected(ByVal RowNo As Integer) Handles tblExpenseLevels.RowSelected
        Try
            ' Removes the value at the selected row's position. Grid rows are added in the same
            ' order as field 55's values, so the row number matches the value index.
            dms.Delete("Staff", 55, RowNo)
            populatePO()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tblExpenseLevels_RowSelected - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub tblAuthorisationLevels_RowSelected(ByVal RowNo As Integer) Handles tblAuthorisationLevels.RowSelected
        Try
            dms.Delete("Staff", 56, RowNo)
            populatePO()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tblAuthorisationLevels_RowSelected - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnAttachGarsatro_Click(sender As System.Object, e As System.EventArgs) Handles btnAttachGarsatro.Click
        Try
            Dim GarsatroForm As New DmsManufacturerInterfaces.frmGarsatroAttachUser
            If GarsatroForm.ShowDialog = DialogResult.OK Then
                ' The linked staff number is stored at the position of the current user's branch
                ' in field 57, so each branch position holds its own value.
                dms.data("Staff", 57, dmsuser.BranchNo) = GarsatroForm.staffno
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnAttachGarsatro_Click - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnCreateGarsatro_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateGarsatro.Click
        Try
            ' The add-user form receives the staff name from Staff field 1 and this form's staff
            ' number.
            Dim GarsatroForm As New DmsManufacturerInterfaces.frmGarsatroAddUser(dms.data("Staff", 1), _StaffNo)
            If GarsatroForm.ShowDialog = DialogResult.OK Then
                dms.data("Staff", 57, dmsuser.BranchNo) = GarsatroForm.garsaTroStaffNo

            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnCreateGarsatro_Click - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnTechSetup_Click(sender As System.Object, e As System.EventArgs) Handles btnTechSetup.Click
        Try
            ' Writes the Staff record before the technician form opens, so that form works from
            ' the stored state rather than unsaved edits.
            dms.WriteRecord("Staff")
            Dim tech As New PrilaTec.frmUpdateTechnician(_StaffNo, True)
            tech.ShowDialog()

        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnTechSetup_Click - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnNewStaffRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewStaffRecord.ItemClick
        Try
            dms.createrecord("StaffList", "PROFILE.TABLES", "6")
            ' Takes the next number after the current count. With 41 entries in StaffList, the new
            ' staff member gets number 42.
            dms.data("StaffNo") = dms.Dcount("StaffList") + 1
            _StaffNo = dms.data("StaffNo")
            dms.createrecord("Staff", "STAFF", _StaffNo)

            dms.data("Staff", 1) = "New Staff Member"
            ' Starts the record with a placeholder name, today's date in the first value of field
            ' 14, and today's date in field 15.
            dms.data("Staff", 14, 1) = clsDmsData.Date
            dms.data("Staff", 15) = clsDmsData.Date
            btnLoadSave.Text = "Save"


            ' Loads the technician side for the new number. isItNew is set afterwards, so it stays
            ' False if LoadTech throws.
            LoadTech()
            isItNew = True

        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnNewStaffRecord_ItemClick - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnListStaff_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnListStaff.ItemClick
        Try
            Dim listFrm As New frmStaffReport(False, False)
            listFrm.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnListStaff_ItemClick - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub LoadTech()
        Try
            dms.RefreshControls()
            dms.createrecord("ClosedPeriod", "PARAMETERS", "WORKS.CLOSED.PERIOD")
            dms.CreateRecordOnly("TechsId")
            ' LoadData reads TechsId, so it must be set here before the call.
            dms.data("TechsId") = _StaffNo
            LoadData()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_LoadTech() - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub LoadData()
        Try
            ' With no technician id there is nothing to load, and the save and delete buttons keep
            ' their current state.
            If dms.data("TechsId") = "" Then
                Exit Sub
            End If
            dms.createrecord("Technician", "TECHNICIANS", dms.data("TechsId"))
            If dms.data("Technician") = "" Then
                ' If no Technician record exists for the id, the cache is cleared and the Staff
                ' record is refetched. If that is empty as well, the method stops before enabling
                ' save and delete.
                clearcache() 'forcing update of cache
                dms.createrecord("Staff", "STAFF", dms.data("TechsId"))
                If dms.data("Staff") = "" Then
                    Exit Sub
                End If
            End If
            btnSave.Enabled = True
            btnDelete.Enabled = True
            Me.AcceptButton = btnSave

            PopulateHolidays()
            PopulateSkills()
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_LoadData - Error: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Returns True whenever the Technician record holds any content, for example between LoadData
    ''' and a save or delete.
    ''' </summary>
    Public ReadOnly Property requiresSaving As Boolean
        Get
            If dms.data("Technician") <> "" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property


    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        save()
    End Sub

    Public Sub save()
        Try

            dms.PleaseWait("Saving Technician")
            ' Copies the technician id into field 100 so the server program receives the key
            ' inside the record it updates.
            dms.data("Technician", 100) = dms.data("TechsId")

            dms.CallProg("WIN.WORKS.TECHNICIAN.UPDATE", dms.record("Technician"))
            ' Clears both records and disables the buttons, so that neither button acts on a
            ' record that has just been cleared.
            dms.resetrecord("Technician")
            dms.resetrecord("TechsId")
            btnSave.Enabled = False
            btnDelete.Enabled = False
            dms.PleaseWaitClear()
        Catch ex As Exception
            ' Clears the wait indicator here too, so it does not stay up when the save throws.
            dms.PleaseWaitClear()
            WriteDiagnostics("frmStaffRecord.vb_save - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("The technician could not be saved.", MsgBoxStyle.Exclamation, "Save Technician")
        End Try
    End Sub

    Private Sub btnResetTemp_Click(sender As System.Object, e As System.EventArgs) Handles btnResetTemp.Click
        Try
            ' Sets the third value of Technician field 1 to zero. It changes only the in-memory
            ' record until save is called.
            dms.data("Technician", 1, 3) = 0
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnResetTemp_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Lists the absences from Technician field 5 (dates), field 18 (reasons) and field 19 (start,
    ''' end, payable flag, pay type as sub-values). Fields 5, 18 and 19 are read at the same
    ''' position.
    ''' </summary>
    Private Sub PopulateHolidays()
        Try
            Dim TotalLines As Integer
            Dim Cnt As Integer
            Dim hours As Decimal
            Dim Payable As String
            TotalLines = dms.Dcount("Technician", 5)
            With tableHolidays
                .ClearTable()
                .Cols = 6
                .ColHeaderDesc(1) = "Date"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Hours"
                .ColWidth(2) = 35
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Reason"
                .ColWidth(3) = 100
                ' The hidden column stores the absence's original position. Older entries are
                ' filtered out, so grid row numbers and value positions can differ.
                .ColHeaderDesc(4) = "vmc"
                .ColWidth(4) = 0
                .ColHeaderDesc(5) = "Payable"
                .ColWidth(5) = 50
                .ColHeaderDesc(6) = "Pay Type"
                .ColWidth(6) = 50
                .resizeTable()
                dms.CreateRecordOnly("tmp")
                For Cnt = 1 To TotalLines
                    ' Shows only absences dated within the last 360 days. If today's value is
                    ' 20000, entries at 19640 or below are skipped.
                    If dms.datanumeric("Technician", 5, Cnt) > clsDmsData.Date - 360 Then
                        If dms.data("Technician", 19, Cnt, 1) <> "" Then
                            ' Start and end are in seconds, so the difference divided by 3600
                            ' gives hours. For example, 28800 to 43200 gives 4 hours. When the
                            ' start sub-value is empty, hours is 0.
                            hours = (dms.datanumeric("Technician", 19, Cnt, 2) - dms.datanumeric("Technician", 19, Cnt, 1)) / 3600
                        Else
                            hours = 0
                        End If
                        If dms.data("Technician", 19, Cnt, 3) = "1" Then
                            Payable = "yes"
                        Else
                            Payable = "no"
                        End If
                        .AddRow({dms.dataDate("Technician", 5, Cnt), hours, dms.data("Technician", 18, Cnt), Cnt, Payable, dms.data("Technician", 19, Cnt, 4)})
                    End If
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_PopulateHolidays - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub btnAddHolidays_Click(sender As System.Object, e As System.EventArgs) Handles btnAddHolidays.Click
        Try
            ' The dialog edits a copy of the Technician record, and the result is written back
            ' from its Technician property before the grid is rebuilt.
            Dim TechnHols As New PrilaTec.frmTechniciansHolidayDates(dms.record("Technician"))
            TechnHols.ShowDialog()
            dms.record("Technician") = TechnHols.Technician
            ' Errors during disposal are swallowed so that PopulateHolidays still runs.
            Try
                TechnHols.Dispose()
                TechnHols = Nothing
            Catch
            End Try
            PopulateHolidays()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnAddHolidays_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddSkill_Click(sender As System.Object, e As System.EventArgs) Handles btnAddSkill.Click
        Try
            Dim TechnSkills As New PrilaTec.frmTechniciansSkills(dms.record("Technician"))
            TechnSkills.ShowDialog()
            dms.record("Technician") = TechnSkills.Technician
            Try
                TechnSkills.Dispose()
                TechnSkills = Nothing
            Catch
            End Try
            PopulateSkills()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnAddSkill_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub PopulateSkills()
        Try

            ' The JOB.TYPES lookup is fetched once and reused on later refreshes.
            If Not dms.RecordExists("Skills") Then
                dms.createrecord("Skills", "PROFILE.TABLES", "JOB.TYPES")
            End If

            With tableSkills
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Skill"
                .ColWidth(1) = 100
                .resizeTable()

                Dim SkillCount As Integer = dms.Dcount("Technician", 3)
                Dim Skills As String
                For Cnt As Integer = 1 To SkillCount
                    ' Each skill code in Technician field 3 indexes the description list. For
                    ' example, code 5 shows the fifth value of Skills field 1.
                    Skills = dms.data("Skills", 1, dms.datanumeric("Technician", 3, Cnt))
                    .AddRow({Skills})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_PopulateSkills - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try

            If clsDmsData.DmsMsgbox("Are you sure you wish to delete this Technician? (this is irreversible)", MsgBoxStyle.YesNo, "Delete Technician") = MsgBoxResult.Yes Then

                ' The delete program receives the technician id and the deleting user's staff
                ' number in a scratch record. After that, the diary is recalculated for the user's
                ' branch using a fresh scratch record.
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = dms.data("TechsId")
                dms.data("tmp", 2) = dmsuser.StaffNo

                dms.CallProg("WIN.WORKS.TECHNICIAN.DELETE", dms.record("tmp"))

                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1) = dmsuser.BranchNo

                dms.CallProg("WIN.WORKS.CALCULATE.DIARY", dms.record("tmp"))

                ' Clears both records and disables the buttons, as save does, so the deleted
                ' technician cannot be saved again.
                dms.resetrecord("Technician")
                dms.resetrecord("TechsId")
                btnSave.Enabled = False
                btnDelete.Enabled = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub NoButtons()
        'This sub hides the save button when editing from the jobcard technician request details form
        Try
            btnSave.Visible = False
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_NoButtons - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableHolidays_RowClick(ByVal RowNo As Integer) Handles tableHolidays.RowClick
        Try
            ' Remembers the clicked row for btnDeleteAbsence. The delete button becomes usable
            ' only after a row has been clicked.
            _CurrentHolLine = RowNo
            btnDeleteAbsence.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_tableHolidays_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteAbsence_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteAbsence.Click
        Try
            ' Reads the original position from the hidden column 4. If the branch's closed period
            ' value is greater than that absence's date, the deletion is refused.
            If dms.datanumeric("ClosedPeriod", dmsuser.BranchNo) > dms.datanumeric("Technician", 5, CInt(tableHolidays.data(_CurrentHolLine, 4, 1))) Then
                clsDmsData.DmsMsgbox("Can't update absence in closed payroll period!", MsgBoxStyle.Exclamation, "Delete Absence")
                Exit Sub
            End If

            ' Deletes the same position from fields 5, 18 and 19, so the date, reason and time
            ' lists stay aligned for PopulateHolidays.
            dms.Delete("Technician", 5, CInt(tableHolidays.data(_CurrentHolLine, 4, 1)))
            dms.Delete("Technician", 18, CInt(tableHolidays.data(_CurrentHolLine, 4, 1)))
            dms.Delete("Technician", 19, CInt(tableHolidays.data(_CurrentHolLine, 4, 1)))
            btnDeleteAbsence.Enabled = False
            PopulateHolidays()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnDeleteAbsence_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSalesAdminProfiles_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalesAdminProfiles.ItemClick

        Dim SalesAdminTeams As New frmStaffSalesAdminProfile
        SalesAdminTeams.ShowDialog()
        SalesAdminTeams.Dispose()

    End Sub

    Private Sub tblTeams_RowSelected(RowNo As Integer) Handles tblTeams.RowSelected
        Try
            ' The team number comes from column 1 of the selected row and is also used for the
            ' members label and list.
            _teamNo = tblTeams.data(RowNo, 1, 1)
            lblTeamMembers.Text = "Members of Team " & _teamNo
            PopulateTeamMembers(_teamNo)
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_tblTeams_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddTeam_Click(sender As System.Object, e As System.EventArgs) Handles btnAddToTeam.Click
        Try
            Dim addTeam As New frmStaffAddTeam(_StaffNo, False)
            addTeam.ShowDialog()
            ' Clears the cache before any reload, so records fetched after the dialog reflect the
            ' changes it made.
            clearcache()
            If addTeam.DialogResult = DialogResult.OK Then
                dms.createrecord("Staff", "STAFF", _StaffNo)
                dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS")

                PopulateTeams()
            End If
            addTeam.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnAddTeam_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCreateTeam_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateTeam.Click
        Try
            Dim newTeam As Integer
            ' A new team gets the next number after the current count of Teams. With 7 teams, the
            ' new one is 8.
            newTeam = dms.Dcount("Teams") + 1
            ' With no staff record loaded, the team is created for the current user.
            If _StaffNo = "" Then
                _StaffNo = dmsuser.StaffNo
            End If
            Dim addTeam As New frmStaffAddTeam(_StaffNo, True, newTeam)
            addTeam.ShowDialog()
            If addTeam.DialogResult = DialogResult.OK Then
                clearcache()
                dms.createrecord("Staff", "STAFF", _StaffNo)
                dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS")
                PopulateTeams()
            End If
            addTeam.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnCreateTeam_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblTeams_RowClick(RowNo As Integer) Handles tblTeams.RowClick
        Try
            _teamNo = tblTeams.data(RowNo, 1, 1)

            btnDeleteTeam.Enabled = True
            btnRemoveFromTeam.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_tblTeams_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteTeam_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteTeam.Click
        Try
            If clsDmsData.DmsMsgbox("Are you sure you want to delete this team?", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("deleteTeam")
                dms.data("deleteTeam", 1) = _teamNo
                ' The program's reply replaces the scratch record. A "1" in field 1 means success,
                ' and any other text there is shown to the user as the error.
                dms.record("deleteTeam") = dms.CallProg("WIN.STAFF.DELETE.TEAM", dms.record("deleteTeam"))

                If dms.data("deleteTeam", 1) <> "1" Then
                    clsDmsData.DmsMsgbox(dms.data("deleteTeam", 1), MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If

                ' After a successful delete, the cache is cleared and Teams and Staff are
                ' refetched, so both grids show the server's state.
                clearcache()
                dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS")
                dms.createrecord("Staff", "STAFF", _StaffNo)
                PopulateTeams()
                PopulateTeamMembers(_teamNo)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnDeleteTeam_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblTeamMembers_RowClick(RowNo As Integer) Handles tblTeamMembers.RowClick
        Try
            ' Stores the clicked member's number from column 1 and enables the remove button.
            _memberNo = tblTeamMembers.data(RowNo, 1, 1)
            btnRemoveTeamMember.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_tblTeamMembers_RowClick - Error: " & ex.Message)
        End Try
    End Sub
End Class
