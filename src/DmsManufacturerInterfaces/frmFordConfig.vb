' Lets a user pick an X509 certificate file and a key file for the current branch's FSA settings.
' On load, the branch number goes to the server program WIN.FSA.INIT through an "args" record, and
' the result fills the shared "fsaparams" record. Each picker writes the chosen file's name into a
' field of that record and keeps the file's bytes in a form field. SaveFsa, run from the Close
' button, warns when files were picked but field 1 of "fsaparams" holds no server directory.
Imports System.IO
Imports DorleVo
Imports TalvoTia
Imports DmsObjects.SVMConst
Imports DevExpress.XtraEditors
Imports EvlaTo
Imports Extensions

Public Class frmFordConfig

    ''' <summary>
    ''' Bytes of the picked certificate; Nothing until a file has been read.
    ''' </summary>
    Private _newX509 As Byte() = Nothing
    Private _newKeyFile As Byte() = Nothing
    ''' <summary>
    ''' Folder of the last picked file, shared by both pickers so each dialog reopens where the
    ''' previous one left off.
    ''' </summary>
    Private _myDirectory As String = String.Empty

    Private Sub frmFordConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim MyDocumentDir As String
            With dms
                ' Both records must exist before set_data; fsaparams is then replaced by the
                ' record the server program returns.
                .CreateRecordOnly("args")
                .CreateRecordOnly("fsaparams")
                .set_data("args", 1, 0, 0, CStr(dmsuser.BranchNo))
                .set_record("fsaparams", .CallProg("WIN.FSA.INIT", .get_record("args")))
            End With

            MyDocumentDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments.ToString
            opfDlg.InitialDirectory = MyDocumentDir

        Catch ex As Exception
            ' Failures are only logged, so the form still opens with whatever fsaparams holds.
            MyBase.WriteDiagnostics("DmsManufacturerInterfaces.frmFordConfig_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub ChangeX509()
        Try

            Dim FileName As String = String.Empty
            With opfDlg
                If _myDirectory <> String.Empty Then
                    .InitialDirectory = _myDirectory
                End If
                ' A cancelled dialog leaves FileName empty, so the method returns without changing
                ' the record or the stored bytes.
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso .FileName <> "" Then
                    FileName = .FileName
                    _myDirectory = Path.GetDirectoryName(FileName)
                End If
            End With
            If FileName = String.Empty Then
                Exit Sub
            End If

            ' Only the bare file name goes into field 2, before the read; if ReadAllBytes then
            ' fails, the name stays set but _newX509 keeps its old value.
            dms.set_data("fsaparams", 2, 0, 0, Path.GetFileName(FileName))
            _newX509 = File.ReadAllBytes(FileName)
        Catch ex As Exception
            WriteDiagnostics("frmFordConfig.ChangeX509 - Error: " + ex.Message, Nothing)

        End Try
    End Sub

    Private Sub ChangeKeyFile()
        Try

            Dim FileName As String = String.Empty
            With opfDlg
                If _myDirectory <> String.Empty Then
                    .InitialDirectory = _myDirectory
                End If
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso .FileName <> "" Then
                    FileName = .FileName
                    _myDirectory = Path.GetDirectoryName(FileName)
                End If
            End With
            If FileName = String.Empty Then
                Exit Sub
            End If

            ' Key file name goes into field 6, with the same ordering as the certificate picker.
            dms.set_data("fsaparams", 6, 0, 0, Path.GetFileName(FileName))
            _newKeyFile = File.ReadAllBytes(FileName)
        Catch ex As Exception
            WriteDiagnostics("frmFordConfig.ChangeKeyFile - Error: " + ex.Message, Nothing)

        End Try
    End Sub

    Public Sub SaveFsa()
        Try
            ' The warning shows only when field 1 is empty and either picker holds non-empty
            ' bytes; with nothing picked the method returns silently.
            If (dms.get_data("fsaparams", 1, 0, 0) = String.Empty) Then
                If ((_newX509 IsNot Nothing AndAlso _newX509.Length > 0) Or (_newKeyFile IsNot Nothing AndAlso _newKeyFile.Length > 0)) Then
                    clsDmsData.DmsMsgbox("Unable to transfer new encryption files to the server without specifying a server directory", MsgBoxStyle.Exclamation, "Directory Name Required for FSA")
                End If
                Exit Sub
            End If
            ' A file never picked counts as size 0.
            Dim x509Size As Int64 = If(_newX509 Is Nothing, 0, _newX509.Length)
            Dim keyFileSize As Int64 = If(_newKeyFile Is Nothing, 0, _newKeyFile.Length)

        Catch ex As Exception
            WriteDiagnostics("frmFordConfig.SaveFsa - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnChooseX509_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChooseX509.Click
        ChangeX509()
    End Sub

    Private Sub btnChooseKeyFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChooseKeyFile.Click
        ChangeKeyFile()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        SaveFsa()

    End Sub
End Class
