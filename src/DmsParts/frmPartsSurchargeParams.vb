' Edits two per-franchise day counts held in the "surcharge" record, reading and writing them
' through the WIN.FRANCHISE program. Picking a franchise first saves the previous one, then
' GetValues sends the new code in "args" and copies reply fields 2 and 3 into "surcharge" for the
' controls. Closing saves the current franchise. A failed read empties _currentFranchise, which
' blocks later saves.
Imports DorleVo.clsDmsData
Imports TalvoTia.clsBase
Public Class frmPartsSurchargeParams
    Inherits TalvoTia.frmDmsBase

    'franchise 
    '1 - franchise code
    '2 - days after selling before returning to supplier .
    '3 - days after selling before returning to customer.

    Dim _updating As Boolean = False
    ''' <summary>
    ''' Empty means no franchise is loaded, so both the change handler and Closing skip Save.
    ''' </summary>
    Dim _currentFranchise As String = String.Empty

    Private Sub frmPartsSurchargeParams_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _currentFranchise = String.Empty
        Try
            If dms.RecordExists("fran") = False Then
                dms.CreateRecordOnly("fran")
            End If

            If dms.RecordExists("args") = False Then
                dms.CreateRecordOnly("args")
            End If

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try

    End Sub


    Private Sub frmPartsSurchargeParams_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Empty until a franchise is picked and read, so there is nothing to save.
            If _currentFranchise.Length > 0 Then
                Save()
            End If
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Save()
        Try
            ' Field 1 carries the franchise code and fields 2 and 3 the day counts the controls
            ' left in "surcharge".
            dms.set_data("args", 1, , , _currentFranchise)
            dms.set_data("args", 2, , , dms.get_data("surcharge", 2, 0, 0))
            dms.set_data("args", 3, , , dms.get_data("surcharge", 3, 0, 0))
            dms.set_record("fran", dms.CallProg("WIN.FRANCHISE", dms.get_record("args")))

            ' A "0" in reply field 1 marks failure, with the message in field 2.
            If dms.get_data("fran", 1) = "0" Then
                DmsMsgbox("Error: " & dms.get_data("fran", 2), MsgBoxStyle.Critical, "Database Error!")
            End If
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub dmsLookUpFranchise_Changed() Handles dmsLookUpFranchise.Changed
        Try
            'new franchise selected... save previous franchise first .
            If _currentFranchise.Length > 0 Then
                Save()
            End If

            ' Save has already run while this still named the old franchise, so its edits are not
            ' written under the new code.
            _currentFranchise = dmsLookUpFranchise.SelectedItem
            GetValues()
            ' The flag is cleared here, not in GetValues, so the guard stays on through the whole
            ' read, including the control refresh.
            _updating = False

        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
    End Sub


    Private Sub GetValues()
        If _updating = False Then 'pickup flag if multiple updates occur at same time .
            Try
                _updating = True
                ' Clearing "args" means only the code in field 1 is sent, not day counts left over
                ' from a previous Save.
                dms.get_record("args").StringVal = String.Empty

                'read current
                dms.set_data("args", 1, , , _currentFranchise.Trim)
                dms.set_record("fran", dms.CallProg("WIN.FRANCHISE", dms.get_record("args")))
                If dms.get_data("fran", 1) = "0" Then
                    DmsMsgbox("Error: " & dms.get_data("fran", 2), MsgBoxStyle.Critical, "Database Error!")
                    ' Emptying the code keeps Save from writing values for a franchise that could
                    ' not be read.
                    _currentFranchise = String.Empty
                Else
                    dms.set_data("surcharge", 2, , , dms.get_data("fran", 2))
                    dms.set_data("surcharge", 3, , , dms.get_data("fran", 3))
                End If
                dms.RefreshControls()
            Catch ex As Exception
                WriteDiagnostics("Error: " & ex.Message)
                _currentFranchise = String.Empty
            End Try

        End If
    End Sub
End Class
