' Loads and saves Iveco CSI settings for a branch and triggers a CSI report export, each through a
' server program call driven by the BranchNo record.
Imports DorleVo

Public Class frmIvecoCsiExport

    Sub New()

        InitializeComponent()

        ' BranchNo must exist before Populate runs, since Populate sends that record to the
        ' server; it starts as the user's branch.
        dms.CreateRecordOnly("BranchNo")
        dms.data("BranchNo") = dmsuser.BranchNo
        Populate()
    End Sub

    ''' <summary>
    ''' Reloads so the csi record matches the newly chosen branch.
    ''' </summary>
    Private Sub BranchLookup_DmsChanged() Handles BranchLookup.DmsChanged

        Populate()


    End Sub

    Private Sub Populate()

        dms.CreateRecordOnly("csi")
        ' Each load replaces the csi record with the server's result.
        dms.record("csi") = dms.CallProg("WIN.IVECO.CSI.GET", dms.record("BranchNo"))


    End Sub


    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        dms.CreateRecordOnly("update")
        Dim branchNo As String = dms.data("BranchNo")

        dms.data("csi") = dms.data("BranchNo")

        ' The server's reply is kept in the update record.
        dms.record("update") = dms.CallProg("WIN.IVECO.CSI.SET", dms.record("csi"))


        clsDmsData.DmsMsgbox("Iveco CSI settings saved", MsgBoxStyle.Exclamation, "Settings Saved")

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click


        dms.CreateRecordOnly("csireport")
        Dim branchNo As String = dms.data("BranchNo")
        dms.data("Data") = dms.data("BranchNo")

        dms.record("csireport") = dms.CallProg("WIN.IVECO.CSI.EXPORT", dms.record("Data"))

        clsDmsData.DmsMsgbox("Iveco CSI report emailed", MsgBoxStyle.Exclamation, "Report emailed")


    End Sub
End Class
