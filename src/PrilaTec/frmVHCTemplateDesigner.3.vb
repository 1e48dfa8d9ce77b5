' Lets a user attach a JPEG logo to the current template, and declares a designer mode enum. The
' upload copies the chosen file to the server's webs\vhc folder under a name built from the
' template name. It then records that name in dms.data("vhc", 24, 0, 0) and shows it in
' txtImageUrl.
Imports DorleVo
Imports Navigator.Core.Common.Helpers

Partial Public Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    ' -------------------------------------------------------------------------
    ' Private types / mode enum
    ' -------------------------------------------------------------------------
    Private Enum DesignerMode
        Idle
        Editing
        NewTemplate
    End Enum

    ' -------------------------------------------------------------------------
    ' Upload Logo
    ' -------------------------------------------------------------------------

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            ' Without a template name there is no way to build the logo file name, so the dialog
            ' is never shown; a name that is only spaces counts as empty.
            If dms.data("Template", 1, 0, 0).Trim = "" Then Exit Sub

            Using OFD As New OpenFileDialog
            With OFD
                .Reset()
                .Filter = "JPEG Files (*.jpg)|*.jpg"
                .Multiselect = False
                .Title = "Select Image"

                If OFD.ShowDialog = DialogResult.OK Then
                    Dim filename As String = OFD.FileName
                    Dim templateName As String = dms.data("Template", 1, 0, 0)

                    ' For a template named "Standard" this gives "Standard_Logo.jpg", so each
                    ' template has one fixed logo name.
                    Dim NewfileName As String = String.Format("{0}_Logo.jpg", templateName)
                    Dim outfile As String = FolderHelper.ServerRootFolder() & "\webs\vhc\" & NewfileName
                    Dim cont As Byte() = System.IO.File.ReadAllBytes(filename)
                    dms.WriteFile(outfile, cont)
                    ' Only the bare file name is stored, not the full server path.
                    dms.data("vhc", 24, 0, 0) = NewfileName
                    txtImageUrl.Text = NewfileName
                End If

            End With
            End Using
        Catch ex As Exception
            ' Any failure while reading or writing the file is logged here rather than shown to
            ' the user.
            WriteDiagnostics("frmVHCTemplateDesigner.btnUpload_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
