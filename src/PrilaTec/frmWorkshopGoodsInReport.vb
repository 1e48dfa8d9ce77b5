''' <summary>
''' Goods In History: the branch's rows as the server program WIN.WORKS.GOODS.IN.REPORT returns them, in the report grid of
''' the base report form. Opened from the service managers toolkit.
''' </summary>
Public Class frmWorkshopGoodsInReport
    Inherits TalvoTia.fmDmsBaseReport

    Private Sub frmWorkshopGoodsInReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Goods In History"
            ' Field 1 of the parameters is the user's branch, as the part's other report forms send it.
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.BranchNo
            DmsReport.DmsDataControl = dms
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopGoodsInReport.vb_frmWorkshopGoodsInReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Populate()
        Try
            DmsReport.PopulateCallAsync("WIN.WORKS.GOODS.IN.REPORT", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopGoodsInReport.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
