' Fills and edits the branch, team, management and privilege sections of the record held as
' "Staff" through the dms data layer. Each Populate method rebuilds its grid from scratch: it
' reads a count, then reads each numbered entry from 1 up to that count. Each add or remove
' handler writes to the Staff record first and then calls the matching Populate method, so the
' grid rows stay numbered the same way as the stored entries. Privileges go both ways: the
' Populate methods turn the code list in Staff field 54 into "1"/"0" flags in numbered slots of a
' Privilege record, and UpdatePrivileges rebuilds field 54 from those flags. Most members catch
' their own errors and log them through WriteDiagnostics rather than raising them.
Imports DorleVo
Imports DmsParts
Imports GalnoTra
Imports PrilaTec
Imports DmsPurchaseOrder
Imports PrideRel
Imports TalvoTia.DmsLocale
Imports Extensions
Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Parses a numeric string as a flag. "1" gives 1 and so True, "0" gives False, and any
    ''' non-zero Int16 such as "2" or "-1" also gives True. Text that is not an Int16, such as "" or
    ''' "yes", or a value such as "70000" that overflows Int16, throws and is returned as False.
    ''' </summary>
    Private Function CheckBoolean(what As String) As Boolean
        Try
            Return Convert.ToBoolean(Convert.ToInt16(what))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds tableBranches from the values in Staff field 12, value 1, pairing each stored
    ''' branch number with a name looked up in the Branches record.
    ''' </summary>
    Private Sub PopulateBranches()
        Dim BranchCount As Integer
        Try
            ' The Branches record is loaded only when it does not already exist, so later
            ' refreshes reuse it instead of reading it again.
            If Not dms.RecordExists("Branches") Then dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.STRICT)

            ' A count of zero leaves the table cleared with its headers and no rows.
            BranchCount = dms.Dcount("Staff", 12, 1)

            With tableBranches
                .ClearTable()
                .Cols = "2"
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Branch"
                .ColWidth(2) = 150

                For BranchNo = 1 To BranchCount
                    ' The name column is read from the Branches field one past the stored number.
                    ' For example, a stored branch of 2 reads Branches field 3, and a stored
                    ' branch of 0 reads field 1. Rows are added in stored order, so grid row N
                    ' matches value position N, which tableBranches_RowSelected depends on.
                    .AddRow(New String() {dms.data("Staff", 12, 1, BranchNo), dms.data("Branches", dms.datanumeric("Staff", 12, 1, BranchNo) + 1, 1, 0)}, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulateBranches - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Lists the team numbers stored in Staff field 63, each with its name taken from Teams field 2
    ''' at the position given by the team number.
    ''' </summary>
    Private Sub PopulateTeams()
        Dim TeamCount As Integer
        Try
            ' Unlike the Branches record, the Teams record is created again on every call, so each
            ' refresh reads it fresh.
            dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS", clsDmsData.ReadAction.STRICT)

            TeamCount = dms.Dcount("Staff", 63)

            With tblTeams
                .ClearTable()
                .Cols = "2"
                .ColHeaderDesc(1) = "Team No"
                .ColWidth(1) = 70
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 186

                For TeamNo = 1 To TeamCount
                    .AddRow(New String() {dms.data("Staff", 63, TeamNo), dms.data("Teams", 2, dms.datanumeric("Staff", 63, TeamNo))}, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulateTeams - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Lists the members of one team. The count and the staff numbers come from Teams field 3 at
    ''' position teamNo, and each name is read from StaffList field 1 at the position given by the
    ''' staff number. The Teams record must already have been loaded by PopulateTeams.
    ''' </summary>
    Private Sub PopulateTeamMembers(ByVal teamNo As Integer)
        Dim MemberCount As Integer
        Try
            MemberCount = dms.Dcount("Teams", 3, teamNo)

            With tblTeamMembers
                .ClearTable()
                .Cols = "2"
                .ColHeaderDesc(1) = "Staff No"
                .ColWidth(1) = 70
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 186

                For MemberNo = 1 To MemberCount
                    ' The member's staff number is read twice: once for the first column, and once
                    ' to index StaffList for the name.
                    .AddRow(New String() {dms.datanumeric("Teams", 3, teamNo, MemberNo), dms.data("StaffList", 1, dms.datanumeric("Teams", 3, teamNo, MemberNo))}, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulateTeamMembers - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds both management grids: the first from Staff field 5, value 2, and the second from
    ''' field 5, value 4. Names are resolved through StaffList field 1, as for team members.
    ''' </summary>
    Private Sub PopulateStaffManaged()
        Dim ManagedCount As Integer
        Dim ManagedEnumCount As Integer
        Try
            ManagedCount = dms.Dcount("Staff", 5, 2)
            With tblStaffManaged
                .ClearTable()
                .Cols = "2"
                .ColHeaderDesc(1) = "Staff No"
                .ColWidth(1) = 70
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 186
                .resizeTable()

                For ManagedNo = 1 To ManagedCount
                    .AddRow(New String() {dms.data("Staff", 5, 2, ManagedNo), dms.data("StaffList", 1, dms.datanumeric("Staff", 5, 2, ManagedNo))}, False)
                Next
            End With

            ManagedEnumCount = dms.Dcount("Staff", 5, 4)
            With tblManagedBy
                .ClearTable()
                .Cols = "2"
                .ColHeaderDesc(1) = "Staff No"
                .ColWidth(1) = 70
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 186
                .resizeTable()

                For ManagedNo = 1 To ManagedEnumCount
                    .AddRow(New String() {dms.data("Staff", 5, 4, ManagedNo), dms.data("StaffList", 1, dms.datanumeric("Staff", 5, 4, ManagedNo))}, False)
                Next
            End With
            ' Both remove buttons are disabled after every rebuild. The stored current-row numbers
            ' may no longer point at the same entry, so a row must be clicked again before Remove
            ' can be used.
            btnRemoveStaffManaged.Enabled = False
            btnRemoveManagedBy.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulateStaffManaged - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Adds the branch held in tmpBranch field 1 to the Staff branch list. Nothing happens when
    ''' that field is empty.
    ''' </summary>
    Private Sub BtnAddBranch_Click(sender As System.Object, e As System.EventArgs) Handles btnAddBranch.Click
        Try
            If dms.data("tmpBranch", 1, 0, 0) <> String.Empty Then
                ' locate returning 0 means the branch is not yet in Staff field 12, value 1. Any
                ' other result is treated as a duplicate and reported to the user instead of being
                ' written.
                If dms.locate("Staff", dms.data("tmpBranch", 1, 0, 0), 12, 1) = 0 Then
                    ' The -1 position appends the branch as a new entry. The list is then redrawn
                    ' so the new row appears at the end.
                    dms.set_data("Staff", 12, 1, -1, CStr(dms.datanumeric("tmpBranch", 1, 0, 0)))
                    PopulateBranches()
                Else
                    clsDmsData.DmsMsgbox("User already has access to branch " & CStr(dms.datanumeric("tmpBranch", 1, 0, 0)))
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnAddBranch_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a branch row removes that branch straight away, with no confirmation. This works
    ''' only because grid row numbers equal value positions, and the table is rebuilt at once so the
    ''' remaining rows are renumbered.
    ''' </summary>
    Private Sub tableBranches_RowSelected(ByVal RowNo As Integer) Handles tableBranches.RowSelected
        Try
            dms.Delete("Staff", 12, 1, RowNo)
            PopulateBranches()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tableBranches_RowSelected - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Runs the password dialog for the current staff number. Only an OK result writes anything:
    ''' the password to field 9, the value from PasswordCh to field 61 value 1, and today's date as
    ''' text to field 61 value 2.
    ''' </summary>
    Private Sub btnPassword_Click(sender As System.Object, e As System.EventArgs) Handles btnPassword.Click
        Dim frm As frmPassword = Nothing
        Try
            frm = New frmPassword(_StaffNo)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.set_data("Staff", 9, 0, 0, frm.Password)
                dms.set_data("Staff", 61, 1, 0, frm.PasswordCh)
                dms.set_data("Staff", 61, 2, 0, CStr(clsDmsData.Date()))
                ' Marks the record as changed so the new password data is treated as an unsaved
                ' edit.
                changed = 1
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnPassword_Click - Error: " & ex.Message())
        Finally
            ' The dialog is disposed in Finally, so it is released even if a set_data call throws.
            If frm IsNot Nothing Then frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Hands the current staff member's work to the staff number chosen in Replace field 1 by
    ''' running the WIN.STAFF.CHANGE.SALESMEN program.
    ''' </summary>
    Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
        Try
            ' Two guards run before any work starts: a replacement must be chosen, and it must
            ' differ from _StaffNo.
            If dms.data("Replace", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Select a member of staff to replace with", MsgBoxStyle.Exclamation, "Replace Staff")
                Exit Sub
            End If
            If dms.data("Replace", 1, 0, 0) = _StaffNo Then
                clsDmsData.DmsMsgbox("Staff member cannot replace themselves!", MsgBoxStyle.Exclamation, "Replace Staff")
                Exit Sub
            End If
            dms.PleaseWait("Please Wait, may take a few minutes")
            ' A scratch record "tmp" carries the arguments: field 1 holds the outgoing staff
            ' number and field 2 the replacement. It is passed whole to CallProg.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _StaffNo)
            dms.set_data("tmp", 2, 0, 0, dms.data("Replace", 1, 0, 0))
            dms.CallProg("WIN.STAFF.CHANGE.SALESMEN", dms.record("tmp"))
            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnTransfer_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Adds a staff number picked from the "Sales Person" selector to Staff field 5, value 2. An
    ''' empty result means the selector returned no choice, and nothing is written.
    ''' </summary>
    Private Sub btnAddStaffManaged_Click(sender As System.Object, e As System.EventArgs) Handles btnAddStaffManaged.Click
        Dim RecordNo As String
        Try
            RecordNo = dms.PopupTableSelector("Sales Person", 6)
            If RecordNo = "" Then Exit Sub
            dms.set_data("Staff", 5, 2, -1, RecordNo)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnAddStaffManaged_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Removes the entry at the row last clicked in tblStaffManaged. The entry is first appended to
    ''' field 5, value 5, and only then deleted from value 2. Reversing the two steps would copy
    ''' whatever entry had moved into that position.
    ''' </summary>
    Private Sub btnRemoveStaffManaged_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveStaffManaged.Click
        Try
            dms.set_data("Staff", 5, 5, -1, dms.data("Staff", 5, 2, _StaffManagedCurrentRow))
            dms.Delete("Staff", 5, 2, _StaffManagedCurrentRow)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnRemoveStaffManaged_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Double selection does the same removal as the Remove button, but uses the selected row
    ''' directly instead of _StaffManagedCurrentRow.
    ''' </summary>
    Private Sub tblStaffManaged_RowSelected(ByVal RowNo As Integer) Handles tblStaffManaged.RowSelected
        Try
            dms.set_data("Staff", 5, 5, -1, dms.data("Staff", 5, 2, RowNo))
            dms.Delete("Staff", 5, 2, RowNo)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tblStaffManaged_RowSelected - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Remembers the clicked row for btnRemoveStaffManaged and enables the button.
    ''' PopulateStaffManaged disables it again after each rebuild.
    ''' </summary>
    Private Sub tblStaffManaged_RowClick(ByVal RowNo As Integer) Handles tblStaffManaged.RowClick
        _StaffManagedCurrentRow = RowNo
        btnRemoveStaffManaged.Enabled = True
    End Sub


    ''' <summary>
    ''' Adds a staff number picked from the "Sales Person" selector to Staff field 5, value 4, the
    ''' list shown in tblManagedBy.
    ''' </summary>
    Private Sub btnAddManagedBy_Click(sender As System.Object, e As System.EventArgs) Handles btnAddManagedBy.Click
        Try
            Dim RecordNo = dms.PopupTableSelector("Sales Person", 6)
            If RecordNo = "" Then Exit Sub
            dms.set_data("Staff", 5, 4, -1, RecordNo)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnAddManagedBy_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Removes the row last clicked in tblManagedBy. The entry is copied to field 5, value 6 before
    ''' it is deleted from value 4, in the same order as the staff-managed removal.
    ''' </summary>
    Private Sub btnRemoveManagedBy_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveManagedBy.Click
        Try
            dms.set_data("Staff", 5, 6, -1, dms.data("Staff", 5, 4, _StaffManagedByCurrentRow))
            dms.Delete("Staff", 5, 4, _StaffManagedByCurrentRow)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnRemoveManagedBy_Click - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Stores the row for btnRemoveManagedBy and enables the button until the next rebuild.
    ''' </summary>
    Private Sub tblManagedBY_RowClick(ByVal RowNo As Integer) Handles tblManagedBy.RowClick
        Try
            _StaffManagedByCurrentRow = RowNo
            btnRemoveManagedBy.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tblManagedBY_RowClick - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected row at once, copying it to field 5, value 6 before deleting it from
    ''' value 4.
    ''' </summary>
    Private Sub tblManagedBy_RowSelected(ByVal RowNo As Integer) Handles tblManagedBy.RowSelected
        Try
            dms.set_data("Staff", 5, 6, -1, dms.data("Staff", 5, 4, RowNo))
            dms.Delete("Staff", 5, 4, RowNo)
            PopulateStaffManaged()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_tblManagedBy_RowSelected - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Starts an empty Privilege record and sets each numbered slot to "1" or "0" according to
    ''' whether its code appears in Staff field 54. A code maps to the same slot wherever it appears
    ''' here or in UpdatePrivileges, so any code added here must be added to UpdatePrivileges with
    ''' the same slot.
    ''' </summary>
    Private Sub PopulatePrivileges()
        Try
            dms.CreateRecordOnly("Privilege")
            ' Slots are not filled in numeric order; for example 64 is set before 60. Slot 66 is
            ' not written by either list.
            CheckPrivilege("10002", 1)
            CheckPrivilege("10001", 2)
            CheckPrivilege("10004", 3)
            CheckPrivilege("11005", 4)
            CheckPrivilege("12000", 5)
            CheckPrivilege("12001", 6)
            CheckPrivilege("1570", 7)  'Update 27/11/2003 
            CheckPrivilege("1780", 8)   'Update 09/12/2003
            'New from here - 29/08/2013
            CheckPrivilege("480", 9)
            CheckPrivilege("720", 10)
            CheckPrivilege("910", 11)
            CheckPrivilege("911", 12)
            CheckPrivilege("940", 13)
            CheckPrivilege("520", 14)
            CheckPrivilege("750", 15)
            CheckPrivilege("510", 16)
            CheckPrivilege("980", 17)
            CheckPrivilege("990", 18)
            CheckPrivilege("1061", 19)
            CheckPrivilege("1770", 20)
            CheckPrivilege("16000", 21)
            CheckPrivilege("1640", 22)
            CheckPrivilege("1681", 23)
            CheckPrivilege("10", 24)
            CheckPrivilege("60", 25)
            CheckPrivilege("240", 26)
            CheckPrivilege("564", 27)
            CheckPrivilege("1560", 28)
            CheckPrivilege("1000", 29)
            CheckPrivilege("280", 30)
            CheckPrivilege("1410", 31)
            CheckPrivilege("1050", 32)
            CheckPrivilege("12002", 33)
            CheckPrivilege("290", 34)
            CheckPrivilege("1250", 35)
            CheckPrivilege("452", 36)
            CheckPrivilege("12003", 37)
            CheckPrivilege("12004", 38)
            CheckPrivilege("1249", 39)
            CheckPrivilege("991", 40)
            CheckPrivilege("1571", 41)
            CheckPrivilege("1572", 42)
            CheckPrivilege("2401", 43)
            CheckPrivilege("2402", 44)
            CheckPrivilege("2403", 45)
            CheckPrivilege("2404", 46)
            CheckPrivilege("2405", 47)
            CheckPrivilege("2406", 48)
            CheckPrivilege("2407", 49)
            CheckPrivilege("14101", 50)
            CheckPrivilege("14102", 51)
            CheckPrivilege("14103", 52)
            CheckPrivilege("14104", 53)
            CheckPrivilege("14105", 54)
            CheckPrivilege("1573", 55)
            CheckPrivilege("3535", 56)
            CheckPrivilege("13000", 57)
            CheckPrivilege("13100", 58)
            CheckPrivilege("13200", 59)
            CheckPrivilege("13201", 64)
            CheckPrivilege("1790", 60)
            CheckPrivilege("6166", 61)
            CheckPrivilege("1910", 62)
            CheckPrivilege("13202", 63)
            CheckPrivilege("13203", 65)
            CheckPrivilege("13204", 67)
            CheckPrivilege("1001", 68)
            CheckPrivilege("13205", 69)
            CheckPrivilege("1400", 70)
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulatePrivileges - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same Privilege slots as PopulatePrivileges. The difference is that each check
    ''' splits field 54 into separate codes and compares them in this method instead of calling
    ''' locate.
    ''' </summary>
    Private Sub PopulatePrivilegesCopy()
        Try
            dms.CreateRecordOnly("Privilege")
            CheckPrivilegeCopy("10002", 1)
            CheckPrivilegeCopy("10001", 2)
            CheckPrivilegeCopy("10004", 3)
            CheckPrivilegeCopy("11005", 4)
            CheckPrivilegeCopy("12000", 5)
            CheckPrivilegeCopy("12001", 6)
            CheckPrivilegeCopy("1570", 7)  'Update 27/11/2003 
            CheckPrivilegeCopy("1780", 8)   'Update 09/12/2003
            'New from here - 29/08/2013
            CheckPrivilegeCopy("480", 9)
            CheckPrivilegeCopy("720", 10)
            CheckPrivilegeCopy("910", 11)
            CheckPrivilegeCopy("911", 12)
            CheckPrivilegeCopy("940", 13)
            CheckPrivilegeCopy("520", 14)
            CheckPrivilegeCopy("750", 15)
            CheckPrivilegeCopy("510", 16)
            CheckPrivilegeCopy("980", 17)
            CheckPrivilegeCopy("990", 18)
            CheckPrivilegeCopy("1061", 19)
            CheckPrivilegeCopy("1770", 20)
            CheckPrivilegeCopy("16000", 21)
            CheckPrivilegeCopy("1640", 22)
            CheckPrivilegeCopy("1681", 23)
            CheckPrivilegeCopy("10", 24)
            CheckPrivilegeCopy("60", 25)
            CheckPrivilegeCopy("240", 26)
            CheckPrivilegeCopy("564", 27)
            CheckPrivilegeCopy("1560", 28)
            CheckPrivilegeCopy("1000", 29)
            CheckPrivilegeCopy("280", 30)
            CheckPrivilegeCopy("1410", 31)
            CheckPrivilegeCopy("1050", 32)
            CheckPrivilegeCopy("12002", 33)
            CheckPrivilegeCopy("290", 34)
            CheckPrivilegeCopy("1250", 35)
            CheckPrivilegeCopy("452", 36)
            CheckPrivilegeCopy("12003", 37)
            CheckPrivilegeCopy("12004", 38)
            CheckPrivilegeCopy("1249", 39)
            CheckPrivilegeCopy("991", 40)
            CheckPrivilegeCopy("1571", 41)
            CheckPrivilegeCopy("1572", 42)
            CheckPrivilegeCopy("2401", 43)
            CheckPrivilegeCopy("2402", 44)
            CheckPrivilegeCopy("2403", 45)
            CheckPrivilegeCopy("2404", 46)
            CheckPrivilegeCopy("2405", 47)
            CheckPrivilegeCopy("2406", 48)
            CheckPrivilegeCopy("2407", 49)
            CheckPrivilegeCopy("14101", 50)
            CheckPrivilegeCopy("14102", 51)
            CheckPrivilegeCopy("14103", 52)
            CheckPrivilegeCopy("14104", 53)
            CheckPrivilegeCopy("14105", 54)
            CheckPrivilegeCopy("1573", 55)
            CheckPrivilegeCopy("3535", 56)
            CheckPrivilegeCopy("13000", 57)
            CheckPrivilegeCopy("13100", 58)
            CheckPrivilegeCopy("13200", 59)
            CheckPrivilegeCopy("13201", 64)
            CheckPrivilegeCopy("1790", 60)
            CheckPrivilegeCopy("6166", 61)
            CheckPrivilegeCopy("13202", 63)
            CheckPrivilegeCopy("13203", 65)
            CheckPrivilegeCopy("13204", 67)
            CheckPrivilegeCopy("1001", 68)
            CheckPrivilegeCopy("13205", 69)
            CheckPrivilegeCopy("1400", 70)
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_PopulatePrivilegesCopy - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Writes "1" to Privilege slot Amc when locate finds Priv in Staff field 54, and "0"
    ''' otherwise. Every slot therefore ends up with an explicit flag.
    ''' </summary>
    Private Sub CheckPrivilege(Priv As String, Amc As Integer)
        Try
            If dms.locate("Staff", Priv, 54, 0) > 0 Then
                dms.set_data("Privilege", Amc, 0, 0, "1")
            Else
                dms.set_data("Privilege", Amc, 0, 0, "0")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_CheckPrivilege - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Splits field 54 on the "ý" separator and compares each part exactly with Priv. For example,
    ''' with "10ý240ý1000" the code "10" matches part 0, so privFound becomes 1 and the slot gets
    ''' "1". The code "100" matches nothing, because "1000" is not equal to it, so the slot gets
    ''' "0".
    ''' </summary>
    Private Sub CheckPrivilegeCopy(Priv As String, Amc As Integer)
        Try
            Dim privs As String()
            privs = dms.data("Staff", 54, 0, 0).Split("ý"c)
            ' A match sets privFound to at least 1, so -1 is left only when no part matched, and
            ' the test at 449 separates the two cases.
            Dim privFound As Integer = -1
            For i = 0 To privs.Length - 1
                If privs(i) = Priv Then
                    privFound = i + 1
                    Exit For
                End If
            Next
            If privFound >= 0 Then
                dms.set_data("Privilege", Amc, 0, 0, "1")
            Else
                dms.set_data("Privilege", Amc, 0, 0, "0")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_CheckPrivilegeCopy - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds Staff field 54 from the flags in the Privilege record, which PopulatePrivileges or
    ''' PopulatePrivilegesCopy filled and which may since have been edited. Codes are appended in
    ''' call order, not slot order. For example, slot 63 is appended before slot 64.
    ''' </summary>
    Public Sub UpdatePrivileges()
        Try
            ' Field 54 is cleared first so that codes whose slot is no longer "1" are dropped.
            ' Without this, each save would append the kept codes again as duplicates.
            dms.set_data("Staff", 54, 0, 0, "")
            UpdatePrivilege("10002", 1)
            UpdatePrivilege("10001", 2)
            UpdatePrivilege("10004", 3)
            UpdatePrivilege("11005", 4)
            UpdatePrivilege("12000", 5)
            UpdatePrivilege("12001", 6)
            UpdatePrivilege("1570", 7)  'Update 27/11/2003 
            UpdatePrivilege("1780", 8)   'Update 09/12/2003
            'New from here - 29/08/2013
            UpdatePrivilege("480", 9)
            UpdatePrivilege("720", 10)
            UpdatePrivilege("910", 11)
            UpdatePrivilege("911", 12)
            UpdatePrivilege("940", 13)
            UpdatePrivilege("520", 14)
            UpdatePrivilege("750", 15)
            UpdatePrivilege("510", 16)
            UpdatePrivilege("980", 17)
            UpdatePrivilege("990", 18)
            UpdatePrivilege("1061", 19)
            UpdatePrivilege("1770", 20)
            UpdatePrivilege("16000", 21)
            UpdatePrivilege("1640", 22)
            UpdatePrivilege("1681", 23)
            UpdatePrivilege("10", 24)
            UpdatePrivilege("60", 25)
            UpdatePrivilege("240", 26)
            UpdatePrivilege("564", 27)
            UpdatePrivilege("1560", 28)
            UpdatePrivilege("1000", 29)
            UpdatePrivilege("280", 30)
            UpdatePrivilege("1410", 31)
            UpdatePrivilege("1050", 32)
            UpdatePrivilege("12002", 33)
            UpdatePrivilege("290", 34)
            UpdatePrivilege("1250", 35)
            UpdatePrivilege("452", 36)
            UpdatePrivilege("12003", 37)
            UpdatePrivilege("12004", 38)
            UpdatePrivilege("1249", 39)
            UpdatePrivilege("991", 40)
            UpdatePrivilege("1571", 41)
            UpdatePrivilege("1572", 42)
            UpdatePrivilege("2401", 43)
            UpdatePrivilege("2402", 44)
            UpdatePrivilege("2403", 45)
            UpdatePrivilege("2404", 46)
            UpdatePrivilege("2405", 47)
            UpdatePrivilege("2406", 48)
            UpdatePrivilege("2407", 49)
            UpdatePrivilege("14101", 50)
            UpdatePrivilege("14102", 51)
            UpdatePrivilege("14103", 52)
            UpdatePrivilege("14104", 53)
            UpdatePrivilege("14105", 54)
            UpdatePrivilege("1573", 55)
            UpdatePrivilege("3535", 56)
            UpdatePrivilege("13000", 57)
            UpdatePrivilege("13100", 58)
            UpdatePrivilege("13200", 59)
            UpdatePrivilege("1790", 60)
            UpdatePrivilege("6166", 61)
            UpdatePrivilege("1910", 62)
            UpdatePrivilege("13202", 63)
            UpdatePrivilege("13201", 64)
            UpdatePrivilege("13203", 65)
            UpdatePrivilege("13204", 67)
            UpdatePrivilege("1001", 68)
            UpdatePrivilege("13205", 69)
            UpdatePrivilege("1400", 70)
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_UpdatePrivileges - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Appends Priv to Staff field 54 only when slot Amc holds exactly "1". Any other value,
    ''' including an empty slot, leaves the code out.
    ''' </summary>
    Private Sub UpdatePrivilege(Priv As String, Amc As Integer)
        Try
            If dms.data("Privilege", Amc, 0, 0) = "1" Then
                dms.set_data("Staff", 54, -1, 0, Priv)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_UpdatePrivilege - Error: " & ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' Loads the purchase order data each time tabPO becomes the selected page, so it is read when
    ''' the tab is shown and not in advance.
    ''' </summary>
    Private Sub TabControl2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl2.SelectedPageChanged
        Try
            If TabControl2.SelectedTabPage Is tabPO Then
                populatePO()
            End If
            ' Without the GARSATRO licence the tab is refused and the privileges tab shown. Setting
            ' SelectedTabPage raises this handler again, but tabPrivileges matches neither test,
            ' so it goes no further.
            If TabControl2.SelectedTabPage Is tabGarsatro AndAlso Not dmsuser.HasLicence("GARSATRO") Then
                clsDmsData.DmsMsgbox("e-GM interface not configured/licenced", MsgBoxStyle.Exclamation, "e-Goodmanners")
                TabControl2.SelectedTabPage = tabPrivileges
            End If
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_TabControl2_SelectedIndexChanged - Error: " & ex.Message())
        End Try
    End Sub

End Class
