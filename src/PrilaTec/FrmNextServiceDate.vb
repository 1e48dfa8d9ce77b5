''' <summary>
''' Edits a per-branch custom service date setting kept in the "ServiceDateParams" record, which the
''' load handler reads exclusively from PARAMETERS under a key ending in the user's branch number.
''' Field 1 is an enable flag, field 2 holds years and field 3 holds months. The entry boxes follow
''' the flag, each value is range-checked when updated, and saving writes the record back.
''' </summary>
Public Class frmNextServiceDate
    Private Sub frmNextServiceDate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("ServiceDateParams", "PARAMETERS", "CUSTOM.SERVICE.DATE." & dmsuser.BranchNo & "", DorleVo.clsDmsData.ReadAction.raExclusive)
        ' Any flag value other than "1" leaves both entry boxes disabled.
        If dms.get_data("ServiceDateParams", 1, 0, 0) <> "1" Then
            tbxYears.Enabled = False
            tbxMonths.Enabled = False
        End If
        dms.RefreshControls()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub cbxEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles cbxEnabled.CheckedChanged
        tbxYears.Enabled = cbxEnabled.Checked
        tbxMonths.Enabled = cbxEnabled.Checked
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The two fields are joined before Val, so the result is zero only when both are empty or
        ' zero; for example, "0" and "" give "0".
        If Val(dms.get_data("ServiceDateParams", 2, 0, 0) & dms.get_data("ServiceDateParams", 3, 0, 0)) = 0 Then
            dms.DmsMsgbox("Disabling custom service date as both fields are empty", MsgBoxStyle.Critical, "Disabling custom service date")
            dms.set_data("ServiceDateParams", 1, 0, 0, 0)
        End If
        dms.WriteRecord("ServiceDateParams")
    End Sub

    Private Sub tbxYears_DmsUpdated() Handles tbxYears.DmsUpdated
        ' Years outside 0 to 10 are reset to 0 rather than clamped.
        If Val(dms.get_data("ServiceDateParams", 2, 0, 0)) > 10 Or Val(dms.get_data("ServiceDateParams", 2, 0, 0)) < 0 Then
            dms.DmsMsgbox("Please enter a value between 0 and 10 for years", MsgBoxStyle.Critical, "Invalid Input!")
            dms.set_data("ServiceDateParams", 2, 0, 0, 0)
        End If
    End Sub

    Private Sub tbxMonths_DmsUpdated() Handles tbxMonths.DmsUpdated
        If Val(dms.get_data("ServiceDateParams", 3, 0, 0)) > 11 Or Val(dms.get_data("ServiceDateParams", 3, 0, 0)) < 0 Then
            dms.DmsMsgbox("Please enter a value between 0 and 11 for months", MsgBoxStyle.Critical, "Invalid Input!")
            dms.set_data("ServiceDateParams", 3, 0, 0, 0)
        End If
    End Sub
End Class
