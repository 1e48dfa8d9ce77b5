''' <summary>
''' On load, sends the user's company number to WIN.VAT.SUMMARY.SCREEN and stores the result as the
''' Vat record.
''' </summary>
Public Class frmVatStatus

    Private Sub frmVatStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dms.CreateRecordOnly("Vat")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = TalvoTia.frmDmsBase.dmsuser.CompanyNo

        dms.record("Vat") = dms.CallProg("WIN.VAT.SUMMARY.SCREEN", dms.record("tmp"))

    End Sub

End Class
