' Handles a staff member's password change: on load it reads the staff record and the
' PASSWORD.RULES parameters and creates an empty Passw record for the entered values. On update,
' btnUpdate_Click checks the current password and the confirmation, then runs ValidOrNot against
' the configured rules and the reuse log. It then saves the new password to the staff record and
' appends it to the PASS log.
Imports DorleVo.clsDmsData
Imports System.Text.RegularExpressions

Public Class ChangePassword

    Private Sub ChangePassword_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' If either read fails, the catch shows the error and closes the form, so the later
            ' handlers can rely on both records existing.
            dms.CreateRecord("Staff", "STAFF", dmsuser.StaffNo, ReadAction.Read)
            dms.CreateRecord("PassCheck", "PARAMETERS", "PASSWORD.RULES", ReadAction.Read)

            Me.Text = dms.data("Staff", 1, 0, 0) & " Change Password"

			' Passw is created without being read; btnUpdate_Click uses its field 1 as the current
			' password, field 2 as the new one and field 3 as the confirmation.
			dms.CreateRecordOnly("Passw")

		Catch ex As Exception
            DmsMsgbox("Unable to load password details: " & ex.Message, vbExclamation, "Password")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "OK" or the first failing rule's message; the caller tests for that exact string.
    ''' </summary>
    Function ValidOrNot(pass As String) As String
        ' Check password rules based on what is set up in PARAMETERS
        If dms.data("PassCheck", 1, 0, 0) = "" Then dms.data("PassCheck", 1, 0, 0) = "0"
        If pass.Length < CDbl(dms.data("PassCheck", 1, 0, 0)) Then Return "Password is to short." ' Min length
        ' The password has no uppercase letter when it equals its lowercase form; for example,
        ' "abc1" is rejected when rule 2 is "1".
        If dms.data("PassCheck", 2, 0, 0) = "1" AndAlso dms.data("Passw", 2, 0, 0) = dms.data("Passw", 2, 0, 0).ToLower Then Return "Password must have Uppercase letter." ' Uppercase
        If dms.data("PassCheck", 3, 0, 0) = "1" AndAlso dms.data("Passw", 2, 0, 0) = dms.data("Passw", 2, 0, 0).ToUpper Then Return "Password must have Lowercase letter." ' Lowercase
        Dim strRegex = "[!'£$%^&*()]"
        ' The case and special-character checks read Passw field 2, which btnUpdate_Click also
        ' passes in as pass.
        Dim countof = Regex.Matches(dms.data("Passw", 2, 0, 0), strRegex)
        If dms.data("PassCheck", 4, 0, 0) = "1" AndAlso countof.Count < 1 Then Return "Password must have special characters (!'£$%^&*())." ' Special characters
        ' Check password log for re-use period
        Dim daysToCheck As Integer = 0
        If dms.data("PassCheck", 7, 0, 0) <> "" Then daysToCheck = CInt(dms.data("PassCheck", 7, 0, 0)) ' Set days to check if log rule is set
        If daysToCheck > 0 Then
            dms.CreateRecord("PassLog", "PARAMETERS", "PASS." & dmsuser.StaffNo, ReadAction.Read)
            ' Log entries are scanned from the newest backwards; field 1 holds the password and
            ' field 2 its date.
            For f = dms.Dcount("PassLog", 0, 0) To 1 Step -1 ' Look back through password log entries for this password
                ' With daysToCheck 90, an entry dated 30 days ago is later than today minus 90, so
                ' it is refused.
                If dms.data("PassLog", f, 1, 0) = dms.data("Passw", 2, 0, 0) AndAlso (CDbl(dms.data("PassLog", f, 2, 0)) + 0) > ([Date]() - daysToCheck) Then Return "This password can't be reused yet." ' Log contains date of last use so can check when date is passed to see if password can be used again
            Next
        End If
        Return "OK"
    End Function

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try

            ' The checks run in order (current password, confirmation, rules), and the first
            ' failure stops the update.
            If dms.data("Staff", 9, 0, 0) <> dms.data("Passw", 1, 0, 0) Then
                DmsMsgbox("Wrong password.", vbExclamation, "Password")
                DmsTextBox3.Focus()
                Exit Sub
            End If
            If dms.data("Passw", 2, 0, 0) <> dms.data("Passw", 3, 0, 0) Then
                DmsMsgbox("Passwords Don't Match", vbExclamation, "Password")
                Exit Sub
            End If
            Dim s As String = ValidOrNot(dms.data("Passw", 2, 0, 0))
            If s <> "OK" Then
                DmsMsgbox(s, vbExclamation, "Password")
                Exit Sub
            End If

            ' The staff record is written before the log, so a failure while writing the log
            ' leaves the new password already saved.
            dms.data("Staff", 9, 0, 0) = dms.data("Passw", 2, 0, 0)
            dms.data("Staff", 61, 1, 0) = 0
            dms.data("Staff", 61, 2, 0) = [Date]()
            dms.WriteRecord("Staff")

            dms.CreateRecord("PassLog", "PARAMETERS", "PASS." & dmsuser.StaffNo, ReadAction.Read)
            Dim i As Integer = dms.Dcount("PassLog", 0, 0)
            ' The new entry goes in at count plus one, after all existing log entries.
            dms.data("PassLog", i + 1, 1, 0) = dms.data("Passw", 2, 0, 0)
            dms.data("PassLog", i + 1, 2, 0) = [Date]()
            dms.WriteRecord("PassLog")

        Catch ex As Exception
            Me.WriteDiagnostics("frmPassword_btnUpdate_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("Password could not be updated: " & ex.Message, vbExclamation, "Password")
            Exit Sub
        End Try
        ' This is reached only when no exception occurred.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub
End Class
