' On button click, validates then saves the Motorvise settings and awaits account generation.
Partial Public Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

    Private Async Sub BtnGenerateMotorviseAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenerateMotorviseAccount.Click
        ' Invalid settings stop the handler before anything is saved.
        If MotorviseSettingsValid() = False Then Return
        WriteMotorviseSettings()
        Await GenerateMotorviseAccount()
    End Sub
End Class
