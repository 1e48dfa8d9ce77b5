' On load, runs the price audit report call with a record holding the user's branch number; any
' error shows in a message box.
Imports TalvoTia

Public Class frmVehiclePriceAuditReport
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Private Async Sub frmVehiclePriceAuditReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("PriceAudit")
            ' The record must hold the branch before the report call receives it.
            dms.Data("PriceAudit", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            Await rptVehPriceAudit.PopulateCallAsync("WIN.VEHICLES.PRICE.AUDIT.REPORT", dms.record("PriceAudit"), False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ERROR")
        End Try
    End Sub
End Class
