' Loads the Carpata settings record from the PARAMETERS file under the handle "Carpata", reading
' it or creating it if absent, and lets Save check the fields and write the record back. Load must
' run first so the record exists for Save's get_data and WriteRecord calls.
Imports DorleVo.clsDmsData

Public Class frmCarpataSetup

    Private Const SetupFile As String = "PARAMETERS"
    Private Const SetupRecord As String = "CARPATA.SETUP"

    Private Sub frmCarpataSetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            dms.createrecord("Carpata", SetupFile, SetupRecord, ReadAction.ReadOrCreate)

        Catch ex As Exception
            ' A load failure is only logged, and the form stays open.
            Me.WriteDiagnostics("frmCarpataSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            ' Only when field 6 is "1" must fields 1 and 2 be non-blank; otherwise the record
            ' saves even if they are empty.
            If dms.get_data("Carpata", 6, 0, 0) = "1" Then
                If Trim(dms.get_data("Carpata", 1, 0, 0)) = "" Then
                    DmsMsgbox("Enter the Carpata API base URL", MsgBoxStyle.Exclamation, "Carpata Setup")
                    Exit Sub
                End If

                If Trim(dms.get_data("Carpata", 2, 0, 0)) = "" Then
                    DmsMsgbox("Enter the Carpata API token", MsgBoxStyle.Exclamation, "Carpata Setup")
                    Exit Sub
                End If
            End If

            ' Runs only after the checks pass; if the write fails, the form stays open.
            dms.WriteRecord("Carpata")
            Me.Close()

        Catch ex As Exception
            Me.WriteDiagnostics("frmCarpataSetup_btnSave_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("Could not save the Carpata setup: " & ex.Message, MsgBoxStyle.Exclamation, "Carpata Setup")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes without calling WriteRecord.
        Me.Close()
    End Sub
End Class
