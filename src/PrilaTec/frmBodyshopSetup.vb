''' <summary>
''' Edits a per-branch bodyshop management setup. On load it opens the "Management" record from
''' PARAMETERS with a lock read action, and points the management-company lookup at the same key.
''' Changing the company points the detail fields at it, and Save writes back the "Management"
''' record opened at load.
''' </summary>
Public Class frmBodyshopSetup
    Inherits TalvoTia.frmDmsBase
    Private Sub frmBodyshopSetup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
        ' The key joins a fixed prefix and the branch number, so branch 3 gives
        ' BODYSHOP.MANAGEMENT.CO.3 and each branch has its own record.
        dms.createrecord("Management", "PARAMETERS", "BODYSHOP.MANAGEMENT.CO." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Lock)
        txtManagementCo.LookupItemName = "BODYSHOP.MANAGEMENT.CO." & dmsuser.BranchNo
        Catch ex As Exception
            ' Failures are only logged, so the form still opens.
            WriteDiagnostics("frmBodyshopSetup.vb_frmBodyshopSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tbManagementCo_Click(sender As Object, e As EventArgs) Handles tbManagementCo.Click

    End Sub

    Private Sub txtManagementCo_DmsChanged() Handles txtManagementCo.DmsChanged
        Try
            ' Every detail field below gets this same value, so they stay in step with each other.
            Dim intMgmtCoVmc As Integer = dms.datanumeric("CurrentManagementCo", 1, 0, 0)
            txtManagementLoanCarCharge.Vmc = intMgmtCoVmc
            txtManagementName.Vmc = intMgmtCoVmc
            txtManagementLoanCarChargeType.Vmc = intMgmtCoVmc
            txtManagementLoanCarCostType.Vmc = intMgmtCoVmc
            txtManagementPlAccount.Vmc = intMgmtCoVmc
            txtManagementReferallFeeType.Vmc = intMgmtCoVmc
            txtManagementReferralFee.Vmc = intMgmtCoVmc
            txtManagementSalesLedger.Vmc = intMgmtCoVmc
            txtReferallFeePayment.Vmc = intMgmtCoVmc
        Catch ex As Exception
            WriteDiagnostics("frmBodyshopSetup.vb_txtManagementCo_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Unlike the other handlers, a failure here is also shown to the user, so unsaved
            ' changes do not go unnoticed.
            dms.writerecord("Management")
        Catch ex As Exception
            WriteDiagnostics("frmBodyshopSetup.vb_btnSave_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The changes could not be saved: " & ex.Message, MsgBoxStyle.Critical, "Bodyshop Setup")
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged

    End Sub
End Class
