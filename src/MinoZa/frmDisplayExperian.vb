' Shows a stored Experian check for one registration inside a host form. The constructor asks the
' server program WIN.EXPERIAN.RETRIEVE.CHECK for the check and saves its content to the temp
' documents folder. It then embeds a frmDisplayProvenance control that does the displaying.
Imports System.IO
Imports Navigator.Core.Common.Helpers

Partial Public Class frmDisplayExperian
    Inherits TalvoTia.frmDmsBase
    Private _RegNo As String
    Private ExperianControl As frmDisplayProvenance
    Public Sub New(RegNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _RegNo = RegNo

        Try
            dms.CreateRecordOnly("exp")
            dms.CreateRecordOnly("reg")
            dms.set_data("reg", 1, 0, 0, RegNo)
            dms.set_record("exp", dms.CallProg("WIN.EXPERIAN.RETRIEVE.CHECK", dms.get_record("reg")))
            ' Field 1 equal to "1" means a check came back; otherwise nothing is written, but the
            ' control is still added.
            If (dms.get_data("exp", 1, 0, 0) = "1") Then
                Dim fileExt = "htm"
                ' The extension defaults to htm, is replaced by field 4 when that is set, and
                ' becomes PDF when field 2 starts with %PDF.
                If dms.get_data("exp", 4, 0, 0) <> "" Then fileExt = dms.get_data("exp", 4, 0, 0)
                If dms.get_data("exp", 2, 0, 0).StartsWith("%PDF") Then fileExt = "PDF"
                ' File errors are swallowed so the form still opens.
                Try
                    If File.Exists(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"experian_{_RegNo}.{fileExt}")) Then
                        File.Delete(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"experian_{_RegNo}.{fileExt}"))
                    End If
                    Dim fWrite As StreamWriter
                    fWrite = File.CreateText(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"experian_{_RegNo}.{fileExt}"))
                    fWrite.Write(dms.get_data("exp", 3, 0, 0))
                    fWrite.Close()
                Catch : End Try
            End If
        Catch ex As Exception
            WriteDiagnostics("Error performing server-side Experian Check: " & ex.Message, Nothing)
        End Try
        ExperianControl = New frmDisplayProvenance(RegNo)
        ExperianControl.Dock = DockStyle.Fill
        Me.Controls.Add(ExperianControl)
        StatusBar1.Visible = False
    End Sub

    Private Sub frmDisplayExperian_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
