' Cash reconciliation form driven by a toolbar: tag "99" closes it and tag "0" opens the Bank Cash
' view as its maximized MDI child. The view is kept in a static local, so later clicks reuse and
' refocus one instance.
Imports Navigator.Core.Common
Imports Navigator.Packages.Authentication.Oauth2.Services
Imports Navigator.Plugins.Win.Hmrc.Model

Public Class frmCashReconciliation

    Private Sub frmCashReconciliation_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tbMenu_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs) Handles tbMenu.ButtonClick
        ' Tags are matched as strings, and other buttons do nothing.
        Select Case e.Button.Tag
            Case "99"
                Close()

            Case "0"
                BankCash()
        End Select
    End Sub

    Private Sub BankCash()

        ' Static locals persist per form instance, and retrying limits recovery to one recursive
        ' attempt.
        Static cx As frmBankCash = New frmBankCash
        Static retrying As Boolean
        Try

            If IsNothing(cx) Then cx = New frmBankCash
            With cx
                .SuspendLayout()
                .MdiParent = Me
                ' Hiding and then showing brings an already open view back maximized and in front.
                .Hide()
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .ResumeLayout()
            End With
        Catch ex As Exception
            ' Showing the kept view can throw, for example once it has been closed and disposed. A
            ' new view is then built by repeating the call once.
            cx = Nothing
            If retrying Then DorleVo.clsDmsData.DmsMsgbox("There was an error opening Bank Cash: " & ex.Message, MsgBoxStyle.Exclamation, "Bank Cash") : Return
            retrying = True
            Try
                BankCash()
            Finally
                retrying = False
            End Try
        End Try

    End Sub

End Class
