' Shows a new frmV12FinanceSetup as a modal dialog and disposes it once the dialog closes.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports DevExpress.XtraEditors


Public Class V12FinanceSetup

    Public Sub showV12Setup()

        Dim frmSetup As New frmV12FinanceSetup

        frmSetup.ShowDialog()
        frmSetup.Dispose()

    End Sub

End Class
