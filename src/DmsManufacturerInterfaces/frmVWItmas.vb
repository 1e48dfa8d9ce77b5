' Sends the user's branch and staff numbers, as fields 1 and 2 of a temporary record, to the
' server program WIN.VW.NEW.ITMAS.PHANTOM, then shows field 1 of its reply and closes the form.
Imports TalvoTia
Public Class frmVWItmas
    Inherits frmDmsBase

    Private Sub frmVWItmas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnItmas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItmas.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, CStr(frmDmsBase.dmsuser.BranchNo))
            dms.set_data("tmp", 2, 0, 0, frmDmsBase.dmsuser.StaffNo)
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.VW.NEW.ITMAS.PHANTOM", dms.get_record("tmp")))
            DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Result", 1, 0, 0), MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        Catch ex As Exception
            ' On any failure the error is only logged, and the form stays open because Me.Close is
            ' skipped.
            WriteDiagnostics("frmVWItmas_btnItmas_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
