' Lets a user enter a new password with confirmation, checks it against rules loaded from the
' PARAMETERS record PASSWORD.RULES, and closes with DialogResult.OK only when it passes. The load
' handler creates the Password and PassCheck records that ValidOrNot and btnUpdate_Click read. The
' staff number set by a constructor chooses which reuse history is checked.
Imports DorleVo
Public Class frmPassword
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Staff number used to build the reuse-history key in ValidOrNot.
    ''' </summary>
    Private _Staff As String

    Public Sub New(ByVal staff As String)
        _Staff = staff
        InitializeComponent()
    End Sub

    Public Sub New()
        ' Without an argument, the current user's staff number is used.
        _Staff = dmsuser.StaffNo
        InitializeComponent()
    End Sub
    Private Sub frmPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Password")
            dms.createrecord("PassCheck", "PARAMETERS", "PASSWORD.RULES", clsDmsData.ReadAction.retHashtable)
        Catch ex As Exception
            WriteDiagnostics("frmPassword_frmPassword_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ReadOnly Property Password() As String
        Get
            ' Field 1 of the Password record, passed through Oconv with the code "U3060".
            Return dms.Oconv(dms.get_data("Password"), "U3060")
        End Get
    End Property

    ReadOnly Property PasswordCh() As String
        Get
            Return dms.get_data("Password", 3)
        End Get
    End Property

    Function ValidOrNot(ByVal pass As String) As String

        ' An empty rules record turns off every check, so any password passes.
        If dms.get_data("PassCheck") = "" Then Return "OK"

        ' Field 1 of the rules is the minimum length and is compared with the length of pass.
        If pass.Length < dms.get_data("PassCheck") Then
            Return "Password is to short."
        End If

        '   Uppercase
        If CDbl(dms.get_data("PassCheck", 2)) = 1 Then

            ' A value that equals its own lower-case form has no upper-case letter: "abc1" does,
            ' so it fails.
            If dms.get_data("Password") = dms.get_data("Password").ToLower Then

                Return "Password must have Uppercase letter."

            End If

        End If

        '   Lowercase
        If CDbl(dms.get_data("PassCheck", 3)) = 1 Then

            If dms.get_data("Password") = dms.get_data("Password").ToUpper Then

                Return "Password must have Lowercase letter."

            End If

        End If

        '!'£$%^&*()

        Dim a As String = "[!'£$%^&*()]"
        Dim x As System.Text.RegularExpressions.MatchCollection

        '   Special characters
        If CDbl(dms.get_data("PassCheck", 4)) = 1 Then

            ' The pattern is a character class, so each listed character found counts as a
            ' separate match.
            x = System.Text.RegularExpressions.Regex.Matches(dms.get_data("Password"), a)

            If x.Count < 1 Then

                Return "Password must have special characters (!'£$%^&*())."

            End If

        End If

        '
        'Not Re-Entering Last "x" Passwords

        Dim DaysLastUsed As Int32 = dms.get_data("PassCheck", 7)

        ' Field 7 of the rules is a day count, and zero or less skips the history check.
        If DaysLastUsed > 0 Then

            '1. Create Record in Parameters
            Dim PassFileId As String = "PASS." & _Staff

            ' The history key is "PASS." plus the staff number, so staff "S12" reads PARAMETERS
            ' PASS.S12.
            dms.createrecord("PassLog", "PARAMETERS", PassFileId, clsDmsData.ReadAction.retHashtable)

            '2. Stick Record Into Array
            '3. Compare
            ' Starting from bottom and if Date > "X" Days End Loop Else Allow the password

            For i = dms.get_Dcount("PassLog") To 1 Step -1

                ' In history value i, field 1 is a past password and field 2 is its day number.
                ' With Date() at 45000 and 30 days, a match dated after 44970 blocks reuse.
                If dms.get_data("PassLog", i, 1) = dms.get_data("Password") And CDbl(dms.get_data("PassLog", i, 2)) > (clsDmsData.Date() - DaysLastUsed) Then

                    Return "This password can't be reused yet."

                End If

            Next

        End If


        Return "OK"


    End Function

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        Try

            ' Field 2 of the Password record is the confirmation entry.
            If dms.get_data("Password") <> dms.get_data("Password", 2) Then

                clsDmsData.DmsMsgbox("Passwords Don't Match", MsgBoxStyle.Exclamation, "Password")

                Exit Sub

            End If

            Dim vorn As String = ValidOrNot(dms.get_data("Password"))

            If vorn <> "OK" Then

                clsDmsData.DmsMsgbox(vorn, MsgBoxStyle.Exclamation, "Password")

                Exit Sub

            End If


        Catch ex As Exception
            ' Any error during the checks, such as a non-numeric rule field failing CDbl, keeps
            ' the form open.
            WriteDiagnostics("frmPassword_btnUpdate_Click - Error: " & ex.Message, Nothing)

            clsDmsData.DmsMsgbox("Password could not be checked against the password rules.", MsgBoxStyle.Exclamation, "Password")

            Exit Sub
        End Try

        ' This line is reached only when both checks pass.
        Me.DialogResult = DialogResult.OK
        Me.Close()


    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click
        Close()
    End Sub

End Class
