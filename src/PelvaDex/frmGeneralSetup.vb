''' <summary>
''' Opens parameter records and the user's staff record into named dms slots with ExclusiveWrite on
''' load, and writes the parameter records back by those names on closing, so Load must run first.
''' Errors in both handlers are logged, not raised.
''' </summary>
Public Class frmGeneralSetup

    Private Sub frmGeneralSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            dms.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.ExclusiveWrite)
            dms.createrecord("CyroniaWriteOff", "PARAMETERS", "CYRONIA.WRITE.OFF", clsDmsData.ReadAction.ExclusiveWrite)
            ' Branch 3, for example, reads AUTHORITY.NUMBERS.3 alongside the shared
            ' AUTHORITY.NUMBERS record.
            dms.createrecord("Keywords2", "PARAMETERS", "AUTHORITY.NUMBERS." & dmsuser.BranchNo, clsDmsData.ReadAction.ExclusiveWrite)
            dms.createrecord("tmpStaff", "STAFF", dmsuser.StaffNo, clsDmsData.ReadAction.ExclusiveWrite)
            ' The password rules tab is shown only when this staff record value equals 1;
            ' otherwise its visibility is left as it is.
            If dms.get_data("tmpStaff", 17, 1, 0) = 1 Then
                tabPasswordRules.PageVisible = True
            End If
            dms.createrecord("PassCheck", "PARAMETERS", "PASSWORD.RULES", clsDmsData.ReadAction.ExclusiveWrite)
            Dim str As String = dms.get_record("PassCheck").StringVal
        Catch Ex As Exception
            MyBase.WriteDiagnostics("frmGeneralSetup_frmGeneralSetup_Load - Error: " & Ex.Message, Nothing)
        End Try

    End Sub
    Private Sub frmGeneralSetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try
            Me.Visible = False
            ' tmpStaff is only read for the tab check, so it is not written back here.
            dms.WriteRecord("Keywords")
            dms.WriteRecord("Keywords2")
            dms.WriteRecord("CyroniaWriteOff")
            dms.WriteRecord("PassCheck")
        Catch Ex As Exception
            MyBase.WriteDiagnostics("frmGeneralSetup_frmGeneralSetup_Closing - Error: " & Ex.Message, Nothing)
        End Try

    End Sub

End Class
