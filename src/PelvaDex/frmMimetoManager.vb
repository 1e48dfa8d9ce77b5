''' <summary>
''' On load, the form picks the first entry in cboMethod and puts "1" in the branch record. A button
''' click passes that record to the WIN.MIMETO.REMOVEITEMS program and shows the program's message
''' as success or error.
''' </summary>
Public Class frmMimetoManager
    Inherits TalvoTia.frmDmsBase

    Private Sub frmMimetoManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cboMethod.SelectedIndex = 0
            ' DmsButton1_Click sends the whole branch record, so this value is what the program
            ' receives.
            dms.data("branch", 1, 0, 0) = "1"
        Catch ex As Exception
            WriteDiagnostics("frmMimetoManager_frmMimetoManager_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.CreateRecordOnly("res")
            ' The reply replaces "res": field 1 equal to "1" means success, and field 2 holds the
            ' message shown in either case.
            dms.record("res") = dms.CallProg("WIN.MIMETO.REMOVEITEMS", dms.record("branch"))
            If dms.data("res", 1, 0, 0) = "1" Then
                'success
                DorleVo.clsDmsData.DmsMsgbox(dms.data("res", 2, 0, 0), MsgBoxStyle.Information, "Success")
            Else
                'failed
                DorleVo.clsDmsData.DmsMsgbox(dms.data("res", 2, 0, 0), MsgBoxStyle.Exclamation, "Error")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmMimetoManager_DmsButton1_Click - Error: " & ex.Message, Nothing)
            ' The message is logged and also shown, so the user sees the failure.
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
End Class
