' Guards a server-side change of the branch for Follow Up and Marketing settings. On load, the
' server is asked whether any branch is using MIMETO, and Update is enabled only when none is.
' Update sends the whole "Params" record, which must already hold the target branch in field 1.
' Closing releases the MIMETO lock only when the load check succeeded. The named records
' "lockpars" and "lockres" are shared by the check and by Closing, and each of them sets the
' records up again before use.
Imports DorleVo
Public Class frmMarketingBranchSwitch
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' True only once the server reported no branch using MIMETO; it enables Update and decides
    ''' whether Closing clears the lock.
    ''' </summary>
    Dim _mimetoLocked As Boolean = False

    Private Sub frmMarketingBranchSwitch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A thrown check is only logged, so _mimetoLocked stays False and Update stays disabled.
            CheckForMimetoLocks()
            ' When the check fails or reports busy branches, the flag is still False here, so the
            ' button stays disabled.
            DmsButton1.Enabled = _mimetoLocked
        Catch x As Exception
            clsDmsData.DmsMsgbox("Error: " & x.Message, MsgBoxStyle.Critical, "System Error")
            Me.Close()
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        PerformUpdate()
    End Sub
    Private Sub PerformUpdate()
        Try
            ' Field 1 of "Params" is the branch named in the confirmation prompt.
            Dim branch = dms.get_data("Params", 1, 0, 0)
            Dim dBranch = dms.get_data("Params", 2, 0, 0)
            Dim confirm = clsDmsData.DmsMsgbox("Are you sure you want to assign branch " & branch & " to the selected franchise for all Follow Up and Marketing settings", MsgBoxStyle.YesNo, "Please Confirm")
            ' Any answer other than Yes sends nothing and leaves the form open.
            If confirm = MsgBoxResult.Yes Then
                dms.CreateRecordOnly("res")
                dms.set_record("res", dms.CallProg("WIN.FOLLOWUP.SETTINGS.CHANGE.BRANCH", dms.get_record("Params")))
                ' A reply of "1" means the change was applied. Any other reply carries its error
                ' text in field 2, and the form stays open so the user can try again.
                If dms.get_data("res", 1, 0, 0) = "1" Then
                    clsDmsData.DmsMsgbox("Update Confirmed", MsgBoxStyle.Information, "Process Complete")
                    Me.Close()
                Else
                    clsDmsData.DmsMsgbox("Update Error: " & dms.get_data("res", 2, 0, 0), MsgBoxStyle.Exclamation, "Oops")
                End If
            End If
        Catch ex As Exception
            ' An exception here is only logged and the user sees no message.
            WriteDiagnostics("frmMarketingBranchSwitch_PerformUpdate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CheckForMimetoLocks()
        Try
            dms.CreateRecordOnly("lockpars")
            dms.CreateRecordOnly("lockres")
            With dms
                ' Field 1 holds the user's own branch number and field 2 a fixed caller name.
                .set_data("lockpars", 1, 0, 0, CType(dmsuser.BranchNo, String))
                .set_data("lockpars", 2, 0, 0, "NAVIGATOR_HELPDESK")

                .set_record("lockres", .CallProg("WIN.MIMETO.CHECK.LOCKS", .get_record("lockpars")))
                ' Any reply other than "1" means some branch is using MIMETO; field 2 lists those
                ' branches separated by value marks, shown here as commas.
                If .get_data("lockres", 1, 0, 0) <> "1" Then
                    Dim msg As String = .get_data("lockres", 2, 0, 0).Replace(clsDmsData.VM, ",")
                    clsDmsData.DmsMsgbox("The following branches are using MIMETO, please ask them to close the program and run this utility again: " + Environment.NewLine + Environment.NewLine + msg, MsgBoxStyle.Exclamation, "System Locked")
                    ' The form closes with _mimetoLocked still False, so the Closing handler sends
                    ' no clear request.
                    Me.Close()
                Else
                    _mimetoLocked = True
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics("frmMarketingBranchSwitch_CheckForMimetoLocks - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmMarketingBranchSwitch_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If _mimetoLocked Then
                With dms
                    .CreateRecordOnly("lockpars")
                    .CreateRecordOnly("lockres")
                    .set_data("lockpars", 1, 0, 0, CType(dmsuser.BranchNo, String))
                    ' Only field 1, the branch, is sent to release the lock; field 2 is not set
                    ' this time.
                    .set_record("lockres", .CallProg("WIN.MIMETO.CLEAR.LOCKS", .get_record("lockpars")))
                End With
            End If
        Catch ex As Exception
            ' Errors are only logged, so a failed release never stops the form from closing.
            WriteDiagnostics("frmMarketingBranchSwitch_frmMarketingBranchSwitch_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
