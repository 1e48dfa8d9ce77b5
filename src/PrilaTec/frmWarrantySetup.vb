' Loads two branch-specific parameter records when the form opens and writes both back on save,
' with the names "WarrantySetup" and "WarrantyClocking" linking the load and save handlers.
Imports DorleVo
Imports TalvoTia
Public Class frmWarrantySetup

    Private Sub frmWarrantySetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The record key ends in the user's branch number, so each branch reads and saves its
            ' own settings.
            dms.createrecord("WarrantySetup", "PARAMETERS", "SPLIT.WARRANTY.JOB.CARD." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)
            dms.createrecord("WarrantyClocking", "PARAMETERS", "WARRANTY.CLOCKING." & dmsuser.BranchNo, clsDmsData.ReadAction.Read)
        Catch ex As Exception
            ' A failed load is only logged; the form still opens.
            WriteDiagnostics("frmWarrantySetup.vb_frmWarrantySetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Try
            ' Failures are logged and shown to the user.
            dms.WriteRecord("WarrantySetup")
            ' If the first write throws, this second write is skipped.
            dms.WriteRecord("WarrantyClocking")
        Catch ex As Exception
            WriteDiagnostics("frmWarrantySetup.vb_btnSave_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The warranty settings could not be saved: " & ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
End Class
