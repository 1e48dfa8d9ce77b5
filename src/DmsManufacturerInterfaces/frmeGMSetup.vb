' Edits the branch's login parameter: the Load handler opens the parameters record for this
' branch, and Save writes it back and closes the form, logging errors instead of raising them.
Imports DorleVo.clsDmsData

Public Class frmeGMSetup
  Inherits TalvoTia.frmDmsBase

  Public Sub New()
    InitializeComponent()
  End Sub

  Private Sub frmeGMSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try

      ' Keyed per branch: branch 3 reads GARSATRO.LOGIN.3, so each branch keeps its own hub login.
      dms.createrecord("garsatro", "PARAMETERS", "GARSATRO.LOGIN." & dmsuser.BranchNo, ReadAction.ReadInNewMode)
    Catch ex As Exception
      WriteDiagnostics("frmeGMSetup_frmeGMSetup_Load - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
    Try
      ' This writes the garsatro record opened in Load, and the form closes only if the write
      ' succeeds, so a failed save keeps the form open.
      dms.WriteRecord("garsatro")
      Me.Close()
    Catch ex As Exception
      WriteDiagnostics("frmeGMSetup_btnSave_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub
End Class
