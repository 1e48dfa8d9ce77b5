' Clicking the button requests new licence keys from WIN.DMS.RELICENCE using the "Data" record,
' then installs each returned key on its target with WIN.LICENCE.INSTALL while a label reports
' progress; exceptions go to diagnostics rather than to the user.
Imports DorleVo

Public Class frmDmsRelicence

    Private Sub frmDmsRelicence_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            lblProgress.Text = "Generating Licence Keys"

            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.DMS.RELICENCE", dms.record("Data"))

            ' Field 1 of the reply is a status flag; any value other than "1" stops before a key
            ' is sent.
            If dms.data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error updating Licence!", MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End If

            ' Value RowCnt of field 2 names a target and value RowCnt of field 3 holds its key, so
            ' both are read at the same index; with no values the loop body never runs.
            For RowCnt As Integer = 1 To dms.Dcount("Result", 2, 0)
                lblProgress.Text = "Sending Licence to " & dms.data("Result", 2, RowCnt, 0)
                Threading.Thread.Sleep(50)

                ' Each target gets its own clsDmsData instance, built from the target value, so
                ' its install call and records stay apart from the shared dms object.
                Dim dmsdata As New clsDmsData(dms.data("Result", 2, RowCnt, 0))
                dmsdata.CreateRecordOnly("tmp")
                dmsdata.data("tmp", 1, 0, 0) = dms.data("Result", 3, RowCnt, 0)
                dmsdata.CreateRecordOnly("Result2")
                dmsdata.record("Result2") = dmsdata.CallProg("WIN.LICENCE.INSTALL", dmsdata.record("tmp"))
            Next

            Dim accounts As New clsDmsData("GALNOTRA.licensing.example")
            lblProgress.Text = "Complete"
        Catch ex As Exception
            WriteDiagnostics("frmDmsRelicence_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
