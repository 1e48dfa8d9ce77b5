' Event handlers for the staff record form, mostly for team membership. The remove, add and leave
' handlers each build a three-field record (team number, member number, action code) and send it
' to WIN.STAFF.MANAGE.TEAM. After that call, each handler deletes this staff member's cached
' record file, reads the Teams and Staff records again with a lock, and repopulates the team
' lists. Other handlers refresh controls when the form is shown, clear one technician field, and
' copy privileges from another staff record.
Imports TalvoTia
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.SearchControl
Imports DevExpress.XtraEditors.Controls
Imports DorleVo
Imports PrideRel

Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

#Region "WriteDiagnostics Patched for Devexpress 9.1"

    Private Sub btnRemoveTeamMember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveTeamMember.Click
        Try
            ' Nothing is sent unless the user answers Yes.
            If clsDmsData.DmsMsgbox("Are you sure you want to delete this team member?", _
                        MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                ' Field 1 holds the team, field 2 the member and field 3 the action code; removal
                ' sends "1".
                dms.CreateRecordOnly("removeMember")
                dms.data("removeMember", 1) = _teamNo
                dms.data("removeMember", 2) = _memberNo
                dms.data("removeMember", 3) = "1"
                dms.CallProg("WIN.STAFF.MANAGE.TEAM", dms.record("removeMember"))
                ' The cached copy is deleted before the Staff record is read again below.
                clearcache()
                dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS", clsDmsData.ReadAction.DMS_LOCK)
                dms.createrecord("Staff", "STAFF", _StaffNo, clsDmsData.ReadAction.DMS_LOCK)
                PopulateTeams()
                PopulateTeamMembers(_teamNo)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnRemoveTeamMember_Click - " & "Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Adding uses the same record layout as removal, but sends action code "2" in field 3.
    ''' </summary>
    Private Sub btnAddTeamMember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddTeamMember.Click
        Try
            dms.CreateRecordOnly("addMember")
            dms.data("addMember", 1) = _teamNo
            ' No confirmation is asked; a non-empty selector result is sent as the new member.
            Dim selectedMember As String = dms.PopupTableSelector("Sales Person", CStr(6), False, "")
            ' An empty selection leaves the handler before the call is made, so the addMember
            ' record is left unsent.
            If selectedMember = "" Then Exit Sub
            dms.data("addMember", 2) = selectedMember
            dms.data("addMember", 3) = "2"
            dms.CallProg("WIN.STAFF.MANAGE.TEAM", dms.record("addMember"))
            clearcache()
            dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS", clsDmsData.ReadAction.DMS_LOCK)
            dms.createrecord("Staff", "STAFF", _StaffNo, clsDmsData.ReadAction.DMS_LOCK)
            PopulateTeamMembers(_teamNo)
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnAddTeamMember_Click - " & "Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub clearcache()
        ' For a _StaffNo of 42, the file checked is STAFF-42.record in DmsNavigator\cache under
        ' the user's local application data folder.
        Dim strMarkFileName As String = "STAFF" & "-" & _StaffNo
        ' If the file is absent, nothing is done, so the method can be called whether or not a
        ' cached copy exists.
        If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\DmsNavigator\cache\" + strMarkFileName + ".record") Then
            File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\DmsNavigator\cache\" + strMarkFileName + ".record")
        End If
    End Sub

    Private Sub btnRemoveFromTeam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveFromTeam.Click
        Try
            If clsDmsData.DmsMsgbox("Are you sure you want to leave this team?", _
                        MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("leaveTeam")
                dms.data("leaveTeam", 1) = _teamNo
                ' Leaving a team sends this record's own staff number as the member, with the same
                ' action code "1" as removal.
                dms.data("leaveTeam", 2) = _StaffNo
                dms.data("leaveTeam", 3) = "1"
                dms.CallProg("WIN.STAFF.MANAGE.TEAM", dms.record("leaveTeam"))
                clearcache()
                dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS", clsDmsData.ReadAction.DMS_LOCK)
                dms.createrecord("Staff", "STAFF", _StaffNo, clsDmsData.ReadAction.DMS_LOCK)
                PopulateTeams()
                PopulateTeamMembers(_teamNo)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnRemoveFromTeam_Click - " & "Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmStaffRecord_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The address control is loaded first, then events are enabled and all bound controls are
        ' refreshed from the record data.
        DmsAddress1.GetAddress()
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = False

    End Sub

    Private Sub DmsButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' Clears field 31 of the Technician record and repaints the text box that shows it.
        dms.data("Technician", 31) = ""
        DmsTextBox23.Refresh()
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        If clsDmsData.DmsMsgbox("This will copy over privileges from another staff member onto this record!", MsgBoxStyle.YesNo, "Copy Privileges") = MsgBoxResult.Yes Then
            'Show the report screen here
            Dim listFrm As New frmStaffReport(True, True)
            listFrm.ShowDialog()
            ' A copy happens only when a staff member was picked in the dialog and this form has a
            ' staff number.
            If listFrm._SelectedStaffID <> "" And _StaffNo <> "" Then
                dms.createrecord("CopyStaff", "STAFF", listFrm._SelectedStaffID, clsDmsData.ReadAction.DMS_LOCK)
                ' Only field 54 is copied from the chosen record into this Staff record; then the
                ' privilege display and the bound controls are rebuilt.
                dms.data("Staff", 54) = dms.data("CopyStaff", 54)
                PopulatePrivilegesCopy()
                dms.RefreshControls()
            End If
            ' The dialog is disposed only after its selected ID has been read.
            listFrm.Dispose()
        End If
    End Sub

#End Region


End Class
