' Reads one flag from the PARAMETERS record WORKSHOP.TIME.AWARE into a checkbox when the form
' loads, and writes "1" or "0" back whenever the user toggles it.
Imports DorleVo
Public Class frmTimeFrameConfig
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set during Load so that assigning Checked, which raises CheckedChanged, does not write the
    ''' value straight back.
    ''' </summary>
    Private _loading As Boolean = False

    Private Sub frmTimeFrameConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _loading = True
            dms.createrecord("TimeAware", "PARAMETERS", "WORKSHOP.TIME.AWARE", DorleVo.clsDmsData.ReadAction.readonlyrecord)

            ' Any stored value other than "1" leaves the box unchecked.
            chkEnableTimeAware.Checked = dms.get_data("TimeAware", 1, 0, 0) = "1"
        Catch ex As Exception
            WriteDiagnostics("frmTimeFrameConfig.vb_Load - Error: " & ex.Message, Nothing)
        Finally
            ' Cleared in Finally so user toggles still save even if reading the record failed.
            _loading = False
        End Try
    End Sub

    Private Sub chkEnableTimeAware_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkEnableTimeAware.CheckedChanged
        If Not _loading Then
            Try
                dms.set_data("TimeAware", 1, 0, 0, If(chkEnableTimeAware.Checked, "1", "0"))
                ' Each toggle is written at once, with no separate save step.
                dms.WriteRecord("TimeAware")
            Catch ex As Exception
                WriteDiagnostics("frmTimeFrameConfig.vb_chkEnableTimeAware_CheckedChanged - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
End Class
