' Loads the staff member and the password rules when the dialog opens, then on update checks the
' entered current password, the matching confirmation and the rules before saving. Passw holds the
' current password in field 1 and the new one twice, in fields 2 and 3. The new password is
' written to staff field 9 and appended with today's date to the staff member's PASS log in
' PARAMETERS, which ValidOrNot reads back to refuse reuse. Load must run first, because both other
' methods read the Staff, PassCheck and Passw records it creates.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports System.Text.RegularExpressions

''' <summary>
''' Login's change-password dialog (the same rules as PelvaDex's ChangePassword, for a staff member
''' who is not logged in yet, so the staff number is passed in). ItsOK is True only once the new
''' password has been written.
''' </summary>
Public Class ChangePassword

    Private ReadOnly _staffNo As String

    Public Property ItsOK As Boolean = False

    Public Sub New(ByVal StaffNo As String)
        InitializeComponent()
        _staffNo = StaffNo
    End Sub

    Private Sub ChangePassword_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.createrecord("Staff", "STAFF", _staffNo, ReadAction.ReadRecord)
            dms.createrecord("PassCheck", "PARAMETERS", "PASSWORD.RULES", ReadAction.ReadRecord)

            Me.Text = dms.data("Staff", 1, 0, 0) & " Change Password"

            dms.CreateRecordOnly("Passw")

        Catch ex As Exception
            DmsMsgbox("Unable to load password details: " & ex.Message, vbExclamation, "Password")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "OK" or the message of the first failing rule, checked in order: minimum length
    ''' (field 1), uppercase (2), lowercase (3), special character (4), then reuse period in days
    ''' (7).
    ''' </summary>
    Function ValidOrNot(pass As String) As String
        ' Check password rules based on what is set up in PARAMETERS
        If dms.data("PassCheck", 1, 0, 0) = "" Then dms.data("PassCheck", 1, 0, 0) = "0"
        If pass.Length < CDbl(dms.data("PassCheck", 1, 0, 0)) Then Return "Password is to short." ' Min length
        ' A password with no letters equals its lowercase form, so "1234!" fails this rule when it
        ' is on.
        If dms.data("PassCheck", 2, 0, 0) = "1" AndAlso pass = pass.ToLower Then Return "Password must have Uppercase letter." ' Uppercase
        If dms.data("PassCheck", 3, 0, 0) = "1" AndAlso pass = pass.ToUpper Then Return "Password must have Lowercase letter." ' Lowercase
        Dim strRegex = "[!'£$%^&*()]"
        Dim countof = Regex.Matches(pass, strRegex)
        If dms.data("PassCheck", 4, 0, 0) = "1" AndAlso countof.Count < 1 Then Return "Password must have special characters (!'£$%^&*())." ' Special characters
        ' Check password log for re-use period
        Dim daysToCheck As Integer = 0
        If dms.data("PassCheck", 7, 0, 0) <> "" Then daysToCheck = CInt(dms.data("PassCheck", 7, 0, 0))
        If daysToCheck > 0 Then
            dms.createrecord("PassLog", "PARAMETERS", "PASS." & _staffNo, ReadAction.ReadRecord)
            ' Stops at the first match. With daysToCheck 30 and today's date number D, a matching
            ' password logged at D-10 is refused, while one logged at D-40 is allowed.
            For f = dms.Dcount("PassLog", 0, 0) To 1 Step -1
                If dms.data("PassLog", f, 1, 0) = pass AndAlso (CDbl(dms.data("PassLog", f, 2, 0)) + 0) > ([Date]() - daysToCheck) Then Return "This password can't be reused yet."
            Next
        End If
        Return "OK"
    End Function

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Compared exactly, so case matters.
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

            dms.data("Staff", 9, 0, 0) = dms.data("Passw", 2, 0, 0)
            dms.data("Staff", 61, 1, 0) = 0
            dms.data("Staff", 61, 2, 0) = [Date]()
            ' The staff record is written before the log, so a failed log write leaves the
            ' password changed, unlogged, and ItsOK False.
            dms.WriteRecord("Staff")

            dms.createrecord("PassLog", "PARAMETERS", "PASS." & _staffNo, ReadAction.ReadRecord)
            ' With three entries already logged, the new one goes at value 4 of both fields,
            ' keeping each password beside its date.
            Dim i As Integer = dms.Dcount("PassLog", 0, 0)
            dms.data("PassLog", i + 1, 1, 0) = dms.data("Passw", 2, 0, 0)
            dms.data("PassLog", i + 1, 2, 0) = [Date]()
            dms.WriteRecord("PassLog")
            ItsOK = True

        Catch ex As Exception
            LogError("ChangePassword_btnUpdate_Click - Error: " & ex.Message)
            DmsMsgbox("Password could not be updated: " & ex.Message, vbExclamation, "Password")
            Exit Sub
        End Try
        ' Reached only when every check passed and nothing threw; otherwise the dialog stays open
        ' for another try.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub
End Class
