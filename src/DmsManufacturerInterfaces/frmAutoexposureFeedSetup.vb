' Reads three PARAMETERS records into named handles when the form is built and writes them back
' under the same handles on Close, so the names used at creation and write must match.
Imports TalvoTia
Imports DorleVo
Public Class frmAutoexposureFeedSetup
    Inherits TalvoTia.frmDmsBase
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        dms.createrecord("ftpSettings", "PARAMETERS", "AUTOEXPOSURE.FTP.SETTINGS", DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("feed", "PARAMETERS", "AUTOEXPOSURE.FEED.IDS", DorleVo.clsDmsData.ReadAction.Read)
        dms.createrecord("BranchNotes", "PARAMETERS", "AUTO.EXPOSURE.BRANCH.NOTES", DorleVo.clsDmsData.ReadAction.Read)
        Me.txtFeedId.Amc = dmsuser.BranchNo
        Me.txtBranchNotes.Amc = dmsuser.BranchNo

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try

            ' Records are written one after another; if one write throws, the later ones are
            ' skipped and the form stays open, with the error only sent to diagnostics.
            dms.WriteRecord("ftpSettings")
            dms.WriteRecord("feed")
            dms.WriteRecord("BranchNotes")
            Me.Close()
        Catch ex As Exception

            WriteDiagnostics("frmAutoexposureFeedSetup.btnClose_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub frmAutoexposureFeedSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
