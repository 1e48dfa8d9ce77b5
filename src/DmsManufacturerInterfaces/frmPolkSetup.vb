' Loads the Polk export parameter record for the current user's branch when the form opens, and on
' save fills in a fixed tag and the server's polk folder before writing it back and closing.
' Errors are written to diagnostics.
Imports TalvoTia
Imports Navigator.Core.Common.Helpers
Imports System.IO

Partial Public Class frmPolkSetup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmPolkSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The key includes the branch number, so each branch keeps its own parameters.
            Dms.createrecord("Polk", "PARAMETERS", "EXPORT.POLK." & dmsUser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        Catch ex As Exception
            WriteDiagnostics("frmPolkSetup_frmPolkSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The tag and folder are set only when field 2,2 has a value; otherwise the record is
            ' written unchanged.
            If Dms.data("Polk", 2, 2, 0) <> "" Then
                Dms.data("Polk", 1, 0, 0) = "TUPEXPORT"
                Dms.data("Polk", 2, 1, 0) = Path.Combine(FolderHelper.ServerRootFolder(), "polk")
            End If
            Dms.WriteRecord("Polk")
            ' This runs only if the write succeeded, so a failed save leaves the form open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPolkSetup_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
