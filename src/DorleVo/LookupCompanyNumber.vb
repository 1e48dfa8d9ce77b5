' Asks for Yes/No confirmation before a company-number edit goes through; on Yes it sends an audit
' record holding the new value, then commits the change through the base lookup.
Imports DevExpress.XtraEditors
Public Class LookupCompanyNumber
    Inherits DmsLookup
    Private _dms As New clsDmsData
    Public Overrides Sub TxtLookup_EditValueChanged(sender As Object, e As EventArgs)
        If clsDmsData.DmsMsgbox("!!!WARNING - You are about to change the company no for this branch, are you sure?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
            Dim c As LookUpEdit = sender
            AuditChange(Convert.ToString(c.EditValue))
            CommitChange()
        End If
    End Sub
    Private Sub AuditChange(value As String)
        _dms.CreateRecordOnly("AUDIT")
        ' Fields 1 to 3 of the AUDIT record take the staff number (Nothing when no user is set),
        ' the current time as text and the new value.
        _dms.set_data("AUDIT", 1, 0, 0, Extensions.[Global].DmsUser?.StaffNo)
        _dms.set_dataDate("AUDIT", 2, 0, 0, Date.Now.ToString)
        _dms.set_data("AUDIT", 3, 0, 0, value)
        _dms.CallProg("WIN.AUDIT.COMPANYNO.CHANGE", _dms.get_record("AUDIT"))
    End Sub
End Class
