''' <summary>
''' When the form loads, it puts the user's branch number into a temporary record and has the report
''' control fill itself asynchronously from the expiry request. Print and export both act on that
''' already populated control.
''' </summary>
Public Class frmDmsAssetsRflExpiries
    Private Sub frmDmsAssetsRflExpiries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.Populate()
    End Sub
    Private Sub Populate()
        Call dms.CreateRecordOnly("tmp")
        ' The branch number is written as text into the temporary record, which is then passed as
        ' the request's argument below.
        Call dms.set_data("tmp", 1, 0, 0, CStr(dmsuser.BranchNo))
        Call DmsReport1.PopulateCallAsync("WIN.ASSETS.RFL.EXPIRY", dms.get_record("tmp"), False)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Call DmsReport1.Print("")
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        Call DmsReport1.ExportCsv()
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected

    End Sub
End Class
