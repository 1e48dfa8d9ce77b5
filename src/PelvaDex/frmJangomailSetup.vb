''' <summary>
''' The branch's JangoMail account (Utilities.ShowJangomailSetup), kept on the server under
''' WIN.JANGOMAIL.MASTER.PARAMS as EvlaTo's JangoMail reads it: the GET reply holds the status in
''' attribute 1, user ID in 2, password in 3, the activity descriptions, codes and groups in 5, 6
''' and 7 and the username in 8; SET takes codes, descriptions and groups in 1 to 3, then
''' username, password, user ID and branch in 4 to 7.
''' </summary>
Public Class frmJangomailSetup
    Inherits TalvoTia.frmDmsBase

    Private Const ParamsProg As String = "WIN.JANGOMAIL.MASTER.PARAMS"

    Private Sub frmJangomailSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("jangomailArgs")
            dms.data("jangomailArgs", 1) = dmsuser.BranchNo
            dms.record("jangomailParameters") = dms.CallProg(ParamsProg & ".GET", dms.record("jangomailArgs"))
            If dms.data("jangomailParameters", 1) = "1" Then
                txtUserID.Text = dms.data("jangomailParameters", 2).Trim()
                txtPassword.Text = dms.data("jangomailParameters", 3).Trim()
                txtUsername.Text = dms.data("jangomailParameters", 8).Trim()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJangomailSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The activity groups read on load are written back unchanged with the new account details.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            dms.CreateRecordOnly("jangomailArgs")
            dms.data("jangomailArgs", 1) = dms.data("jangomailParameters", 6)
            dms.data("jangomailArgs", 2) = dms.data("jangomailParameters", 5)
            dms.data("jangomailArgs", 3) = dms.data("jangomailParameters", 7)
            dms.data("jangomailArgs", 4) = txtUsername.Text.Trim()
            dms.data("jangomailArgs", 5) = txtPassword.Text.Trim()
            dms.data("jangomailArgs", 6) = txtUserID.Text.Trim()
            dms.data("jangomailArgs", 7) = dmsuser.BranchNo
            dms.record("jangomailResult") = dms.CallProg(ParamsProg & ".SET", dms.record("jangomailArgs"))
            If dms.data("jangomailResult", 1) = "1" Then
                Me.Close()
            Else
                clsDmsData.DmsMsgbox("Unable to save the JangoMail settings: " & dms.data("jangomailResult", 2), MsgBoxStyle.Exclamation, "JangoMail Setup")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJangomailSetup_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
