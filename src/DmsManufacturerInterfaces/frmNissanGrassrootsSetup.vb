' Prepares a Data record keyed by GRASSROOTS and the user's branch number on load, then on close
' completes it and hands it to a host program.
Imports TalvoTia
Imports DorleVo
Imports frmDmsBase = TalvoTia.frmDmsBase

Public Class frmNissanGrassrootsSetup

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.createrecord("Data", "PARAMETERS", "GRASSROOTS." & frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.DoNotLock)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.set_data("Data", 3,,, frmDmsBase.dmsuser.BranchNo)
            dms.CallProg("WIN.NISSAN.GRASSROOTS.SETUP", dms.get_record("Data"))
            ' If the call throws, the form stays open and only the error is logged.
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmNissanGrassrootsSetup - Close")
        End Try
    End Sub
End Class
